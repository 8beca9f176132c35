<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubDisp_MailUser
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubDisp_MailUser))
        Me.LblTrAdress = New System.Windows.Forms.Label
        Me.LblReAdress = New System.Windows.Forms.Label
        Me.LblSMTP = New System.Windows.Forms.Label
        Me.TxtTrAdress = New System.Windows.Forms.TextBox
        Me.TxtReAdress = New System.Windows.Forms.TextBox
        Me.TxtSMTP = New System.Windows.Forms.TextBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.LblSubject = New System.Windows.Forms.Label
        Me.TxtSubject = New System.Windows.Forms.TextBox
        Me.LblBody = New System.Windows.Forms.Label
        Me.TxtBody = New System.Windows.Forms.TextBox
        Me.TxtAccount = New System.Windows.Forms.TextBox
        Me.TxtPassword = New System.Windows.Forms.TextBox
        Me.LblAccount = New System.Windows.Forms.Label
        Me.LblPassword = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LblTrAdress
        '
        Me.LblTrAdress.AccessibleDescription = Nothing
        Me.LblTrAdress.AccessibleName = Nothing
        resources.ApplyResources(Me.LblTrAdress, "LblTrAdress")
        Me.LblTrAdress.Font = Nothing
        Me.LblTrAdress.Name = "LblTrAdress"
        '
        'LblReAdress
        '
        Me.LblReAdress.AccessibleDescription = Nothing
        Me.LblReAdress.AccessibleName = Nothing
        resources.ApplyResources(Me.LblReAdress, "LblReAdress")
        Me.LblReAdress.Font = Nothing
        Me.LblReAdress.Name = "LblReAdress"
        '
        'LblSMTP
        '
        Me.LblSMTP.AccessibleDescription = Nothing
        Me.LblSMTP.AccessibleName = Nothing
        resources.ApplyResources(Me.LblSMTP, "LblSMTP")
        Me.LblSMTP.Font = Nothing
        Me.LblSMTP.Name = "LblSMTP"
        '
        'TxtTrAdress
        '
        Me.TxtTrAdress.AccessibleDescription = Nothing
        Me.TxtTrAdress.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtTrAdress, "TxtTrAdress")
        Me.TxtTrAdress.BackgroundImage = Nothing
        Me.TxtTrAdress.Font = Nothing
        Me.TxtTrAdress.Name = "TxtTrAdress"
        '
        'TxtReAdress
        '
        Me.TxtReAdress.AccessibleDescription = Nothing
        Me.TxtReAdress.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtReAdress, "TxtReAdress")
        Me.TxtReAdress.BackgroundImage = Nothing
        Me.TxtReAdress.Font = Nothing
        Me.TxtReAdress.Name = "TxtReAdress"
        '
        'TxtSMTP
        '
        Me.TxtSMTP.AccessibleDescription = Nothing
        Me.TxtSMTP.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtSMTP, "TxtSMTP")
        Me.TxtSMTP.BackgroundImage = Nothing
        Me.TxtSMTP.Font = Nothing
        Me.TxtSMTP.Name = "TxtSMTP"
        '
        'BtnOK
        '
        Me.BtnOK.AccessibleDescription = Nothing
        Me.BtnOK.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnOK, "BtnOK")
        Me.BtnOK.BackgroundImage = Nothing
        Me.BtnOK.Font = Nothing
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.AccessibleDescription = Nothing
        Me.BtnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnCancel, "BtnCancel")
        Me.BtnCancel.BackgroundImage = Nothing
        Me.BtnCancel.Font = Nothing
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'LblSubject
        '
        Me.LblSubject.AccessibleDescription = Nothing
        Me.LblSubject.AccessibleName = Nothing
        resources.ApplyResources(Me.LblSubject, "LblSubject")
        Me.LblSubject.Font = Nothing
        Me.LblSubject.Name = "LblSubject"
        '
        'TxtSubject
        '
        Me.TxtSubject.AccessibleDescription = Nothing
        Me.TxtSubject.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtSubject, "TxtSubject")
        Me.TxtSubject.BackgroundImage = Nothing
        Me.TxtSubject.Font = Nothing
        Me.TxtSubject.Name = "TxtSubject"
        '
        'LblBody
        '
        Me.LblBody.AccessibleDescription = Nothing
        Me.LblBody.AccessibleName = Nothing
        resources.ApplyResources(Me.LblBody, "LblBody")
        Me.LblBody.Font = Nothing
        Me.LblBody.Name = "LblBody"
        '
        'TxtBody
        '
        Me.TxtBody.AccessibleDescription = Nothing
        Me.TxtBody.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtBody, "TxtBody")
        Me.TxtBody.BackgroundImage = Nothing
        Me.TxtBody.Font = Nothing
        Me.TxtBody.Name = "TxtBody"
        '
        'TxtAccount
        '
        Me.TxtAccount.AccessibleDescription = Nothing
        Me.TxtAccount.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtAccount, "TxtAccount")
        Me.TxtAccount.BackgroundImage = Nothing
        Me.TxtAccount.Font = Nothing
        Me.TxtAccount.Name = "TxtAccount"
        '
        'TxtPassword
        '
        Me.TxtPassword.AccessibleDescription = Nothing
        Me.TxtPassword.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtPassword, "TxtPassword")
        Me.TxtPassword.BackgroundImage = Nothing
        Me.TxtPassword.Font = Nothing
        Me.TxtPassword.Name = "TxtPassword"
        '
        'LblAccount
        '
        Me.LblAccount.AccessibleDescription = Nothing
        Me.LblAccount.AccessibleName = Nothing
        resources.ApplyResources(Me.LblAccount, "LblAccount")
        Me.LblAccount.Font = Nothing
        Me.LblAccount.Name = "LblAccount"
        '
        'LblPassword
        '
        Me.LblPassword.AccessibleDescription = Nothing
        Me.LblPassword.AccessibleName = Nothing
        resources.ApplyResources(Me.LblPassword, "LblPassword")
        Me.LblPassword.Font = Nothing
        Me.LblPassword.Name = "LblPassword"
        '
        'SubDisp_MailUser
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.LblPassword)
        Me.Controls.Add(Me.LblAccount)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.TxtAccount)
        Me.Controls.Add(Me.LblBody)
        Me.Controls.Add(Me.TxtBody)
        Me.Controls.Add(Me.LblSubject)
        Me.Controls.Add(Me.TxtSubject)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.LblTrAdress)
        Me.Controls.Add(Me.LblReAdress)
        Me.Controls.Add(Me.LblSMTP)
        Me.Controls.Add(Me.TxtTrAdress)
        Me.Controls.Add(Me.TxtReAdress)
        Me.Controls.Add(Me.TxtSMTP)
        Me.Font = Nothing
        Me.Name = "SubDisp_MailUser"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTrAdress As System.Windows.Forms.Label
    Friend WithEvents LblReAdress As System.Windows.Forms.Label
    Friend WithEvents LblSMTP As System.Windows.Forms.Label
    Friend WithEvents TxtTrAdress As System.Windows.Forms.TextBox
    Friend WithEvents TxtReAdress As System.Windows.Forms.TextBox
    Friend WithEvents TxtSMTP As System.Windows.Forms.TextBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents LblSubject As System.Windows.Forms.Label
    Friend WithEvents TxtSubject As System.Windows.Forms.TextBox
    Friend WithEvents LblBody As System.Windows.Forms.Label
    Friend WithEvents TxtBody As System.Windows.Forms.TextBox
    Friend WithEvents TxtAccount As System.Windows.Forms.TextBox
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents LblAccount As System.Windows.Forms.Label
    Friend WithEvents LblPassword As System.Windows.Forms.Label
End Class
