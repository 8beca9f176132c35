Imports DALNELOR
Imports DALNELOR.ACx_INT

''' <summary>
''' Drives the program from its start (ACx_INT.Main) as a user would: every 100 ms the test's
''' step function sees the open windows and acts on them, until it says it is done; then Main's
''' loop ends.
''' </summary>
Public Module Robot

    Public Sub RunMain(ByVal stepFn As Func(Of Boolean))
        UI.Run(Sub()
                   Dim failure As Exception = Nothing
                   Dim timer As New Timer With {.Interval = 100}
                   AddHandler timer.Tick, Sub()
                                              timer.Stop()
                                              Try
                                                  If stepFn() Then
                                                      monitorEnd = True
                                                      Return
                                                  End If
                                              Catch ex As Exception
                                                  failure = ex
                                                  monitorEnd = True
                                                  Return
                                              End Try
                                              timer.Start()
                                          End Sub
                   ResetState()
                   timer.Start()
                   Main()
                   timer.Stop()
                   timer.Dispose()
                   For Each m As MainDisp In Application.OpenForms.OfType(Of MainDisp)()
                       m.Timer1.Enabled = False
                       m.TimerChart.Enabled = False
                   Next
                   If objMutex IsNot Nothing Then objMutex.ReleaseMutex()
                   If failure IsNot Nothing Then Throw failure
               End Sub)
    End Sub

    Public Sub ResetState()
        For Each a As Array In New Array() {Devicechk, SetDataRead, FirstData, ErrSW, MonSTATUS1, MonSTATUS2, MonOPUSE, SetData, SetData2}
            Array.Clear(a, 0, a.Length)
        Next
        Demoflg = False : DevFlg = False : AutoFlg = False : StepEnd = False : monitorEnd = False
        WaitData = 0 : CommState = 0 : ReDevNo = 0 : ALMCnt = 0
    End Sub

    ''' <summary>The shown window of the given type, or Nothing.</summary>
    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Clicks the button with this text on the shown message box; False if none is shown.</summary>
    Public Function Answer(ByVal buttonText As String) As Boolean
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                For Each c As Control In f.Controls
                    If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = buttonText Then
                        CType(c, Button).PerformClick()
                        Return True
                    End If
                Next
            End If
        Next
        Return False
    End Function

    ''' <summary>Runs body with no registry settings; the program's own are put back after.</summary>
    Public Sub KeepingSettings(ByVal body As Action)
        Dim saved(,) As String = GetAllSettings(REGNAME1, REGNAME2)
        Try
            ClearSettings()
            body()
        Finally
            ClearSettings()
            If saved IsNot Nothing Then
                For i As Integer = 0 To saved.GetUpperBound(0)
                    SaveSetting(REGNAME1, REGNAME2, saved(i, 0), saved(i, 1))
                Next
            End If
        End Try
    End Sub

    Private Sub ClearSettings()
        Try
            DeleteSetting(REGNAME1)
        Catch
        End Try
    End Sub

    ''' <summary>The path of a data file beside the exe.</summary>
    Public Function AppFile(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    Public Sub DeleteAppFile(ByVal name As String)
        If IO.File.Exists(AppFile(name)) Then
            IO.File.SetAttributes(AppFile(name), IO.FileAttributes.Normal)
            IO.File.Delete(AppFile(name))
        End If
    End Sub
End Module
