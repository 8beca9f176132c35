' Stand-in for the vendor's serial library (ShinkoComm_V100.STDComm), which can't be had here.
' It frames each request, puts it on the line (Controllers.Line), waits up to TimeOut for the
' answer and tries again while nothing answers. Only the members the program calls are here.
Namespace ShinkoComm_V100

    Public Class STDComm

        Public Property Port As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property DataBit As Integer = 7
        Public Property StopBit As String = "1"
        Public Property Parity As Integer = 2
        Public Property TimeOut As Integer = 150
        Public Property Sendwait As Integer
        Public Property SelectProtocol As Integer
        Public Property ComMsgCheck As Boolean
        Public Property EventsCheck As Boolean

        Private opened As Boolean
        Private received As String = ""

        Public Function PortOpen() As Boolean
            opened = Port IsNot Nothing AndAlso Port Like "COM#"
            Return opened
        End Function

        Public Sub PortClose()
            opened = False
        End Sub

        Public Sub RecvBufClear()
            received = ""
        End Sub

        Public Sub SendBufClear()
        End Sub

        ''' <summary>
        ''' Sends one request and returns the reply as the program reads it: ACK or NAK, the
        ''' address, then the data digits of a read (or the error code after a NAK); "" when no
        ''' unit answered after all tries.
        ''' </summary>
        Public Function RWcomm(ByVal address As String, ByVal subaddress As String, ByVal mode As String,
                               ByVal register As String, ByVal data As String, ByVal tries As Integer,
                               ByVal reserve1 As String, ByVal reserve2 As String) As String
            Try
                If Not opened Then Return ""
                Dim frame As String = Chr(2) & address & subaddress & mode & register & data & Chr(3)
                For attempt As Integer = 1 To Math.Max(tries, 1)
                    If Sendwait > 0 Then Threading.Thread.Sleep(Sendwait)
                    received = Line.Transfer(frame)
                    If received = "" Then
                        Threading.Thread.Sleep(Math.Max(TimeOut, 0))
                    ElseIf received.Length >= 5 AndAlso received.StartsWith(Chr(2)) AndAlso received.EndsWith(Chr(3)) AndAlso
                           received.Substring(1, 2) = address & subaddress Then
                        ' Reply frame: STX, address, subaddress, ACK or NAK, payload, ETX.
                        Return received.Substring(3, 1) & address & received.Substring(4, received.Length - 5)
                    End If
                Next
            Catch ex As Exception
            End Try
            Return ""
        End Function

        ''' <summary>The n-th group of four data digits of an ACK reply, "" for any other reply.</summary>
        Public Function GetNData(ByVal reply As String, ByVal n As Integer) As String
            If reply Is Nothing OrElse Not reply.StartsWith(Chr(6)) OrElse reply.Length < 2 + 4 * n Then Return ""
            Return reply.Substring(2 + 4 * (n - 1), 4)
        End Function

    End Class

End Namespace
