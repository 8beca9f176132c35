' Checks the main window's monitor and parameter tabs against simulated units. Each test first
' writes register values into Controller.Units, keyed by unit number, then calls StartWith with
' the units to start and an iterator. Each yielded function is a condition to wait on, and the
' statements between Yields run when StartWith advances the iterator. OnScreen reads back one real
' screen pixel, so a colour is checked as drawn and not only as set.
Imports DALNELOR
Imports DALNELOR.ACx_INT
Imports ShinkoComm_V100

Public Class ViewTest

    ' The colour that the screen shows at the middle of a cell of the table.
    Private Shared Function OnScreen(ByVal grid As DataGridView, ByVal row As Integer, ByVal col As Integer) As Integer
        ' GetCellDisplayRectangle with cutOverflow True clips the cell to its visible part.
        ' RectangleToScreen turns it into screen coordinates, and the centre pixel is copied into
        ' a 1x1 bitmap. For example, a cell at screen X 100 with width 50 is sampled at X 125.
        Dim r As Drawing.Rectangle = grid.RectangleToScreen(grid.GetCellDisplayRectangle(col, row, True))
        Using b As New Drawing.Bitmap(1, 1)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(b)
                g.CopyFromScreen(r.X + r.Width \ 2, r.Y + r.Height \ 2, 0, 0, New Drawing.Size(1, 1))
            End Using
            Return b.GetPixel(0, 0).ToArgb()
        End Using
    End Function

    <Fact>
    Public Sub MonitorShowsEachPageOfUnits()
        ' Unit 25 is added for this test only and removed in Finally, so later tests do not see
        ' it.
        Controller.Units(25) = New Controller
        Try
            For Each u As Integer In {0, 1, 2, 25}
                ' Unit u gets 100 + u, so the values 100, 101, 102 and 125 are expected to appear.
                Controller.Units(u).Registers(&HA00) = 100 + u
                Controller.Units(u).Registers(&H31) = 1370
                Controller.Units(u).Registers(&H32) = &HFF38
            Next
            StartWith({0, 1, 2, 25}, False,
                      Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                          Yield Function() m.DataGridView1.Rows(2).Cells(2).Value = "102"
                          Assert.Equal("100", m.DataGridView1.Rows(0).Cells(2).Value)
                          ' Row 3 is expected blank although four units were started, so unit 25
                          ' is not on this page of rows.
                          Assert.Equal("", m.DataGridView1.Rows(3).Cells(0).Value)
                          SetData(1, Com_0010) = 1
                          Controller.Units(0).Registers(&HA06) = &H2000
                          ' Unit 0's register &HA06 is expected to reach MonSTATUS1(0); the wait
                          ' holds until bit &H2000 appears there.
                          Yield Function() (MonSTATUS1(0) And &H2000) <> 0
                          Controller.Units(1).Registers(&HA00) = 150
                          Yield Function() m.DataGridView1.Rows(1).Cells(2).Value = "150"
                          ' The value of 1 written into SetData(1, Com_0010) is expected to
                          ' survive the refreshes that follow.
                          Assert.Equal(1S, SetData(1, Com_0010))
                          Controller.Units(0).Registers(&HA06) = &H4
                          ' The drawn pixel must equal the cell's style colour and must differ
                          ' from white; white returns once the register is cleared.
                          Yield Function() OnScreen(m.DataGridView1, 0, 8) = m.DataGridView1.Rows(0).Cells(8).Style.BackColor.ToArgb() AndAlso OnScreen(m.DataGridView1, 0, 8) <> Drawing.Color.White.ToArgb()
                          Controller.Units(0).Registers(&HA06) = 0
                          Yield Function() OnScreen(m.DataGridView1, 0, 8) = Drawing.Color.White.ToArgb()
                          ' In the bar view, BarGraph1 to BarGraph3 are expected to show units 0
                          ' to 2, and BarGraph4 is expected hidden.
                          m.RadioButton2.PerformClick()
                          Yield Function() m.BarGraph3.Visible AndAlso m.BarGraph3.LCrtVal.Text = "102"
                          Assert.Equal("00", m.BarGraph1.GroupBox1.Text)
                          Assert.Equal("1370", m.BarGraph1.LMax.Text)
                          Assert.False(m.BarGraph4.Visible)
                          ' The second tab holds the next page, where BarGraph6 is expected to
                          ' show unit 25 with 125 and the first page's graphs are expected hidden.
                          m.TabControl2.SelectedIndex = 1
                          Yield Function() m.BarGraph6.Visible
                          Assert.Equal("25", m.BarGraph6.GroupBox1.Text)
                          Assert.Equal("125", m.BarGraph6.LCrtVal.Text)
                          Assert.False(m.BarGraph1.Visible)
                      End Function)
        Finally
            Controller.Units.Remove(25)
        End Try
    End Sub

    <Fact>
    Public Sub ParameterTabShowsAndSetsTheChosenUnit()
        With Controller.Units(1).Registers
            .Item(&H1110) = 321
            .Item(&H2011) = 10 : .Item(&H2013) = 100 : .Item(&H2014) = 20
            ' Registers &H10 and &H90 start at 0, so the later change of &H10 to 1 can only come
            ' from the button.
            .Item(&H10) = 0 : .Item(&H90) = 0
        End With
        StartWith({0, 1}, False,
                  Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                      m.TabControl1.SelectedIndex = 1
                      ' Index 1 picks unit 1, which SelCh is expected to hold afterwards.
                      m.CmbCH.SelectedIndex = 1
                      Yield Function() m.Lbl_001.Text = "321"
                      Assert.Equal(1, SelCh)
                      Yield Function() m.BtnAT.Visible
                      ' Clicking BtnAT is expected to write 1 into unit 1's register &H10.
                      m.BtnAT.PerformClick()
                      Yield Function() Controller.Units(1).Registers(&H10) = 1
                      m.CmbCH2.SelectedIndex = 1
                      m.BtnPROG.PerformClick()
                      Yield Function() m.Lbl_PSet123.Text = "Step 1 SV"
                      Assert.Equal("Steps 1-2", m.StepTabPage1.Text)
                      ' A second click of BtnPROG switches the labels from step naming to memory
                      ' naming.
                      m.BtnPROG.PerformClick()
                      Yield Function() m.Lbl_PSet123.Text = "Memory 1 SV"
                      Assert.Equal("Memories 1-2", m.StepTabPage1.Text)
                  End Function)
    End Sub

End Class
