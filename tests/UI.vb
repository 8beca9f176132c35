Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one thread kept for them all, as the program's one UI thread. Each body
''' ends with the program's windows disposed, so the next one gets new default instances.
''' Exceptions come back to the test.
''' </summary>
Public Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UIThread As Thread

    Public Sub Run(ByVal body As Action)
        If UIThread Is Nothing Then
            UIThread = New Thread(Sub()
                                      For Each a As Action In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            UIThread.IsBackground = True
            UIThread.SetApartmentState(ApartmentState.STA)
            UIThread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEvent(False)
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                 f.Dispose()
                             Next
                             done.Set()
                         End Try
                     End Sub)
            done.WaitOne()
        End Using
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
