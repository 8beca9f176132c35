Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDisp))
        resources.ApplyResources(Me.Lbl_EI1, "Lbl_EI1")
        Me.Lbl_EI1.Name = "Lbl_EI1"
        Me.Lbl_WAIT.BackColor = System.Drawing.Color.White
        Me.Lbl_WAIT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_WAIT, "Lbl_WAIT")
        Me.Lbl_WAIT.Name = "Lbl_WAIT"
        resources.ApplyResources(Me.Lbl_MV1_4, "Lbl_MV1_4")
        Me.Lbl_MV1_4.Name = "Lbl_MV1_4"
        resources.ApplyResources(Me.Lbl_MV1_3, "Lbl_MV1_3")
        Me.Lbl_MV1_3.Name = "Lbl_MV1_3"
        resources.ApplyResources(Me.Lbl_MV1_2, "Lbl_MV1_2")
        Me.Lbl_MV1_2.Name = "Lbl_MV1_2"
        resources.ApplyResources(Me.Lbl_MV1_1, "Lbl_MV1_1")
        Me.Lbl_MV1_1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MV1_1.Name = "Lbl_MV1_1"
        resources.ApplyResources(Me.Lbl_SV1, "Lbl_SV1")
        Me.Lbl_SV1.ForeColor = System.Drawing.Color.Green
        Me.Lbl_SV1.Name = "Lbl_SV1"
        resources.ApplyResources(Me.Lbl_PV1, "Lbl_PV1")
        Me.Lbl_PV1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Lbl_PV1.Name = "Lbl_PV1"
        resources.ApplyResources(Me.Lbl_CT2_2, "Lbl_CT2_2")
        Me.Lbl_CT2_2.Name = "Lbl_CT2_2"
        resources.ApplyResources(Me.Lbl_CT2_1, "Lbl_CT2_1")
        Me.Lbl_CT2_1.Name = "Lbl_CT2_1"
        resources.ApplyResources(Me.Lbl_CT1_2, "Lbl_CT1_2")
        Me.Lbl_CT1_2.Name = "Lbl_CT1_2"
        resources.ApplyResources(Me.Lbl_CT1_1, "Lbl_CT1_1")
        Me.Lbl_CT1_1.Name = "Lbl_CT1_1"
        resources.ApplyResources(Me.Lbl_MV2_4, "Lbl_MV2_4")
        Me.Lbl_MV2_4.Name = "Lbl_MV2_4"
        resources.ApplyResources(Me.Lbl_MV2_3, "Lbl_MV2_3")
        Me.Lbl_MV2_3.Name = "Lbl_MV2_3"
        resources.ApplyResources(Me.Lbl_MV2_2, "Lbl_MV2_2")
        Me.Lbl_MV2_2.Name = "Lbl_MV2_2"
        resources.ApplyResources(Me.Lbl_MV2_1, "Lbl_MV2_1")
        Me.Lbl_MV2_1.Name = "Lbl_MV2_1"
        resources.ApplyResources(Me.Lbl_TIME2, "Lbl_TIME2")
        Me.Lbl_TIME2.Name = "Lbl_TIME2"
        Me.Lbl_MEMO.BackColor = System.Drawing.Color.White
        Me.Lbl_MEMO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_MEMO, "Lbl_MEMO")
        Me.Lbl_MEMO.ForeColor = System.Drawing.Color.DarkOrange
        Me.Lbl_MEMO.Name = "Lbl_MEMO"
        resources.ApplyResources(Me.Lbl_MEMO1, "Lbl_MEMO1")
        Me.Lbl_MEMO1.ForeColor = System.Drawing.Color.DarkOrange
        Me.Lbl_MEMO1.Name = "Lbl_MEMO1"
        Me.Lbl_DOWN.BackColor = System.Drawing.Color.White
        Me.Lbl_DOWN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_DOWN, "Lbl_DOWN")
        Me.Lbl_DOWN.Name = "Lbl_DOWN"
        Me.Lbl_UP.BackColor = System.Drawing.Color.White
        Me.Lbl_UP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_UP, "Lbl_UP")
        Me.Lbl_UP.Name = "Lbl_UP"
        Me.Lbl_CT2.BackColor = System.Drawing.Color.White
        Me.Lbl_CT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_CT2, "Lbl_CT2")
        Me.Lbl_CT2.Name = "Lbl_CT2"
        Me.Lbl_CT1.BackColor = System.Drawing.Color.White
        Me.Lbl_CT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_CT1, "Lbl_CT1")
        Me.Lbl_CT1.Name = "Lbl_CT1"
        Me.Lbl_MV1.BackColor = System.Drawing.Color.White
        Me.Lbl_MV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_MV1, "Lbl_MV1")
        Me.Lbl_MV1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MV1.Name = "Lbl_MV1"
        Me.Lbl_OUT2.BackColor = System.Drawing.Color.White
        Me.Lbl_OUT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_OUT2, "Lbl_OUT2")
        Me.Lbl_OUT2.Name = "Lbl_OUT2"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.Lbl_MV2.BackColor = System.Drawing.Color.White
        Me.Lbl_MV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_MV2, "Lbl_MV2")
        Me.Lbl_MV2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MV2.Name = "Lbl_MV2"
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.ProgressBar2, "ProgressBar2")
        Me.ProgressBar2.Maximum = 110
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.Lbl_AT.BackColor = System.Drawing.Color.White
        Me.Lbl_AT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_AT, "Lbl_AT")
        Me.Lbl_AT.Name = "Lbl_AT"
        Me.Lbl_EVT5.BackColor = System.Drawing.Color.White
        Me.Lbl_EVT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EVT5, "Lbl_EVT5")
        Me.Lbl_EVT5.Name = "Lbl_EVT5"
        Me.Lbl_EVT4.BackColor = System.Drawing.Color.White
        Me.Lbl_EVT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EVT4, "Lbl_EVT4")
        Me.Lbl_EVT4.Name = "Lbl_EVT4"
        Me.Lbl_EVT3.BackColor = System.Drawing.Color.White
        Me.Lbl_EVT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EVT3, "Lbl_EVT3")
        Me.Lbl_EVT3.Name = "Lbl_EVT3"
        Me.Lbl_EVT2.BackColor = System.Drawing.Color.White
        Me.Lbl_EVT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EVT2, "Lbl_EVT2")
        Me.Lbl_EVT2.Name = "Lbl_EVT2"
        Me.Lbl_EVT1.BackColor = System.Drawing.Color.White
        Me.Lbl_EVT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EVT1, "Lbl_EVT1")
        Me.Lbl_EVT1.Name = "Lbl_EVT1"
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.Lbl_TIME.BackColor = System.Drawing.Color.White
        Me.Lbl_TIME.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_TIME, "Lbl_TIME")
        Me.Lbl_TIME.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TIME.Name = "Lbl_TIME"
        Me.Lbl_OUT1.BackColor = System.Drawing.Color.White
        Me.Lbl_OUT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_OUT1, "Lbl_OUT1")
        Me.Lbl_OUT1.Name = "Lbl_OUT1"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Maximum = 110
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.Lbl_SV.BackColor = System.Drawing.Color.White
        Me.Lbl_SV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_SV, "Lbl_SV")
        Me.Lbl_SV.ForeColor = System.Drawing.Color.Green
        Me.Lbl_SV.Name = "Lbl_SV"
        Me.Lbl_PV.BackColor = System.Drawing.Color.White
        Me.Lbl_PV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_PV, "Lbl_PV")
        Me.Lbl_PV.ForeColor = System.Drawing.Color.Fuchsia
        Me.Lbl_PV.Name = "Lbl_PV"
        Me.CmbCH.FormattingEnabled = True
        resources.ApplyResources(Me.CmbCH, "CmbCH")
        Me.CmbCH.Name = "CmbCH"
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.TabPage28.Controls.Add(Me.GrbErr2)
        Me.TabPage28.Controls.Add(Me.CmbCH2)
        Me.TabPage28.Controls.Add(Me.Label12)
        Me.TabPage28.Controls.Add(Me.TabControl5)
        Me.TabPage28.Controls.Add(Me.TabControl4)
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'GrbErr2
        '
        Me.GrbErr2.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GrbErr2, "GrbErr2")
        Me.GrbErr2.Name = "GrbErr2"
        Me.GrbErr2.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'CmbCH2
        '
        Me.CmbCH2.FormattingEnabled = True
        resources.ApplyResources(Me.CmbCH2, "CmbCH2")
        Me.CmbCH2.Name = "CmbCH2"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.StepTabPage1)
        Me.TabControl5.Controls.Add(Me.StepTabPage2)
        Me.TabControl5.Controls.Add(Me.StepTabPage3)
        Me.TabControl5.Controls.Add(Me.StepTabPage4)
        Me.TabControl5.Controls.Add(Me.StepTabPage5)
        Me.TabControl5.Controls.Add(Me.StepTabPage6)
        Me.TabControl5.Controls.Add(Me.StepTabPage7)
        Me.TabControl5.Controls.Add(Me.StepTabPage8)
        resources.ApplyResources(Me.TabControl5, "TabControl5")
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        '
        'StepTabPage1
        '
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet148)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet147)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT148)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT147)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P148)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P147)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet146)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet145)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet144)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet143)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet142)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet141)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet140)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet139)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet138)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet137)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet136)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT146)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT145)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT144)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT143)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT142)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT141)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT140)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT139)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT138)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT137)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT136)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P146)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P145)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P144)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P143)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P142)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P141)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P140)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P139)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P138)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P137)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P136)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet135)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet134)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT135)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT134)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P135)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P134)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet133)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet132)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet131)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet130)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet129)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet128)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet127)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet126)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet125)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet124)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PSet123)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT133)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT132)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT131)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT130)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT129)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT128)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT127)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT126)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT125)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT124)
        Me.StepTabPage1.Controls.Add(Me.Lbl_PT123)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P133)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P132)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P131)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P130)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P129)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P128)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P127)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P126)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P125)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P124)
        Me.StepTabPage1.Controls.Add(Me.Lbl_P123)
        resources.ApplyResources(Me.StepTabPage1, "StepTabPage1")
        Me.StepTabPage1.Name = "StepTabPage1"
        Me.StepTabPage1.UseVisualStyleBackColor = True
        '
        'Lbl_PSet148
        '
        resources.ApplyResources(Me.Lbl_PSet148, "Lbl_PSet148")
        Me.Lbl_PSet148.Name = "Lbl_PSet148"
        '
        'Lbl_PSet147
        '
        resources.ApplyResources(Me.Lbl_PSet147, "Lbl_PSet147")
        Me.Lbl_PSet147.Name = "Lbl_PSet147"
        '
        'Lbl_PT148
        '
        resources.ApplyResources(Me.Lbl_PT148, "Lbl_PT148")
        Me.Lbl_PT148.Name = "Lbl_PT148"
        '
        'Lbl_PT147
        '
        resources.ApplyResources(Me.Lbl_PT147, "Lbl_PT147")
        Me.Lbl_PT147.Name = "Lbl_PT147"
        '
        'Lbl_P148
        '
        Me.Lbl_P148.BackColor = System.Drawing.Color.White
        Me.Lbl_P148.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P148, "Lbl_P148")
        Me.Lbl_P148.Name = "Lbl_P148"
        '
        'Lbl_P147
        '
        Me.Lbl_P147.BackColor = System.Drawing.Color.White
        Me.Lbl_P147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P147, "Lbl_P147")
        Me.Lbl_P147.Name = "Lbl_P147"
        '
        'Lbl_PSet146
        '
        resources.ApplyResources(Me.Lbl_PSet146, "Lbl_PSet146")
        Me.Lbl_PSet146.Name = "Lbl_PSet146"
        '
        'Lbl_PSet145
        '
        resources.ApplyResources(Me.Lbl_PSet145, "Lbl_PSet145")
        Me.Lbl_PSet145.Name = "Lbl_PSet145"
        '
        'Lbl_PSet144
        '
        resources.ApplyResources(Me.Lbl_PSet144, "Lbl_PSet144")
        Me.Lbl_PSet144.Name = "Lbl_PSet144"
        '
        'Lbl_PSet143
        '
        resources.ApplyResources(Me.Lbl_PSet143, "Lbl_PSet143")
        Me.Lbl_PSet143.Name = "Lbl_PSet143"
        '
        'Lbl_PSet142
        '
        resources.ApplyResources(Me.Lbl_PSet142, "Lbl_PSet142")
        Me.Lbl_PSet142.Name = "Lbl_PSet142"
        '
        'Lbl_PSet141
        '
        resources.ApplyResources(Me.Lbl_PSet141, "Lbl_PSet141")
        Me.Lbl_PSet141.Name = "Lbl_PSet141"
        '
        'Lbl_PSet140
        '
        resources.ApplyResources(Me.Lbl_PSet140, "Lbl_PSet140")
        Me.Lbl_PSet140.Name = "Lbl_PSet140"
        '
        'Lbl_PSet139
        '
        resources.ApplyResources(Me.Lbl_PSet139, "Lbl_PSet139")
        Me.Lbl_PSet139.Name = "Lbl_PSet139"
        '
        'Lbl_PSet138
        '
        resources.ApplyResources(Me.Lbl_PSet138, "Lbl_PSet138")
        Me.Lbl_PSet138.Name = "Lbl_PSet138"
        '
        'Lbl_PSet137
        '
        resources.ApplyResources(Me.Lbl_PSet137, "Lbl_PSet137")
        Me.Lbl_PSet137.Name = "Lbl_PSet137"
        '
        'Lbl_PSet136
        '
        resources.ApplyResources(Me.Lbl_PSet136, "Lbl_PSet136")
        Me.Lbl_PSet136.Name = "Lbl_PSet136"
        '
        'Lbl_PT146
        '
        resources.ApplyResources(Me.Lbl_PT146, "Lbl_PT146")
        Me.Lbl_PT146.Name = "Lbl_PT146"
        '
        'Lbl_PT145
        '
        resources.ApplyResources(Me.Lbl_PT145, "Lbl_PT145")
        Me.Lbl_PT145.Name = "Lbl_PT145"
        '
        'Lbl_PT144
        '
        resources.ApplyResources(Me.Lbl_PT144, "Lbl_PT144")
        Me.Lbl_PT144.Name = "Lbl_PT144"
        '
        'Lbl_PT143
        '
        resources.ApplyResources(Me.Lbl_PT143, "Lbl_PT143")
        Me.Lbl_PT143.Name = "Lbl_PT143"
        '
        'Lbl_PT142
        '
        resources.ApplyResources(Me.Lbl_PT142, "Lbl_PT142")
        Me.Lbl_PT142.Name = "Lbl_PT142"
        '
        'Lbl_PT141
        '
        resources.ApplyResources(Me.Lbl_PT141, "Lbl_PT141")
        Me.Lbl_PT141.Name = "Lbl_PT141"
        '
        'Lbl_PT140
        '
        resources.ApplyResources(Me.Lbl_PT140, "Lbl_PT140")
        Me.Lbl_PT140.Name = "Lbl_PT140"
        '
        'Lbl_PT139
        '
        resources.ApplyResources(Me.Lbl_PT139, "Lbl_PT139")
        Me.Lbl_PT139.Name = "Lbl_PT139"
        '
        'Lbl_PT138
        '
        resources.ApplyResources(Me.Lbl_PT138, "Lbl_PT138")
        Me.Lbl_PT138.Name = "Lbl_PT138"
        '
        'Lbl_PT137
        '
        resources.ApplyResources(Me.Lbl_PT137, "Lbl_PT137")
        Me.Lbl_PT137.Name = "Lbl_PT137"
        '
        'Lbl_PT136
        '
        resources.ApplyResources(Me.Lbl_PT136, "Lbl_PT136")
        Me.Lbl_PT136.Name = "Lbl_PT136"
        '
        'Lbl_P146
        '
        Me.Lbl_P146.BackColor = System.Drawing.Color.White
        Me.Lbl_P146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P146, "Lbl_P146")
        Me.Lbl_P146.Name = "Lbl_P146"
        '
        'Lbl_P145
        '
        Me.Lbl_P145.BackColor = System.Drawing.Color.White
        Me.Lbl_P145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P145, "Lbl_P145")
        Me.Lbl_P145.Name = "Lbl_P145"
        '
        'Lbl_P144
        '
        Me.Lbl_P144.BackColor = System.Drawing.Color.White
        Me.Lbl_P144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P144, "Lbl_P144")
        Me.Lbl_P144.Name = "Lbl_P144"
        '
        'Lbl_P143
        '
        Me.Lbl_P143.BackColor = System.Drawing.Color.White
        Me.Lbl_P143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P143, "Lbl_P143")
        Me.Lbl_P143.Name = "Lbl_P143"
        '
        'Lbl_P142
        '
        Me.Lbl_P142.BackColor = System.Drawing.Color.White
        Me.Lbl_P142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P142, "Lbl_P142")
        Me.Lbl_P142.Name = "Lbl_P142"
        '
        'Lbl_P141
        '
        Me.Lbl_P141.BackColor = System.Drawing.Color.White
        Me.Lbl_P141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P141, "Lbl_P141")
        Me.Lbl_P141.Name = "Lbl_P141"
        '
        'Lbl_P140
        '
        Me.Lbl_P140.BackColor = System.Drawing.Color.White
        Me.Lbl_P140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P140, "Lbl_P140")
        Me.Lbl_P140.Name = "Lbl_P140"
        '
        'Lbl_P139
        '
        Me.Lbl_P139.BackColor = System.Drawing.Color.White
        Me.Lbl_P139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P139, "Lbl_P139")
        Me.Lbl_P139.Name = "Lbl_P139"
        '
        'Lbl_P138
        '
        Me.Lbl_P138.BackColor = System.Drawing.Color.White
        Me.Lbl_P138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P138, "Lbl_P138")
        Me.Lbl_P138.Name = "Lbl_P138"
        '
        'Lbl_P137
        '
        Me.Lbl_P137.BackColor = System.Drawing.Color.White
        Me.Lbl_P137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P137, "Lbl_P137")
        Me.Lbl_P137.Name = "Lbl_P137"
        '
        'Lbl_P136
        '
        Me.Lbl_P136.BackColor = System.Drawing.Color.White
        Me.Lbl_P136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P136, "Lbl_P136")
        Me.Lbl_P136.Name = "Lbl_P136"
        '
        'Lbl_PSet135
        '
        resources.ApplyResources(Me.Lbl_PSet135, "Lbl_PSet135")
        Me.Lbl_PSet135.Name = "Lbl_PSet135"
        '
        'Lbl_PSet134
        '
        resources.ApplyResources(Me.Lbl_PSet134, "Lbl_PSet134")
        Me.Lbl_PSet134.Name = "Lbl_PSet134"
        '
        'Lbl_PT135
        '
        resources.ApplyResources(Me.Lbl_PT135, "Lbl_PT135")
        Me.Lbl_PT135.Name = "Lbl_PT135"
        '
        'Lbl_PT134
        '
        resources.ApplyResources(Me.Lbl_PT134, "Lbl_PT134")
        Me.Lbl_PT134.Name = "Lbl_PT134"
        '
        'Lbl_P135
        '
        Me.Lbl_P135.BackColor = System.Drawing.Color.White
        Me.Lbl_P135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P135, "Lbl_P135")
        Me.Lbl_P135.Name = "Lbl_P135"
        '
        'Lbl_P134
        '
        Me.Lbl_P134.BackColor = System.Drawing.Color.White
        Me.Lbl_P134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P134, "Lbl_P134")
        Me.Lbl_P134.Name = "Lbl_P134"
        '
        'Lbl_PSet133
        '
        resources.ApplyResources(Me.Lbl_PSet133, "Lbl_PSet133")
        Me.Lbl_PSet133.Name = "Lbl_PSet133"
        '
        'Lbl_PSet132
        '
        resources.ApplyResources(Me.Lbl_PSet132, "Lbl_PSet132")
        Me.Lbl_PSet132.Name = "Lbl_PSet132"
        '
        'Lbl_PSet131
        '
        resources.ApplyResources(Me.Lbl_PSet131, "Lbl_PSet131")
        Me.Lbl_PSet131.Name = "Lbl_PSet131"
        '
        'Lbl_PSet130
        '
        resources.ApplyResources(Me.Lbl_PSet130, "Lbl_PSet130")
        Me.Lbl_PSet130.Name = "Lbl_PSet130"
        '
        'Lbl_PSet129
        '
        resources.ApplyResources(Me.Lbl_PSet129, "Lbl_PSet129")
        Me.Lbl_PSet129.Name = "Lbl_PSet129"
        '
        'Lbl_PSet128
        '
        resources.ApplyResources(Me.Lbl_PSet128, "Lbl_PSet128")
        Me.Lbl_PSet128.Name = "Lbl_PSet128"
        '
        'Lbl_PSet127
        '
        resources.ApplyResources(Me.Lbl_PSet127, "Lbl_PSet127")
        Me.Lbl_PSet127.Name = "Lbl_PSet127"
        '
        'Lbl_PSet126
        '
        resources.ApplyResources(Me.Lbl_PSet126, "Lbl_PSet126")
        Me.Lbl_PSet126.Name = "Lbl_PSet126"
        '
        'Lbl_PSet125
        '
        resources.ApplyResources(Me.Lbl_PSet125, "Lbl_PSet125")
        Me.Lbl_PSet125.Name = "Lbl_PSet125"
        '
        'Lbl_PSet124
        '
        resources.ApplyResources(Me.Lbl_PSet124, "Lbl_PSet124")
        Me.Lbl_PSet124.Name = "Lbl_PSet124"
        '
        'Lbl_PSet123
        '
        resources.ApplyResources(Me.Lbl_PSet123, "Lbl_PSet123")
        Me.Lbl_PSet123.Name = "Lbl_PSet123"
        '
        'Lbl_PT133
        '
        resources.ApplyResources(Me.Lbl_PT133, "Lbl_PT133")
        Me.Lbl_PT133.Name = "Lbl_PT133"
        '
        'Lbl_PT132
        '
        resources.ApplyResources(Me.Lbl_PT132, "Lbl_PT132")
        Me.Lbl_PT132.Name = "Lbl_PT132"
        '
        'Lbl_PT131
        '
        resources.ApplyResources(Me.Lbl_PT131, "Lbl_PT131")
        Me.Lbl_PT131.Name = "Lbl_PT131"
        '
        'Lbl_PT130
        '
        resources.ApplyResources(Me.Lbl_PT130, "Lbl_PT130")
        Me.Lbl_PT130.Name = "Lbl_PT130"
        '
        'Lbl_PT129
        '
        resources.ApplyResources(Me.Lbl_PT129, "Lbl_PT129")
        Me.Lbl_PT129.Name = "Lbl_PT129"
        '
        'Lbl_PT128
        '
        resources.ApplyResources(Me.Lbl_PT128, "Lbl_PT128")
        Me.Lbl_PT128.Name = "Lbl_PT128"
        '
        'Lbl_PT127
        '
        resources.ApplyResources(Me.Lbl_PT127, "Lbl_PT127")
        Me.Lbl_PT127.Name = "Lbl_PT127"
        '
        'Lbl_PT126
        '
        resources.ApplyResources(Me.Lbl_PT126, "Lbl_PT126")
        Me.Lbl_PT126.Name = "Lbl_PT126"
        '
        'Lbl_PT125
        '
        resources.ApplyResources(Me.Lbl_PT125, "Lbl_PT125")
        Me.Lbl_PT125.Name = "Lbl_PT125"
        '
        'Lbl_PT124
        '
        resources.ApplyResources(Me.Lbl_PT124, "Lbl_PT124")
        Me.Lbl_PT124.Name = "Lbl_PT124"
        '
        'Lbl_PT123
        '
        resources.ApplyResources(Me.Lbl_PT123, "Lbl_PT123")
        Me.Lbl_PT123.Name = "Lbl_PT123"
        '
        'Lbl_P133
        '
        Me.Lbl_P133.BackColor = System.Drawing.Color.White
        Me.Lbl_P133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P133, "Lbl_P133")
        Me.Lbl_P133.Name = "Lbl_P133"
        '
        'Lbl_P132
        '
        Me.Lbl_P132.BackColor = System.Drawing.Color.White
        Me.Lbl_P132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P132, "Lbl_P132")
        Me.Lbl_P132.Name = "Lbl_P132"
        '
        'Lbl_P131
        '
        Me.Lbl_P131.BackColor = System.Drawing.Color.White
        Me.Lbl_P131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P131, "Lbl_P131")
        Me.Lbl_P131.Name = "Lbl_P131"
        '
        'Lbl_P130
        '
        Me.Lbl_P130.BackColor = System.Drawing.Color.White
        Me.Lbl_P130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P130, "Lbl_P130")
        Me.Lbl_P130.Name = "Lbl_P130"
        '
        'Lbl_P129
        '
        Me.Lbl_P129.BackColor = System.Drawing.Color.White
        Me.Lbl_P129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P129, "Lbl_P129")
        Me.Lbl_P129.Name = "Lbl_P129"
        '
        'Lbl_P128
        '
        Me.Lbl_P128.BackColor = System.Drawing.Color.White
        Me.Lbl_P128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P128, "Lbl_P128")
        Me.Lbl_P128.Name = "Lbl_P128"
        '
        'Lbl_P127
        '
        Me.Lbl_P127.BackColor = System.Drawing.Color.White
        Me.Lbl_P127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P127, "Lbl_P127")
        Me.Lbl_P127.Name = "Lbl_P127"
        '
        'Lbl_P126
        '
        Me.Lbl_P126.BackColor = System.Drawing.Color.White
        Me.Lbl_P126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P126, "Lbl_P126")
        Me.Lbl_P126.Name = "Lbl_P126"
        '
        'Lbl_P125
        '
        Me.Lbl_P125.BackColor = System.Drawing.Color.White
        Me.Lbl_P125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P125, "Lbl_P125")
        Me.Lbl_P125.Name = "Lbl_P125"
        '
        'Lbl_P124
        '
        Me.Lbl_P124.BackColor = System.Drawing.Color.White
        Me.Lbl_P124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P124, "Lbl_P124")
        Me.Lbl_P124.Name = "Lbl_P124"
        '
        'Lbl_P123
        '
        Me.Lbl_P123.BackColor = System.Drawing.Color.White
        Me.Lbl_P123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P123, "Lbl_P123")
        Me.Lbl_P123.Name = "Lbl_P123"
        '
        'StepTabPage2
        '
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet174)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet173)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT174)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT173)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P174)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P173)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet172)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet171)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet170)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet169)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet168)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet167)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet166)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet165)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet164)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet163)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet162)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT172)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT171)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT170)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT169)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT168)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT167)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT166)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT165)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT164)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT163)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT162)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P172)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P171)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P170)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P169)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P168)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P167)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P166)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P165)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P164)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P163)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P162)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet161)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet160)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT161)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT160)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P161)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P160)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet159)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet158)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet157)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet156)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet155)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet154)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet153)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet152)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet151)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet150)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PSet149)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT159)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT158)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT157)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT156)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT155)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT154)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT153)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT152)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT151)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT150)
        Me.StepTabPage2.Controls.Add(Me.Lbl_PT149)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P159)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P158)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P157)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P156)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P155)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P154)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P153)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P152)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P151)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P150)
        Me.StepTabPage2.Controls.Add(Me.Lbl_P149)
        resources.ApplyResources(Me.StepTabPage2, "StepTabPage2")
        Me.StepTabPage2.Name = "StepTabPage2"
        Me.StepTabPage2.UseVisualStyleBackColor = True
        '
        'Lbl_PSet174
        '
        resources.ApplyResources(Me.Lbl_PSet174, "Lbl_PSet174")
        Me.Lbl_PSet174.Name = "Lbl_PSet174"
        '
        'Lbl_PSet173
        '
        resources.ApplyResources(Me.Lbl_PSet173, "Lbl_PSet173")
        Me.Lbl_PSet173.Name = "Lbl_PSet173"
        '
        'Lbl_PT174
        '
        resources.ApplyResources(Me.Lbl_PT174, "Lbl_PT174")
        Me.Lbl_PT174.Name = "Lbl_PT174"
        '
        'Lbl_PT173
        '
        resources.ApplyResources(Me.Lbl_PT173, "Lbl_PT173")
        Me.Lbl_PT173.Name = "Lbl_PT173"
        '
        'Lbl_P174
        '
        Me.Lbl_P174.BackColor = System.Drawing.Color.White
        Me.Lbl_P174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P174, "Lbl_P174")
        Me.Lbl_P174.Name = "Lbl_P174"
        '
        'Lbl_P173
        '
        Me.Lbl_P173.BackColor = System.Drawing.Color.White
        Me.Lbl_P173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P173, "Lbl_P173")
        Me.Lbl_P173.Name = "Lbl_P173"
        '
        'Lbl_PSet172
        '
        resources.ApplyResources(Me.Lbl_PSet172, "Lbl_PSet172")
        Me.Lbl_PSet172.Name = "Lbl_PSet172"
        '
        'Lbl_PSet171
        '
        resources.ApplyResources(Me.Lbl_PSet171, "Lbl_PSet171")
        Me.Lbl_PSet171.Name = "Lbl_PSet171"
        '
        'Lbl_PSet170
        '
        resources.ApplyResources(Me.Lbl_PSet170, "Lbl_PSet170")
        Me.Lbl_PSet170.Name = "Lbl_PSet170"
        '
        'Lbl_PSet169
        '
        resources.ApplyResources(Me.Lbl_PSet169, "Lbl_PSet169")
        Me.Lbl_PSet169.Name = "Lbl_PSet169"
        '
        'Lbl_PSet168
        '
        resources.ApplyResources(Me.Lbl_PSet168, "Lbl_PSet168")
        Me.Lbl_PSet168.Name = "Lbl_PSet168"
        '
        'Lbl_PSet167
        '
        resources.ApplyResources(Me.Lbl_PSet167, "Lbl_PSet167")
        Me.Lbl_PSet167.Name = "Lbl_PSet167"
        '
        'Lbl_PSet166
        '
        resources.ApplyResources(Me.Lbl_PSet166, "Lbl_PSet166")
        Me.Lbl_PSet166.Name = "Lbl_PSet166"
        '
        'Lbl_PSet165
        '
        resources.ApplyResources(Me.Lbl_PSet165, "Lbl_PSet165")
        Me.Lbl_PSet165.Name = "Lbl_PSet165"
        '
        'Lbl_PSet164
        '
        resources.ApplyResources(Me.Lbl_PSet164, "Lbl_PSet164")
        Me.Lbl_PSet164.Name = "Lbl_PSet164"
        '
        'Lbl_PSet163
        '
        resources.ApplyResources(Me.Lbl_PSet163, "Lbl_PSet163")
        Me.Lbl_PSet163.Name = "Lbl_PSet163"
        '
        'Lbl_PSet162
        '
        resources.ApplyResources(Me.Lbl_PSet162, "Lbl_PSet162")
        Me.Lbl_PSet162.Name = "Lbl_PSet162"
        '
        'Lbl_PT172
        '
        resources.ApplyResources(Me.Lbl_PT172, "Lbl_PT172")
        Me.Lbl_PT172.Name = "Lbl_PT172"
        '
        'Lbl_PT171
        '
        resources.ApplyResources(Me.Lbl_PT171, "Lbl_PT171")
        Me.Lbl_PT171.Name = "Lbl_PT171"
        '
        'Lbl_PT170
        '
        resources.ApplyResources(Me.Lbl_PT170, "Lbl_PT170")
        Me.Lbl_PT170.Name = "Lbl_PT170"
        '
        'Lbl_PT169
        '
        resources.ApplyResources(Me.Lbl_PT169, "Lbl_PT169")
        Me.Lbl_PT169.Name = "Lbl_PT169"
        '
        'Lbl_PT168
        '
        resources.ApplyResources(Me.Lbl_PT168, "Lbl_PT168")
        Me.Lbl_PT168.Name = "Lbl_PT168"
        '
        'Lbl_PT167
        '
        resources.ApplyResources(Me.Lbl_PT167, "Lbl_PT167")
        Me.Lbl_PT167.Name = "Lbl_PT167"
        '
        'Lbl_PT166
        '
        resources.ApplyResources(Me.Lbl_PT166, "Lbl_PT166")
        Me.Lbl_PT166.Name = "Lbl_PT166"
        '
        'Lbl_PT165
        '
        resources.ApplyResources(Me.Lbl_PT165, "Lbl_PT165")
        Me.Lbl_PT165.Name = "Lbl_PT165"
        '
        'Lbl_PT164
        '
        resources.ApplyResources(Me.Lbl_PT164, "Lbl_PT164")
        Me.Lbl_PT164.Name = "Lbl_PT164"
        '
        'Lbl_PT163
        '
        resources.ApplyResources(Me.Lbl_PT163, "Lbl_PT163")
        Me.Lbl_PT163.Name = "Lbl_PT163"
        '
        'Lbl_PT162
        '
        resources.ApplyResources(Me.Lbl_PT162, "Lbl_PT162")
        Me.Lbl_PT162.Name = "Lbl_PT162"
        '
        'Lbl_P172
        '
        Me.Lbl_P172.BackColor = System.Drawing.Color.White
        Me.Lbl_P172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P172, "Lbl_P172")
        Me.Lbl_P172.Name = "Lbl_P172"
        '
        'Lbl_P171
        '
        Me.Lbl_P171.BackColor = System.Drawing.Color.White
        Me.Lbl_P171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P171, "Lbl_P171")
        Me.Lbl_P171.Name = "Lbl_P171"
        '
        'Lbl_P170
        '
        Me.Lbl_P170.BackColor = System.Drawing.Color.White
        Me.Lbl_P170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P170, "Lbl_P170")
        Me.Lbl_P170.Name = "Lbl_P170"
        '
        'Lbl_P169
        '
        Me.Lbl_P169.BackColor = System.Drawing.Color.White
        Me.Lbl_P169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P169, "Lbl_P169")
        Me.Lbl_P169.Name = "Lbl_P169"
        '
        'Lbl_P168
        '
        Me.Lbl_P168.BackColor = System.Drawing.Color.White
        Me.Lbl_P168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P168, "Lbl_P168")
        Me.Lbl_P168.Name = "Lbl_P168"
        '
        'Lbl_P167
        '
        Me.Lbl_P167.BackColor = System.Drawing.Color.White
        Me.Lbl_P167.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P167, "Lbl_P167")
        Me.Lbl_P167.Name = "Lbl_P167"
        '
        'Lbl_P166
        '
        Me.Lbl_P166.BackColor = System.Drawing.Color.White
        Me.Lbl_P166.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P166, "Lbl_P166")
        Me.Lbl_P166.Name = "Lbl_P166"
        '
        'Lbl_P165
        '
        Me.Lbl_P165.BackColor = System.Drawing.Color.White
        Me.Lbl_P165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P165, "Lbl_P165")
        Me.Lbl_P165.Name = "Lbl_P165"
        '
        'Lbl_P164
        '
        Me.Lbl_P164.BackColor = System.Drawing.Color.White
        Me.Lbl_P164.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P164, "Lbl_P164")
        Me.Lbl_P164.Name = "Lbl_P164"
        '
        'Lbl_P163
        '
        Me.Lbl_P163.BackColor = System.Drawing.Color.White
        Me.Lbl_P163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P163, "Lbl_P163")
        Me.Lbl_P163.Name = "Lbl_P163"
        '
        'Lbl_P162
        '
        Me.Lbl_P162.BackColor = System.Drawing.Color.White
        Me.Lbl_P162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P162, "Lbl_P162")
        Me.Lbl_P162.Name = "Lbl_P162"
        '
        'Lbl_PSet161
        '
        resources.ApplyResources(Me.Lbl_PSet161, "Lbl_PSet161")
        Me.Lbl_PSet161.Name = "Lbl_PSet161"
        '
        'Lbl_PSet160
        '
        resources.ApplyResources(Me.Lbl_PSet160, "Lbl_PSet160")
        Me.Lbl_PSet160.Name = "Lbl_PSet160"
        '
        'Lbl_PT161
        '
        resources.ApplyResources(Me.Lbl_PT161, "Lbl_PT161")
        Me.Lbl_PT161.Name = "Lbl_PT161"
        '
        'Lbl_PT160
        '
        resources.ApplyResources(Me.Lbl_PT160, "Lbl_PT160")
        Me.Lbl_PT160.Name = "Lbl_PT160"
        '
        'Lbl_P161
        '
        Me.Lbl_P161.BackColor = System.Drawing.Color.White
        Me.Lbl_P161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P161, "Lbl_P161")
        Me.Lbl_P161.Name = "Lbl_P161"
        '
        'Lbl_P160
        '
        Me.Lbl_P160.BackColor = System.Drawing.Color.White
        Me.Lbl_P160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P160, "Lbl_P160")
        Me.Lbl_P160.Name = "Lbl_P160"
        '
        'Lbl_PSet159
        '
        resources.ApplyResources(Me.Lbl_PSet159, "Lbl_PSet159")
        Me.Lbl_PSet159.Name = "Lbl_PSet159"
        '
        'Lbl_PSet158
        '
        resources.ApplyResources(Me.Lbl_PSet158, "Lbl_PSet158")
        Me.Lbl_PSet158.Name = "Lbl_PSet158"
        '
        'Lbl_PSet157
        '
        resources.ApplyResources(Me.Lbl_PSet157, "Lbl_PSet157")
        Me.Lbl_PSet157.Name = "Lbl_PSet157"
        '
        'Lbl_PSet156
        '
        resources.ApplyResources(Me.Lbl_PSet156, "Lbl_PSet156")
        Me.Lbl_PSet156.Name = "Lbl_PSet156"
        '
        'Lbl_PSet155
        '
        resources.ApplyResources(Me.Lbl_PSet155, "Lbl_PSet155")
        Me.Lbl_PSet155.Name = "Lbl_PSet155"
        '
        'Lbl_PSet154
        '
        resources.ApplyResources(Me.Lbl_PSet154, "Lbl_PSet154")
        Me.Lbl_PSet154.Name = "Lbl_PSet154"
        '
        'Lbl_PSet153
        '
        resources.ApplyResources(Me.Lbl_PSet153, "Lbl_PSet153")
        Me.Lbl_PSet153.Name = "Lbl_PSet153"
        '
        'Lbl_PSet152
        '
        resources.ApplyResources(Me.Lbl_PSet152, "Lbl_PSet152")
        Me.Lbl_PSet152.Name = "Lbl_PSet152"
        '
        'Lbl_PSet151
        '
        resources.ApplyResources(Me.Lbl_PSet151, "Lbl_PSet151")
        Me.Lbl_PSet151.Name = "Lbl_PSet151"
        '
        'Lbl_PSet150
        '
        resources.ApplyResources(Me.Lbl_PSet150, "Lbl_PSet150")
        Me.Lbl_PSet150.Name = "Lbl_PSet150"
        '
        'Lbl_PSet149
        '
        resources.ApplyResources(Me.Lbl_PSet149, "Lbl_PSet149")
        Me.Lbl_PSet149.Name = "Lbl_PSet149"
        '
        'Lbl_PT159
        '
        resources.ApplyResources(Me.Lbl_PT159, "Lbl_PT159")
        Me.Lbl_PT159.Name = "Lbl_PT159"
        '
        'Lbl_PT158
        '
        resources.ApplyResources(Me.Lbl_PT158, "Lbl_PT158")
        Me.Lbl_PT158.Name = "Lbl_PT158"
        '
        'Lbl_PT157
        '
        resources.ApplyResources(Me.Lbl_PT157, "Lbl_PT157")
        Me.Lbl_PT157.Name = "Lbl_PT157"
        '
        'Lbl_PT156
        '
        resources.ApplyResources(Me.Lbl_PT156, "Lbl_PT156")
        Me.Lbl_PT156.Name = "Lbl_PT156"
        '
        'Lbl_PT155
        '
        resources.ApplyResources(Me.Lbl_PT155, "Lbl_PT155")
        Me.Lbl_PT155.Name = "Lbl_PT155"
        '
        'Lbl_PT154
        '
        resources.ApplyResources(Me.Lbl_PT154, "Lbl_PT154")
        Me.Lbl_PT154.Name = "Lbl_PT154"
        '
        'Lbl_PT153
        '
        resources.ApplyResources(Me.Lbl_PT153, "Lbl_PT153")
        Me.Lbl_PT153.Name = "Lbl_PT153"
        '
        'Lbl_PT152
        '
        resources.ApplyResources(Me.Lbl_PT152, "Lbl_PT152")
        Me.Lbl_PT152.Name = "Lbl_PT152"
        '
        'Lbl_PT151
        '
        resources.ApplyResources(Me.Lbl_PT151, "Lbl_PT151")
        Me.Lbl_PT151.Name = "Lbl_PT151"
        '
        'Lbl_PT150
        '
        resources.ApplyResources(Me.Lbl_PT150, "Lbl_PT150")
        Me.Lbl_PT150.Name = "Lbl_PT150"
        '
        'Lbl_PT149
        '
        resources.ApplyResources(Me.Lbl_PT149, "Lbl_PT149")
        Me.Lbl_PT149.Name = "Lbl_PT149"
        '
        'Lbl_P159
        '
        Me.Lbl_P159.BackColor = System.Drawing.Color.White
        Me.Lbl_P159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P159, "Lbl_P159")
        Me.Lbl_P159.Name = "Lbl_P159"
        '
        'Lbl_P158
        '
        Me.Lbl_P158.BackColor = System.Drawing.Color.White
        Me.Lbl_P158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P158, "Lbl_P158")
        Me.Lbl_P158.Name = "Lbl_P158"
        '
        'Lbl_P157
        '
        Me.Lbl_P157.BackColor = System.Drawing.Color.White
        Me.Lbl_P157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P157, "Lbl_P157")
        Me.Lbl_P157.Name = "Lbl_P157"
        '
        'Lbl_P156
        '
        Me.Lbl_P156.BackColor = System.Drawing.Color.White
        Me.Lbl_P156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P156, "Lbl_P156")
        Me.Lbl_P156.Name = "Lbl_P156"
        '
        'Lbl_P155
        '
        Me.Lbl_P155.BackColor = System.Drawing.Color.White
        Me.Lbl_P155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P155, "Lbl_P155")
        Me.Lbl_P155.Name = "Lbl_P155"
        '
        'Lbl_P154
        '
        Me.Lbl_P154.BackColor = System.Drawing.Color.White
        Me.Lbl_P154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P154, "Lbl_P154")
        Me.Lbl_P154.Name = "Lbl_P154"
        '
        'Lbl_P153
        '
        Me.Lbl_P153.BackColor = System.Drawing.Color.White
        Me.Lbl_P153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P153, "Lbl_P153")
        Me.Lbl_P153.Name = "Lbl_P153"
        '
        'Lbl_P152
        '
        Me.Lbl_P152.BackColor = System.Drawing.Color.White
        Me.Lbl_P152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P152, "Lbl_P152")
        Me.Lbl_P152.Name = "Lbl_P152"
        '
        'Lbl_P151
        '
        Me.Lbl_P151.BackColor = System.Drawing.Color.White
        Me.Lbl_P151.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P151, "Lbl_P151")
        Me.Lbl_P151.Name = "Lbl_P151"
        '
        'Lbl_P150
        '
        Me.Lbl_P150.BackColor = System.Drawing.Color.White
        Me.Lbl_P150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P150, "Lbl_P150")
        Me.Lbl_P150.Name = "Lbl_P150"
        '
        'Lbl_P149
        '
        Me.Lbl_P149.BackColor = System.Drawing.Color.White
        Me.Lbl_P149.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P149, "Lbl_P149")
        Me.Lbl_P149.Name = "Lbl_P149"
        '
        'StepTabPage3
        '
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet200)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet199)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT200)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT199)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P200)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P199)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet198)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet197)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet196)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet195)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet194)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet193)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet192)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet191)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet190)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet189)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet188)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT198)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT197)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT196)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT195)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT194)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT193)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT192)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT191)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT190)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT189)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT188)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P198)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P197)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P196)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P195)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P194)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P193)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P192)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P191)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P190)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P189)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P188)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet187)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet186)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT187)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT186)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P187)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P186)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet185)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet184)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet183)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet182)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet181)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet180)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet179)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet178)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet177)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet176)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PSet175)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT185)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT184)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT183)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT182)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT181)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT180)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT179)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT178)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT177)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT176)
        Me.StepTabPage3.Controls.Add(Me.Lbl_PT175)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P185)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P184)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P183)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P182)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P181)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P180)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P179)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P178)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P177)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P176)
        Me.StepTabPage3.Controls.Add(Me.Lbl_P175)
        resources.ApplyResources(Me.StepTabPage3, "StepTabPage3")
        Me.StepTabPage3.Name = "StepTabPage3"
        Me.StepTabPage3.UseVisualStyleBackColor = True
        '
        'Lbl_PSet200
        '
        resources.ApplyResources(Me.Lbl_PSet200, "Lbl_PSet200")
        Me.Lbl_PSet200.Name = "Lbl_PSet200"
        '
        'Lbl_PSet199
        '
        resources.ApplyResources(Me.Lbl_PSet199, "Lbl_PSet199")
        Me.Lbl_PSet199.Name = "Lbl_PSet199"
        '
        'Lbl_PT200
        '
        resources.ApplyResources(Me.Lbl_PT200, "Lbl_PT200")
        Me.Lbl_PT200.Name = "Lbl_PT200"
        '
        'Lbl_PT199
        '
        resources.ApplyResources(Me.Lbl_PT199, "Lbl_PT199")
        Me.Lbl_PT199.Name = "Lbl_PT199"
        '
        'Lbl_P200
        '
        Me.Lbl_P200.BackColor = System.Drawing.Color.White
        Me.Lbl_P200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P200, "Lbl_P200")
        Me.Lbl_P200.Name = "Lbl_P200"
        '
        'Lbl_P199
        '
        Me.Lbl_P199.BackColor = System.Drawing.Color.White
        Me.Lbl_P199.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P199, "Lbl_P199")
        Me.Lbl_P199.Name = "Lbl_P199"
        '
        'Lbl_PSet198
        '
        resources.ApplyResources(Me.Lbl_PSet198, "Lbl_PSet198")
        Me.Lbl_PSet198.Name = "Lbl_PSet198"
        '
        'Lbl_PSet197
        '
        resources.ApplyResources(Me.Lbl_PSet197, "Lbl_PSet197")
        Me.Lbl_PSet197.Name = "Lbl_PSet197"
        '
        'Lbl_PSet196
        '
        resources.ApplyResources(Me.Lbl_PSet196, "Lbl_PSet196")
        Me.Lbl_PSet196.Name = "Lbl_PSet196"
        '
        'Lbl_PSet195
        '
        resources.ApplyResources(Me.Lbl_PSet195, "Lbl_PSet195")
        Me.Lbl_PSet195.Name = "Lbl_PSet195"
        '
        'Lbl_PSet194
        '
        resources.ApplyResources(Me.Lbl_PSet194, "Lbl_PSet194")
        Me.Lbl_PSet194.Name = "Lbl_PSet194"
        '
        'Lbl_PSet193
        '
        resources.ApplyResources(Me.Lbl_PSet193, "Lbl_PSet193")
        Me.Lbl_PSet193.Name = "Lbl_PSet193"
        '
        'Lbl_PSet192
        '
        resources.ApplyResources(Me.Lbl_PSet192, "Lbl_PSet192")
        Me.Lbl_PSet192.Name = "Lbl_PSet192"
        '
        'Lbl_PSet191
        '
        resources.ApplyResources(Me.Lbl_PSet191, "Lbl_PSet191")
        Me.Lbl_PSet191.Name = "Lbl_PSet191"
        '
        'Lbl_PSet190
        '
        resources.ApplyResources(Me.Lbl_PSet190, "Lbl_PSet190")
        Me.Lbl_PSet190.Name = "Lbl_PSet190"
        '
        'Lbl_PSet189
        '
        resources.ApplyResources(Me.Lbl_PSet189, "Lbl_PSet189")
        Me.Lbl_PSet189.Name = "Lbl_PSet189"
        '
        'Lbl_PSet188
        '
        resources.ApplyResources(Me.Lbl_PSet188, "Lbl_PSet188")
        Me.Lbl_PSet188.Name = "Lbl_PSet188"
        '
        'Lbl_PT198
        '
        resources.ApplyResources(Me.Lbl_PT198, "Lbl_PT198")
        Me.Lbl_PT198.Name = "Lbl_PT198"
        '
        'Lbl_PT197
        '
        resources.ApplyResources(Me.Lbl_PT197, "Lbl_PT197")
        Me.Lbl_PT197.Name = "Lbl_PT197"
        '
        'Lbl_PT196
        '
        resources.ApplyResources(Me.Lbl_PT196, "Lbl_PT196")
        Me.Lbl_PT196.Name = "Lbl_PT196"
        '
        'Lbl_PT195
        '
        resources.ApplyResources(Me.Lbl_PT195, "Lbl_PT195")
        Me.Lbl_PT195.Name = "Lbl_PT195"
        '
        'Lbl_PT194
        '
        resources.ApplyResources(Me.Lbl_PT194, "Lbl_PT194")
        Me.Lbl_PT194.Name = "Lbl_PT194"
        '
        'Lbl_PT193
        '
        resources.ApplyResources(Me.Lbl_PT193, "Lbl_PT193")
        Me.Lbl_PT193.Name = "Lbl_PT193"
        '
        'Lbl_PT192
        '
        resources.ApplyResources(Me.Lbl_PT192, "Lbl_PT192")
        Me.Lbl_PT192.Name = "Lbl_PT192"
        '
        'Lbl_PT191
        '
        resources.ApplyResources(Me.Lbl_PT191, "Lbl_PT191")
        Me.Lbl_PT191.Name = "Lbl_PT191"
        '
        'Lbl_PT190
        '
        resources.ApplyResources(Me.Lbl_PT190, "Lbl_PT190")
        Me.Lbl_PT190.Name = "Lbl_PT190"
        '
        'Lbl_PT189
        '
        resources.ApplyResources(Me.Lbl_PT189, "Lbl_PT189")
        Me.Lbl_PT189.Name = "Lbl_PT189"
        '
        'Lbl_PT188
        '
        resources.ApplyResources(Me.Lbl_PT188, "Lbl_PT188")
        Me.Lbl_PT188.Name = "Lbl_PT188"
        '
        'Lbl_P198
        '
        Me.Lbl_P198.BackColor = System.Drawing.Color.White
        Me.Lbl_P198.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P198, "Lbl_P198")
        Me.Lbl_P198.Name = "Lbl_P198"
        '
        'Lbl_P197
        '
        Me.Lbl_P197.BackColor = System.Drawing.Color.White
        Me.Lbl_P197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P197, "Lbl_P197")
        Me.Lbl_P197.Name = "Lbl_P197"
        '
        'Lbl_P196
        '
        Me.Lbl_P196.BackColor = System.Drawing.Color.White
        Me.Lbl_P196.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P196, "Lbl_P196")
        Me.Lbl_P196.Name = "Lbl_P196"
        '
        'Lbl_P195
        '
        Me.Lbl_P195.BackColor = System.Drawing.Color.White
        Me.Lbl_P195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P195, "Lbl_P195")
        Me.Lbl_P195.Name = "Lbl_P195"
        '
        'Lbl_P194
        '
        Me.Lbl_P194.BackColor = System.Drawing.Color.White
        Me.Lbl_P194.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P194, "Lbl_P194")
        Me.Lbl_P194.Name = "Lbl_P194"
        '
        'Lbl_P193
        '
        Me.Lbl_P193.BackColor = System.Drawing.Color.White
        Me.Lbl_P193.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P193, "Lbl_P193")
        Me.Lbl_P193.Name = "Lbl_P193"
        '
        'Lbl_P192
        '
        Me.Lbl_P192.BackColor = System.Drawing.Color.White
        Me.Lbl_P192.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P192, "Lbl_P192")
        Me.Lbl_P192.Name = "Lbl_P192"

    End Sub

End Class
