<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubDisp_Com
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubDisp_Com))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbPort = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbSpeed = New System.Windows.Forms.ComboBox()
        Me.CmbDatabit = New System.Windows.Forms.ComboBox()
        Me.CmbStopbit = New System.Windows.Forms.ComboBox()
        Me.CmbTimeout = New System.Windows.Forms.ComboBox()
        Me.CmbSend = New System.Windows.Forms.ComboBox()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.CmbParity = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CkbDemo = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'CmbPort
        '
        Me.CmbPort.AccessibleDescription = Nothing
        Me.CmbPort.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbPort, "CmbPort")
        Me.CmbPort.BackgroundImage = Nothing
        Me.CmbPort.Font = Nothing
        Me.CmbPort.FormattingEnabled = True
        Me.CmbPort.Items.AddRange(New Object() {resources.GetString("CmbPort.Items"), resources.GetString("CmbPort.Items1"), resources.GetString("CmbPort.Items2"), resources.GetString("CmbPort.Items3"), resources.GetString("CmbPort.Items4"), resources.GetString("CmbPort.Items5"), resources.GetString("CmbPort.Items6"), resources.GetString("CmbPort.Items7")})
        Me.CmbPort.Name = "CmbPort"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'CmbSpeed
        '
        Me.CmbSpeed.AccessibleDescription = Nothing
        Me.CmbSpeed.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbSpeed, "CmbSpeed")
        Me.CmbSpeed.BackgroundImage = Nothing
        Me.CmbSpeed.Font = Nothing
        Me.CmbSpeed.FormattingEnabled = True
        Me.CmbSpeed.Items.AddRange(New Object() {resources.GetString("CmbSpeed.Items"), resources.GetString("CmbSpeed.Items1"), resources.GetString("CmbSpeed.Items2")})
        Me.CmbSpeed.Name = "CmbSpeed"
        '
        'CmbDatabit
        '
        Me.CmbDatabit.AccessibleDescription = Nothing
        Me.CmbDatabit.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbDatabit, "CmbDatabit")
        Me.CmbDatabit.BackgroundImage = Nothing
        Me.CmbDatabit.Font = Nothing
        Me.CmbDatabit.FormattingEnabled = True
        Me.CmbDatabit.Items.AddRange(New Object() {resources.GetString("CmbDatabit.Items"), resources.GetString("CmbDatabit.Items1")})
        Me.CmbDatabit.Name = "CmbDatabit"
        '
        'CmbStopbit
        '
        Me.CmbStopbit.AccessibleDescription = Nothing
        Me.CmbStopbit.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbStopbit, "CmbStopbit")
        Me.CmbStopbit.BackgroundImage = Nothing
        Me.CmbStopbit.Font = Nothing
        Me.CmbStopbit.FormattingEnabled = True
        Me.CmbStopbit.Items.AddRange(New Object() {resources.GetString("CmbStopbit.Items"), resources.GetString("CmbStopbit.Items1")})
        Me.CmbStopbit.Name = "CmbStopbit"
        '
        'CmbTimeout
        '
        Me.CmbTimeout.AccessibleDescription = Nothing
        Me.CmbTimeout.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbTimeout, "CmbTimeout")
        Me.CmbTimeout.BackgroundImage = Nothing
        Me.CmbTimeout.Font = Nothing
        Me.CmbTimeout.FormattingEnabled = True
        Me.CmbTimeout.Items.AddRange(New Object() {resources.GetString("CmbTimeout.Items"), resources.GetString("CmbTimeout.Items1"), resources.GetString("CmbTimeout.Items2"), resources.GetString("CmbTimeout.Items3"), resources.GetString("CmbTimeout.Items4"), resources.GetString("CmbTimeout.Items5"), resources.GetString("CmbTimeout.Items6"), resources.GetString("CmbTimeout.Items7"), resources.GetString("CmbTimeout.Items8"), resources.GetString("CmbTimeout.Items9"), resources.GetString("CmbTimeout.Items10"), resources.GetString("CmbTimeout.Items11"), resources.GetString("CmbTimeout.Items12"), resources.GetString("CmbTimeout.Items13")})
        Me.CmbTimeout.Name = "CmbTimeout"
        '
        'CmbSend
        '
        Me.CmbSend.AccessibleDescription = Nothing
        Me.CmbSend.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbSend, "CmbSend")
        Me.CmbSend.BackgroundImage = Nothing
        Me.CmbSend.Font = Nothing
        Me.CmbSend.FormattingEnabled = True
        Me.CmbSend.Items.AddRange(New Object() {resources.GetString("CmbSend.Items"), resources.GetString("CmbSend.Items1"), resources.GetString("CmbSend.Items2"), resources.GetString("CmbSend.Items3"), resources.GetString("CmbSend.Items4"), resources.GetString("CmbSend.Items5"), resources.GetString("CmbSend.Items6"), resources.GetString("CmbSend.Items7"), resources.GetString("CmbSend.Items8"), resources.GetString("CmbSend.Items9"), resources.GetString("CmbSend.Items10")})
        Me.CmbSend.Name = "CmbSend"
        '
        'BtnOk
        '
        Me.BtnOk.AccessibleDescription = Nothing
        Me.BtnOk.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnOk, "BtnOk")
        Me.BtnOk.BackgroundImage = Nothing
        Me.BtnOk.Font = Nothing
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.UseVisualStyleBackColor = True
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
        'CmbParity
        '
        Me.CmbParity.AccessibleDescription = Nothing
        Me.CmbParity.AccessibleName = Nothing
        resources.ApplyResources(Me.CmbParity, "CmbParity")
        Me.CmbParity.BackgroundImage = Nothing
        Me.CmbParity.Font = Nothing
        Me.CmbParity.FormattingEnabled = True
        Me.CmbParity.Items.AddRange(New Object() {resources.GetString("CmbParity.Items"), resources.GetString("CmbParity.Items1"), resources.GetString("CmbParity.Items2")})
        Me.CmbParity.Name = "CmbParity"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Font = Nothing
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        '
        'CkbDemo
        '
        Me.CkbDemo.AccessibleDescription = Nothing
        Me.CkbDemo.AccessibleName = Nothing
        resources.ApplyResources(Me.CkbDemo, "CkbDemo")
        Me.CkbDemo.BackgroundImage = Nothing
        Me.CkbDemo.Font = Nothing
        Me.CkbDemo.Name = "CkbDemo"
        Me.CkbDemo.UseVisualStyleBackColor = True
        '
        'SubDisp_Com
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.CkbDemo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CmbParity)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.CmbSend)
        Me.Controls.Add(Me.CmbTimeout)
        Me.Controls.Add(Me.CmbStopbit)
        Me.Controls.Add(Me.CmbDatabit)
        Me.Controls.Add(Me.CmbSpeed)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CmbPort)
        Me.Controls.Add(Me.Label1)
        Me.Font = Nothing
        Me.Name = "SubDisp_Com"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CmbSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDatabit As System.Windows.Forms.ComboBox
    Friend WithEvents CmbStopbit As System.Windows.Forms.ComboBox
    Friend WithEvents CmbTimeout As System.Windows.Forms.ComboBox
    Friend WithEvents CmbSend As System.Windows.Forms.ComboBox
    Friend WithEvents BtnOk As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents CmbParity As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CkbDemo As System.Windows.Forms.CheckBox
End Class
