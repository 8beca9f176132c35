' Exercises the chart tab through StartWith with unit 0 picked. Each test seeds
' Controller.Units(0) registers, then uses PVLineEverySecond to switch the unit's line on and set
' a one-second sample time. It then drives logging, tracing or the scale buttons and checks files,
' flags and computed chart points. A button that opens a modal dialog is answered by a Later
' callback registered before the click, and each yielded condition holds the script until it is
' true.
Imports DALNELOR
Imports DALNELOR.ACx_INT
Imports ShinkoComm_V100

Public Class ChartTest

    ' The PV line of the unit shown switched on with the colour dialog's choice, and one sample a second.
    Private Shared Iterator Function PVLineEverySecond(ByVal m As MainDisp) As IEnumerable(Of Func(Of Boolean))
        m.TabControl1.SelectedIndex = 3
        ' The colour dialog opens modally inside Cmd_Color1's click, so its OK must be scheduled
        ' first; the callback returns False until a CommonDialog window is shown.
        Later(Function()
                  Dim f As Form = Dialog("CommonDialog")
                  If f Is Nothing Then Return False
                  Click(f, "OK")
                  Return True
              End Function)
        m.Cmd_Color1.PerformClick()
        ' StartWith polls this every 100 ms, so the script goes on only once PVCheck(0) has become
        ' 1.
        Yield Function() PVCheck(0) = 1
        Later(Function() Typed("1"))
        m.Cmd_Time.PerformClick()
        Yield Function() m.Lbl_T2.Text = "1"
    End Function

    ' A click on a check box, as a user gives it.
    Private Shared Sub Tick(ByVal box As CheckBox)
        ' OnClick is protected, hence reflection; unlike setting Checked, it runs the Click
        ' handlers a real click runs.
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ' The time of a log row.
    Private Shared Function RowTime(ByVal row As String) As Date
        ' Field 1 with its surrounding double quotes trimmed goes through CDate, e.g. a row
        ' 1,"12:00:05",... gives 12:00:05.
        Return CDate(row.Split(","c)(1).Trim(""""c))
    End Function

    <Fact>
    Public Sub LoggingWritesTheUnitsValues()
        Controller.Units(0).Registers(&HA00) = 123
        ' The Logging folder is counted before the run, and the count after must be exactly one
        ' higher.
        Dim before As Integer = IO.Directory.GetFiles(AppFile("Logging")).Length
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      For Each c As Func(Of Boolean) In PVLineEverySecond(m)
                          Yield c
                      Next
                      Assert.StartsWith("1,", IO.File.ReadAllLines(AppFile(ChartPVFile))(0))
                      Later(Function() Typed("2"))
                      m.Cmd_Time.PerformClick()
                      Yield Function() m.Lbl_T2.Text = "2"
                      ' The click is made only once the caption reads Logging start, so it starts
                      ' logging rather than stopping it.
                      Yield Function() m.CmdLogging.Text = "Logging start"
                      m.CmdLogging.PerformClick()
                      Assert.False(TraceStartflg)
                      ' Four lines are awaited so that rows 1 to 3, read after logging stops, are
                      ' all present.
                      Yield Function() m.LblLogging.Text <> "" AndAlso IO.File.Exists(m.LblLogging.Text) AndAlso IO.File.ReadAllLines(m.LblLogging.Text).Length >= 4
                      m.CmdLogging.PerformClick()
                      Assert.False(LogStartflg)
                      Dim log() As String = IO.File.ReadAllLines(m.LblLogging.Text)
                      Assert.Equal("""Unit 00_PV""", log(1).Split(","c)(2))
                      Assert.Equal("""123""", log(3).Split(","c)(2))
                      ' Rows 2 and 3 must lie at least two seconds apart, matching the sample time
                      ' of 2 typed above.
                      Assert.True(RowTime(log(3)) - RowTime(log(2)) >= TimeSpan.FromSeconds(2))
                  End Function)
        Assert.Equal(before + 1, IO.Directory.GetFiles(AppFile("Logging")).Length)
        DeleteAppFile(ChartPVFile)
        DeleteAppFile(DataFile1)
    End Sub

    <Fact>
    Public Sub TraceRecordsThePointsOnTheScale()
        Controller.Units(0).Registers(&HA00) = 123
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      For Each c As Func(Of Boolean) In PVLineEverySecond(m)
                          Yield c
                      Next
                      ' Both synchro boxes go through Tick so their handlers run; one CmdTrace
                      ' click must then set both TraceStartflg and LogStartflg.
                      Tick(m.CkbSynchro)
                      Tick(m.CkbSynchro2)
                      m.CmdTrace.PerformClick()
                      Assert.True(TraceStartflg)
                      Assert.True(LogStartflg)
                      ' At least two dots are awaited so that point index 1 exists for the checks
                      ' below.
                      Yield Function() Dotcount >= 2
                      m.CmdTrace.PerformClick()
                      Assert.False(TraceStartflg)
                      Assert.False(LogStartflg)
                      ' Worked value: 400 / 250 = 1.6 and (400 - 123) / 1.6 = 173.125, to two
                      ' decimals.
                      Assert.Equal((400 - 123) / (400 / 250), PVY2(0, 1), 2)
                      ' Worked value: 3 * 700 / 27000 = 0.0778, to four decimals.
                      Assert.Equal(3 * 700 / 27000, PVX2(0, 1), 4)
                  End Function)
        DeleteAppFile(ChartPVFile)
        DeleteAppFile(DataFile1)
    End Sub

    <Fact>
    Public Sub ScaleChangeIsKeptForTheNextStart()
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.TabControl1.SelectedIndex = 3
                      Later(Function() Typed("500"))
                      m.Cmd_SH.PerformClick()
                      Yield Function() m.Lbl_High1.Text = "500"
                      Dim asked As Boolean
                      ' asked records whether the Division prompt was answered, so the script can
                      ' wait on it.
                      Later(Function()
                                asked = Typed("300")
                                Return asked
                            End Function)
                      m.Cmd_Division.PerformClick()
                      Yield Function() asked
                      ' The label reads 4 after 300 was typed, and the second start must show the
                      ' same 4.
                      Assert.Equal("4", m.Lbl_Division1.Text)
                  End Function)
        ' KeepingSettings clears registry settings again for this start, and DataFile1 is deleted
        ' only after it.
        StartWith({0}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      Assert.Equal("500", m.Lbl_High1.Text)
                      Assert.Equal("4", m.Lbl_Division1.Text)
                      ' Worked value: 500 / 250 = 2.
                      Assert.Equal(500 / 250, Scaldot_Y, 4)
                  End Function)
        DeleteAppFile(DataFile1)
    End Sub

End Class
