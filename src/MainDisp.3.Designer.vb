Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDisp))
        '
        'GrbInput
        '
        Me.GrbInput.Controls.Add(Me.Lbl_Set024)
        Me.GrbInput.Controls.Add(Me.Lbl_Set023)
        Me.GrbInput.Controls.Add(Me.Lbl_Set022)
        Me.GrbInput.Controls.Add(Me.Lbl_Set021)
        Me.GrbInput.Controls.Add(Me.Lbl_T026)
        Me.GrbInput.Controls.Add(Me.Lbl_T025)
        Me.GrbInput.Controls.Add(Me.Lbl_T023)
        Me.GrbInput.Controls.Add(Me.Lbl_T022)
        Me.GrbInput.Controls.Add(Me.Lbl_026)
        Me.GrbInput.Controls.Add(Me.Lbl_025)
        Me.GrbInput.Controls.Add(Me.Lbl_024)
        Me.GrbInput.Controls.Add(Me.Lbl_023)
        Me.GrbInput.Controls.Add(Me.Lbl_022)
        Me.GrbInput.Controls.Add(Me.Lbl_021)
        resources.ApplyResources(Me.GrbInput, "GrbInput")
        Me.GrbInput.Name = "GrbInput"
        Me.GrbInput.TabStop = False
        '
        'Lbl_Set026
        '
        resources.ApplyResources(Me.Lbl_Set026, "Lbl_Set026")
        Me.Lbl_Set026.Name = "Lbl_Set026"
        '
        'Lbl_Set025
        '
        resources.ApplyResources(Me.Lbl_Set025, "Lbl_Set025")
        Me.Lbl_Set025.Name = "Lbl_Set025"
        '
        'Lbl_Set024
        '
        resources.ApplyResources(Me.Lbl_Set024, "Lbl_Set024")
        Me.Lbl_Set024.Name = "Lbl_Set024"
        '
        'Lbl_Set023
        '
        resources.ApplyResources(Me.Lbl_Set023, "Lbl_Set023")
        Me.Lbl_Set023.Name = "Lbl_Set023"
        '
        'Lbl_Set022
        '
        resources.ApplyResources(Me.Lbl_Set022, "Lbl_Set022")
        Me.Lbl_Set022.Name = "Lbl_Set022"
        '
        'Lbl_Set021
        '
        resources.ApplyResources(Me.Lbl_Set021, "Lbl_Set021")
        Me.Lbl_Set021.Name = "Lbl_Set021"
        '
        'Lbl_T026
        '
        resources.ApplyResources(Me.Lbl_T026, "Lbl_T026")
        Me.Lbl_T026.Name = "Lbl_T026"
        '
        'Lbl_T025
        '
        resources.ApplyResources(Me.Lbl_T025, "Lbl_T025")
        Me.Lbl_T025.Name = "Lbl_T025"
        '
        'Lbl_T023
        '
        resources.ApplyResources(Me.Lbl_T023, "Lbl_T023")
        Me.Lbl_T023.Name = "Lbl_T023"
        '
        'Lbl_T022
        '
        resources.ApplyResources(Me.Lbl_T022, "Lbl_T022")
        Me.Lbl_T022.Name = "Lbl_T022"
        '
        'Lbl_026
        '
        Me.Lbl_026.BackColor = System.Drawing.Color.White
        Me.Lbl_026.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_026, "Lbl_026")
        Me.Lbl_026.Name = "Lbl_026"
        '
        'Lbl_025
        '
        Me.Lbl_025.BackColor = System.Drawing.Color.White
        Me.Lbl_025.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_025, "Lbl_025")
        Me.Lbl_025.Name = "Lbl_025"
        '
        'Lbl_024
        '
        Me.Lbl_024.BackColor = System.Drawing.Color.White
        Me.Lbl_024.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_024, "Lbl_024")
        Me.Lbl_024.Name = "Lbl_024"
        '
        'Lbl_023
        '
        Me.Lbl_023.BackColor = System.Drawing.Color.White
        Me.Lbl_023.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_023, "Lbl_023")
        Me.Lbl_023.Name = "Lbl_023"
        '
        'Lbl_022
        '
        Me.Lbl_022.BackColor = System.Drawing.Color.White
        Me.Lbl_022.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_022, "Lbl_022")
        Me.Lbl_022.Name = "Lbl_022"
        '
        'Lbl_021
        '
        Me.Lbl_021.BackColor = System.Drawing.Color.White
        Me.Lbl_021.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_021, "Lbl_021")
        Me.Lbl_021.Name = "Lbl_021"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GrbTimeSignal)
        Me.TabPage11.Controls.Add(Me.GrbLoop)
        Me.TabPage11.Controls.Add(Me.GrbHeater)
        Me.TabPage11.Controls.Add(Me.GrbTime)
        Me.TabPage11.Controls.Add(Me.GrbPro)
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GrbTimeSignal
        '
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_Set075)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_Set074)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_Set073)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_T075)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_T074)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_075)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_074)
        Me.GrbTimeSignal.Controls.Add(Me.Lbl_073)
        resources.ApplyResources(Me.GrbTimeSignal, "GrbTimeSignal")
        Me.GrbTimeSignal.Name = "GrbTimeSignal"
        Me.GrbTimeSignal.TabStop = False
        '
        'Lbl_Set075
        '
        resources.ApplyResources(Me.Lbl_Set075, "Lbl_Set075")
        Me.Lbl_Set075.Name = "Lbl_Set075"
        '
        'Lbl_Set074
        '
        resources.ApplyResources(Me.Lbl_Set074, "Lbl_Set074")
        Me.Lbl_Set074.Name = "Lbl_Set074"
        '
        'Lbl_Set073
        '
        resources.ApplyResources(Me.Lbl_Set073, "Lbl_Set073")
        Me.Lbl_Set073.Name = "Lbl_Set073"
        '
        'Lbl_T075
        '
        resources.ApplyResources(Me.Lbl_T075, "Lbl_T075")
        Me.Lbl_T075.Name = "Lbl_T075"
        '
        'Lbl_T074
        '
        resources.ApplyResources(Me.Lbl_T074, "Lbl_T074")
        Me.Lbl_T074.Name = "Lbl_T074"
        '
        'Lbl_075
        '
        Me.Lbl_075.BackColor = System.Drawing.Color.White
        Me.Lbl_075.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_075, "Lbl_075")
        Me.Lbl_075.Name = "Lbl_075"
        '
        'Lbl_074
        '
        Me.Lbl_074.BackColor = System.Drawing.Color.White
        Me.Lbl_074.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_074, "Lbl_074")
        Me.Lbl_074.Name = "Lbl_074"
        '
        'Lbl_073
        '
        Me.Lbl_073.BackColor = System.Drawing.Color.White
        Me.Lbl_073.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_073, "Lbl_073")
        Me.Lbl_073.Name = "Lbl_073"
        '
        'GrbLoop
        '
        Me.GrbLoop.Controls.Add(Me.Lbl_Set072)
        Me.GrbLoop.Controls.Add(Me.Lbl_Set071)
        Me.GrbLoop.Controls.Add(Me.Lbl_T072)
        Me.GrbLoop.Controls.Add(Me.Lbl_T071)
        Me.GrbLoop.Controls.Add(Me.Lbl_072)
        Me.GrbLoop.Controls.Add(Me.Lbl_071)
        resources.ApplyResources(Me.GrbLoop, "GrbLoop")
        Me.GrbLoop.Name = "GrbLoop"
        Me.GrbLoop.TabStop = False
        '
        'Lbl_Set072
        '
        resources.ApplyResources(Me.Lbl_Set072, "Lbl_Set072")
        Me.Lbl_Set072.Name = "Lbl_Set072"
        '
        'Lbl_Set071
        '
        resources.ApplyResources(Me.Lbl_Set071, "Lbl_Set071")
        Me.Lbl_Set071.Name = "Lbl_Set071"
        '
        'Lbl_T072
        '
        resources.ApplyResources(Me.Lbl_T072, "Lbl_T072")
        Me.Lbl_T072.Name = "Lbl_T072"
        '
        'Lbl_T071
        '
        resources.ApplyResources(Me.Lbl_T071, "Lbl_T071")
        Me.Lbl_T071.Name = "Lbl_T071"
        '
        'Lbl_072
        '
        Me.Lbl_072.BackColor = System.Drawing.Color.White
        Me.Lbl_072.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_072, "Lbl_072")
        Me.Lbl_072.Name = "Lbl_072"
        '
        'Lbl_071
        '
        Me.Lbl_071.BackColor = System.Drawing.Color.White
        Me.Lbl_071.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_071, "Lbl_071")
        Me.Lbl_071.Name = "Lbl_071"
        '
        'GrbHeater
        '
        Me.GrbHeater.Controls.Add(Me.Lbl_Set070)
        Me.GrbHeater.Controls.Add(Me.Lbl_Set069)
        Me.GrbHeater.Controls.Add(Me.Lbl_Set068)
        Me.GrbHeater.Controls.Add(Me.Lbl_T070)
        Me.GrbHeater.Controls.Add(Me.Lbl_T069)
        Me.GrbHeater.Controls.Add(Me.Lbl_T068)
        Me.GrbHeater.Controls.Add(Me.Lbl_070)
        Me.GrbHeater.Controls.Add(Me.Lbl_069)
        Me.GrbHeater.Controls.Add(Me.Lbl_068)
        resources.ApplyResources(Me.GrbHeater, "GrbHeater")
        Me.GrbHeater.Name = "GrbHeater"
        Me.GrbHeater.TabStop = False
        '
        'Lbl_Set070
        '
        resources.ApplyResources(Me.Lbl_Set070, "Lbl_Set070")
        Me.Lbl_Set070.Name = "Lbl_Set070"
        '
        'Lbl_Set069
        '
        resources.ApplyResources(Me.Lbl_Set069, "Lbl_Set069")
        Me.Lbl_Set069.Name = "Lbl_Set069"
        '
        'Lbl_Set068
        '
        resources.ApplyResources(Me.Lbl_Set068, "Lbl_Set068")
        Me.Lbl_Set068.Name = "Lbl_Set068"
        '
        'Lbl_T070
        '
        resources.ApplyResources(Me.Lbl_T070, "Lbl_T070")
        Me.Lbl_T070.Name = "Lbl_T070"
        '
        'Lbl_T069
        '
        resources.ApplyResources(Me.Lbl_T069, "Lbl_T069")
        Me.Lbl_T069.Name = "Lbl_T069"
        '
        'Lbl_T068
        '
        resources.ApplyResources(Me.Lbl_T068, "Lbl_T068")
        Me.Lbl_T068.Name = "Lbl_T068"
        '
        'Lbl_070
        '
        Me.Lbl_070.BackColor = System.Drawing.Color.White
        Me.Lbl_070.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_070, "Lbl_070")
        Me.Lbl_070.Name = "Lbl_070"
        '
        'Lbl_069
        '
        Me.Lbl_069.BackColor = System.Drawing.Color.White
        Me.Lbl_069.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_069, "Lbl_069")
        Me.Lbl_069.Name = "Lbl_069"
        '
        'Lbl_068
        '
        Me.Lbl_068.BackColor = System.Drawing.Color.White
        Me.Lbl_068.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_068, "Lbl_068")
        Me.Lbl_068.Name = "Lbl_068"
        '
        'GrbTime
        '
        Me.GrbTime.Controls.Add(Me.Lbl_Set067)
        Me.GrbTime.Controls.Add(Me.Lbl_Set066)
        Me.GrbTime.Controls.Add(Me.Lbl_Set065)
        Me.GrbTime.Controls.Add(Me.Lbl_Set064)
        Me.GrbTime.Controls.Add(Me.Lbl_T067)
        Me.GrbTime.Controls.Add(Me.Lbl_T066)
        Me.GrbTime.Controls.Add(Me.Lbl_067)
        Me.GrbTime.Controls.Add(Me.Lbl_066)
        Me.GrbTime.Controls.Add(Me.Lbl_065)
        Me.GrbTime.Controls.Add(Me.Lbl_064)
        resources.ApplyResources(Me.GrbTime, "GrbTime")
        Me.GrbTime.Name = "GrbTime"
        Me.GrbTime.TabStop = False
        '
        'Lbl_Set067
        '
        resources.ApplyResources(Me.Lbl_Set067, "Lbl_Set067")
        Me.Lbl_Set067.Name = "Lbl_Set067"
        '
        'Lbl_Set066
        '
        resources.ApplyResources(Me.Lbl_Set066, "Lbl_Set066")
        Me.Lbl_Set066.Name = "Lbl_Set066"
        '
        'Lbl_Set065
        '
        resources.ApplyResources(Me.Lbl_Set065, "Lbl_Set065")
        Me.Lbl_Set065.Name = "Lbl_Set065"
        '
        'Lbl_Set064
        '
        resources.ApplyResources(Me.Lbl_Set064, "Lbl_Set064")
        Me.Lbl_Set064.Name = "Lbl_Set064"
        '
        'Lbl_T067
        '
        resources.ApplyResources(Me.Lbl_T067, "Lbl_T067")
        Me.Lbl_T067.Name = "Lbl_T067"
        '
        'Lbl_T066
        '
        resources.ApplyResources(Me.Lbl_T066, "Lbl_T066")
        Me.Lbl_T066.Name = "Lbl_T066"
        '
        'Lbl_067
        '
        Me.Lbl_067.BackColor = System.Drawing.Color.White
        Me.Lbl_067.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_067, "Lbl_067")
        Me.Lbl_067.Name = "Lbl_067"
        '
        'Lbl_066
        '
        Me.Lbl_066.BackColor = System.Drawing.Color.White
        Me.Lbl_066.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_066, "Lbl_066")
        Me.Lbl_066.Name = "Lbl_066"
        '
        'Lbl_065
        '
        Me.Lbl_065.BackColor = System.Drawing.Color.White
        Me.Lbl_065.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_065, "Lbl_065")
        Me.Lbl_065.Name = "Lbl_065"
        '
        'Lbl_064
        '
        Me.Lbl_064.BackColor = System.Drawing.Color.White
        Me.Lbl_064.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_064, "Lbl_064")
        Me.Lbl_064.Name = "Lbl_064"
        '
        'GrbPro
        '
        Me.GrbPro.Controls.Add(Me.Lbl_Set079)
        Me.GrbPro.Controls.Add(Me.Lbl_Set078)
        Me.GrbPro.Controls.Add(Me.Lbl_Set077)
        Me.GrbPro.Controls.Add(Me.Lbl_Set076)
        Me.GrbPro.Controls.Add(Me.Lbl_T079)
        Me.GrbPro.Controls.Add(Me.Lbl_079)
        Me.GrbPro.Controls.Add(Me.Lbl_078)
        Me.GrbPro.Controls.Add(Me.Lbl_077)
        Me.GrbPro.Controls.Add(Me.Lbl_076)
        resources.ApplyResources(Me.GrbPro, "GrbPro")
        Me.GrbPro.Name = "GrbPro"
        Me.GrbPro.TabStop = False
        '
        'Lbl_Set079
        '
        resources.ApplyResources(Me.Lbl_Set079, "Lbl_Set079")
        Me.Lbl_Set079.Name = "Lbl_Set079"
        '
        'Lbl_Set078
        '
        resources.ApplyResources(Me.Lbl_Set078, "Lbl_Set078")
        Me.Lbl_Set078.Name = "Lbl_Set078"
        '
        'Lbl_Set077
        '
        resources.ApplyResources(Me.Lbl_Set077, "Lbl_Set077")
        Me.Lbl_Set077.Name = "Lbl_Set077"
        '
        'Lbl_Set076
        '
        resources.ApplyResources(Me.Lbl_Set076, "Lbl_Set076")
        Me.Lbl_Set076.Name = "Lbl_Set076"
        '
        'Lbl_T079
        '
        resources.ApplyResources(Me.Lbl_T079, "Lbl_T079")
        Me.Lbl_T079.Name = "Lbl_T079"
        '
        'Lbl_079
        '
        Me.Lbl_079.BackColor = System.Drawing.Color.White
        Me.Lbl_079.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_079, "Lbl_079")
        Me.Lbl_079.Name = "Lbl_079"
        '
        'Lbl_078
        '
        Me.Lbl_078.BackColor = System.Drawing.Color.White
        Me.Lbl_078.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_078, "Lbl_078")
        Me.Lbl_078.Name = "Lbl_078"
        '
        'Lbl_077
        '
        Me.Lbl_077.BackColor = System.Drawing.Color.White
        Me.Lbl_077.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_077, "Lbl_077")
        Me.Lbl_077.Name = "Lbl_077"
        '
        'Lbl_076
        '
        Me.Lbl_076.BackColor = System.Drawing.Color.White
        Me.Lbl_076.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_076, "Lbl_076")
        Me.Lbl_076.Name = "Lbl_076"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GrbOut)
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GrbOut
        '
        Me.GrbOut.Controls.Add(Me.Lbl_Set358)
        Me.GrbOut.Controls.Add(Me.Lbl_358)
        Me.GrbOut.Controls.Add(Me.Lbl_Set107)
        Me.GrbOut.Controls.Add(Me.Lbl_Set106)
        Me.GrbOut.Controls.Add(Me.Lbl_Set105)
        Me.GrbOut.Controls.Add(Me.Lbl_Set104)
        Me.GrbOut.Controls.Add(Me.Lbl_Set103)
        Me.GrbOut.Controls.Add(Me.Lbl_T107)
        Me.GrbOut.Controls.Add(Me.Lbl_T106)
        Me.GrbOut.Controls.Add(Me.Lbl_T105)
        Me.GrbOut.Controls.Add(Me.Lbl_T104)
        Me.GrbOut.Controls.Add(Me.Lbl_107)
        Me.GrbOut.Controls.Add(Me.Lbl_106)
        Me.GrbOut.Controls.Add(Me.Lbl_105)
        Me.GrbOut.Controls.Add(Me.Lbl_104)
        Me.GrbOut.Controls.Add(Me.Lbl_103)
        Me.GrbOut.Controls.Add(Me.Lbl_Set039)
        Me.GrbOut.Controls.Add(Me.Lbl_Set038)
        Me.GrbOut.Controls.Add(Me.Lbl_Set037)
        Me.GrbOut.Controls.Add(Me.Lbl_Set036)
        Me.GrbOut.Controls.Add(Me.Lbl_Set035)
        Me.GrbOut.Controls.Add(Me.Lbl_Set034)
        Me.GrbOut.Controls.Add(Me.Lbl_Set033)
        Me.GrbOut.Controls.Add(Me.Lbl_Set032)
        Me.GrbOut.Controls.Add(Me.Lbl_Set031)
        Me.GrbOut.Controls.Add(Me.Lbl_Set030)
        Me.GrbOut.Controls.Add(Me.Lbl_Set029)
        Me.GrbOut.Controls.Add(Me.Lbl_Set028)
        Me.GrbOut.Controls.Add(Me.Lbl_Set027)
        Me.GrbOut.Controls.Add(Me.Lbl_T039)
        Me.GrbOut.Controls.Add(Me.Lbl_T038)
        Me.GrbOut.Controls.Add(Me.Lbl_T036)
        Me.GrbOut.Controls.Add(Me.Lbl_T035)
        Me.GrbOut.Controls.Add(Me.Lbl_T034)
        Me.GrbOut.Controls.Add(Me.Lbl_T033)
        Me.GrbOut.Controls.Add(Me.Lbl_T031)
        Me.GrbOut.Controls.Add(Me.Lbl_T030)
        Me.GrbOut.Controls.Add(Me.Lbl_T029)
        Me.GrbOut.Controls.Add(Me.Lbl_T028)
        Me.GrbOut.Controls.Add(Me.Lbl_T027)
        Me.GrbOut.Controls.Add(Me.Lbl_039)
        Me.GrbOut.Controls.Add(Me.Lbl_038)
        Me.GrbOut.Controls.Add(Me.Lbl_037)
        Me.GrbOut.Controls.Add(Me.Lbl_036)
        Me.GrbOut.Controls.Add(Me.Lbl_035)
        Me.GrbOut.Controls.Add(Me.Lbl_034)
        Me.GrbOut.Controls.Add(Me.Lbl_033)
        Me.GrbOut.Controls.Add(Me.Lbl_032)
        Me.GrbOut.Controls.Add(Me.Lbl_031)
        Me.GrbOut.Controls.Add(Me.Lbl_030)
        Me.GrbOut.Controls.Add(Me.Lbl_029)
        Me.GrbOut.Controls.Add(Me.Lbl_028)
        Me.GrbOut.Controls.Add(Me.Lbl_027)
        resources.ApplyResources(Me.GrbOut, "GrbOut")
        Me.GrbOut.Name = "GrbOut"
        Me.GrbOut.TabStop = False
        '
        'Lbl_Set358
        '
        resources.ApplyResources(Me.Lbl_Set358, "Lbl_Set358")
        Me.Lbl_Set358.Name = "Lbl_Set358"
        '
        'Lbl_358
        '
        Me.Lbl_358.BackColor = System.Drawing.Color.White
        Me.Lbl_358.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_358, "Lbl_358")
        Me.Lbl_358.Name = "Lbl_358"
        '
        'Lbl_Set107
        '
        resources.ApplyResources(Me.Lbl_Set107, "Lbl_Set107")
        Me.Lbl_Set107.Name = "Lbl_Set107"
        '
        'Lbl_Set106
        '
        resources.ApplyResources(Me.Lbl_Set106, "Lbl_Set106")
        Me.Lbl_Set106.Name = "Lbl_Set106"
        '
        'Lbl_Set105
        '
        resources.ApplyResources(Me.Lbl_Set105, "Lbl_Set105")
        Me.Lbl_Set105.Name = "Lbl_Set105"
        '
        'Lbl_Set104
        '
        resources.ApplyResources(Me.Lbl_Set104, "Lbl_Set104")
        Me.Lbl_Set104.Name = "Lbl_Set104"
        '
        'Lbl_Set103
        '
        resources.ApplyResources(Me.Lbl_Set103, "Lbl_Set103")
        Me.Lbl_Set103.Name = "Lbl_Set103"
        '
        'Lbl_T107
        '
        resources.ApplyResources(Me.Lbl_T107, "Lbl_T107")
        Me.Lbl_T107.Name = "Lbl_T107"
        '
        'Lbl_T106
        '
        resources.ApplyResources(Me.Lbl_T106, "Lbl_T106")
        Me.Lbl_T106.Name = "Lbl_T106"
        '
        'Lbl_T105
        '
        resources.ApplyResources(Me.Lbl_T105, "Lbl_T105")
        Me.Lbl_T105.Name = "Lbl_T105"
        '
        'Lbl_T104
        '
        resources.ApplyResources(Me.Lbl_T104, "Lbl_T104")
        Me.Lbl_T104.Name = "Lbl_T104"
        '
        'Lbl_107
        '
        Me.Lbl_107.BackColor = System.Drawing.Color.White
        Me.Lbl_107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_107, "Lbl_107")
        Me.Lbl_107.Name = "Lbl_107"
        '
        'Lbl_106
        '
        Me.Lbl_106.BackColor = System.Drawing.Color.White
        Me.Lbl_106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_106, "Lbl_106")
        Me.Lbl_106.Name = "Lbl_106"
        '
        'Lbl_105
        '
        Me.Lbl_105.BackColor = System.Drawing.Color.White
        Me.Lbl_105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_105, "Lbl_105")
        Me.Lbl_105.Name = "Lbl_105"
        '
        'Lbl_104
        '
        Me.Lbl_104.BackColor = System.Drawing.Color.White
        Me.Lbl_104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_104, "Lbl_104")
        Me.Lbl_104.Name = "Lbl_104"
        '
        'Lbl_103
        '
        Me.Lbl_103.BackColor = System.Drawing.Color.White
        Me.Lbl_103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_103, "Lbl_103")
        Me.Lbl_103.Name = "Lbl_103"
        '
        'Lbl_Set039
        '
        resources.ApplyResources(Me.Lbl_Set039, "Lbl_Set039")
        Me.Lbl_Set039.Name = "Lbl_Set039"
        '
        'Lbl_Set038
        '
        resources.ApplyResources(Me.Lbl_Set038, "Lbl_Set038")
        Me.Lbl_Set038.Name = "Lbl_Set038"
        '
        'Lbl_Set037
        '
        resources.ApplyResources(Me.Lbl_Set037, "Lbl_Set037")
        Me.Lbl_Set037.Name = "Lbl_Set037"
        '
        'Lbl_Set036
        '
        resources.ApplyResources(Me.Lbl_Set036, "Lbl_Set036")
        Me.Lbl_Set036.Name = "Lbl_Set036"
        '
        'Lbl_Set035
        '
        resources.ApplyResources(Me.Lbl_Set035, "Lbl_Set035")
        Me.Lbl_Set035.Name = "Lbl_Set035"
        '
        'Lbl_Set034
        '
        resources.ApplyResources(Me.Lbl_Set034, "Lbl_Set034")
        Me.Lbl_Set034.Name = "Lbl_Set034"
        '
        'Lbl_Set033
        '
        resources.ApplyResources(Me.Lbl_Set033, "Lbl_Set033")
        Me.Lbl_Set033.Name = "Lbl_Set033"
        '
        'Lbl_Set032
        '
        resources.ApplyResources(Me.Lbl_Set032, "Lbl_Set032")
        Me.Lbl_Set032.Name = "Lbl_Set032"
        '
        'Lbl_Set031
        '
        resources.ApplyResources(Me.Lbl_Set031, "Lbl_Set031")
        Me.Lbl_Set031.Name = "Lbl_Set031"
        '
        'Lbl_Set030
        '
        resources.ApplyResources(Me.Lbl_Set030, "Lbl_Set030")
        Me.Lbl_Set030.Name = "Lbl_Set030"
        '
        'Lbl_Set029
        '
        resources.ApplyResources(Me.Lbl_Set029, "Lbl_Set029")
        Me.Lbl_Set029.Name = "Lbl_Set029"
        '
        'Lbl_Set028
        '
        resources.ApplyResources(Me.Lbl_Set028, "Lbl_Set028")
        Me.Lbl_Set028.Name = "Lbl_Set028"
        '
        'Lbl_Set027
        '
        resources.ApplyResources(Me.Lbl_Set027, "Lbl_Set027")
        Me.Lbl_Set027.Name = "Lbl_Set027"
        '
        'Lbl_T039
        '
        resources.ApplyResources(Me.Lbl_T039, "Lbl_T039")
        Me.Lbl_T039.Name = "Lbl_T039"
        '
        'Lbl_T038
        '
        resources.ApplyResources(Me.Lbl_T038, "Lbl_T038")
        Me.Lbl_T038.Name = "Lbl_T038"
        '
        'Lbl_T036
        '
        resources.ApplyResources(Me.Lbl_T036, "Lbl_T036")
        Me.Lbl_T036.Name = "Lbl_T036"
        '
        'Lbl_T035
        '
        resources.ApplyResources(Me.Lbl_T035, "Lbl_T035")
        Me.Lbl_T035.Name = "Lbl_T035"
        '
        'Lbl_T034
        '
        resources.ApplyResources(Me.Lbl_T034, "Lbl_T034")
        Me.Lbl_T034.Name = "Lbl_T034"
        '
        'Lbl_T033
        '
        resources.ApplyResources(Me.Lbl_T033, "Lbl_T033")
        Me.Lbl_T033.Name = "Lbl_T033"
        '
        'Lbl_T031
        '
        resources.ApplyResources(Me.Lbl_T031, "Lbl_T031")
        Me.Lbl_T031.Name = "Lbl_T031"
        '
        'Lbl_T030
        '
        resources.ApplyResources(Me.Lbl_T030, "Lbl_T030")
        Me.Lbl_T030.Name = "Lbl_T030"
        '
        'Lbl_T029
        '
        resources.ApplyResources(Me.Lbl_T029, "Lbl_T029")
        Me.Lbl_T029.Name = "Lbl_T029"
        '
        'Lbl_T028
        '
        resources.ApplyResources(Me.Lbl_T028, "Lbl_T028")
        Me.Lbl_T028.Name = "Lbl_T028"
        '
        'Lbl_T027
        '
        resources.ApplyResources(Me.Lbl_T027, "Lbl_T027")
        Me.Lbl_T027.Name = "Lbl_T027"
        '
        'Lbl_039
        '
        Me.Lbl_039.BackColor = System.Drawing.Color.White
        Me.Lbl_039.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_039, "Lbl_039")
        Me.Lbl_039.Name = "Lbl_039"
        '
        'Lbl_038
        '
        Me.Lbl_038.BackColor = System.Drawing.Color.White
        Me.Lbl_038.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_038, "Lbl_038")
        Me.Lbl_038.Name = "Lbl_038"
        '
        'Lbl_037
        '
        Me.Lbl_037.BackColor = System.Drawing.Color.White
        Me.Lbl_037.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_037, "Lbl_037")
        Me.Lbl_037.Name = "Lbl_037"
        '
        'Lbl_036
        '
        Me.Lbl_036.BackColor = System.Drawing.Color.White
        Me.Lbl_036.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_036, "Lbl_036")
        Me.Lbl_036.Name = "Lbl_036"
        '
        'Lbl_035
        '
        Me.Lbl_035.BackColor = System.Drawing.Color.White
        Me.Lbl_035.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_035, "Lbl_035")
        Me.Lbl_035.Name = "Lbl_035"
        '
        'Lbl_034
        '
        Me.Lbl_034.BackColor = System.Drawing.Color.White
        Me.Lbl_034.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_034, "Lbl_034")
        Me.Lbl_034.Name = "Lbl_034"
        '
        'Lbl_033
        '
        Me.Lbl_033.BackColor = System.Drawing.Color.White
        Me.Lbl_033.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_033, "Lbl_033")
        Me.Lbl_033.Name = "Lbl_033"
        '
        'Lbl_032
        '
        Me.Lbl_032.BackColor = System.Drawing.Color.White
        Me.Lbl_032.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_032, "Lbl_032")
        Me.Lbl_032.Name = "Lbl_032"
        '
        'Lbl_031
        '
        Me.Lbl_031.BackColor = System.Drawing.Color.White
        Me.Lbl_031.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_031, "Lbl_031")
        Me.Lbl_031.Name = "Lbl_031"
        '
        'Lbl_030
        '
        Me.Lbl_030.BackColor = System.Drawing.Color.White
        Me.Lbl_030.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_030, "Lbl_030")
        Me.Lbl_030.Name = "Lbl_030"
        '
        'Lbl_029
        '
        Me.Lbl_029.BackColor = System.Drawing.Color.White
        Me.Lbl_029.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_029, "Lbl_029")
        Me.Lbl_029.Name = "Lbl_029"
        '
        'Lbl_028
        '
        Me.Lbl_028.BackColor = System.Drawing.Color.White
        Me.Lbl_028.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_028, "Lbl_028")
        Me.Lbl_028.Name = "Lbl_028"
        '
        'Lbl_027
        '
        Me.Lbl_027.BackColor = System.Drawing.Color.White
        Me.Lbl_027.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_027, "Lbl_027")
        Me.Lbl_027.Name = "Lbl_027"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GrbExternal)
        Me.TabPage13.Controls.Add(Me.GrbAlarm)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GrbExternal
        '
        Me.GrbExternal.Controls.Add(Me.Lbl_Set083)
        Me.GrbExternal.Controls.Add(Me.Lbl_Set082)
        Me.GrbExternal.Controls.Add(Me.Lbl_Set081)
        Me.GrbExternal.Controls.Add(Me.Lbl_T083)
        Me.GrbExternal.Controls.Add(Me.Lbl_T082)
        Me.GrbExternal.Controls.Add(Me.Lbl_T081)
        Me.GrbExternal.Controls.Add(Me.Lbl_083)
        Me.GrbExternal.Controls.Add(Me.Lbl_082)
        Me.GrbExternal.Controls.Add(Me.Lbl_081)
        Me.GrbExternal.Controls.Add(Me.Lbl_Set080)
        Me.GrbExternal.Controls.Add(Me.Lbl_080)
        resources.ApplyResources(Me.GrbExternal, "GrbExternal")
        Me.GrbExternal.Name = "GrbExternal"
        Me.GrbExternal.TabStop = False
        '
        'Lbl_Set083
        '
        resources.ApplyResources(Me.Lbl_Set083, "Lbl_Set083")
        Me.Lbl_Set083.Name = "Lbl_Set083"
        '
        'Lbl_Set082
        '
        resources.ApplyResources(Me.Lbl_Set082, "Lbl_Set082")
        Me.Lbl_Set082.Name = "Lbl_Set082"
        '
        'Lbl_Set081
        '
        resources.ApplyResources(Me.Lbl_Set081, "Lbl_Set081")
        Me.Lbl_Set081.Name = "Lbl_Set081"
        '
        'Lbl_T083
        '
        resources.ApplyResources(Me.Lbl_T083, "Lbl_T083")
        Me.Lbl_T083.Name = "Lbl_T083"
        '
        'Lbl_T082
        '
        resources.ApplyResources(Me.Lbl_T082, "Lbl_T082")
        Me.Lbl_T082.Name = "Lbl_T082"
        '
        'Lbl_T081
        '
        resources.ApplyResources(Me.Lbl_T081, "Lbl_T081")
        Me.Lbl_T081.Name = "Lbl_T081"
        '
        'Lbl_083
        '
        Me.Lbl_083.BackColor = System.Drawing.Color.White
        Me.Lbl_083.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_083, "Lbl_083")
        Me.Lbl_083.Name = "Lbl_083"
        '
        'Lbl_082
        '
        Me.Lbl_082.BackColor = System.Drawing.Color.White
        Me.Lbl_082.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_082, "Lbl_082")
        Me.Lbl_082.Name = "Lbl_082"
        '
        'Lbl_081
        '
        Me.Lbl_081.BackColor = System.Drawing.Color.White
        Me.Lbl_081.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_081, "Lbl_081")
        Me.Lbl_081.Name = "Lbl_081"
        '
        'Lbl_Set080
        '
        resources.ApplyResources(Me.Lbl_Set080, "Lbl_Set080")
        Me.Lbl_Set080.Name = "Lbl_Set080"
        '
        'Lbl_080
        '
        Me.Lbl_080.BackColor = System.Drawing.Color.White
        Me.Lbl_080.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_080, "Lbl_080")
        Me.Lbl_080.Name = "Lbl_080"
        '
        'GrbAlarm
        '
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set063)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set062)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set061)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T062)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T061)
        Me.GrbAlarm.Controls.Add(Me.Lbl_063)
        Me.GrbAlarm.Controls.Add(Me.Lbl_062)
        Me.GrbAlarm.Controls.Add(Me.Lbl_061)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set060)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set059)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set058)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set057)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set056)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set055)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set054)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set053)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set052)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set051)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set050)
        Me.GrbAlarm.Controls.Add(Me.Lbl_Set049)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T059)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T058)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T056)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T055)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T053)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T052)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T050)
        Me.GrbAlarm.Controls.Add(Me.Lbl_T049)
        Me.GrbAlarm.Controls.Add(Me.Lbl_060)
        Me.GrbAlarm.Controls.Add(Me.Lbl_059)
        Me.GrbAlarm.Controls.Add(Me.Lbl_058)
        Me.GrbAlarm.Controls.Add(Me.Lbl_057)
        Me.GrbAlarm.Controls.Add(Me.Lbl_056)
        Me.GrbAlarm.Controls.Add(Me.Lbl_055)
        Me.GrbAlarm.Controls.Add(Me.Lbl_054)
        Me.GrbAlarm.Controls.Add(Me.Lbl_053)
        Me.GrbAlarm.Controls.Add(Me.Lbl_052)
        Me.GrbAlarm.Controls.Add(Me.Lbl_051)
        Me.GrbAlarm.Controls.Add(Me.Lbl_050)
        Me.GrbAlarm.Controls.Add(Me.Lbl_049)
        resources.ApplyResources(Me.GrbAlarm, "GrbAlarm")
        Me.GrbAlarm.Name = "GrbAlarm"
        Me.GrbAlarm.TabStop = False
        '
        'Lbl_Set063
        '
        resources.ApplyResources(Me.Lbl_Set063, "Lbl_Set063")
        Me.Lbl_Set063.Name = "Lbl_Set063"
        '
        'Lbl_Set062
        '
        resources.ApplyResources(Me.Lbl_Set062, "Lbl_Set062")
        Me.Lbl_Set062.Name = "Lbl_Set062"
        '
        'Lbl_Set061
        '
        resources.ApplyResources(Me.Lbl_Set061, "Lbl_Set061")
        Me.Lbl_Set061.Name = "Lbl_Set061"
        '
        'Lbl_T062
        '
        resources.ApplyResources(Me.Lbl_T062, "Lbl_T062")
        Me.Lbl_T062.Name = "Lbl_T062"
        '
        'Lbl_T061
        '
        resources.ApplyResources(Me.Lbl_T061, "Lbl_T061")
        Me.Lbl_T061.Name = "Lbl_T061"
        '
        'Lbl_063
        '
        Me.Lbl_063.BackColor = System.Drawing.Color.White
        Me.Lbl_063.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_063, "Lbl_063")
        Me.Lbl_063.Name = "Lbl_063"
        '
        'Lbl_062
        '
        Me.Lbl_062.BackColor = System.Drawing.Color.White
        Me.Lbl_062.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_062, "Lbl_062")
        Me.Lbl_062.Name = "Lbl_062"
        '
        'Lbl_061
        '
        Me.Lbl_061.BackColor = System.Drawing.Color.White
        Me.Lbl_061.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_061, "Lbl_061")
        Me.Lbl_061.Name = "Lbl_061"
        '
        'Lbl_Set060
        '
        resources.ApplyResources(Me.Lbl_Set060, "Lbl_Set060")
        Me.Lbl_Set060.Name = "Lbl_Set060"
        '
        'Lbl_Set059
        '
        resources.ApplyResources(Me.Lbl_Set059, "Lbl_Set059")
        Me.Lbl_Set059.Name = "Lbl_Set059"
        '
        'Lbl_Set058
        '
        resources.ApplyResources(Me.Lbl_Set058, "Lbl_Set058")
        Me.Lbl_Set058.Name = "Lbl_Set058"
        '
        'Lbl_Set057
        '
        resources.ApplyResources(Me.Lbl_Set057, "Lbl_Set057")
        Me.Lbl_Set057.Name = "Lbl_Set057"
        '
        'Lbl_Set056
        '
        resources.ApplyResources(Me.Lbl_Set056, "Lbl_Set056")
        Me.Lbl_Set056.Name = "Lbl_Set056"
        '
        'Lbl_Set055
        '
        resources.ApplyResources(Me.Lbl_Set055, "Lbl_Set055")
        Me.Lbl_Set055.Name = "Lbl_Set055"
        '
        'Lbl_Set054
        '
        resources.ApplyResources(Me.Lbl_Set054, "Lbl_Set054")
        Me.Lbl_Set054.Name = "Lbl_Set054"
        '
        'Lbl_Set053
        '
        resources.ApplyResources(Me.Lbl_Set053, "Lbl_Set053")
        Me.Lbl_Set053.Name = "Lbl_Set053"
        '
        'Lbl_Set052
        '
        resources.ApplyResources(Me.Lbl_Set052, "Lbl_Set052")
        Me.Lbl_Set052.Name = "Lbl_Set052"
        '
        'Lbl_Set051
        '
        resources.ApplyResources(Me.Lbl_Set051, "Lbl_Set051")
        Me.Lbl_Set051.Name = "Lbl_Set051"
        '
        'Lbl_Set050
        '
        resources.ApplyResources(Me.Lbl_Set050, "Lbl_Set050")
        Me.Lbl_Set050.Name = "Lbl_Set050"
        '
        'Lbl_Set049
        '
        resources.ApplyResources(Me.Lbl_Set049, "Lbl_Set049")
        Me.Lbl_Set049.Name = "Lbl_Set049"
        '
        'Lbl_T059
        '
        resources.ApplyResources(Me.Lbl_T059, "Lbl_T059")
        Me.Lbl_T059.Name = "Lbl_T059"
        '
        'Lbl_T058
        '
        resources.ApplyResources(Me.Lbl_T058, "Lbl_T058")
        Me.Lbl_T058.Name = "Lbl_T058"
        '
        'Lbl_T056
        '
        resources.ApplyResources(Me.Lbl_T056, "Lbl_T056")
        Me.Lbl_T056.Name = "Lbl_T056"
        '
        'Lbl_T055
        '
        resources.ApplyResources(Me.Lbl_T055, "Lbl_T055")
        Me.Lbl_T055.Name = "Lbl_T055"
        '
        'Lbl_T053
        '
        resources.ApplyResources(Me.Lbl_T053, "Lbl_T053")
        Me.Lbl_T053.Name = "Lbl_T053"
        '
        'Lbl_T052
        '
        resources.ApplyResources(Me.Lbl_T052, "Lbl_T052")
        Me.Lbl_T052.Name = "Lbl_T052"
        '
        'Lbl_T050
        '
        resources.ApplyResources(Me.Lbl_T050, "Lbl_T050")
        Me.Lbl_T050.Name = "Lbl_T050"
        '
        'Lbl_T049
        '
        resources.ApplyResources(Me.Lbl_T049, "Lbl_T049")
        Me.Lbl_T049.Name = "Lbl_T049"
        '
        'Lbl_060
        '
        Me.Lbl_060.BackColor = System.Drawing.Color.White
        Me.Lbl_060.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_060, "Lbl_060")
        Me.Lbl_060.Name = "Lbl_060"
        '
        'Lbl_059
        '
        Me.Lbl_059.BackColor = System.Drawing.Color.White
        Me.Lbl_059.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_059, "Lbl_059")
        Me.Lbl_059.Name = "Lbl_059"
        '
        'Lbl_058
        '
        Me.Lbl_058.BackColor = System.Drawing.Color.White
        Me.Lbl_058.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_058, "Lbl_058")
        Me.Lbl_058.Name = "Lbl_058"
        '
        'Lbl_057
        '
        Me.Lbl_057.BackColor = System.Drawing.Color.White
        Me.Lbl_057.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_057, "Lbl_057")
        Me.Lbl_057.Name = "Lbl_057"
        '
        'Lbl_056
        '
        Me.Lbl_056.BackColor = System.Drawing.Color.White
        Me.Lbl_056.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_056, "Lbl_056")
        Me.Lbl_056.Name = "Lbl_056"
        '
        'Lbl_055
        '
        Me.Lbl_055.BackColor = System.Drawing.Color.White
        Me.Lbl_055.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_055, "Lbl_055")
        Me.Lbl_055.Name = "Lbl_055"
        '
        'Lbl_054
        '
        Me.Lbl_054.BackColor = System.Drawing.Color.White
        Me.Lbl_054.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_054, "Lbl_054")
        Me.Lbl_054.Name = "Lbl_054"
        '
        'Lbl_053
        '
        Me.Lbl_053.BackColor = System.Drawing.Color.White
        Me.Lbl_053.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_053, "Lbl_053")
        Me.Lbl_053.Name = "Lbl_053"
        '
        'Lbl_052
        '
        Me.Lbl_052.BackColor = System.Drawing.Color.White
        Me.Lbl_052.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_052, "Lbl_052")
        Me.Lbl_052.Name = "Lbl_052"
        '
        'Lbl_051
        '
        Me.Lbl_051.BackColor = System.Drawing.Color.White
        Me.Lbl_051.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_051, "Lbl_051")
        Me.Lbl_051.Name = "Lbl_051"
        '
        'Lbl_050
        '
        Me.Lbl_050.BackColor = System.Drawing.Color.White
        Me.Lbl_050.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_050, "Lbl_050")
        Me.Lbl_050.Name = "Lbl_050"
        '
        'Lbl_049
        '
        Me.Lbl_049.BackColor = System.Drawing.Color.White
        Me.Lbl_049.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_049, "Lbl_049")
        Me.Lbl_049.Name = "Lbl_049"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GrbMode)
        Me.TabPage14.Controls.Add(Me.GrbOther)
        Me.TabPage14.Controls.Add(Me.GrbTrans)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GrbMode
        '
        Me.GrbMode.Controls.Add(Me.Lbl_Set102)
        Me.GrbMode.Controls.Add(Me.Lbl_102)
        Me.GrbMode.Controls.Add(Me.Lbl_Set101)
        Me.GrbMode.Controls.Add(Me.Lbl_Set100)
        Me.GrbMode.Controls.Add(Me.Lbl_Set099)
        Me.GrbMode.Controls.Add(Me.Lbl_T101)
        Me.GrbMode.Controls.Add(Me.Lbl_101)
        Me.GrbMode.Controls.Add(Me.Lbl_100)
        Me.GrbMode.Controls.Add(Me.Lbl_099)
        resources.ApplyResources(Me.GrbMode, "GrbMode")
        Me.GrbMode.Name = "GrbMode"
        Me.GrbMode.TabStop = False
        '
        'Lbl_Set102
        '
        resources.ApplyResources(Me.Lbl_Set102, "Lbl_Set102")
        Me.Lbl_Set102.Name = "Lbl_Set102"
        '
        'Lbl_102
        '
        Me.Lbl_102.BackColor = System.Drawing.Color.White
        Me.Lbl_102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_102, "Lbl_102")
        Me.Lbl_102.Name = "Lbl_102"
        '
        'Lbl_Set101
        '
        resources.ApplyResources(Me.Lbl_Set101, "Lbl_Set101")
        Me.Lbl_Set101.Name = "Lbl_Set101"
        '
        'Lbl_Set100
        '
        resources.ApplyResources(Me.Lbl_Set100, "Lbl_Set100")
        Me.Lbl_Set100.Name = "Lbl_Set100"
        '
        'Lbl_Set099
        '
        resources.ApplyResources(Me.Lbl_Set099, "Lbl_Set099")
        Me.Lbl_Set099.Name = "Lbl_Set099"
        '
        'Lbl_T101
        '
        resources.ApplyResources(Me.Lbl_T101, "Lbl_T101")
        Me.Lbl_T101.Name = "Lbl_T101"
        '
        'Lbl_101
        '
        Me.Lbl_101.BackColor = System.Drawing.Color.White
        Me.Lbl_101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_101, "Lbl_101")
        Me.Lbl_101.Name = "Lbl_101"
        '
        'Lbl_100
        '
        Me.Lbl_100.BackColor = System.Drawing.Color.White
        Me.Lbl_100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_100, "Lbl_100")
        Me.Lbl_100.Name = "Lbl_100"
        '
        'Lbl_099
        '
        Me.Lbl_099.BackColor = System.Drawing.Color.White
        Me.Lbl_099.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_099, "Lbl_099")
        Me.Lbl_099.Name = "Lbl_099"
        '
        'GrbOther
        '
        Me.GrbOther.Controls.Add(Me.Lbl_Set097)
        Me.GrbOther.Controls.Add(Me.Lbl_Set096)
        Me.GrbOther.Controls.Add(Me.Lbl_Set095)
        Me.GrbOther.Controls.Add(Me.Lbl_Set094)
        Me.GrbOther.Controls.Add(Me.Lbl_Set093)
        Me.GrbOther.Controls.Add(Me.Lbl_Set092)
        Me.GrbOther.Controls.Add(Me.Lbl_Set091)
        Me.GrbOther.Controls.Add(Me.Lbl_Set090)
        Me.GrbOther.Controls.Add(Me.Lbl_Set089)
        Me.GrbOther.Controls.Add(Me.Lbl_Set088)
        Me.GrbOther.Controls.Add(Me.Lbl_Set087)
        Me.GrbOther.Controls.Add(Me.Lbl_091)
        Me.GrbOther.Controls.Add(Me.Lbl_T095)
        Me.GrbOther.Controls.Add(Me.Lbl_T094)
        Me.GrbOther.Controls.Add(Me.Lbl_T090)
        Me.GrbOther.Controls.Add(Me.Lbl_T089)
        Me.GrbOther.Controls.Add(Me.Lbl_097)
        Me.GrbOther.Controls.Add(Me.Lbl_096)
        Me.GrbOther.Controls.Add(Me.Lbl_095)
        Me.GrbOther.Controls.Add(Me.Lbl_094)
        Me.GrbOther.Controls.Add(Me.Lbl_093)
        Me.GrbOther.Controls.Add(Me.Lbl_092)
        Me.GrbOther.Controls.Add(Me.Lbl_090)
        Me.GrbOther.Controls.Add(Me.Lbl_089)
        Me.GrbOther.Controls.Add(Me.Lbl_088)
        Me.GrbOther.Controls.Add(Me.Lbl_087)
        resources.ApplyResources(Me.GrbOther, "GrbOther")
        Me.GrbOther.Name = "GrbOther"
        Me.GrbOther.TabStop = False
        '
        'Lbl_Set097
        '
        resources.ApplyResources(Me.Lbl_Set097, "Lbl_Set097")
        Me.Lbl_Set097.Name = "Lbl_Set097"
        '
        'Lbl_Set096
        '
        resources.ApplyResources(Me.Lbl_Set096, "Lbl_Set096")
        Me.Lbl_Set096.Name = "Lbl_Set096"
        '
        'Lbl_Set095
        '
        resources.ApplyResources(Me.Lbl_Set095, "Lbl_Set095")
        Me.Lbl_Set095.Name = "Lbl_Set095"
        '
        'Lbl_Set094
        '
        resources.ApplyResources(Me.Lbl_Set094, "Lbl_Set094")
        Me.Lbl_Set094.Name = "Lbl_Set094"
        '
        'Lbl_Set093
        '
        resources.ApplyResources(Me.Lbl_Set093, "Lbl_Set093")
        Me.Lbl_Set093.Name = "Lbl_Set093"
        '
        'Lbl_Set092
        '
        resources.ApplyResources(Me.Lbl_Set092, "Lbl_Set092")
        Me.Lbl_Set092.Name = "Lbl_Set092"
        '
        'Lbl_Set091
        '
        resources.ApplyResources(Me.Lbl_Set091, "Lbl_Set091")
        Me.Lbl_Set091.Name = "Lbl_Set091"
        '
        'Lbl_Set090
        '
        resources.ApplyResources(Me.Lbl_Set090, "Lbl_Set090")
        Me.Lbl_Set090.Name = "Lbl_Set090"
        '
        'Lbl_Set089
        '
        resources.ApplyResources(Me.Lbl_Set089, "Lbl_Set089")
        Me.Lbl_Set089.Name = "Lbl_Set089"
        '
        'Lbl_Set088
        '
        resources.ApplyResources(Me.Lbl_Set088, "Lbl_Set088")
        Me.Lbl_Set088.Name = "Lbl_Set088"
        '
        'Lbl_Set087
        '
        resources.ApplyResources(Me.Lbl_Set087, "Lbl_Set087")
        Me.Lbl_Set087.Name = "Lbl_Set087"
        '
        'Lbl_091
        '
        Me.Lbl_091.BackColor = System.Drawing.Color.White
        Me.Lbl_091.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_091, "Lbl_091")
        Me.Lbl_091.Name = "Lbl_091"
        '
        'Lbl_T095
        '
        resources.ApplyResources(Me.Lbl_T095, "Lbl_T095")
        Me.Lbl_T095.Name = "Lbl_T095"
        '
        'Lbl_T094
        '
        resources.ApplyResources(Me.Lbl_T094, "Lbl_T094")
        Me.Lbl_T094.Name = "Lbl_T094"
        '
        'Lbl_T090
        '
        resources.ApplyResources(Me.Lbl_T090, "Lbl_T090")
        Me.Lbl_T090.Name = "Lbl_T090"
        '
        'Lbl_T089
        '
        resources.ApplyResources(Me.Lbl_T089, "Lbl_T089")
        Me.Lbl_T089.Name = "Lbl_T089"
        '
        'Lbl_097
        '
        Me.Lbl_097.BackColor = System.Drawing.Color.White
        Me.Lbl_097.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_097, "Lbl_097")
        Me.Lbl_097.Name = "Lbl_097"
        '
        'Lbl_096
        '
        Me.Lbl_096.BackColor = System.Drawing.Color.White
        Me.Lbl_096.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_096, "Lbl_096")
        Me.Lbl_096.Name = "Lbl_096"
        '
        'Lbl_095
        '
        Me.Lbl_095.BackColor = System.Drawing.Color.White
        Me.Lbl_095.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_095, "Lbl_095")
        Me.Lbl_095.Name = "Lbl_095"
        '
        'Lbl_094
        '
        Me.Lbl_094.BackColor = System.Drawing.Color.White
        Me.Lbl_094.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_094, "Lbl_094")
        Me.Lbl_094.Name = "Lbl_094"
        '
        'Lbl_093
        '
        Me.Lbl_093.BackColor = System.Drawing.Color.White
        Me.Lbl_093.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_093, "Lbl_093")
        Me.Lbl_093.Name = "Lbl_093"
        '
        'Lbl_092
        '
        Me.Lbl_092.BackColor = System.Drawing.Color.White
        Me.Lbl_092.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_092, "Lbl_092")
        Me.Lbl_092.Name = "Lbl_092"
        '
        'Lbl_090
        '
        Me.Lbl_090.BackColor = System.Drawing.Color.White
        Me.Lbl_090.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_090, "Lbl_090")
        Me.Lbl_090.Name = "Lbl_090"
        '
        'Lbl_089
        '
        Me.Lbl_089.BackColor = System.Drawing.Color.White
        Me.Lbl_089.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_089, "Lbl_089")
        Me.Lbl_089.Name = "Lbl_089"
        '
        'Lbl_088
        '
        Me.Lbl_088.BackColor = System.Drawing.Color.White
        Me.Lbl_088.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_088, "Lbl_088")
        Me.Lbl_088.Name = "Lbl_088"
        '
        'Lbl_087
        '
        Me.Lbl_087.BackColor = System.Drawing.Color.White
        Me.Lbl_087.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_087, "Lbl_087")
        Me.Lbl_087.Name = "Lbl_087"
        '
        'GrbTrans
        '
        Me.GrbTrans.Controls.Add(Me.Lbl_Set086)
        Me.GrbTrans.Controls.Add(Me.Lbl_Set085)
        Me.GrbTrans.Controls.Add(Me.Lbl_Set084)
        Me.GrbTrans.Controls.Add(Me.Lbl_T086)
        Me.GrbTrans.Controls.Add(Me.Lbl_T085)
        Me.GrbTrans.Controls.Add(Me.Lbl_086)
        Me.GrbTrans.Controls.Add(Me.Lbl_085)
        Me.GrbTrans.Controls.Add(Me.Lbl_084)
        resources.ApplyResources(Me.GrbTrans, "GrbTrans")
        Me.GrbTrans.Name = "GrbTrans"
        Me.GrbTrans.TabStop = False
        '
        'Lbl_Set086
        '
        resources.ApplyResources(Me.Lbl_Set086, "Lbl_Set086")
        Me.Lbl_Set086.Name = "Lbl_Set086"
        '
        'Lbl_Set085
        '
        resources.ApplyResources(Me.Lbl_Set085, "Lbl_Set085")
        Me.Lbl_Set085.Name = "Lbl_Set085"
        '
        'Lbl_Set084
        '
        resources.ApplyResources(Me.Lbl_Set084, "Lbl_Set084")
        Me.Lbl_Set084.Name = "Lbl_Set084"
        '
        'Lbl_T086
        '
        resources.ApplyResources(Me.Lbl_T086, "Lbl_T086")
        Me.Lbl_T086.Name = "Lbl_T086"
        '
        'Lbl_T085
        '
        resources.ApplyResources(Me.Lbl_T085, "Lbl_T085")
        Me.Lbl_T085.Name = "Lbl_T085"
        '
        'Lbl_086
        '
        Me.Lbl_086.BackColor = System.Drawing.Color.White
        Me.Lbl_086.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_086, "Lbl_086")
        Me.Lbl_086.Name = "Lbl_086"
        '
        'Lbl_085
        '
        Me.Lbl_085.BackColor = System.Drawing.Color.White
        Me.Lbl_085.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_085, "Lbl_085")
        Me.Lbl_085.Name = "Lbl_085"
        '
        'Lbl_084
        '
        Me.Lbl_084.BackColor = System.Drawing.Color.White
        Me.Lbl_084.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_084, "Lbl_084")
        Me.Lbl_084.Name = "Lbl_084"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.MVScrollBar3)
        Me.GroupBox2.Controls.Add(Me.MVScrollBar2)
        Me.GroupBox2.Controls.Add(Me.LblREM)
        Me.GroupBox2.Controls.Add(Me.LblAUTO)
        Me.GroupBox2.Controls.Add(Me.LblAT)
        Me.GroupBox2.Controls.Add(Me.LblRUN)
        Me.GroupBox2.Controls.Add(Me.LblPROG)
        Me.GroupBox2.Controls.Add(Me.BtnREM)
        Me.GroupBox2.Controls.Add(Me.BtnPROG)
        Me.GroupBox2.Controls.Add(Me.BtnRUN)
        Me.GroupBox2.Controls.Add(Me.BtnAT)
        Me.GroupBox2.Controls.Add(Me.BtnAUTO)
        Me.GroupBox2.Controls.Add(Me.MVScrollBar1)
        Me.GroupBox2.Controls.Add(Me.Lbl_EI4)
        Me.GroupBox2.Controls.Add(Me.Lbl_EI3)
        Me.GroupBox2.Controls.Add(Me.Lbl_EI2)
        Me.GroupBox2.Controls.Add(Me.Lbl_EI1)
        Me.GroupBox2.Controls.Add(Me.Lbl_WAIT)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV1_4)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV1_3)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV1_2)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV1_1)
        Me.GroupBox2.Controls.Add(Me.Lbl_SV1)
        Me.GroupBox2.Controls.Add(Me.Lbl_PV1)
        Me.GroupBox2.Controls.Add(Me.Lbl_CT2_2)
        Me.GroupBox2.Controls.Add(Me.Lbl_CT2_1)
        Me.GroupBox2.Controls.Add(Me.Lbl_CT1_2)
        Me.GroupBox2.Controls.Add(Me.Lbl_CT1_1)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV2_4)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV2_3)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV2_2)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV2_1)
        Me.GroupBox2.Controls.Add(Me.Lbl_TIME2)
        Me.GroupBox2.Controls.Add(Me.Lbl_MEMO)
        Me.GroupBox2.Controls.Add(Me.Lbl_MEMO1)
        Me.GroupBox2.Controls.Add(Me.Lbl_DOWN)
        Me.GroupBox2.Controls.Add(Me.Lbl_UP)
        Me.GroupBox2.Controls.Add(Me.Lbl_CT2)
        Me.GroupBox2.Controls.Add(Me.Lbl_CT1)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV1)
        Me.GroupBox2.Controls.Add(Me.Lbl_OUT2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Lbl_MV2)
        Me.GroupBox2.Controls.Add(Me.ProgressBar2)
        Me.GroupBox2.Controls.Add(Me.Lbl_AT)
        Me.GroupBox2.Controls.Add(Me.Lbl_EVT5)
        Me.GroupBox2.Controls.Add(Me.Lbl_EVT4)
        Me.GroupBox2.Controls.Add(Me.Lbl_EVT3)
        Me.GroupBox2.Controls.Add(Me.Lbl_EVT2)
        Me.GroupBox2.Controls.Add(Me.Lbl_EVT1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Lbl_TIME)
        Me.GroupBox2.Controls.Add(Me.Lbl_OUT1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.Lbl_SV)
        Me.GroupBox2.Controls.Add(Me.Lbl_PV)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ProgressBar4)
        Me.GroupBox6.Controls.Add(Me.ProgressBar3)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'ProgressBar4
        '
        Me.ProgressBar4.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.ProgressBar4, "ProgressBar4")
        Me.ProgressBar4.Maximum = 110
        Me.ProgressBar4.Name = "ProgressBar4"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.ProgressBar3, "ProgressBar3")
        Me.ProgressBar3.Maximum = 110
        Me.ProgressBar3.Name = "ProgressBar3"
        '
        'MVScrollBar3
        '
        resources.ApplyResources(Me.MVScrollBar3, "MVScrollBar3")
        Me.MVScrollBar3.Maximum = 1140
        Me.MVScrollBar3.Minimum = -1050
        Me.MVScrollBar3.Name = "MVScrollBar3"
        '
        'MVScrollBar2
        '
        resources.ApplyResources(Me.MVScrollBar2, "MVScrollBar2")
        Me.MVScrollBar2.Maximum = 1140
        Me.MVScrollBar2.Minimum = -1050
        Me.MVScrollBar2.Name = "MVScrollBar2"
        '
        'LblREM
        '
        resources.ApplyResources(Me.LblREM, "LblREM")
        Me.LblREM.Name = "LblREM"
        '
        'LblAUTO
        '
        resources.ApplyResources(Me.LblAUTO, "LblAUTO")
        Me.LblAUTO.Name = "LblAUTO"
        '
        'LblAT
        '
        resources.ApplyResources(Me.LblAT, "LblAT")
        Me.LblAT.Name = "LblAT"
        '
        'LblRUN
        '
        resources.ApplyResources(Me.LblRUN, "LblRUN")
        Me.LblRUN.Name = "LblRUN"
        '
        'LblPROG
        '
        resources.ApplyResources(Me.LblPROG, "LblPROG")
        Me.LblPROG.Name = "LblPROG"
        '
        'BtnREM
        '
        resources.ApplyResources(Me.BtnREM, "BtnREM")
        Me.BtnREM.Name = "BtnREM"
        Me.BtnREM.UseVisualStyleBackColor = True
        '
        'BtnPROG
        '
        resources.ApplyResources(Me.BtnPROG, "BtnPROG")
        Me.BtnPROG.Name = "BtnPROG"
        Me.BtnPROG.UseVisualStyleBackColor = True
        '
        'BtnRUN
        '
        resources.ApplyResources(Me.BtnRUN, "BtnRUN")
        Me.BtnRUN.Name = "BtnRUN"
        Me.BtnRUN.UseVisualStyleBackColor = True
        '
        'BtnAT
        '
        resources.ApplyResources(Me.BtnAT, "BtnAT")
        Me.BtnAT.Name = "BtnAT"
        Me.BtnAT.UseVisualStyleBackColor = True
        '
        'BtnAUTO
        '
        resources.ApplyResources(Me.BtnAUTO, "BtnAUTO")
        Me.BtnAUTO.Name = "BtnAUTO"
        Me.BtnAUTO.UseVisualStyleBackColor = True
        '
        'MVScrollBar1
        '
        resources.ApplyResources(Me.MVScrollBar1, "MVScrollBar1")
        Me.MVScrollBar1.Maximum = 1140
        Me.MVScrollBar1.Minimum = -1050
        Me.MVScrollBar1.Name = "MVScrollBar1"
        '
        'Lbl_EI4
        '
        Me.Lbl_EI4.BackColor = System.Drawing.Color.White
        Me.Lbl_EI4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EI4, "Lbl_EI4")
        Me.Lbl_EI4.Name = "Lbl_EI4"
        '
        'Lbl_EI3
        '
        Me.Lbl_EI3.BackColor = System.Drawing.Color.White
        Me.Lbl_EI3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EI3, "Lbl_EI3")
        Me.Lbl_EI3.Name = "Lbl_EI3"
        '
        'Lbl_EI2
        '
        Me.Lbl_EI2.BackColor = System.Drawing.Color.White
        Me.Lbl_EI2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_EI2, "Lbl_EI2")
        Me.Lbl_EI2.Name = "Lbl_EI2"
        '
        'Lbl_EI1
        '
        Me.Lbl_EI1.BackColor = System.Drawing.Color.White
        Me.Lbl_EI1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
