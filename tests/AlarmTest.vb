' Two end-to-end tests that run the main window against the simulated controllers. Each sets bits
' in unit 0's register &HA06, then checks the alarm history grid, the history file, a sent mail or
' printed PDFs. Each scenario is an iterator passed to StartWith: it acts on the running MainDisp
' and yields Boolean conditions between its steps. Controller.Units is shared state, so each test
' sets the status register before starting, and the second test resets it to 0 at the end.
Imports DALNELOR
Imports DALNELOR.ACx_INT
Imports ShinkoComm_V100

''' <summary>
''' Needs the mail server and the PDF printer that .ci/services starts on this machine; the mails
''' land in $DALNELOR_MAILBOX (default /tmp/dalnelor-mail), the PDFs in ~/PDF.
''' </summary>
Public Class AlarmTest

    Private Shared ReadOnly Mailbox As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("DALNELOR_MAILBOX"), "/tmp/dalnelor-mail"), "new")

    <Fact>
    Public Sub AlarmIsLoggedAndMailedAndItsClearLogged()
        ' Counts the mails already in the box, so the later check waits for exactly one new file,
        ' whatever earlier runs left there.
        Dim mails As Integer = IO.Directory.GetFiles(Mailbox).Length
        ' No alarm bit is set when polling begins, so setting &H200 later is seen as a new alarm.
        Controller.Units(0).Registers(&HA06) = 0
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      ' Set before the first yield so they apply when the alarm is raised; the
                      ' final check expects MailUser(3) as the subject.
                      MailUser(0) = "127.0.0.1" : MailUser(1) = "dalnelor@localhost" : MailUser(2) = "operator@localhost"
                      MailUser(3) = "Alarm" : MailUser(4) = "DALNELOR reports:" : MailUser(5) = ""
                      MailSelect(0) = 1
                      ' Waits until unit 0 is detected and has delivered its first data, so the
                      ' bit set next counts as a change.
                      Yield Function() Devicechk(0) = 1 AndAlso FirstData(0) = 1
                      Controller.Units(0).Registers(&HA06) = &H200
                      Yield Function() ALMCnt = 1
                      With SubDisp_HistoryGrid()
                          Assert.Equal("Unit 00", .Rows(0).Cells(2).Value)
                          Assert.Equal("Range over occurred", .Rows(0).Cells(3).Value)
                      End With
                      ' One line in the history file for the occurrence; the clear adds a second.
                      Assert.Single(IO.File.ReadAllLines(historyname))
                      Yield Function() IO.Directory.GetFiles(Mailbox).Length = mails + 1
                      Controller.Units(0).Registers(&HA06) = 0
                      ' ALMCnt reaches 2 on the clear, so it counts logged events rather than
                      ' active alarms.
                      Yield Function() ALMCnt = 2
                      Assert.Equal("Range over cleared", SubDisp_HistoryGrid().Rows(0).Cells(3).Value)
                      Assert.Equal(2, IO.File.ReadAllLines(historyname).Length)
                  End Function)
        ' The newest mail by write time is the one this test caused, since older files may remain
        ' in the box.
        Dim mail As String = IO.File.ReadAllText(IO.Directory.GetFiles(Mailbox).OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last())
        Assert.Contains("Unit 00", mail)
        Assert.Contains("Subject: Alarm", mail)
    End Sub

    Private Shared Function SubDisp_HistoryGrid() As DataGridView
        Return DALNELOR.My.MyProject.Forms.SubDisp_History.DataGridView1
    End Function

    <Fact>
    Public Sub HistoryWindowPrintsAPageAndClears()
        Dim pdfs As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        IO.Directory.CreateDirectory(pdfs)
        Dim before As Integer = IO.Directory.GetFiles(pdfs, "*.pdf").Length
        ' Sets the alarm bit before start, so the alarm is present from the first poll without any
        ' change during the run.
        Controller.Units(0).Registers(&HA06) = &H400
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      Yield Function() ALMCnt = 1
                      m.AlarmHistoryToolStripMenuItem.PerformClick()
                      Dim h As SubDisp_History = Nothing
                      Yield Opened(Of SubDisp_History)(Sub(f) h = f)
                      ' Set up before the click that opens the print dialog. The check returns
                      ' False until a CommonDialog exists, then presses its OK or Print button,
                      ' with the & accelerator removed from the text before comparing.
                      Later(Function()
                                Dim f As Form = Dialog("CommonDialog")
                                If f Is Nothing Then Return False
                                All(f).OfType(Of Button)().First(Function(b) {"OK", "Print"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                                Return True
                            End Function)
                      h.PrintPToolStripMenuItem.PerformClick()
                      Yield Function() IO.Directory.GetFiles(pdfs, "*.pdf").Length = before + 1
                      ' Button1 clears the history: ALMCnt drops to 0 and the first row's message
                      ' cell becomes empty.
                      h.Button1.PerformClick()
                      Assert.Equal(0, ALMCnt)
                      Assert.Equal("", h.DataGridView1.Rows(0).Cells(3).Value)
                      Later(Function()
                                Dim f As Form = Dialog("CommonDialog")
                                If f Is Nothing Then Return False
                                All(f).OfType(Of Button)().First(Function(b) {"OK", "Print"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                                Return True
                            End Function)
                      ' Prints the main window too, so the folder gains a second PDF.
                      m.PrintPToolStripMenuItem.PerformClick()
                      Yield Function() IO.Directory.GetFiles(pdfs, "*.pdf").Length = before + 2
                  End Function)
        Dim pdf As String = IO.Directory.GetFiles(pdfs, "*.pdf").OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last()
        ' Gives the PDF printer time to finish writing the newest file. The regex matches page
        ' objects but not the /Pages tree node, so a single match means a one-page PDF.
        Threading.Thread.Sleep(2000)
        Assert.Single(Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(pdf, Text.Encoding.ASCII), "/Type\s*/Page[^s]"))
        Controller.Units(0).Registers(&HA06) = 0
    End Sub

End Class
