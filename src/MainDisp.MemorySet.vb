' Counts how many of four settings for the selected channel are switched on and shows a matching
' number of pages in a tab control. MemorySet resets the shared ACx_INT.EIMemory count, fills it
' from ACx_INT.SetData entries 40 to 43 for ACx_INT.SelCh2, then uses that count to pick which of
' pages 0 to 7 _tabPageManager shows. SelCh2 and the SetData values should be set before calling,
' since each call reads them once.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    Public Sub MemorySet()
        ' The count is rebuilt from zero on each call, so an earlier channel's value never carries
        ' over; it stays 0 when bit 0 of MonOPUSE is clear.
        ACx_INT.EIMemory = 0
        '//EI & CH設定
        If ((ACx_INT.MonOPUSE(ACx_INT.SelCh2) And 1) = 1) Then
            ' An entry adds one only when it equals exactly 1, so other non-zero values do not
            ' count; for example entries 1, 0, 1, 1 give a count of 3.
            If (ACx_INT.SetData(ACx_INT.SelCh2, 40) = 1) Then ACx_INT.EIMemory = ACx_INT.EIMemory + 1
            If (ACx_INT.SetData(ACx_INT.SelCh2, 41) = 1) Then ACx_INT.EIMemory = ACx_INT.EIMemory + 1
            If (ACx_INT.SetData(ACx_INT.SelCh2, 42) = 1) Then ACx_INT.EIMemory = ACx_INT.EIMemory + 1
            If (ACx_INT.SetData(ACx_INT.SelCh2, 43) = 1) Then ACx_INT.EIMemory = ACx_INT.EIMemory + 1
        End If

        '//TAB設定
        Select Case ACx_INT.EIMemory
            ' The count can only be 0 to 4, so these five cases cover every outcome, and each case
            ' sets all eight pages.
            Case 0
                ' The integer 0 converts to False here, hiding the whole tab control as well as
                ' every page.
                TabControl5.Visible = 0
                _tabPageManager.ChangeTabPageVisible(0, False)
                _tabPageManager.ChangeTabPageVisible(1, False)
                _tabPageManager.ChangeTabPageVisible(2, False)
                _tabPageManager.ChangeTabPageVisible(3, False)
                _tabPageManager.ChangeTabPageVisible(4, False)
                _tabPageManager.ChangeTabPageVisible(5, False)
                _tabPageManager.ChangeTabPageVisible(6, False)
                _tabPageManager.ChangeTabPageVisible(7, False)
            Case 1
                TabControl5.Visible = True
                _tabPageManager.ChangeTabPageVisible(0, True)
                _tabPageManager.ChangeTabPageVisible(1, False)
                _tabPageManager.ChangeTabPageVisible(2, False)
                _tabPageManager.ChangeTabPageVisible(3, False)
                _tabPageManager.ChangeTabPageVisible(4, False)
                _tabPageManager.ChangeTabPageVisible(5, False)
                _tabPageManager.ChangeTabPageVisible(6, False)
                _tabPageManager.ChangeTabPageVisible(7, False)
            Case 2
                TabControl5.Visible = True
                _tabPageManager.ChangeTabPageVisible(0, True)
                _tabPageManager.ChangeTabPageVisible(1, True)
                _tabPageManager.ChangeTabPageVisible(2, False)
                _tabPageManager.ChangeTabPageVisible(3, False)
                _tabPageManager.ChangeTabPageVisible(4, False)
                _tabPageManager.ChangeTabPageVisible(5, False)
                _tabPageManager.ChangeTabPageVisible(6, False)
                _tabPageManager.ChangeTabPageVisible(7, False)

            ' A count of 3 shows pages 0 through 3, four pages in all.
            Case 3
                TabControl5.Visible = True
                _tabPageManager.ChangeTabPageVisible(0, True)
                _tabPageManager.ChangeTabPageVisible(1, True)
                _tabPageManager.ChangeTabPageVisible(2, True)
                _tabPageManager.ChangeTabPageVisible(3, True)
                _tabPageManager.ChangeTabPageVisible(4, False)
                _tabPageManager.ChangeTabPageVisible(5, False)
                _tabPageManager.ChangeTabPageVisible(6, False)
                _tabPageManager.ChangeTabPageVisible(7, False)
            ' Only a count of 4 shows all eight pages.
            Case 4
                TabControl5.Visible = True
                _tabPageManager.ChangeTabPageVisible(0, True)
                _tabPageManager.ChangeTabPageVisible(1, True)
                _tabPageManager.ChangeTabPageVisible(2, True)
                _tabPageManager.ChangeTabPageVisible(3, True)
                _tabPageManager.ChangeTabPageVisible(4, True)
                _tabPageManager.ChangeTabPageVisible(5, True)
                _tabPageManager.ChangeTabPageVisible(6, True)
                _tabPageManager.ChangeTabPageVisible(7, True)
        End Select
    End Sub

End Class
