''' <summary>
''' Shows the mail settings from the shared MailUser array and MailPass in text boxes and, on OK,
''' copies the edited texts back. Unless Demoflg is set, OK then stores the password with
''' SaveSetting and writes the six MailUser entries to MailUser.dat, which is left read-only. Cancel
''' only closes the form.
''' </summary>
Public Class SubDisp_MailUser

    Private Sub SubDisp_MailUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TxtSMTP.Text = MailUser(0)              ' SMTPサーバー
        ' MailUser indices do not follow screen order: 5 is the account, while 1 to 4 are the
        ' addresses, subject and body, and the save handler uses the same mapping.
        TxtAccount.Text = MailUser(5)           ' アカウント
        TxtPassword.Text = MailPass             ' パスワード
        TxtReAdress.Text = MailUser(1)          ' 発信元アドレス
        TxtTrAdress.Text = MailUser(2)          ' 送信先アドレス
        TxtSubject.Text = MailUser(3)           ' メールタイトル
        TxtBody.Text = MailUser(4)              ' メール本文
        TxtPassword.PasswordChar = "*"c         ' パスワードは「*」表示

    End Sub

    Private Sub MyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, BtnCancel.Click
        If sender Is BtnOK Then
            MailUser(0) = TxtSMTP.Text          ' SMTPサーバー
            MailUser(1) = TxtReAdress.Text      ' 発信元アドレス
            MailUser(2) = TxtTrAdress.Text      ' 送信先アドレス
            MailUser(3) = TxtSubject.Text       ' メールタイトル
            MailUser(4) = TxtBody.Text          ' メール本文
            MailUser(5) = TxtAccount.Text       ' アカウント
            MailPass = TxtPassword.Text         ' パスワード
            If Demoflg = False Then
                ' The password goes to the settings store through SaveSetting, not to
                ' MailUser.dat, which holds only MailUser(0) to MailUser(5).
                Call SaveSetting(REGNAME1, REGNAME2, "MailPass", TxtPassword.Text)
                Dim fileNo As Integer
                Dim attr1, attr2 As FileAttribute
                If System.IO.File.Exists("MailUser.dat") Then
                    ' Clears the read-only flag from the last save so that the file can be
                    ' reopened for Output.
                    attr1 = attr2 And Not FileAttribute.ReadOnly
                    IO.File.SetAttributes("MailUser.dat", attr1)
                End If
                fileNo = FreeFile()
                FileOpen(fileNo, "MailUser.dat", OpenMode.Output)
                For i As Integer = 0 To 5
                    WriteLine(fileNo, MailUser(i))
                Next
                FileClose(fileNo)
                ' The file stays read-only until the next OK.
                System.IO.File.SetAttributes("MailUser.dat", IO.FileAttributes.ReadOnly)
            End If
        End If
        Close()
    End Sub

End Class
