' Drives the program's start-up through its dialogs and checks the state it leaves about the units
' and the port. Each full-start test passes RunMain a callback that closes over a local stage
' counter. On each call the callback checks for the window or answer its current stage waits on,
' acts on it and moves the counter on. It returns True only when the last stage's condition holds.
' The asserts then read module state left by that start, such as Devicechk, SetData, Demoflg and
' ACxCom.
Imports DALNELOR
Imports DALNELOR.ACx_INT

Public Class StartTest

    <Fact>
    Public Sub FirstStartSearchFindsTheUnitsOnTheLine()
        KeepingSettings(Sub()
                            ' With the data file deleted, this run begins at the port dialog,
                            ' which stage 0 waits for.
                            DeleteAppFile(DataFile)
                            ' The lambda captures stage, so its value carries over between calls
                            ' of the callback; each stage acts once because it advances the
                            ' counter as soon as it has acted.
                            Dim stage As Integer = 0
                            RunMain(Function()
                                        Select Case stage
                                            Case 0
                                                ' The colon-joined statements all belong to the
                                                ' single-line If, so the click and the move to stage
                                                ' 1 happen together and only when the dialog is
                                                ' shown.
                                                If Shown(Of SubDisp_Com)() IsNot Nothing Then Shown(Of SubDisp_Com)().BtnOk.PerformClick() : stage = 1
                                            Case 1
                                                If Answer("No") Then stage = 2
                                            Case 2
                                                Return Shown(Of MainDisp)() IsNot Nothing
                                        End Select
                                        Return False
                                    End Function)
                            ' Units 0 to 94 are checked: exactly units 0, 1 and 2 are expected
                            ' marked 1 in Devicechk, and every other unit 0.
                            For i As Integer = 0 To 94
                                Assert.Equal(If(i <= 2, 1S, 0S), Devicechk(i))
                            Next
                            Assert.Equal(1S, SetDataRead(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub LaterStartTakesThePreviousUnitsAndPort()
        KeepingSettings(Sub()
                            ' The program is started twice. The first run, from a deleted data
                            ' file, must end with the file written, and the second run must pick
                            ' up what the first stored.
                            DeleteAppFile(DataFile)
                            Dim stage As Integer = 0
                            RunMain(Function()
                                        Select Case stage
                                            Case 0
                                                Dim com As SubDisp_Com = Shown(Of SubDisp_Com)()
                                                If com IsNot Nothing Then
                                                    ' The asserts after the second run expect these two
                                                    ' selections to come back as port COM3 and speed
                                                    ' 19200.
                                                    com.CmbPort.SelectedIndex = 2
                                                    com.CmbSpeed.SelectedIndex = 1
                                                    com.BtnOk.PerformClick()
                                                    stage = 1
                                                End If
                                            Case 1
                                                ' Answering Yes leads to the unit dialog in stage 2,
                                                ' whereas the No answer in the other tests goes
                                                ' straight on to the main window.
                                                If Answer("Yes") Then stage = 2
                                            Case 2
                                                Dim dev As SubDisp_Device = Shown(Of SubDisp_Device)()
                                                If dev IsNot Nothing Then
                                                    ' Only this one box is ticked, matching the later
                                                    ' assert that only unit 2 is set in Devicechk.
                                                    CType(dev.Controls("MyCheckBox2"), CheckBox).Checked = True
                                                    dev.BtnOK.PerformClick()
                                                    stage = 3
                                                End If
                                            Case 3
                                                ' The first run ends only once the data file exists,
                                                ' so the second run has saved data to start from.
                                                Return IO.File.Exists(AppFile(DataFile))
                                        End Select
                                        Return False
                                    End Function)
                            ' The same captured variable drives the second callback, so it must
                            ' start again from 0.
                            stage = 0
                            RunMain(Function()
                                        ' On this start StartSelect appears, and BtnPrevious
                                        ' chooses to reuse the earlier units and port.
                                        If stage = 0 AndAlso Shown(Of StartSelect)() IsNot Nothing Then
                                            Shown(Of StartSelect)().BtnPrevious.PerformClick()
                                            stage = 1
                                        End If
                                        ' True needs both the click done and the main window
                                        ' shown, so the asserts below see a finished start.
                                        Return stage = 1 AndAlso Shown(Of MainDisp)() IsNot Nothing
                                    End Function)
                            Assert.Equal("COM3", ACxCom.Port)
                            Assert.Equal(19200, ACxCom.BaudRate)
                            For i As Integer = 0 To 94
                                Assert.Equal(If(i = 2, 1S, 0S), Devicechk(i))
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub DemoModeGivesEveryUnitTheInitialSettings()
        KeepingSettings(Sub()
                            Dim stage As Integer = 0
                            RunMain(Function()
                                        Select Case stage
                                            Case 0
                                                Dim com As SubDisp_Com = Shown(Of SubDisp_Com)()
                                                ' Demo is ticked before OK, so Demoflg is expected
                                                ' True after the run.
                                                If com IsNot Nothing Then com.CkbDemo.Checked = True : com.BtnOk.PerformClick() : stage = 1
                                            Case 1
                                                If Answer("No") Then stage = 2
                                            Case 2
                                                Return Shown(Of MainDisp)() IsNot Nothing
                                        End Select
                                        Return False
                                    End Function)
                            Assert.True(Demoflg)
                            ' In demo mode each of the 95 units is expected marked 2 and given the
                            ' same values for Com_0031 and Com_00CA.
                            For i As Integer = 0 To 94
                                Assert.Equal(2S, Devicechk(i))
                                Assert.Equal(1370S, SetData(i, Com_0031))
                                Assert.Equal(1S, SetData(i, Com_00CA))
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub PortDialogShowsTheSavedSettings()
        KeepingSettings(Sub()
                            ' SaveSetting writes the Port and Speed keys under REGNAME1 and
                            ' REGNAME2 before the dialog is built, so the dialog can show them
                            ' when it loads.
                            SaveSetting(REGNAME1, REGNAME2, "Port", "COM3")
                            SaveSetting(REGNAME1, REGNAME2, "Speed", "19200")
                            ' UI.Run executes the body on the shared UI thread and disposes every
                            ' open form afterwards; ResetState runs first inside that body.
                            UI.Run(Sub()
                                       ResetState()
                                       Dim com As New SubDisp_Com
                                       com.Show()
                                       Assert.Equal("COM3", com.CmbPort.Text)
                                       Assert.Equal("19200", com.CmbSpeed.Text)
                                       ' This test saves no timeout, so the dialog is expected to
                                       ' show 400.
                                       Assert.Equal("400", com.CmbTimeout.Text)
                                   End Sub)
                        End Sub)
    End Sub

End Class
