' Stand-in for the temperature controllers on the serial line (a device, not rebuilt): each unit
' present answers at address Chr(&H20 + n) and keeps its registers. The units present are set by
' the environment variable DALNELOR_UNITS (numbers separated by commas; default "0,1,2").
Namespace ShinkoComm_V100

    Public Class Controller

        ''' <summary>The units on the line by number; a test may read or set their registers.</summary>
        Public Shared ReadOnly Units As New Dictionary(Of Integer, Controller)
        ''' <summary>Register address to value (16 bits); a register never written reads 0.</summary>
        Public ReadOnly Registers As New Dictionary(Of Integer, Integer)

        Shared Sub New()
            Dim setting As String = Environment.GetEnvironmentVariable("DALNELOR_UNITS")
            If setting Is Nothing Then setting = "0,1,2"
            For Each part As String In setting.Split(","c)
                Dim n As Integer
                If Integer.TryParse(part.Trim(), n) AndAlso n >= 0 AndAlso n <= 94 Then Units(n) = New Controller
            Next
        End Sub

        Public Sub New()
            Registers(&H0) = &H5B5      ' model number
            Registers(&HC00) = &H10E    ' parameter version
            Registers(&HC01) = &H3      ' option word
        End Sub

        Public Function Read(ByVal register As Integer) As Integer
            If register = &HA03 Then register = &H1     ' the running SV follows the SV
            Dim value As Integer
            Registers.TryGetValue(register, value)
            Return value And &HFFFF
        End Function

        ''' <summary>Handles one request frame; returns the reply frame, "" when not addressed.</summary>
        Public Shared Function Answer(ByVal frame As String) As String
            If frame.Length < 9 OrElse frame(0) <> Chr(2) OrElse frame(frame.Length - 1) <> Chr(3) Then Return ""
            Dim unit As Controller = Nothing
            If Not Units.TryGetValue(AscW(frame(1)) - &H20, unit) Then Return ""
            Dim head As String = Chr(2) & frame.Substring(1, 2)
            Dim register, value As Integer
            If Not Integer.TryParse(frame.Substring(4, 4), Globalization.NumberStyles.HexNumber, Nothing, register) Then
                Return head & Chr(&H15) & "3" & Chr(3)
            End If
            Select Case frame(3)
                Case " "c
                    Return head & Chr(6) & unit.Read(register).ToString("X4") & Chr(3)
                Case "P"c
                    If frame.Length <> 13 OrElse Not Integer.TryParse(frame.Substring(8, 4), Globalization.NumberStyles.HexNumber, Nothing, value) Then
                        Return head & Chr(&H15) & "3" & Chr(3)
                    End If
                    ' While running (status bit &H2000) a unit refuses every write.
                    If (unit.Read(&HA06) And &H2000) <> 0 Then Return head & Chr(&H15) & "5" & Chr(3)
                    If register <> &H0 AndAlso register <> &HA03 Then unit.Registers(register) = value
                    Return head & Chr(6) & Chr(3)
                Case Else
                    Return head & Chr(&H15) & "4" & Chr(3)
            End Select
        End Function

    End Class

    ''' <summary>The serial line: a frame put on it reaches every unit, and the addressed one answers.</summary>
    Public NotInheritable Class Line
        Public Shared Function Transfer(ByVal frame As String) As String
            SyncLock Controller.Units
                Return Controller.Answer(frame)
            End SyncLock
        End Function
    End Class

End Namespace
