<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubDisp_PassChg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubDisp_PassChg))
        Me.TxtPass = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.TxtNewpass1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNewpass2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TxtPass
        '
        Me.TxtPass.AccessibleDescription = Nothing
        Me.TxtPass.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtPass, "TxtPass")
        Me.TxtPass.BackgroundImage = Nothing
        Me.TxtPass.Name = "TxtPass"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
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
        'TxtNewpass1
        '
        Me.TxtNewpass1.AccessibleDescription = Nothing
        Me.TxtNewpass1.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtNewpass1, "TxtNewpass1")
        Me.TxtNewpass1.BackgroundImage = Nothing
        Me.TxtNewpass1.Name = "TxtNewpass1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TxtNewpass2
        '
        Me.TxtNewpass2.AccessibleDescription = Nothing
        Me.TxtNewpass2.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtNewpass2, "TxtNewpass2")
        Me.TxtNewpass2.BackgroundImage = Nothing
        Me.TxtNewpass2.Name = "TxtNewpass2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'SubDisp_PassChg
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TxtNewpass2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtNewpass1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtPass)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Font = Nothing
        Me.Name = "SubDisp_PassChg"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtPass As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TxtNewpass1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtNewpass2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
