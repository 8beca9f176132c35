Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDisp))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_PT290 = New System.Windows.Forms.Label
        Me.Lbl_PSet289 = New System.Windows.Forms.Label
        Me.Lbl_PSet288 = New System.Windows.Forms.Label
        Me.Lbl_PSet287 = New System.Windows.Forms.Label
        Me.Lbl_PSet286 = New System.Windows.Forms.Label
        Me.Lbl_PSet285 = New System.Windows.Forms.Label
        Me.Lbl_PSet284 = New System.Windows.Forms.Label
        Me.Lbl_PSet283 = New System.Windows.Forms.Label
        Me.Lbl_PSet282 = New System.Windows.Forms.Label
        Me.Lbl_PSet281 = New System.Windows.Forms.Label
        Me.Lbl_PSet280 = New System.Windows.Forms.Label
        Me.Lbl_PSet279 = New System.Windows.Forms.Label
        Me.Lbl_PT289 = New System.Windows.Forms.Label
        Me.Lbl_PT288 = New System.Windows.Forms.Label
        Me.Lbl_PT287 = New System.Windows.Forms.Label
        Me.Lbl_PT286 = New System.Windows.Forms.Label
        Me.Lbl_PT285 = New System.Windows.Forms.Label
        Me.Lbl_PT284 = New System.Windows.Forms.Label
        Me.Lbl_PT283 = New System.Windows.Forms.Label
        Me.Lbl_PT282 = New System.Windows.Forms.Label
        Me.StepTabPage8 = New System.Windows.Forms.TabPage
        Me.Lbl_P317 = New System.Windows.Forms.Label
        Me.Lbl_P316 = New System.Windows.Forms.Label
        Me.Lbl_P315 = New System.Windows.Forms.Label
        Me.Lbl_P314 = New System.Windows.Forms.Label
        Me.Lbl_P313 = New System.Windows.Forms.Label
        Me.Lbl_P312 = New System.Windows.Forms.Label
        Me.Lbl_P311 = New System.Windows.Forms.Label
        Me.Lbl_P310 = New System.Windows.Forms.Label
        Me.Lbl_P309 = New System.Windows.Forms.Label
        Me.Lbl_P308 = New System.Windows.Forms.Label
        Me.Lbl_P307 = New System.Windows.Forms.Label
        Me.Lbl_P306 = New System.Windows.Forms.Label
        Me.Lbl_P305 = New System.Windows.Forms.Label
        Me.Lbl_PSet317 = New System.Windows.Forms.Label
        Me.Lbl_PSet316 = New System.Windows.Forms.Label
        Me.Lbl_PT317 = New System.Windows.Forms.Label
        Me.Lbl_PT316 = New System.Windows.Forms.Label
        Me.Lbl_PSet315 = New System.Windows.Forms.Label
        Me.Lbl_PSet314 = New System.Windows.Forms.Label
        Me.Lbl_PSet313 = New System.Windows.Forms.Label
        Me.Lbl_PSet312 = New System.Windows.Forms.Label
        Me.Lbl_PSet311 = New System.Windows.Forms.Label
        Me.Lbl_PSet310 = New System.Windows.Forms.Label
        Me.Lbl_PSet309 = New System.Windows.Forms.Label
        Me.Lbl_PSet308 = New System.Windows.Forms.Label
        Me.Lbl_PSet307 = New System.Windows.Forms.Label
        Me.Lbl_PSet306 = New System.Windows.Forms.Label
        Me.Lbl_PSet305 = New System.Windows.Forms.Label
        Me.Lbl_PT315 = New System.Windows.Forms.Label
        Me.Lbl_PT314 = New System.Windows.Forms.Label
        Me.Lbl_PT313 = New System.Windows.Forms.Label
        Me.Lbl_PT312 = New System.Windows.Forms.Label
        Me.Lbl_PT311 = New System.Windows.Forms.Label
        Me.Lbl_PT310 = New System.Windows.Forms.Label
        Me.Lbl_PT309 = New System.Windows.Forms.Label
        Me.Lbl_PT308 = New System.Windows.Forms.Label
        Me.Lbl_PT307 = New System.Windows.Forms.Label
        Me.Lbl_PT306 = New System.Windows.Forms.Label
        Me.Lbl_PT305 = New System.Windows.Forms.Label
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.Lbl_Set325 = New System.Windows.Forms.Label
        Me.Lbl_Set324 = New System.Windows.Forms.Label
        Me.Lbl_Set323 = New System.Windows.Forms.Label
        Me.Lbl_Set322 = New System.Windows.Forms.Label
        Me.Lbl_B325 = New System.Windows.Forms.Label
        Me.Lbl_B323 = New System.Windows.Forms.Label
        Me.Lbl_B322 = New System.Windows.Forms.Label
        Me.Lbl_325 = New System.Windows.Forms.Label
        Me.Lbl_324 = New System.Windows.Forms.Label
        Me.Lbl_323 = New System.Windows.Forms.Label
        Me.Lbl_322 = New System.Windows.Forms.Label
        Me.Lbl_Set321 = New System.Windows.Forms.Label
        Me.Lbl_Set320 = New System.Windows.Forms.Label
        Me.Lbl_Set319 = New System.Windows.Forms.Label
        Me.Lbl_Set318 = New System.Windows.Forms.Label
        Me.Lbl_B321 = New System.Windows.Forms.Label
        Me.Lbl_B320 = New System.Windows.Forms.Label
        Me.Lbl_B319 = New System.Windows.Forms.Label
        Me.Lbl_B318 = New System.Windows.Forms.Label
        Me.Lbl_321 = New System.Windows.Forms.Label
        Me.Lbl_320 = New System.Windows.Forms.Label
        Me.Lbl_319 = New System.Windows.Forms.Label
        Me.Lbl_318 = New System.Windows.Forms.Label
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.Lbl_Set333 = New System.Windows.Forms.Label
        Me.Lbl_Set332 = New System.Windows.Forms.Label
        Me.Lbl_Set331 = New System.Windows.Forms.Label
        Me.Lbl_Set330 = New System.Windows.Forms.Label
        Me.Lbl_B333 = New System.Windows.Forms.Label
        Me.Lbl_B331 = New System.Windows.Forms.Label
        Me.Lbl_B330 = New System.Windows.Forms.Label
        Me.Lbl_333 = New System.Windows.Forms.Label
        Me.Lbl_332 = New System.Windows.Forms.Label
        Me.Lbl_331 = New System.Windows.Forms.Label
        Me.Lbl_330 = New System.Windows.Forms.Label
        Me.Lbl_Set329 = New System.Windows.Forms.Label
        Me.Lbl_Set328 = New System.Windows.Forms.Label
        Me.Lbl_Set327 = New System.Windows.Forms.Label
        Me.Lbl_Set326 = New System.Windows.Forms.Label
        Me.Lbl_B329 = New System.Windows.Forms.Label
        Me.Lbl_B328 = New System.Windows.Forms.Label
        Me.Lbl_B327 = New System.Windows.Forms.Label
        Me.Lbl_B326 = New System.Windows.Forms.Label
        Me.Lbl_329 = New System.Windows.Forms.Label
        Me.Lbl_328 = New System.Windows.Forms.Label
        Me.Lbl_327 = New System.Windows.Forms.Label
        Me.Lbl_326 = New System.Windows.Forms.Label
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.Lbl_Set341 = New System.Windows.Forms.Label
        Me.Lbl_Set340 = New System.Windows.Forms.Label
        Me.Lbl_Set339 = New System.Windows.Forms.Label
        Me.Lbl_Set338 = New System.Windows.Forms.Label
        Me.Lbl_B341 = New System.Windows.Forms.Label
        Me.Lbl_B339 = New System.Windows.Forms.Label
        Me.Lbl_B338 = New System.Windows.Forms.Label
        Me.Lbl_341 = New System.Windows.Forms.Label
        Me.Lbl_340 = New System.Windows.Forms.Label
        Me.Lbl_339 = New System.Windows.Forms.Label
        Me.Lbl_338 = New System.Windows.Forms.Label
        Me.Lbl_Set337 = New System.Windows.Forms.Label
        Me.Lbl_Set336 = New System.Windows.Forms.Label
        Me.Lbl_Set335 = New System.Windows.Forms.Label
        Me.Lbl_Set334 = New System.Windows.Forms.Label
        Me.Lbl_B337 = New System.Windows.Forms.Label
        Me.Lbl_B336 = New System.Windows.Forms.Label
        Me.Lbl_B335 = New System.Windows.Forms.Label
        Me.Lbl_B334 = New System.Windows.Forms.Label
        Me.Lbl_337 = New System.Windows.Forms.Label
        Me.Lbl_336 = New System.Windows.Forms.Label
        Me.Lbl_335 = New System.Windows.Forms.Label
        Me.Lbl_334 = New System.Windows.Forms.Label
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.Lbl_Set349 = New System.Windows.Forms.Label
        Me.Lbl_Set348 = New System.Windows.Forms.Label
        Me.Lbl_Set347 = New System.Windows.Forms.Label
        Me.Lbl_Set346 = New System.Windows.Forms.Label
        Me.Lbl_B349 = New System.Windows.Forms.Label
        Me.Lbl_B347 = New System.Windows.Forms.Label
        Me.Lbl_B346 = New System.Windows.Forms.Label
        Me.Lbl_349 = New System.Windows.Forms.Label
        Me.Lbl_348 = New System.Windows.Forms.Label
        Me.Lbl_347 = New System.Windows.Forms.Label
        Me.Lbl_346 = New System.Windows.Forms.Label
        Me.Lbl_Set345 = New System.Windows.Forms.Label
        Me.Lbl_Set344 = New System.Windows.Forms.Label
        Me.Lbl_Set343 = New System.Windows.Forms.Label
        Me.Lbl_Set342 = New System.Windows.Forms.Label
        Me.Lbl_B345 = New System.Windows.Forms.Label
        Me.Lbl_B344 = New System.Windows.Forms.Label
        Me.Lbl_B343 = New System.Windows.Forms.Label
        Me.Lbl_B342 = New System.Windows.Forms.Label
        Me.Lbl_345 = New System.Windows.Forms.Label
        Me.Lbl_344 = New System.Windows.Forms.Label
        Me.Lbl_343 = New System.Windows.Forms.Label
        Me.Lbl_342 = New System.Windows.Forms.Label
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.Lbl_Set357 = New System.Windows.Forms.Label
        Me.Lbl_Set356 = New System.Windows.Forms.Label
        Me.Lbl_Set355 = New System.Windows.Forms.Label
        Me.Lbl_Set354 = New System.Windows.Forms.Label
        Me.Lbl_B357 = New System.Windows.Forms.Label
        Me.Lbl_B355 = New System.Windows.Forms.Label
        Me.Lbl_B354 = New System.Windows.Forms.Label
        Me.Lbl_357 = New System.Windows.Forms.Label
        Me.Lbl_356 = New System.Windows.Forms.Label
        Me.Lbl_355 = New System.Windows.Forms.Label
        Me.Lbl_354 = New System.Windows.Forms.Label
        Me.Lbl_Set353 = New System.Windows.Forms.Label
        Me.Lbl_Set352 = New System.Windows.Forms.Label
        Me.Lbl_Set351 = New System.Windows.Forms.Label
        Me.Lbl_Set350 = New System.Windows.Forms.Label
        Me.Lbl_B353 = New System.Windows.Forms.Label
        Me.Lbl_B352 = New System.Windows.Forms.Label
        Me.Lbl_B351 = New System.Windows.Forms.Label
        Me.Lbl_B350 = New System.Windows.Forms.Label
        Me.Lbl_353 = New System.Windows.Forms.Label
        Me.Lbl_352 = New System.Windows.Forms.Label
        Me.Lbl_351 = New System.Windows.Forms.Label
        Me.Lbl_350 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.LblLogMsg = New System.Windows.Forms.Label
        Me.CkbSynchro2 = New System.Windows.Forms.CheckBox
        Me.CkbSynchro = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.LblXS11 = New System.Windows.Forms.Label
        Me.LblXS10 = New System.Windows.Forms.Label
        Me.LblXS9 = New System.Windows.Forms.Label
        Me.LblXS8 = New System.Windows.Forms.Label
        Me.LblXS7 = New System.Windows.Forms.Label
        Me.LblXS6 = New System.Windows.Forms.Label
        Me.LblXS5 = New System.Windows.Forms.Label
        Me.LblXS4 = New System.Windows.Forms.Label
        Me.LblXS3 = New System.Windows.Forms.Label
        Me.LblXS2 = New System.Windows.Forms.Label
        Me.LblXS1 = New System.Windows.Forms.Label
        Me.LblYS1 = New System.Windows.Forms.Label
        Me.LblYS2 = New System.Windows.Forms.Label
        Me.LblYS3 = New System.Windows.Forms.Label
        Me.LblTraceMsg = New System.Windows.Forms.Label
        Me.CmdTrace = New System.Windows.Forms.Button
        Me.CmdLogging = New System.Windows.Forms.Button
        Me.LblLogging = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.GroupChart = New System.Windows.Forms.GroupBox
        Me.Cmd_Color4 = New System.Windows.Forms.Button
        Me.Cmd_Color3 = New System.Windows.Forms.Button
        Me.Cmd_Color2 = New System.Windows.Forms.Button
        Me.Cmd_Color1 = New System.Windows.Forms.Button
        Me.GroupYScal = New System.Windows.Forms.GroupBox
        Me.Cmd_Division = New System.Windows.Forms.Button
        Me.Cmd_SL = New System.Windows.Forms.Button
        Me.Cmd_SH = New System.Windows.Forms.Button
        Me.Lbl_Division1 = New System.Windows.Forms.Label
        Me.Lbl_Low1 = New System.Windows.Forms.Label
        Me.Lbl_High1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupXScal = New System.Windows.Forms.GroupBox
        Me.Lbl_T3 = New System.Windows.Forms.Label
        Me.Opt_03 = New System.Windows.Forms.RadioButton
        Me.Opt_02 = New System.Windows.Forms.RadioButton
        Me.Opt_01 = New System.Windows.Forms.RadioButton
        Me.Cmd_Time = New System.Windows.Forms.Button
        Me.Lbl_T2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerChart = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GrbErr1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GrbPID.SuspendLayout()
        Me.GrbSV.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GrbEVTOut.SuspendLayout()
        Me.GrbEVTIn.SuspendLayout()
        Me.GrbAT.SuspendLayout()
        Me.GrbInput.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GrbTimeSignal.SuspendLayout()
        Me.GrbLoop.SuspendLayout()
        Me.GrbHeater.SuspendLayout()
        Me.GrbTime.SuspendLayout()
        Me.GrbPro.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GrbOut.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GrbExternal.SuspendLayout()
        Me.GrbAlarm.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GrbMode.SuspendLayout()
        Me.GrbOther.SuspendLayout()
        Me.GrbTrans.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.GrbErr2.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.StepTabPage1.SuspendLayout()
        Me.StepTabPage2.SuspendLayout()
        Me.StepTabPage3.SuspendLayout()
        Me.StepTabPage4.SuspendLayout()
        Me.StepTabPage5.SuspendLayout()
        Me.StepTabPage6.SuspendLayout()
        Me.StepTabPage7.SuspendLayout()
        Me.StepTabPage8.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupChart.SuspendLayout()
        Me.GroupYScal.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupXScal.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileFToolStripMenuItem, Me.SettingSToolStripMenuItem, Me.UserUToolStripMenuItem, Me.MailMToolStripMenuItem, Me.HelpHToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileFToolStripMenuItem
        '
        Me.FileFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPToolStripMenuItem, Me.EndEToolStripMenuItem})
        Me.FileFToolStripMenuItem.Name = "FileFToolStripMenuItem"
        resources.ApplyResources(Me.FileFToolStripMenuItem, "FileFToolStripMenuItem")
        '
        'PrintPToolStripMenuItem
        '
        Me.PrintPToolStripMenuItem.Name = "PrintPToolStripMenuItem"
        resources.ApplyResources(Me.PrintPToolStripMenuItem, "PrintPToolStripMenuItem")
        '
        'EndEToolStripMenuItem
        '
        Me.EndEToolStripMenuItem.Name = "EndEToolStripMenuItem"
        resources.ApplyResources(Me.EndEToolStripMenuItem, "EndEToolStripMenuItem")
        '
        'SettingSToolStripMenuItem
        '
        Me.SettingSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChannelNameCToolStripMenuItem, Me.EVTColorAToolStripMenuItem, Me.UserUnitToolStripMenuItem, Me.ParametersToolStripMenuItem})
        Me.SettingSToolStripMenuItem.Name = "SettingSToolStripMenuItem"
        resources.ApplyResources(Me.SettingSToolStripMenuItem, "SettingSToolStripMenuItem")
        '
        'ChannelNameCToolStripMenuItem
        '
        Me.ChannelNameCToolStripMenuItem.Name = "ChannelNameCToolStripMenuItem"
        resources.ApplyResources(Me.ChannelNameCToolStripMenuItem, "ChannelNameCToolStripMenuItem")
        '
        'EVTColorAToolStripMenuItem
        '
        Me.EVTColorAToolStripMenuItem.Name = "EVTColorAToolStripMenuItem"
        resources.ApplyResources(Me.EVTColorAToolStripMenuItem, "EVTColorAToolStripMenuItem")
        '
        'UserUnitToolStripMenuItem
        '
        Me.UserUnitToolStripMenuItem.Name = "UserUnitToolStripMenuItem"
        resources.ApplyResources(Me.UserUnitToolStripMenuItem, "UserUnitToolStripMenuItem")
        '
        'ParametersToolStripMenuItem
        '
        Me.ParametersToolStripMenuItem.Name = "ParametersToolStripMenuItem"
        resources.ApplyResources(Me.ParametersToolStripMenuItem, "ParametersToolStripMenuItem")
        '
        'UserUToolStripMenuItem
        '
        Me.UserUToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlarmHistoryToolStripMenuItem, Me.PasswordToolStripMenuItem, Me.CommunicationToolStripMenuItem, Me.ConnectedToolStripMenuItem})
        Me.UserUToolStripMenuItem.Name = "UserUToolStripMenuItem"
        resources.ApplyResources(Me.UserUToolStripMenuItem, "UserUToolStripMenuItem")
        '
        'AlarmHistoryToolStripMenuItem
        '
        Me.AlarmHistoryToolStripMenuItem.Name = "AlarmHistoryToolStripMenuItem"
        resources.ApplyResources(Me.AlarmHistoryToolStripMenuItem, "AlarmHistoryToolStripMenuItem")
        '
        'PasswordToolStripMenuItem
        '
        Me.PasswordToolStripMenuItem.Name = "PasswordToolStripMenuItem"
        resources.ApplyResources(Me.PasswordToolStripMenuItem, "PasswordToolStripMenuItem")
        '
        'CommunicationToolStripMenuItem
        '
        Me.CommunicationToolStripMenuItem.Name = "CommunicationToolStripMenuItem"
        resources.ApplyResources(Me.CommunicationToolStripMenuItem, "CommunicationToolStripMenuItem")
        '
        'ConnectedToolStripMenuItem
        '
        Me.ConnectedToolStripMenuItem.Name = "ConnectedToolStripMenuItem"
        resources.ApplyResources(Me.ConnectedToolStripMenuItem, "ConnectedToolStripMenuItem")
        '
        'MailMToolStripMenuItem
        '
        Me.MailMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MailsendingToolStripMenuItem, Me.MailaddressToolStripMenuItem})
        Me.MailMToolStripMenuItem.Name = "MailMToolStripMenuItem"
        resources.ApplyResources(Me.MailMToolStripMenuItem, "MailMToolStripMenuItem")
        '
        'MailsendingToolStripMenuItem
        '
        Me.MailsendingToolStripMenuItem.Name = "MailsendingToolStripMenuItem"
        resources.ApplyResources(Me.MailsendingToolStripMenuItem, "MailsendingToolStripMenuItem")
        '
        'MailaddressToolStripMenuItem
        '
        Me.MailaddressToolStripMenuItem.Name = "MailaddressToolStripMenuItem"
        resources.ApplyResources(Me.MailaddressToolStripMenuItem, "MailaddressToolStripMenuItem")
        '
        'HelpHToolStripMenuItem
        '
        Me.HelpHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpPToolStripMenuItem, Me.VersionInformationVToolStripMenuItem})
        Me.HelpHToolStripMenuItem.Name = "HelpHToolStripMenuItem"
        resources.ApplyResources(Me.HelpHToolStripMenuItem, "HelpHToolStripMenuItem")
        '
        'HelpPToolStripMenuItem
        '
        Me.HelpPToolStripMenuItem.Name = "HelpPToolStripMenuItem"
        resources.ApplyResources(Me.HelpPToolStripMenuItem, "HelpPToolStripMenuItem")
        '
        'VersionInformationVToolStripMenuItem
        '
        Me.VersionInformationVToolStripMenuItem.Name = "VersionInformationVToolStripMenuItem"
        resources.ApplyResources(Me.VersionInformationVToolStripMenuItem, "VersionInformationVToolStripMenuItem")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage28)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.BarGraph1)
        Me.TabPage1.Controls.Add(Me.BarGraph11)
        Me.TabPage1.Controls.Add(Me.BarGraph20)
        Me.TabPage1.Controls.Add(Me.BarGraph19)
        Me.TabPage1.Controls.Add(Me.BarGraph18)
        Me.TabPage1.Controls.Add(Me.BarGraph17)
        Me.TabPage1.Controls.Add(Me.BarGraph16)
        Me.TabPage1.Controls.Add(Me.BarGraph15)
        Me.TabPage1.Controls.Add(Me.BarGraph14)
        Me.TabPage1.Controls.Add(Me.BarGraph13)
        Me.TabPage1.Controls.Add(Me.BarGraph12)
        Me.TabPage1.Controls.Add(Me.BarGraph10)
        Me.TabPage1.Controls.Add(Me.BarGraph9)
        Me.TabPage1.Controls.Add(Me.BarGraph8)
        Me.TabPage1.Controls.Add(Me.BarGraph7)
        Me.TabPage1.Controls.Add(Me.BarGraph6)
        Me.TabPage1.Controls.Add(Me.BarGraph5)
        Me.TabPage1.Controls.Add(Me.BarGraph4)
        Me.TabPage1.Controls.Add(Me.BarGraph3)
        Me.TabPage1.Controls.Add(Me.BarGraph2)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BarGraph1
        '
        Me.BarGraph1.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph1, "BarGraph1")
        Me.BarGraph1.Name = "BarGraph1"
        '
        'BarGraph11
        '
        Me.BarGraph11.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph11, "BarGraph11")
        Me.BarGraph11.Name = "BarGraph11"
        '
        'BarGraph20
        '
        Me.BarGraph20.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph20, "BarGraph20")
        Me.BarGraph20.Name = "BarGraph20"
        '
        'BarGraph19
        '
        Me.BarGraph19.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph19, "BarGraph19")
        Me.BarGraph19.Name = "BarGraph19"
        '
        'BarGraph18
        '
        Me.BarGraph18.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph18, "BarGraph18")
        Me.BarGraph18.Name = "BarGraph18"
        '
        'BarGraph17
        '
        Me.BarGraph17.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph17, "BarGraph17")
        Me.BarGraph17.Name = "BarGraph17"
        '
        'BarGraph16
        '
        Me.BarGraph16.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph16, "BarGraph16")
        Me.BarGraph16.Name = "BarGraph16"
        '
        'BarGraph15
        '
        Me.BarGraph15.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph15, "BarGraph15")
        Me.BarGraph15.Name = "BarGraph15"
        '
        'BarGraph14
        '
        Me.BarGraph14.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph14, "BarGraph14")
        Me.BarGraph14.Name = "BarGraph14"
        '
        'BarGraph13
        '
        Me.BarGraph13.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph13, "BarGraph13")
        Me.BarGraph13.Name = "BarGraph13"
        '
        'BarGraph12
        '
        Me.BarGraph12.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph12, "BarGraph12")
        Me.BarGraph12.Name = "BarGraph12"
        '
        'BarGraph10
        '
        Me.BarGraph10.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph10, "BarGraph10")
        Me.BarGraph10.Name = "BarGraph10"
        '
        'BarGraph9
        '
        Me.BarGraph9.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph9, "BarGraph9")
        Me.BarGraph9.Name = "BarGraph9"
        '
        'BarGraph8
        '
        Me.BarGraph8.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph8, "BarGraph8")
        Me.BarGraph8.Name = "BarGraph8"
        '
        'BarGraph7
        '
        Me.BarGraph7.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph7, "BarGraph7")
        Me.BarGraph7.Name = "BarGraph7"
        '
        'BarGraph6
        '
        Me.BarGraph6.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph6, "BarGraph6")
        Me.BarGraph6.Name = "BarGraph6"
        '
        'BarGraph5
        '
        Me.BarGraph5.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph5, "BarGraph5")
        Me.BarGraph5.Name = "BarGraph5"
        '
        'BarGraph4
        '
        Me.BarGraph4.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph4, "BarGraph4")
        Me.BarGraph4.Name = "BarGraph4"
        '
        'BarGraph3
        '
        Me.BarGraph3.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph3, "BarGraph3")
        Me.BarGraph3.Name = "BarGraph3"
        '
        'BarGraph2
        '
        Me.BarGraph2.DevNoDisp = "00"
        resources.ApplyResources(Me.BarGraph2, "BarGraph2")
        Me.BarGraph2.Name = "BarGraph2"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Channelname, Me.ColumnSTEP, Me.ColumnPV, Me.ColumnSV, Me.ColumnTime, Me.ColumnOUT1, Me.ColumnOUT2, Me.ColumnAT, Me.ColumnEVT1, Me.ColumnEVT2, Me.ColumnEVT3, Me.ColumnEVT4, Me.ColumnEVT5, Me.ColumnUP, Me.ColumnDown, Me.ColumnEI1, Me.ColumnEI2, Me.ColumnEI3, Me.ColumnEI4})
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 19
        Me.DataGridView1.RowTemplate.ReadOnly = True
        '
        'Channelname
        '
        resources.ApplyResources(Me.Channelname, "Channelname")
        Me.Channelname.Name = "Channelname"
        '
        'ColumnSTEP
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ColumnSTEP.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.ColumnSTEP, "ColumnSTEP")
        Me.ColumnSTEP.Name = "ColumnSTEP"
        '
        'ColumnPV
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColumnPV.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.ColumnPV, "ColumnPV")
        Me.ColumnPV.Name = "ColumnPV"
        '
        'ColumnSV
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColumnSV.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.ColumnSV, "ColumnSV")
        Me.ColumnSV.Name = "ColumnSV"
        '
        'ColumnTime
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColumnTime.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ColumnTime, "ColumnTime")
        Me.ColumnTime.Name = "ColumnTime"
        '
        'ColumnOUT1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnOUT1.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.ColumnOUT1, "ColumnOUT1")
        Me.ColumnOUT1.Name = "ColumnOUT1"
        '
        'ColumnOUT2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnOUT2.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.ColumnOUT2, "ColumnOUT2")
        Me.ColumnOUT2.Name = "ColumnOUT2"
        '
        'ColumnAT
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnAT.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.ColumnAT, "ColumnAT")
        Me.ColumnAT.Name = "ColumnAT"
        '
        'ColumnEVT1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEVT1.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.ColumnEVT1, "ColumnEVT1")
        Me.ColumnEVT1.Name = "ColumnEVT1"
        '
        'ColumnEVT2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEVT2.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.ColumnEVT2, "ColumnEVT2")
        Me.ColumnEVT2.Name = "ColumnEVT2"
        '
        'ColumnEVT3
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEVT3.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.ColumnEVT3, "ColumnEVT3")
        Me.ColumnEVT3.Name = "ColumnEVT3"
        '
        'ColumnEVT4
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEVT4.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.ColumnEVT4, "ColumnEVT4")
        Me.ColumnEVT4.Name = "ColumnEVT4"
        '
        'ColumnEVT5
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEVT5.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.ColumnEVT5, "ColumnEVT5")
        Me.ColumnEVT5.Name = "ColumnEVT5"
        '
        'ColumnUP
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnUP.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.ColumnUP, "ColumnUP")
        Me.ColumnUP.Name = "ColumnUP"
        '
        'ColumnDown
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDown.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.ColumnDown, "ColumnDown")
        Me.ColumnDown.Name = "ColumnDown"
        '
        'ColumnEI1
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEI1.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.ColumnEI1, "ColumnEI1")
        Me.ColumnEI1.Name = "ColumnEI1"
        '
        'ColumnEI2
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEI2.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.ColumnEI2, "ColumnEI2")
        Me.ColumnEI2.Name = "ColumnEI2"
        '
        'ColumnEI3
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEI3.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.ColumnEI3, "ColumnEI3")
        Me.ColumnEI3.Name = "ColumnEI3"
        '
        'ColumnEI4
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnEI4.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.ColumnEI4, "ColumnEI4")
        Me.ColumnEI4.Name = "ColumnEI4"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GrbErr1)
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.CmbCH)
        Me.TabPage2.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GrbErr1
        '
        Me.GrbErr1.Controls.Add(Me.Label13)
        resources.ApplyResources(Me.GrbErr1, "GrbErr1")
        Me.GrbErr1.Name = "GrbErr1"
        Me.GrbErr1.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Red
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GrbPID)
        Me.TabPage10.Controls.Add(Me.GrbSV)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GrbPID
        '
        Me.GrbPID.Controls.Add(Me.Lbl_Set020)
        Me.GrbPID.Controls.Add(Me.Lbl_Set019)
        Me.GrbPID.Controls.Add(Me.Lbl_Set018)
        Me.GrbPID.Controls.Add(Me.Lbl_Set017)
        Me.GrbPID.Controls.Add(Me.Lbl_Set016)
        Me.GrbPID.Controls.Add(Me.Lbl_Set015)
        Me.GrbPID.Controls.Add(Me.Lbl_Set014)
        Me.GrbPID.Controls.Add(Me.Lbl_T020)
        Me.GrbPID.Controls.Add(Me.Lbl_T018)
        Me.GrbPID.Controls.Add(Me.Lbl_T017)
        Me.GrbPID.Controls.Add(Me.Lbl_T016)
        Me.GrbPID.Controls.Add(Me.Lbl_T015)
        Me.GrbPID.Controls.Add(Me.Lbl_T014)
        Me.GrbPID.Controls.Add(Me.Lbl_020)
        Me.GrbPID.Controls.Add(Me.Lbl_019)
        Me.GrbPID.Controls.Add(Me.Lbl_018)
        Me.GrbPID.Controls.Add(Me.Lbl_017)
        Me.GrbPID.Controls.Add(Me.Lbl_016)
        Me.GrbPID.Controls.Add(Me.Lbl_015)
        Me.GrbPID.Controls.Add(Me.Lbl_014)
        resources.ApplyResources(Me.GrbPID, "GrbPID")
        Me.GrbPID.Name = "GrbPID"
        Me.GrbPID.TabStop = False
        '
        'Lbl_Set020
        '
        resources.ApplyResources(Me.Lbl_Set020, "Lbl_Set020")
        Me.Lbl_Set020.Name = "Lbl_Set020"
        '
        'Lbl_Set019
        '
        resources.ApplyResources(Me.Lbl_Set019, "Lbl_Set019")
        Me.Lbl_Set019.Name = "Lbl_Set019"
        '
        'Lbl_Set018
        '
        resources.ApplyResources(Me.Lbl_Set018, "Lbl_Set018")
        Me.Lbl_Set018.Name = "Lbl_Set018"
        '
        'Lbl_Set017
        '
        resources.ApplyResources(Me.Lbl_Set017, "Lbl_Set017")
        Me.Lbl_Set017.Name = "Lbl_Set017"
        '
        'Lbl_Set016
        '
        resources.ApplyResources(Me.Lbl_Set016, "Lbl_Set016")
        Me.Lbl_Set016.Name = "Lbl_Set016"
        '
        'Lbl_Set015
        '
        resources.ApplyResources(Me.Lbl_Set015, "Lbl_Set015")
        Me.Lbl_Set015.Name = "Lbl_Set015"
        '
        'Lbl_Set014
        '
        resources.ApplyResources(Me.Lbl_Set014, "Lbl_Set014")
        Me.Lbl_Set014.Name = "Lbl_Set014"
        '
        'Lbl_T020
        '
        resources.ApplyResources(Me.Lbl_T020, "Lbl_T020")
        Me.Lbl_T020.Name = "Lbl_T020"
        '
        'Lbl_T018
        '
        resources.ApplyResources(Me.Lbl_T018, "Lbl_T018")
        Me.Lbl_T018.Name = "Lbl_T018"
        '
        'Lbl_T017
        '
        resources.ApplyResources(Me.Lbl_T017, "Lbl_T017")
        Me.Lbl_T017.Name = "Lbl_T017"
        '
        'Lbl_T016
        '
        resources.ApplyResources(Me.Lbl_T016, "Lbl_T016")
        Me.Lbl_T016.Name = "Lbl_T016"
        '
        'Lbl_T015
        '
        resources.ApplyResources(Me.Lbl_T015, "Lbl_T015")
        Me.Lbl_T015.Name = "Lbl_T015"
        '
        'Lbl_T014
        '
        resources.ApplyResources(Me.Lbl_T014, "Lbl_T014")
        Me.Lbl_T014.Name = "Lbl_T014"
        '
        'Lbl_020
        '
        Me.Lbl_020.BackColor = System.Drawing.Color.White
        Me.Lbl_020.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_020, "Lbl_020")
        Me.Lbl_020.Name = "Lbl_020"
        '
        'Lbl_019
        '
        Me.Lbl_019.BackColor = System.Drawing.Color.White
        Me.Lbl_019.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_019, "Lbl_019")
        Me.Lbl_019.Name = "Lbl_019"
        '
        'Lbl_018
        '
        Me.Lbl_018.BackColor = System.Drawing.Color.White
        Me.Lbl_018.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_018, "Lbl_018")
        Me.Lbl_018.Name = "Lbl_018"
        '
        'Lbl_017
        '
        Me.Lbl_017.BackColor = System.Drawing.Color.White
        Me.Lbl_017.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_017, "Lbl_017")
        Me.Lbl_017.Name = "Lbl_017"
        '
        'Lbl_016
        '
        Me.Lbl_016.BackColor = System.Drawing.Color.White
        Me.Lbl_016.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_016, "Lbl_016")
        Me.Lbl_016.Name = "Lbl_016"
        '
        'Lbl_015
        '
        Me.Lbl_015.BackColor = System.Drawing.Color.White
        Me.Lbl_015.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_015, "Lbl_015")
        Me.Lbl_015.Name = "Lbl_015"
        '
        'Lbl_014
        '
        Me.Lbl_014.BackColor = System.Drawing.Color.White
        Me.Lbl_014.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_014, "Lbl_014")
        Me.Lbl_014.Name = "Lbl_014"
        '
        'GrbSV
        '
        Me.GrbSV.Controls.Add(Me.Lbl_Set011)
        Me.GrbSV.Controls.Add(Me.Lbl_Set010)
        Me.GrbSV.Controls.Add(Me.Lbl_Set009)
        Me.GrbSV.Controls.Add(Me.Lbl_Set008)
        Me.GrbSV.Controls.Add(Me.Lbl_Set007)
        Me.GrbSV.Controls.Add(Me.Lbl_Set006)
        Me.GrbSV.Controls.Add(Me.Lbl_Set005)
        Me.GrbSV.Controls.Add(Me.Lbl_Set004)
        Me.GrbSV.Controls.Add(Me.Lbl_Set003)
        Me.GrbSV.Controls.Add(Me.Lbl_Set002)
        Me.GrbSV.Controls.Add(Me.Lbl_Set001)
        Me.GrbSV.Controls.Add(Me.Lbl_T011)
        Me.GrbSV.Controls.Add(Me.Lbl_T010)
        Me.GrbSV.Controls.Add(Me.Lbl_T009)
        Me.GrbSV.Controls.Add(Me.Lbl_T008)
        Me.GrbSV.Controls.Add(Me.Lbl_T007)
        Me.GrbSV.Controls.Add(Me.Lbl_T006)
        Me.GrbSV.Controls.Add(Me.Lbl_T005)
        Me.GrbSV.Controls.Add(Me.Lbl_T004)
        Me.GrbSV.Controls.Add(Me.Lbl_T003)
        Me.GrbSV.Controls.Add(Me.Lbl_T002)
        Me.GrbSV.Controls.Add(Me.Lbl_T001)
        Me.GrbSV.Controls.Add(Me.Lbl_011)
        Me.GrbSV.Controls.Add(Me.Lbl_010)
        Me.GrbSV.Controls.Add(Me.Lbl_009)
        Me.GrbSV.Controls.Add(Me.Lbl_008)
        Me.GrbSV.Controls.Add(Me.Lbl_007)
        Me.GrbSV.Controls.Add(Me.Lbl_006)
        Me.GrbSV.Controls.Add(Me.Lbl_005)
        Me.GrbSV.Controls.Add(Me.Lbl_004)
        Me.GrbSV.Controls.Add(Me.Lbl_003)
        Me.GrbSV.Controls.Add(Me.Lbl_002)
        Me.GrbSV.Controls.Add(Me.Lbl_001)
        resources.ApplyResources(Me.GrbSV, "GrbSV")
        Me.GrbSV.Name = "GrbSV"
        Me.GrbSV.TabStop = False
        '
        'Lbl_Set011
        '
        resources.ApplyResources(Me.Lbl_Set011, "Lbl_Set011")
        Me.Lbl_Set011.Name = "Lbl_Set011"
        '
        'Lbl_Set010
        '
        resources.ApplyResources(Me.Lbl_Set010, "Lbl_Set010")
        Me.Lbl_Set010.Name = "Lbl_Set010"
        '
        'Lbl_Set009
        '
        resources.ApplyResources(Me.Lbl_Set009, "Lbl_Set009")
        Me.Lbl_Set009.Name = "Lbl_Set009"
        '
        'Lbl_Set008
        '
        resources.ApplyResources(Me.Lbl_Set008, "Lbl_Set008")
        Me.Lbl_Set008.Name = "Lbl_Set008"
        '
        'Lbl_Set007
        '
        resources.ApplyResources(Me.Lbl_Set007, "Lbl_Set007")
        Me.Lbl_Set007.Name = "Lbl_Set007"
        '
        'Lbl_Set006
        '
        resources.ApplyResources(Me.Lbl_Set006, "Lbl_Set006")
        Me.Lbl_Set006.Name = "Lbl_Set006"
        '
        'Lbl_Set005
        '
        resources.ApplyResources(Me.Lbl_Set005, "Lbl_Set005")
        Me.Lbl_Set005.Name = "Lbl_Set005"
        '
        'Lbl_Set004
        '
        resources.ApplyResources(Me.Lbl_Set004, "Lbl_Set004")
        Me.Lbl_Set004.Name = "Lbl_Set004"
        '
        'Lbl_Set003
        '
        resources.ApplyResources(Me.Lbl_Set003, "Lbl_Set003")
        Me.Lbl_Set003.Name = "Lbl_Set003"
        '
        'Lbl_Set002
        '
        resources.ApplyResources(Me.Lbl_Set002, "Lbl_Set002")
        Me.Lbl_Set002.Name = "Lbl_Set002"
        '
        'Lbl_Set001
        '
        resources.ApplyResources(Me.Lbl_Set001, "Lbl_Set001")
        Me.Lbl_Set001.Name = "Lbl_Set001"
        '
        'Lbl_T011
        '
        resources.ApplyResources(Me.Lbl_T011, "Lbl_T011")
        Me.Lbl_T011.Name = "Lbl_T011"
        '
        'Lbl_T010
        '
        resources.ApplyResources(Me.Lbl_T010, "Lbl_T010")
        Me.Lbl_T010.Name = "Lbl_T010"
        '
        'Lbl_T009
        '
        resources.ApplyResources(Me.Lbl_T009, "Lbl_T009")
        Me.Lbl_T009.Name = "Lbl_T009"
        '
        'Lbl_T008
        '
        resources.ApplyResources(Me.Lbl_T008, "Lbl_T008")
        Me.Lbl_T008.Name = "Lbl_T008"
        '
        'Lbl_T007
        '
        resources.ApplyResources(Me.Lbl_T007, "Lbl_T007")
        Me.Lbl_T007.Name = "Lbl_T007"
        '
        'Lbl_T006
        '
        resources.ApplyResources(Me.Lbl_T006, "Lbl_T006")
        Me.Lbl_T006.Name = "Lbl_T006"
        '
        'Lbl_T005
        '
        resources.ApplyResources(Me.Lbl_T005, "Lbl_T005")
        Me.Lbl_T005.Name = "Lbl_T005"
        '
        'Lbl_T004
        '
        resources.ApplyResources(Me.Lbl_T004, "Lbl_T004")
        Me.Lbl_T004.Name = "Lbl_T004"
        '
        'Lbl_T003
        '
        resources.ApplyResources(Me.Lbl_T003, "Lbl_T003")
        Me.Lbl_T003.Name = "Lbl_T003"
        '
        'Lbl_T002
        '
        resources.ApplyResources(Me.Lbl_T002, "Lbl_T002")
        Me.Lbl_T002.Name = "Lbl_T002"
        '
        'Lbl_T001
        '
        resources.ApplyResources(Me.Lbl_T001, "Lbl_T001")
        Me.Lbl_T001.Name = "Lbl_T001"
        '
        'Lbl_011
        '
        Me.Lbl_011.BackColor = System.Drawing.Color.White
        Me.Lbl_011.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_011, "Lbl_011")
        Me.Lbl_011.Name = "Lbl_011"
        '
        'Lbl_010
        '
        Me.Lbl_010.BackColor = System.Drawing.Color.White
        Me.Lbl_010.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_010, "Lbl_010")
        Me.Lbl_010.Name = "Lbl_010"
        '
        'Lbl_009
        '
        Me.Lbl_009.BackColor = System.Drawing.Color.White
        Me.Lbl_009.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_009, "Lbl_009")
        Me.Lbl_009.Name = "Lbl_009"
        '
        'Lbl_008
        '
        Me.Lbl_008.BackColor = System.Drawing.Color.White
        Me.Lbl_008.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_008, "Lbl_008")
        Me.Lbl_008.Name = "Lbl_008"
        '
        'Lbl_007
        '
        Me.Lbl_007.BackColor = System.Drawing.Color.White
        Me.Lbl_007.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_007, "Lbl_007")
        Me.Lbl_007.Name = "Lbl_007"
        '
        'Lbl_006
        '
        Me.Lbl_006.BackColor = System.Drawing.Color.White
        Me.Lbl_006.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_006, "Lbl_006")
        Me.Lbl_006.Name = "Lbl_006"
        '
        'Lbl_005
        '
        Me.Lbl_005.BackColor = System.Drawing.Color.White
        Me.Lbl_005.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_005, "Lbl_005")
        Me.Lbl_005.Name = "Lbl_005"
        '
        'Lbl_004
        '
        Me.Lbl_004.BackColor = System.Drawing.Color.White
        Me.Lbl_004.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_004, "Lbl_004")
        Me.Lbl_004.Name = "Lbl_004"
        '
        'Lbl_003
        '
        Me.Lbl_003.BackColor = System.Drawing.Color.White
        Me.Lbl_003.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_003, "Lbl_003")
        Me.Lbl_003.Name = "Lbl_003"
        '
        'Lbl_002
        '
        Me.Lbl_002.BackColor = System.Drawing.Color.White
        Me.Lbl_002.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_002, "Lbl_002")
        Me.Lbl_002.Name = "Lbl_002"
        '
        'Lbl_001
        '
        Me.Lbl_001.BackColor = System.Drawing.Color.White
        Me.Lbl_001.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_001, "Lbl_001")
        Me.Lbl_001.Name = "Lbl_001"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GrbEVTOut)
        Me.TabPage9.Controls.Add(Me.GrbEVTIn)
        Me.TabPage9.Controls.Add(Me.GrbAT)
        Me.TabPage9.Controls.Add(Me.GrbInput)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GrbEVTOut
        '
        Me.GrbEVTOut.Controls.Add(Me.Lbl_Set048)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_Set047)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_Set046)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_Set045)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_Set044)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_048)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_047)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_046)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_045)
        Me.GrbEVTOut.Controls.Add(Me.Lbl_044)
        resources.ApplyResources(Me.GrbEVTOut, "GrbEVTOut")
        Me.GrbEVTOut.Name = "GrbEVTOut"
        Me.GrbEVTOut.TabStop = False
        '
        'Lbl_Set048
        '
        resources.ApplyResources(Me.Lbl_Set048, "Lbl_Set048")
        Me.Lbl_Set048.Name = "Lbl_Set048"
        '
        'Lbl_Set047
        '
        resources.ApplyResources(Me.Lbl_Set047, "Lbl_Set047")
        Me.Lbl_Set047.Name = "Lbl_Set047"
        '
        'Lbl_Set046
        '
        resources.ApplyResources(Me.Lbl_Set046, "Lbl_Set046")
        Me.Lbl_Set046.Name = "Lbl_Set046"
        '
        'Lbl_Set045
        '
        resources.ApplyResources(Me.Lbl_Set045, "Lbl_Set045")
        Me.Lbl_Set045.Name = "Lbl_Set045"
        '
        'Lbl_Set044
        '
        resources.ApplyResources(Me.Lbl_Set044, "Lbl_Set044")
        Me.Lbl_Set044.Name = "Lbl_Set044"
        '
        'Lbl_048
        '
        Me.Lbl_048.BackColor = System.Drawing.Color.White
        Me.Lbl_048.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_048, "Lbl_048")
        Me.Lbl_048.Name = "Lbl_048"
        '
        'Lbl_047
        '
        Me.Lbl_047.BackColor = System.Drawing.Color.White
        Me.Lbl_047.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_047, "Lbl_047")
        Me.Lbl_047.Name = "Lbl_047"
        '
        'Lbl_046
        '
        Me.Lbl_046.BackColor = System.Drawing.Color.White
        Me.Lbl_046.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_046, "Lbl_046")
        Me.Lbl_046.Name = "Lbl_046"
        '
        'Lbl_045
        '
        Me.Lbl_045.BackColor = System.Drawing.Color.White
        Me.Lbl_045.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_045, "Lbl_045")
        Me.Lbl_045.Name = "Lbl_045"
        '
        'Lbl_044
        '
        Me.Lbl_044.BackColor = System.Drawing.Color.White
        Me.Lbl_044.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_044, "Lbl_044")
        Me.Lbl_044.Name = "Lbl_044"
        '
        'GrbEVTIn
        '
        Me.GrbEVTIn.Controls.Add(Me.Lbl_Set043)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_Set042)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_Set041)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_043)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_042)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_041)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_Set040)
        Me.GrbEVTIn.Controls.Add(Me.Lbl_040)
        resources.ApplyResources(Me.GrbEVTIn, "GrbEVTIn")
        Me.GrbEVTIn.Name = "GrbEVTIn"
        Me.GrbEVTIn.TabStop = False
        '
        'Lbl_Set043
        '
        resources.ApplyResources(Me.Lbl_Set043, "Lbl_Set043")
        Me.Lbl_Set043.Name = "Lbl_Set043"
        '
        'Lbl_Set042
        '
        resources.ApplyResources(Me.Lbl_Set042, "Lbl_Set042")
        Me.Lbl_Set042.Name = "Lbl_Set042"
        '
        'Lbl_Set041
        '
        resources.ApplyResources(Me.Lbl_Set041, "Lbl_Set041")
        Me.Lbl_Set041.Name = "Lbl_Set041"
        '
        'Lbl_043
        '
        Me.Lbl_043.BackColor = System.Drawing.Color.White
        Me.Lbl_043.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_043, "Lbl_043")
        Me.Lbl_043.Name = "Lbl_043"
        '
        'Lbl_042
        '
        Me.Lbl_042.BackColor = System.Drawing.Color.White
        Me.Lbl_042.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_042, "Lbl_042")
        Me.Lbl_042.Name = "Lbl_042"
        '
        'Lbl_041
        '
        Me.Lbl_041.BackColor = System.Drawing.Color.White
        Me.Lbl_041.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_041, "Lbl_041")
        Me.Lbl_041.Name = "Lbl_041"
        '
        'Lbl_Set040
        '
        resources.ApplyResources(Me.Lbl_Set040, "Lbl_Set040")
        Me.Lbl_Set040.Name = "Lbl_Set040"
        '
        'Lbl_040
        '
        Me.Lbl_040.BackColor = System.Drawing.Color.White
        Me.Lbl_040.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_040, "Lbl_040")
        Me.Lbl_040.Name = "Lbl_040"
        '
        'GrbAT
        '
        Me.GrbAT.Controls.Add(Me.Lbl_Set013)
        Me.GrbAT.Controls.Add(Me.Lbl_Set012)
        Me.GrbAT.Controls.Add(Me.Lbl_T013)
        Me.GrbAT.Controls.Add(Me.Lbl_013)
        Me.GrbAT.Controls.Add(Me.Lbl_012)
        resources.ApplyResources(Me.GrbAT, "GrbAT")
        Me.GrbAT.Name = "GrbAT"
        Me.GrbAT.TabStop = False
        '
        'Lbl_Set013
        '
        resources.ApplyResources(Me.Lbl_Set013, "Lbl_Set013")
        Me.Lbl_Set013.Name = "Lbl_Set013"
        '
        'Lbl_Set012
        '
        resources.ApplyResources(Me.Lbl_Set012, "Lbl_Set012")
        Me.Lbl_Set012.Name = "Lbl_Set012"
        '
        'Lbl_T013
        '
        resources.ApplyResources(Me.Lbl_T013, "Lbl_T013")
        Me.Lbl_T013.Name = "Lbl_T013"
        '
        'Lbl_013
        '
        Me.Lbl_013.BackColor = System.Drawing.Color.White
        Me.Lbl_013.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_013, "Lbl_013")
        Me.Lbl_013.Name = "Lbl_013"
        '
        'Lbl_012
        '
        Me.Lbl_012.BackColor = System.Drawing.Color.White
        Me.Lbl_012.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_012, "Lbl_012")
        Me.Lbl_012.Name = "Lbl_012"
        '
        'GrbInput
        '
        Me.GrbInput.Controls.Add(Me.Lbl_Set026)
        Me.GrbInput.Controls.Add(Me.Lbl_Set025)
    End Sub
End Class
