''' <summary>
''' Settings > User unit: edits the unit text ChTemp() of a unit; OK saves all 95 to
''' Temperature.dat in the order Main reads them.
''' </summary>
Public Class SubDisp_Temperature
    ''' <summary>
    ''' Index into Chname, ChTemp and Devicechk of the unit picked in CmbCH; it stays 0 until a name
    ''' matches.
    ''' </summary>
    Dim DevCh As Integer

    Private Sub SubDisp_Temperature_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CmbCH.Items.Clear()
        For i As Integer = 0 To 94
            If Devicechk(i) <> 0 Then
                CmbCH.Items.Add(Chname(i))
                ' Selecting the first added unit fires SelectedIndexChanged, so TxtTemp shows that
                ' unit's text as soon as the form loads.
                If CmbCH.SelectedIndex = -1 Then CmbCH.SelectedIndex = 0
            End If
        Next
    End Sub

    Private Sub CmbCH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCH.SelectedIndexChanged
        ' Finds the index by name; if two units share a name, the last one wins.
        For i As Integer = 0 To 94
            If CmbCH.Text = Chname(i) Then DevCh = i
        Next
        TxtTemp.Text = ChTemp(DevCh)
    End Sub

    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click
        ' Cancel, or OK with no unit listed, closes without saving.
        If sender Is BtnOK And CmbCH.SelectedIndex <> -1 Then
            ChTemp(DevCh) = TxtTemp.Text
            If Demoflg = False Then
                Dim fileNo As Integer
                If System.IO.File.Exists(TemperatureFile) Then
                    ' The file is left read-only after every save, so the attribute is cleared
                    ' before the file is overwritten.
                    IO.File.SetAttributes(TemperatureFile, IO.FileAttributes.Normal)
                End If
                fileNo = FreeFile()
                FileOpen(fileNo, TemperatureFile, OpenMode.Output)
                For i As Integer = 0 To 94
                    WriteLine(fileNo, ChTemp(i))
                Next
                FileClose(fileNo)
                System.IO.File.SetAttributes(TemperatureFile, IO.FileAttributes.ReadOnly)
            End If
            ' Set in demo mode too, where nothing is written, so the in-memory edit is still
            ' marked as a change.
            datachangeflg = True
        End If
        Close()
    End Sub
End Class
