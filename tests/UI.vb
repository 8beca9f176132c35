Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test body on a thread of its own, as the program's one UI thread: each run gets its
''' own default form instances. Exceptions come back to the test.
''' </summary>
Public Module UI
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Loads the Com_ rows from DadrACx.dat as communicate does.</summary>
    Public Sub LoadCommands()
        Dim FileID As Integer = FreeFile()
        FileOpen(FileID, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, DALNELOR.ACx_INT.ComFile), OpenMode.Input)
        For scnt As Integer = 0 To DALNELOR.ACx_INT.AdrNo
            Input(FileID, DALNELOR.ACx_INT.CommandNo(scnt))
            Input(FileID, DALNELOR.ACx_INT.CommandAdr(scnt))
        Next
        FileClose(FileID)
    End Sub
End Module
