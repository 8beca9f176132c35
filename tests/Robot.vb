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
                   Dim Till As Date = Now.AddSeconds(180)
                   AddHandler timer.Tick, Sub()
                                              timer.Stop()
                                              Try
                                                  If Now > Till Then Throw New TimeoutException("the program did not get there")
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

    ''' <summary>
    ''' Starts the program with no saved settings: on the stand-in line with the given units
    ''' picked by hand, or in demo mode. Then the script acts on the main window; each condition
    ''' it yields is waited for before it goes on.
    ''' </summary>
    Public Sub StartWith(ByVal units() As Integer, ByVal demo As Boolean, ByVal script As Func(Of MainDisp, IEnumerable(Of Func(Of Boolean))))
        KeepingSettings(Sub()
                            Dim stage As Integer = 0
                            Dim it As IEnumerator(Of Func(Of Boolean)) = Nothing
                            Dim cond As Func(Of Boolean) = Nothing
                            RunMain(Function()
                                        Select Case stage
                                            Case 0
                                                Dim com As SubDisp_Com = Shown(Of SubDisp_Com)()
                                                If com IsNot Nothing Then
                                                    com.CkbDemo.Checked = demo
                                                    com.BtnOk.PerformClick()
                                                    stage = 1
                                                End If
                                            Case 1
                                                If Answer(If(demo, "No", "Yes")) Then stage = If(demo, 3, 2)
                                            Case 2
                                                Dim dev As SubDisp_Device = Shown(Of SubDisp_Device)()
                                                If dev IsNot Nothing Then
                                                    For Each u As Integer In units
                                                        CType(dev.Controls("MyCheckBox" & u), CheckBox).Checked = True
                                                    Next
                                                    dev.BtnOK.PerformClick()
                                                    stage = 3
                                                End If
                                            Case 3
                                                Dim m As MainDisp = Shown(Of MainDisp)()
                                                If m IsNot Nothing Then
                                                    it = script(m).GetEnumerator()
                                                    stage = 4
                                                End If
                                            Case 4
                                                If cond IsNot Nothing AndAlso Not cond() Then Return False
                                                If Not it.MoveNext() Then Return True
                                                cond = it.Current
                                        End Select
                                        Return False
                                    End Function)
                        End Sub)
    End Sub

    ''' <summary>Types text into the shown input box and clicks OK; False if none is shown.</summary>
    Public Function Typed(ByVal text As String) As Boolean
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.GetType() Is GetType(Form) Then
                Dim box As TextBox = All(f).OfType(Of TextBox)().FirstOrDefault()
                If box IsNot Nothing Then
                    box.Text = text
                    Click(f, "OK")
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    ''' <summary>The controls of a window, at every depth.</summary>
    Public Function All(ByVal parent As Control) As IEnumerable(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(All(c))
        Next
        Return found
    End Function

    ''' <summary>Clicks the button with this text in a window.</summary>
    Public Sub Click(ByVal f As Control, ByVal text As String)
        All(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>The shown window whose type name has this part (a dialog of the platform).</summary>
    Public Function Dialog(ByVal typeNamePart As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().FullName.Contains(typeNamePart))
    End Function

    ''' <summary>
    ''' Acts on a dialog that the next step opens and waits in: every 100 ms act runs until it
    ''' returns True.
    ''' </summary>
    Public Sub Later(ByVal act As Func(Of Boolean))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               If act() Then t.Dispose() Else t.Start()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The platform's file dialog: picks this file name and confirms.</summary>
    Public Function PickFile(ByVal name As String) As Boolean
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.GetType().Namespace = "System.Windows.Forms" AndAlso All(f).OfType(Of ComboBox)().Any() Then
                Dim box As ComboBox = All(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                box.Text = name
                All(f).OfType(Of Button)().First(Function(b) {"Open", "Save", "OK"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub ResetState()
        For Each a As Array In New Array() {Devicechk, SetDataRead, FirstData, ErrSW, MonSTATUS1, MonSTATUS2, MonOPUSE, SetData, SetData2,
                                            Chname, ChTemp, MailUser, MailSelect, PVCheck, AlarmHistory}
            Array.Clear(a, 0, a.Length)
        Next
        Demoflg = False : DevFlg = False : AutoFlg = False : StepEnd = False : monitorEnd = False
        WaitData = 0 : CommState = 0 : ReDevNo = 0 : ALMCnt = 0 : EVTColor_UP = -1
    End Sub

    ''' <summary>A condition met once a window of the given type is shown; found gets it.</summary>
    Public Function Opened(Of T As Form)(ByVal found As Action(Of T)) As Func(Of Boolean)
        Return Function()
                   Dim f As T = Shown(Of T)()
                   If f IsNot Nothing Then found(f)
                   Return f IsNot Nothing
               End Function
    End Function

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
