''' <summary>
''' Settings > Parameters: the settings of the main window's parameter tab (TabControl3's pages
''' and groups) for the unit SelCh3, and where they are changed: an option setting through
''' SelectDisp, any other value typed in. Double-click (or Enter on) a row to change it.
''' </summary>
Public Class SubDisp_Set
    Dim Lists() As ListView

    ''' <summary>
    ''' The row a value label of the main window shows (MainDisp.Display1): Lbl_001 shows 123,
    ''' Lbl_002 to Lbl_011 show 126 to 135, Lbl_014 to Lbl_020 show 319 to 325.
    ''' </summary>
    Private Shared Function RowOf(ByVal LabelNo As Integer) As Integer
        Select Case LabelNo
            Case 1
                Return 123
            Case 2 To 11
                Return LabelNo + 124
            Case 14 To 20
                Return LabelNo + 305
            Case Else
                Return LabelNo
        End Select
    End Function

    ' One row per caption Lbl_SetNNN of the main window, page by page, group by group.
    Private Sub MakeLists()
        Dim TabTips() As String = {My.Resources.SetTabmsg001, My.Resources.SetTabmsg002, My.Resources.SetTabmsg003, _
                                   My.Resources.SetTabmsg004, My.Resources.SetTabmsg005, My.Resources.SetTabmsg006}
        Lists = New ListView() {ListView1, ListView2, ListView3, ListView4, ListView5, ListView6}
        For i As Integer = 0 To 5
            TabControl1.TabPages(i).Text = MainDisp.TabControl3.TabPages(i).Text
            TabControl1.TabPages(i).ToolTipText = TabTips(i)
            For Each grb As Control In MainDisp.TabControl3.TabPages(i).Controls
                Dim captions As New List(Of Control)
                For Each c As Control In grb.Controls
                    If c.Name Like "Lbl_Set###" Then captions.Add(c)
                Next
                captions.Sort(Function(a, b) String.CompareOrdinal(a.Name, b.Name))
                For Each c As Control In captions
                    Dim item As ListViewItem = Lists(i).Items.Add(c.Text)
                    item.Tag = CInt(c.Name.Substring(7))
                    item.SubItems.Add("")
                    item.SubItems.Add("")
                Next
            Next
        Next
    End Sub

    Private Sub SubDisp_Set_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Lists Is Nothing Then MakeLists()
        CmbCH.Items.Clear()
        For i As Integer = 0 To 94
            If Devicechk(i) <> 0 Then
                CmbCH.Items.Add(Chname(i))
                If i = SelCh3 Then CmbCH.SelectedIndex = CmbCH.Items.Count - 1
            End If
        Next
        If CmbCH.SelectedIndex = -1 And CmbCH.Items.Count > 0 Then CmbCH.SelectedIndex = 0
    End Sub

    Private Sub CmbCH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH.SelectedIndexChanged
        SelCh3 = MainDisp.ChosenUnit(CmbCH.Text, SelCh3)
        CHParaSet()
    End Sub

    ''' <summary>Redraws the table for SelCh3; like MainDisp's, it clears datachangeflg.</summary>
    Public Sub CHParaSet()
        Tanei(SelCh3)
        Display1()
        AUTO_MANUALDisplay()
        datachangeflg = False
    End Sub

    ''' <summary>The value column, and the AT and RUN labels, for SelCh3.</summary>
    Public Sub Display1()
        If Lists Is Nothing Then MakeLists()
        For Each List As ListView In Lists
            For Each item As ListViewItem In List.Items
                item.SubItems(1).Text = MakeTextdata(SelCh3, RowOf(item.Tag))
            Next
        Next
        Lbl_012.Text = MakeTextdata(SelCh3, 12)
        Lbl_099.Text = MakeTextdata(SelCh3, 99)
    End Sub

    ''' <summary>
    ''' The unit column for DevNo: the main window's unit of the same row, with its temperature
    ''' unit (range code 21 of SelCh) given as that of DevNo.
    ''' </summary>
    Public Sub Tanei(ByVal DevNo As Integer)
        If Lists Is Nothing Then MakeLists()
        MainDisp.Tanei(SelCh)
        For Each List As ListView In Lists
            For Each item As ListViewItem In List.Items
                Dim Unit As Control = MainDisp.TabControl3.Controls.Find("Lbl_T" & Format(item.Tag, "000"), True).FirstOrDefault()
                If Unit Is Nothing Then
                    item.SubItems(2).Text = ""
                ElseIf Unit.Text = TempUnit(SelCh) Then
                    item.SubItems(2).Text = TempUnit(DevNo)
                Else
                    item.SubItems(2).Text = Unit.Text
                End If
            Next
        Next
    End Sub

    Private Shared Function TempUnit(ByVal DevNo As Integer) As String
        Select Case SetData(DevNo, 21)
            Case 0 To 16
                Return My.Resources.msg091
            Case 17 To 33
                Return My.Resources.msg092
            Case Else
                Return ChTemp(DevNo)
        End Select
    End Function

    ''' <summary>Manual mode (bit &amp;H800 of MonSTATUS2) as row 100 of SelCh3.</summary>
    Public Sub AUTO_MANUALDisplay()
        If (MonSTATUS2(SelCh3) And &H800) = &H800 Then
            SetData(SelCh3, 100) = 1
        Else
            SetData(SelCh3, 100) = 0
        End If
        If Lists Is Nothing Then MakeLists()
        For Each List As ListView In Lists
            For Each item As ListViewItem In List.Items
                If item.Tag = 100 Or item.Tag = 101 Then item.SubItems(1).Text = MakeTextdata(SelCh3, item.Tag)
            Next
        Next
    End Sub

    Private Sub List_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.ItemActivate, ListView2.ItemActivate, ListView3.ItemActivate, ListView4.ItemActivate, ListView5.ItemActivate, ListView6.ItemActivate
        Dim List As ListView = sender
        If List.SelectedItems.Count = 1 Then
            EditRow(RowOf(List.SelectedItems(0).Tag), List.SelectedItems(0).Text, List.SelectedItems(0).SubItems(2).Text)
        End If
    End Sub

    Private Sub Lbl_012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_012.Click
        EditRow(12, Lbl_Set012.Text, "")
    End Sub

    ''' <summary>
    ''' Changes row Row of SelCh3: an option setting through SelectDisp, any other value typed in,
    ''' checked against its limits and written (CommState 5) as SelectDisp does.
    ''' </summary>
    Private Sub EditRow(ByVal Row As Integer, ByVal Caption As String, ByVal Unit As String)
        Dim Shown As String
        Dim Typed As String
        Dim NewData As Integer
        Dim Decimals As Integer

        SetNo = Row
        Select Case Row
            Case 12, 21, 24, 32, 37, 40 To 48, 51, 54, 57, 60, 63, 64, 65, 68, 76, 77, 78, 80, 84, 87, 88, 91, 92, 93, 96, 99, 100, 102, 103, 358
                SetData2(SelCh3, SetNo) = SetData(SelCh3, SetNo)
                SelectDisp.ShowDialog()
                SelectDisp.Dispose()
                Exit Sub
        End Select

        Shown = MakeTextdata(SelCh3, Row)
        Typed = Trim(InputBox(Caption, Me.Text, Shown))
        If Typed = "" Or Typed = Shown Then Exit Sub
        If Typed Like "*#:##" And Shown Like "*:*" Then
            ' hours:minutes
            NewData = CInt(Val(Split(Typed, ":")(0))) * 60 + CInt(Val(Split(Typed, ":")(1)))
        ElseIf IsNumeric(Typed) Then
            If InStr(Shown, ".") > 0 Then Decimals = Len(Shown) - InStr(Shown, ".")
            NewData = CInt(Math.Round(Val(Typed) * 10 ^ Decimals))
        Else
            Beep()
            Exit Sub
        End If

        High_lim = Short.MaxValue
        Low_lim = Short.MinValue
        If Unit = TempUnit(SelCh3) Then Limitchk_sensor()
        Limitchk_alarm()
        If NewData > High_lim Or NewData < Low_lim Then
            Beep()
            MsgBox(MakeLimitText(Low_lim, Shown) & " ～ " & MakeLimitText(High_lim, Shown), MsgBoxStyle.Exclamation, Caption)
            Exit Sub
        End If

        SetData2(SelCh3, SetNo) = SetData(SelCh3, SetNo)
        SetData(SelCh3, SetNo) = NewData
        SetDevNo = SelCh3
        datachangeflg = True
        If Demoflg = False Then CommState = 5
    End Sub

    ' A limit in the decimals of the shown value.
    Private Shared Function MakeLimitText(ByVal Limit As Integer, ByVal Shown As String) As String
        If InStr(Shown, ".") = 0 Then Return Format(Limit, "0")
        Return Format(Limit / 10 ^ (Len(Shown) - InStr(Shown, ".")), "0." & New String("0"c, Len(Shown) - InStr(Shown, ".")))
    End Function

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        GrbErr.Visible = False
    End Sub

    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadSave.Click, BtnAllLoadSave.Click, BtnCopy.Click, BtnClose.Click
        Select Case True
            Case sender Is BtnLoadSave
                SubDisp_LoadSave.Show()
            Case sender Is BtnAllLoadSave
                SubDisp_AllLoadSave.Show()
            Case sender Is BtnCopy
                SubDisp_Copy.Show()
            Case Else
                Me.Close()
        End Select
    End Sub

End Class
