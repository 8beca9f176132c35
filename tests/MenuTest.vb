' Checks that settings changed through the main menu are present on the next start. Twice runs one
' StartWith session that changes a setting through its window, then a second session that only
' asserts. Each session starts with registry settings cleared by KeepingSettings, and the files
' passed in are removed only after both sessions.
Imports DALNELOR
Imports DALNELOR.ACx_INT

Public Class MenuTest

    ' Runs first on a new start, then checks on the next start; the files are removed after.
    Private Shared Sub Twice(ByVal files() As String, ByVal first As Func(Of MainDisp, IEnumerable(Of Func(Of Boolean))), ByVal check As Action)
        Try
            StartWith({0}, False, first)
            ' check runs as soon as the main window is shown; the iterator yields nothing, so
            ' StartWith ends the session right after it.
            StartWith({0}, False, Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                                      check()
                                  End Function)
        Finally
            For Each f As String In files
                DeleteAppFile(f)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub RenamedUnitIsKeptForTheNextStart()
        Twice({NameOpenFile},
              Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                  ' The name input box opens modally inside the menu click, so it is answered by a
                  ' callback set up first.
                  Later(Function() Typed("Oven A"))
                  m.ChannelNameCToolStripMenuItem.PerformClick()
                  Yield Function() Chname(0) = "Oven A"
                  ' The new name must appear in both channel combo boxes as well as in Chname.
                  Assert.Equal("Oven A", m.CmbCH.Items(0))
                  Assert.Equal("Oven A", m.CmbCH2.Items(0))
              End Function,
              Sub() Assert.Equal("Oven A", Chname(0)))
    End Sub

    <Fact>
    Public Sub UnitTextIsKeptForTheNextStart()
        Twice({TemperatureFile},
              Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                  m.UserUnitToolStripMenuItem.PerformClick()
                  Dim t As SubDisp_Temperature = Nothing
                  ' Opened waits until the window is shown and hands it to the lambda; t stays
                  ' Nothing until then.
                  Yield Opened(Of SubDisp_Temperature)(Sub(f) t = f)
                  t.TxtTemp.Text = "bar"
                  t.BtnOK.PerformClick()
                  Assert.Equal("bar", ChTemp(0))
              End Function,
              Sub()
                  Assert.Equal("bar", ChTemp(0))
                  ' Unit 1 was not edited, so it must still read %.
                  Assert.Equal("%", ChTemp(1))
              End Sub)
    End Sub

    <Fact>
    Public Sub EventColoursAreKeptForTheNextStart()
        Twice({EVTColorFile},
              Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                  m.EVTColorAToolStripMenuItem.PerformClick()
                  Dim c As SubDisp_EVTColor = Nothing
                  Yield Opened(Of SubDisp_EVTColor)(Sub(f) c = f)
                  ' BtnUP opens the colour dialog modally, so its OK is scheduled before the
                  ' click.
                  Later(Function()
                            Dim f As Form = Dialog("CommonDialog")
                            If f Is Nothing Then Return False
                            Click(f, "OK")
                            Return True
                        End Function)
                  c.BtnUP.PerformClick()
                  c.BtnOK.PerformClick()
                  Assert.Equal(Drawing.Color.Black.ToArgb(), co1.ToArgb())
              End Function,
              Sub()
                  ' ResetState sets EVTColor_UP to -1 before each session, so this 0 must have
                  ' been loaded.
                  Assert.Equal(0, EVTColor_UP)
                  ' Worked value: RGB(255, 0, 0) = 255 + 0 * 256 + 0 * 65536 = 255.
                  Assert.Equal(RGB(255, 0, 0), EVTColor_DOWN)
              End Sub)
    End Sub

    <Fact>
    Public Sub MailAddressAndChoicesAreKeptForTheNextStart()
        Twice({MailUserFile, MailSelectFile},
              Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                  m.MailaddressToolStripMenuItem.PerformClick()
                  Dim u As SubDisp_MailUser = Nothing
                  Yield Opened(Of SubDisp_MailUser)(Sub(f) u = f)
                  u.TxtSMTP.Text = "127.0.0.1"
                  u.TxtTrAdress.Text = "operator@example.com"
                  u.BtnOK.PerformClick()
                  m.MailsendingToolStripMenuItem.PerformClick()
                  Dim s As SubDisp_MailSelect = Nothing
                  Yield Opened(Of SubDisp_MailSelect)(Sub(f) s = f)
                  ' The check box is found by name among the window's direct controls.
                  CType(s.Controls("MyCheckBox7"), CheckBox).Checked = True
                  s.BtnOK.PerformClick()
              End Function,
              Sub()
                  Assert.Equal("127.0.0.1", MailUser(0))
                  Assert.Equal("operator@example.com", MailUser(2))
                  ' ResetState clears MailSelect, so these entries must have been loaded.
                  Assert.Equal(1S, MailSelect(7))
                  Assert.Equal(0S, MailSelect(0))
              End Sub)
    End Sub

End Class
