' Drives the settings window SubDisp_Set and its Load/Save, All Load/Save, Copy and password
' windows through StartWith, then checks what reached Controller.Units registers or SetData.
' Activate finds a row by its Tag, shows its tab and raises OnItemActivate as a double-click
' would. The option or input box a row opens is answered by a Later callback set up before
' Activate. SaveThenLoad and LoadFile chain the file dialog and message boxes of a save and a
' load, yielding conditions that the calling script yields in turn.
Imports DALNELOR
Imports DALNELOR.ACx_INT
Imports ShinkoComm_V100

Public Class SetTest

    ' A double-click on the row of the settings window that shows row Row.
    Private Shared Sub Activate(ByVal s As SubDisp_Set, ByVal Row As Integer)
        For Each List As ListView In All(s).OfType(Of ListView)()
            For Each item As ListViewItem In List.Items
                If item.Tag = Row Then
                    ' The row's tab is selected first, and DoEvents lets that change be processed
                    ' before the item is selected.
                    s.TabControl1.SelectedTab = CType(List.Parent, TabPage)
                    Application.DoEvents()
                    item.Selected = True
                    ' OnItemActivate is protected, so reflection raises it on the ListView that
                    ' holds the item.
                    GetType(ListView).GetMethod("OnItemActivate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(List, {EventArgs.Empty})
                    Return
                End If
            Next
        Next
        ' No item in any list carried this Tag.
        Throw New ArgumentException("no row " & Row)
    End Sub

    ' Saves to file with save, runs between, then loads the file with load, answering their dialogs.
    Private Shared Iterator Function SaveThenLoad(ByVal save As Button, ByVal load As Button, ByVal file As String, ByVal between As Action) As IEnumerable(Of Func(Of Boolean))
        ' Both callbacks poll independently until their window appears: first the save dialog,
        ' then the message after it.
        Later(Function() PickFile(file))
        Later(Function() Answer("OK"))
        save.PerformClick()
        ' The file's existence marks the save as done; callers delete the file beforehand so an
        ' old copy cannot pass this.
        Yield Function() IO.File.Exists(file)
        ' between runs after the save and before the load, e.g. to switch the target unit or clear
        ' registers.
        between()
        For Each c As Func(Of Boolean) In LoadFile(load, file)
            Yield c
        Next
    End Function

    ' Loads file with load, answering its question, the file dialog and the message that ends it.
    Private Shared Iterator Function LoadFile(ByVal load As Button, ByVal file As String) As IEnumerable(Of Func(Of Boolean))
        ' The three callbacks run side by side, each retrying every 100 ms, so each answers its
        ' own window whenever that window shows.
        Later(Function() Answer("Yes"))
        Later(Function() PickFile(file))
        Dim answered As Boolean
        Later(Function()
                  answered = Answer("OK")
                  Return answered
              End Function)
        load.PerformClick()
        ' The final OK is the last window of a load, so answered marks the load as finished.
        Yield Function() answered
    End Function

    ' Picks option c of the shown SelectDisp as a user does, by the button at its place, and OK.
    Private Shared Function Pick(ByVal c As Integer) As Func(Of Boolean)
        Return Function()
                   Dim sd As SelectDisp = Shown(Of SelectDisp)()
                   If sd Is Nothing Then Return False
                   ' Worked value: c = 2 gives the point (30, 92) and c = 1 gives (30, 70); the
                   ' control at that point is taken as the option button.
                   CType(sd.GetChildAtPoint(New Drawing.Point(30, c * 22 + 48)), RadioButton).Checked = True
                   sd.Button1.PerformClick()
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub OptionAndTypedSettingsReachTheUnit()
        ' Zeroed first so that each wait below passes only once the value is written.
        Controller.Units(1).Registers(&HB0) = 0
        Controller.Units(1).Registers(&H70) = 0
        Controller.Units(1).Registers(&H34) = 0
        StartWith({0, 1}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.ParametersToolStripMenuItem.PerformClick()
                      Dim s As SubDisp_Set = Nothing
                      Yield Opened(Of SubDisp_Set)(Sub(f) s = f)
                      ' Index 1 selects the second entry; the registers checked below are unit
                      ' 1's.
                      s.CmbCH.SelectedIndex = 1
                      Later(Pick(2))
                      Activate(s, 84)
                      Yield Function() Controller.Units(1).Registers(&HB0) = 2
                      Later(Pick(1))
                      Activate(s, 60)
                      Yield Function() Controller.Units(1).Registers(&H70) = 1
                      Later(Function() Typed("2.5"))
                      Activate(s, 25)
                      ' The typed 2.5 must arrive in the register as 25.
                      Yield Function() Controller.Units(1).Registers(&H34) = 25
                      Yield Function() s.ListView2.Items.Count > 0
                  End Function)
    End Sub

    <Fact>
    Public Sub ValueOutsideItsLimitsIsRefused()
        Controller.Units(1).Registers(&H30) = 0
        Controller.Units(1).Registers(&H31) = 1370
        StartWith({1}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.ParametersToolStripMenuItem.PerformClick()
                      Dim s As SubDisp_Set = Nothing
                      Yield Opened(Of SubDisp_Set)(Sub(f) s = f)
                      Dim refused As Boolean
                      ' The typed 5000 leads to a message whose OK sets refused; both callbacks
                      ' are ready before the row is opened.
                      Later(Function() Typed("5000"))
                      Later(Function()
                                refused = Answer("OK")
                                Return refused
                            End Function)
                      Activate(s, 22)
                      Yield Function() refused
                      ' After the refusal, the program's copy still holds 1370, and after the run
                      ' so does the register.
                      Assert.Equal(1370S, SetData(1, Com_0031))
                  End Function)
        Assert.Equal(1370, Controller.Units(1).Registers(&H31))
    End Sub

    <Fact>
    Public Sub LoadSaveCopiesAUnitsSettingsToAnother()
        Dim file As String = AppFile("Setdata/test.tdf")
        ' Deleted first so that the existence wait in SaveThenLoad passes only after this save.
        DeleteAppFile("Setdata/test.tdf")
        Controller.Units(0).Registers(&H1110) = 777
        Controller.Units(1).Registers(&H1110) = 0
        StartWith({0, 1}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.ParametersToolStripMenuItem.PerformClick()
                      Yield Function() Shown(Of SubDisp_Set)() IsNot Nothing
                      Shown(Of SubDisp_Set)().BtnLoadSave.PerformClick()
                      Dim ls As SubDisp_LoadSave = Nothing
                      Yield Opened(Of SubDisp_LoadSave)(Sub(f) ls = f)
                      ' The save reads unit index 0; between switches to index 1 so the load
                      ' writes the other unit.
                      ls.CmbCH.SelectedIndex = 0
                      For Each c As Func(Of Boolean) In SaveThenLoad(ls.BtnSave, ls.BtnLoad, file, Sub() ls.CmbCH.SelectedIndex = 1)
                          Yield c
                      Next
                      DeleteAppFile("Setdata/test.tdf")
                      ' The saved file is replaced by one line, 99999, and loaded again.
                      IO.File.WriteAllText(file, "99999" & vbCrLf)
                      For Each c As Func(Of Boolean) In LoadFile(ls.BtnLoad, file)
                          Yield c
                      Next
                      ' Opening with FileShare.None asks for sole access after that load; an
                      ' exception here fails the test.
                      IO.File.Open(file, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
                  End Function)
        ' Unit 0's 777 must have reached unit 1 through the file.
        Assert.Equal(777, Controller.Units(1).Registers(&H1110))
        DeleteAppFile("Setdata/test.tdf")
    End Sub

    <Fact>
    Public Sub AllLoadSaveRestoresEveryUnit()
        Dim file As String = AppFile("Setdata/all.tdf")
        DeleteAppFile("Setdata/all.tdf")
        Controller.Units(0).Registers(&H1112) = 444
        Controller.Units(1).Registers(&H1112) = 333
        StartWith({0, 1}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.ParametersToolStripMenuItem.PerformClick()
                      Yield Function() Shown(Of SubDisp_Set)() IsNot Nothing
                      Shown(Of SubDisp_Set)().BtnAllLoadSave.PerformClick()
                      Dim all As SubDisp_AllLoadSave = Nothing
                      Yield Opened(Of SubDisp_AllLoadSave)(Sub(f) all = f)
                      For Each c As Func(Of Boolean) In SaveThenLoad(all.BtnSave, all.BtnLoad, file,
                                                                      Sub()
                                                                          ' Both registers are cleared between save and load,
                                                                          ' so 444 and 333 can only come back from the file.
                                                                          Controller.Units(0).Registers(&H1112) = 0
                                                                          Controller.Units(1).Registers(&H1112) = 0
                                                                      End Sub)
                          Yield c
                      Next
                  End Function)
        Assert.Equal(444, Controller.Units(0).Registers(&H1112))
        Assert.Equal(333, Controller.Units(1).Registers(&H1112))
        DeleteAppFile("Setdata/all.tdf")
    End Sub

    <Fact>
    Public Sub CopyCopiesAUnitsSettingsToAnother()
        Controller.Units(0).Registers(&H1111) = 555
        Controller.Units(1).Registers(&H1111) = 0
        Controller.Units(1).Registers(&HE5) = 7
        StartWith({0, 1}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.ParametersToolStripMenuItem.PerformClick()
                      Yield Function() Shown(Of SubDisp_Set)() IsNot Nothing
                      Shown(Of SubDisp_Set)().BtnCopy.PerformClick()
                      Dim cp As SubDisp_Copy = Nothing
                      Yield Opened(Of SubDisp_Copy)(Sub(f) cp = f)
                      cp.CmbCH.SelectedIndex = 0
                      cp.CmbCH2.SelectedIndex = 1
                      ' Yes confirms the copy, and the OK that follows sets done once it is
                      ' finished.
                      Later(Function() Answer("Yes"))
                      Dim done As Boolean
                      Later(Function()
                                done = Answer("OK")
                                Return done
                            End Function)
                      cp.BtnExe.PerformClick()
                      Yield Function() done
                  End Function)
        Assert.Equal(555, Controller.Units(1).Registers(&H1111))
        ' Register &HE5 on unit 1 must keep its 7.
        Assert.Equal(7, Controller.Units(1).Registers(&HE5))
    End Sub

    <Fact>
    Public Sub WrongPasswordKeepsTheWindowClosed()
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      ' The password is set after the start, so it applies only to the Parameters
                      ' click.
                      ACxPass = "secret"
                      m.ParametersToolStripMenuItem.PerformClick()
                      Dim p As SubDisp_Pass = Nothing
                      Yield Opened(Of SubDisp_Pass)(Sub(f) p = f)
                      p.TxtPass.Text = "wrong"
                      Dim told As Boolean
                      Later(Function()
                                told = Answer("OK")
                                Return told
                            End Function)
                      p.BtnOK.PerformClick()
                      Yield Function() told
                      ' After the wrong password, the settings window must not be shown.
                      Assert.Null(Shown(Of SubDisp_Set)())
                      ' The same password window takes the right password, and the settings window
                      ' must then open.
                      p.TxtPass.Text = "secret"
                      p.BtnOK.PerformClick()
                      Yield Function() Shown(Of SubDisp_Set)() IsNot Nothing
                      ACxPass = ""
                  End Function)
    End Sub

End Class
