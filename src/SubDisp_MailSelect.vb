''' <summary>
''' Builds twelve check boxes when the form loads and ticks each one from the matching entry of the
''' shared MailSelect array. On OK, the ticks are written back to that array as 1 or 0. Unless
''' Demoflg is set, OK also saves all twelve values to MailSelect.dat and marks the file read-only.
''' Cancel closes the form without changing anything.
''' </summary>
Public Class SubDisp_MailSelect
    Dim MyCheckBoxes() As CheckBox

    Private Sub SubDisp_MailSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An upper bound of 11 gives twelve slots, indices 0 to 11, matching both loops and the
        ' twelve resource texts below.
        ReDim MyCheckBoxes(11)

        For i As Integer = 0 To 11
            MyCheckBoxes(i) = New CheckBox

            MyCheckBoxes(i).Height = 20                 'CheckBoxの高さを指定
            MyCheckBoxes(i).Width = 150                 'CheckBoxの幅を指定
            ' Boxes go in three columns: indices 0-4 at Left 20, 5-9 at 200 and 10-11 at 380.
            ' Within a column each box sits 30 pixels below the previous one, starting at Top 50,
            ' so index 7 gets Top (7-5)*30+50 = 110.
            MyCheckBoxes(i).Name = "MyCheckBox" & i.ToString  'CheckBoxに名前を付ける

            'フォーム上での表示される場所を指定する
            If i > 9 Then
                MyCheckBoxes(i).Left = 380                  'フォーム左からの位置
                MyCheckBoxes(i).Top = (i - 10) * 30 + 50    'フォーム上からの位置
            ElseIf i > 4 Then
                MyCheckBoxes(i).Left = 200                  'フォーム左からの位置
                MyCheckBoxes(i).Top = (i - 5) * 30 + 50     'フォーム上からの位置
            Else
                MyCheckBoxes(i).Left = 20                  'フォーム左からの位置
                MyCheckBoxes(i).Top = i * 30 + 50          'フォーム上からの位置
            End If
            Me.Controls.Add(MyCheckBoxes(i))                 'フォームにCheckBoxを登録する

            ' Any value other than 1, including 0, leaves the box unticked.
            If MailSelect(i) = 1 Then                      ' 起動元によって初期値が異なる
                MyCheckBoxes(i).Checked = True
            Else
                MyCheckBoxes(i).Checked = False
            End If
        Next i

        ' Texts are assigned after the loop, one resource string per index, so each label follows
        ' MailSelect index order.
        MyCheckBoxes(0).Text = My.Resources.MailSelectmsg001
        MyCheckBoxes(1).Text = My.Resources.MailSelectmsg002
        MyCheckBoxes(2).Text = My.Resources.MailSelectmsg003
        MyCheckBoxes(3).Text = My.Resources.MailSelectmsg004
        MyCheckBoxes(4).Text = My.Resources.MailSelectmsg005
        MyCheckBoxes(5).Text = My.Resources.MailSelectmsg006
        MyCheckBoxes(6).Text = My.Resources.MailSelectmsg007
        MyCheckBoxes(7).Text = My.Resources.MailSelectmsg008
        MyCheckBoxes(8).Text = My.Resources.MailSelectmsg009
        MyCheckBoxes(9).Text = My.Resources.MailSelectmsg010
        MyCheckBoxes(10).Text = My.Resources.MailSelectmsg011
        MyCheckBoxes(11).Text = My.Resources.MailSelectmsg012

    End Sub

    Private Sub My_Btn(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click
        ' Both buttons share this handler, but only OK copies the ticks back; either button ends
        ' by closing the form.
        If sender Is BtnOK Then
            For i As Integer = 0 To 11
                If MyCheckBoxes(i).Checked Then
                    MailSelect(i) = 1
                Else
                    MailSelect(i) = 0
                End If
            Next i
            If Demoflg = False Then
                Dim fileNo As Integer
                Dim attr1, attr2 As FileAttribute
                If System.IO.File.Exists("MailSelect.dat") Then
                    ' Drops the read-only flag left by the previous save so that FileOpen in
                    ' Output mode can overwrite the file.
                    attr1 = attr2 And Not FileAttribute.ReadOnly
                    IO.File.SetAttributes("MailSelect.dat", attr1)
                End If
                fileNo = FreeFile()
                ' Output mode replaces the whole file, writing one value per line in index order 0
                ' to 11.
                FileOpen(fileNo, "MailSelect.dat", OpenMode.Output)
                For i As Integer = 0 To 11
                    WriteLine(fileNo, MailSelect(i))
                Next
                FileClose(fileNo)
                ' Marks the file read-only again after writing; the next save clears this flag
                ' first in the check above.
                System.IO.File.SetAttributes("MailSelect.dat", IO.FileAttributes.ReadOnly)
            End If
        End If
        Close()
    End Sub

End Class
