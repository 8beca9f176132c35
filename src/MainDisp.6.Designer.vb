Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDisp))
        resources.ApplyResources(Me.Lbl_PSet267, "Lbl_PSet267")
        Me.Lbl_PSet267.Name = "Lbl_PSet267"
        resources.ApplyResources(Me.Lbl_PSet266, "Lbl_PSet266")
        Me.Lbl_PSet266.Name = "Lbl_PSet266"
        resources.ApplyResources(Me.Lbl_PT276, "Lbl_PT276")
        Me.Lbl_PT276.Name = "Lbl_PT276"
        resources.ApplyResources(Me.Lbl_PT275, "Lbl_PT275")
        Me.Lbl_PT275.Name = "Lbl_PT275"
        resources.ApplyResources(Me.Lbl_PT274, "Lbl_PT274")
        Me.Lbl_PT274.Name = "Lbl_PT274"
        resources.ApplyResources(Me.Lbl_PT273, "Lbl_PT273")
        Me.Lbl_PT273.Name = "Lbl_PT273"
        resources.ApplyResources(Me.Lbl_PT272, "Lbl_PT272")
        Me.Lbl_PT272.Name = "Lbl_PT272"
        resources.ApplyResources(Me.Lbl_PT271, "Lbl_PT271")
        Me.Lbl_PT271.Name = "Lbl_PT271"
        resources.ApplyResources(Me.Lbl_PT270, "Lbl_PT270")
        Me.Lbl_PT270.Name = "Lbl_PT270"
        resources.ApplyResources(Me.Lbl_PT269, "Lbl_PT269")
        Me.Lbl_PT269.Name = "Lbl_PT269"
        resources.ApplyResources(Me.Lbl_PT268, "Lbl_PT268")
        Me.Lbl_PT268.Name = "Lbl_PT268"
        resources.ApplyResources(Me.Lbl_PT267, "Lbl_PT267")
        Me.Lbl_PT267.Name = "Lbl_PT267"
        resources.ApplyResources(Me.Lbl_PT266, "Lbl_PT266")
        Me.Lbl_PT266.Name = "Lbl_PT266"
        resources.ApplyResources(Me.Lbl_PSet265, "Lbl_PSet265")
        Me.Lbl_PSet265.Name = "Lbl_PSet265"
        resources.ApplyResources(Me.Lbl_PSet264, "Lbl_PSet264")
        Me.Lbl_PSet264.Name = "Lbl_PSet264"
        resources.ApplyResources(Me.Lbl_PT265, "Lbl_PT265")
        Me.Lbl_PT265.Name = "Lbl_PT265"
        resources.ApplyResources(Me.Lbl_PT264, "Lbl_PT264")
        Me.Lbl_PT264.Name = "Lbl_PT264"
        resources.ApplyResources(Me.Lbl_PSet263, "Lbl_PSet263")
        Me.Lbl_PSet263.Name = "Lbl_PSet263"
        resources.ApplyResources(Me.Lbl_PSet262, "Lbl_PSet262")
        Me.Lbl_PSet262.Name = "Lbl_PSet262"
        resources.ApplyResources(Me.Lbl_PSet261, "Lbl_PSet261")
        Me.Lbl_PSet261.Name = "Lbl_PSet261"
        resources.ApplyResources(Me.Lbl_PSet260, "Lbl_PSet260")
        Me.Lbl_PSet260.Name = "Lbl_PSet260"
        resources.ApplyResources(Me.Lbl_PSet259, "Lbl_PSet259")
        Me.Lbl_PSet259.Name = "Lbl_PSet259"
        resources.ApplyResources(Me.Lbl_PSet258, "Lbl_PSet258")
        Me.Lbl_PSet258.Name = "Lbl_PSet258"
        resources.ApplyResources(Me.Lbl_PSet257, "Lbl_PSet257")
        Me.Lbl_PSet257.Name = "Lbl_PSet257"
        resources.ApplyResources(Me.Lbl_PSet256, "Lbl_PSet256")
        Me.Lbl_PSet256.Name = "Lbl_PSet256"
        resources.ApplyResources(Me.Lbl_PSet255, "Lbl_PSet255")
        Me.Lbl_PSet255.Name = "Lbl_PSet255"
        resources.ApplyResources(Me.Lbl_PSet254, "Lbl_PSet254")
        Me.Lbl_PSet254.Name = "Lbl_PSet254"
        resources.ApplyResources(Me.Lbl_PSet253, "Lbl_PSet253")
        Me.Lbl_PSet253.Name = "Lbl_PSet253"
        resources.ApplyResources(Me.Lbl_PT263, "Lbl_PT263")
        Me.Lbl_PT263.Name = "Lbl_PT263"
        resources.ApplyResources(Me.Lbl_PT262, "Lbl_PT262")
        Me.Lbl_PT262.Name = "Lbl_PT262"
        resources.ApplyResources(Me.Lbl_PT261, "Lbl_PT261")
        Me.Lbl_PT261.Name = "Lbl_PT261"
        resources.ApplyResources(Me.Lbl_PT260, "Lbl_PT260")
        Me.Lbl_PT260.Name = "Lbl_PT260"
        resources.ApplyResources(Me.Lbl_PT259, "Lbl_PT259")
        Me.Lbl_PT259.Name = "Lbl_PT259"
        resources.ApplyResources(Me.Lbl_PT258, "Lbl_PT258")
        Me.Lbl_PT258.Name = "Lbl_PT258"
        resources.ApplyResources(Me.Lbl_PT257, "Lbl_PT257")
        Me.Lbl_PT257.Name = "Lbl_PT257"
        resources.ApplyResources(Me.Lbl_PT256, "Lbl_PT256")
        Me.Lbl_PT256.Name = "Lbl_PT256"
        '
        'StepTabPage7
        '
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT281)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT280)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT279)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P304)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P303)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P302)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P301)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P300)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P299)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P298)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P297)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P296)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P295)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P294)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P293)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P292)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P291)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P290)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P289)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P288)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P287)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P286)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P285)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P284)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P283)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P282)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P281)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P280)
        Me.StepTabPage7.Controls.Add(Me.Lbl_P279)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet304)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet303)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT304)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT303)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet302)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet301)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet300)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet299)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet298)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet297)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet296)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet295)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet294)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet293)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet292)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT302)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT301)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT300)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT299)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT298)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT297)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT296)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT295)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT294)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT293)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT292)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet291)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet290)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT291)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT290)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet289)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet288)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet287)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet286)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet285)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet284)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet283)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet282)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet281)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet280)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PSet279)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT289)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT288)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT287)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT286)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT285)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT284)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT283)
        Me.StepTabPage7.Controls.Add(Me.Lbl_PT282)
        resources.ApplyResources(Me.StepTabPage7, "StepTabPage7")
        Me.StepTabPage7.Name = "StepTabPage7"
        Me.StepTabPage7.UseVisualStyleBackColor = True
        '
        'Lbl_PT281
        '
        resources.ApplyResources(Me.Lbl_PT281, "Lbl_PT281")
        Me.Lbl_PT281.Name = "Lbl_PT281"
        '
        'Lbl_PT280
        '
        resources.ApplyResources(Me.Lbl_PT280, "Lbl_PT280")
        Me.Lbl_PT280.Name = "Lbl_PT280"
        '
        'Lbl_PT279
        '
        resources.ApplyResources(Me.Lbl_PT279, "Lbl_PT279")
        Me.Lbl_PT279.Name = "Lbl_PT279"
        '
        'Lbl_P304
        '
        Me.Lbl_P304.BackColor = System.Drawing.Color.White
        Me.Lbl_P304.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P304, "Lbl_P304")
        Me.Lbl_P304.Name = "Lbl_P304"
        '
        'Lbl_P303
        '
        Me.Lbl_P303.BackColor = System.Drawing.Color.White
        Me.Lbl_P303.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P303, "Lbl_P303")
        Me.Lbl_P303.Name = "Lbl_P303"
        '
        'Lbl_P302
        '
        Me.Lbl_P302.BackColor = System.Drawing.Color.White
        Me.Lbl_P302.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P302, "Lbl_P302")
        Me.Lbl_P302.Name = "Lbl_P302"
        '
        'Lbl_P301
        '
        Me.Lbl_P301.BackColor = System.Drawing.Color.White
        Me.Lbl_P301.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P301, "Lbl_P301")
        Me.Lbl_P301.Name = "Lbl_P301"
        '
        'Lbl_P300
        '
        Me.Lbl_P300.BackColor = System.Drawing.Color.White
        Me.Lbl_P300.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P300, "Lbl_P300")
        Me.Lbl_P300.Name = "Lbl_P300"
        '
        'Lbl_P299
        '
        Me.Lbl_P299.BackColor = System.Drawing.Color.White
        Me.Lbl_P299.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P299, "Lbl_P299")
        Me.Lbl_P299.Name = "Lbl_P299"
        '
        'Lbl_P298
        '
        Me.Lbl_P298.BackColor = System.Drawing.Color.White
        Me.Lbl_P298.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P298, "Lbl_P298")
        Me.Lbl_P298.Name = "Lbl_P298"
        '
        'Lbl_P297
        '
        Me.Lbl_P297.BackColor = System.Drawing.Color.White
        Me.Lbl_P297.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P297, "Lbl_P297")
        Me.Lbl_P297.Name = "Lbl_P297"
        '
        'Lbl_P296
        '
        Me.Lbl_P296.BackColor = System.Drawing.Color.White
        Me.Lbl_P296.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P296, "Lbl_P296")
        Me.Lbl_P296.Name = "Lbl_P296"
        '
        'Lbl_P295
        '
        Me.Lbl_P295.BackColor = System.Drawing.Color.White
        Me.Lbl_P295.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P295, "Lbl_P295")
        Me.Lbl_P295.Name = "Lbl_P295"
        '
        'Lbl_P294
        '
        Me.Lbl_P294.BackColor = System.Drawing.Color.White
        Me.Lbl_P294.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P294, "Lbl_P294")
        Me.Lbl_P294.Name = "Lbl_P294"
        '
        'Lbl_P293
        '
        Me.Lbl_P293.BackColor = System.Drawing.Color.White
        Me.Lbl_P293.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P293, "Lbl_P293")
        Me.Lbl_P293.Name = "Lbl_P293"
        '
        'Lbl_P292
        '
        Me.Lbl_P292.BackColor = System.Drawing.Color.White
        Me.Lbl_P292.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P292, "Lbl_P292")
        Me.Lbl_P292.Name = "Lbl_P292"
        '
        'Lbl_P291
        '
        Me.Lbl_P291.BackColor = System.Drawing.Color.White
        Me.Lbl_P291.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P291, "Lbl_P291")
        Me.Lbl_P291.Name = "Lbl_P291"
        '
        'Lbl_P290
        '
        Me.Lbl_P290.BackColor = System.Drawing.Color.White
        Me.Lbl_P290.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P290, "Lbl_P290")
        Me.Lbl_P290.Name = "Lbl_P290"
        '
        'Lbl_P289
        '
        Me.Lbl_P289.BackColor = System.Drawing.Color.White
        Me.Lbl_P289.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P289, "Lbl_P289")
        Me.Lbl_P289.Name = "Lbl_P289"
        '
        'Lbl_P288
        '
        Me.Lbl_P288.BackColor = System.Drawing.Color.White
        Me.Lbl_P288.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P288, "Lbl_P288")
        Me.Lbl_P288.Name = "Lbl_P288"
        '
        'Lbl_P287
        '
        Me.Lbl_P287.BackColor = System.Drawing.Color.White
        Me.Lbl_P287.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P287, "Lbl_P287")
        Me.Lbl_P287.Name = "Lbl_P287"
        '
        'Lbl_P286
        '
        Me.Lbl_P286.BackColor = System.Drawing.Color.White
        Me.Lbl_P286.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P286, "Lbl_P286")
        Me.Lbl_P286.Name = "Lbl_P286"
        '
        'Lbl_P285
        '
        Me.Lbl_P285.BackColor = System.Drawing.Color.White
        Me.Lbl_P285.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P285, "Lbl_P285")
        Me.Lbl_P285.Name = "Lbl_P285"
        '
        'Lbl_P284
        '
        Me.Lbl_P284.BackColor = System.Drawing.Color.White
        Me.Lbl_P284.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P284, "Lbl_P284")
        Me.Lbl_P284.Name = "Lbl_P284"
        '
        'Lbl_P283
        '
        Me.Lbl_P283.BackColor = System.Drawing.Color.White
        Me.Lbl_P283.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P283, "Lbl_P283")
        Me.Lbl_P283.Name = "Lbl_P283"
        '
        'Lbl_P282
        '
        Me.Lbl_P282.BackColor = System.Drawing.Color.White
        Me.Lbl_P282.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P282, "Lbl_P282")
        Me.Lbl_P282.Name = "Lbl_P282"
        '
        'Lbl_P281
        '
        Me.Lbl_P281.BackColor = System.Drawing.Color.White
        Me.Lbl_P281.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P281, "Lbl_P281")
        Me.Lbl_P281.Name = "Lbl_P281"
        '
        'Lbl_P280
        '
        Me.Lbl_P280.BackColor = System.Drawing.Color.White
        Me.Lbl_P280.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P280, "Lbl_P280")
        Me.Lbl_P280.Name = "Lbl_P280"
        '
        'Lbl_P279
        '
        Me.Lbl_P279.BackColor = System.Drawing.Color.White
        Me.Lbl_P279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P279, "Lbl_P279")
        Me.Lbl_P279.Name = "Lbl_P279"
        '
        'Lbl_PSet304
        '
        resources.ApplyResources(Me.Lbl_PSet304, "Lbl_PSet304")
        Me.Lbl_PSet304.Name = "Lbl_PSet304"
        '
        'Lbl_PSet303
        '
        resources.ApplyResources(Me.Lbl_PSet303, "Lbl_PSet303")
        Me.Lbl_PSet303.Name = "Lbl_PSet303"
        '
        'Lbl_PT304
        '
        resources.ApplyResources(Me.Lbl_PT304, "Lbl_PT304")
        Me.Lbl_PT304.Name = "Lbl_PT304"
        '
        'Lbl_PT303
        '
        resources.ApplyResources(Me.Lbl_PT303, "Lbl_PT303")
        Me.Lbl_PT303.Name = "Lbl_PT303"
        '
        'Lbl_PSet302
        '
        resources.ApplyResources(Me.Lbl_PSet302, "Lbl_PSet302")
        Me.Lbl_PSet302.Name = "Lbl_PSet302"
        '
        'Lbl_PSet301
        '
        resources.ApplyResources(Me.Lbl_PSet301, "Lbl_PSet301")
        Me.Lbl_PSet301.Name = "Lbl_PSet301"
        '
        'Lbl_PSet300
        '
        resources.ApplyResources(Me.Lbl_PSet300, "Lbl_PSet300")
        Me.Lbl_PSet300.Name = "Lbl_PSet300"
        '
        'Lbl_PSet299
        '
        resources.ApplyResources(Me.Lbl_PSet299, "Lbl_PSet299")
        Me.Lbl_PSet299.Name = "Lbl_PSet299"
        '
        'Lbl_PSet298
        '
        resources.ApplyResources(Me.Lbl_PSet298, "Lbl_PSet298")
        Me.Lbl_PSet298.Name = "Lbl_PSet298"
        '
        'Lbl_PSet297
        '
        resources.ApplyResources(Me.Lbl_PSet297, "Lbl_PSet297")
        Me.Lbl_PSet297.Name = "Lbl_PSet297"
        '
        'Lbl_PSet296
        '
        resources.ApplyResources(Me.Lbl_PSet296, "Lbl_PSet296")
        Me.Lbl_PSet296.Name = "Lbl_PSet296"
        '
        'Lbl_PSet295
        '
        resources.ApplyResources(Me.Lbl_PSet295, "Lbl_PSet295")
        Me.Lbl_PSet295.Name = "Lbl_PSet295"
        '
        'Lbl_PSet294
        '
        resources.ApplyResources(Me.Lbl_PSet294, "Lbl_PSet294")
        Me.Lbl_PSet294.Name = "Lbl_PSet294"
        '
        'Lbl_PSet293
        '
        resources.ApplyResources(Me.Lbl_PSet293, "Lbl_PSet293")
        Me.Lbl_PSet293.Name = "Lbl_PSet293"
        '
        'Lbl_PSet292
        '
        resources.ApplyResources(Me.Lbl_PSet292, "Lbl_PSet292")
        Me.Lbl_PSet292.Name = "Lbl_PSet292"
        '
        'Lbl_PT302
        '
        resources.ApplyResources(Me.Lbl_PT302, "Lbl_PT302")
        Me.Lbl_PT302.Name = "Lbl_PT302"
        '
        'Lbl_PT301
        '
        resources.ApplyResources(Me.Lbl_PT301, "Lbl_PT301")
        Me.Lbl_PT301.Name = "Lbl_PT301"
        '
        'Lbl_PT300
        '
        resources.ApplyResources(Me.Lbl_PT300, "Lbl_PT300")
        Me.Lbl_PT300.Name = "Lbl_PT300"
        '
        'Lbl_PT299
        '
        resources.ApplyResources(Me.Lbl_PT299, "Lbl_PT299")
        Me.Lbl_PT299.Name = "Lbl_PT299"
        '
        'Lbl_PT298
        '
        resources.ApplyResources(Me.Lbl_PT298, "Lbl_PT298")
        Me.Lbl_PT298.Name = "Lbl_PT298"
        '
        'Lbl_PT297
        '
        resources.ApplyResources(Me.Lbl_PT297, "Lbl_PT297")
        Me.Lbl_PT297.Name = "Lbl_PT297"
        '
        'Lbl_PT296
        '
        resources.ApplyResources(Me.Lbl_PT296, "Lbl_PT296")
        Me.Lbl_PT296.Name = "Lbl_PT296"
        '
        'Lbl_PT295
        '
        resources.ApplyResources(Me.Lbl_PT295, "Lbl_PT295")
        Me.Lbl_PT295.Name = "Lbl_PT295"
        '
        'Lbl_PT294
        '
        resources.ApplyResources(Me.Lbl_PT294, "Lbl_PT294")
        Me.Lbl_PT294.Name = "Lbl_PT294"
        '
        'Lbl_PT293
        '
        resources.ApplyResources(Me.Lbl_PT293, "Lbl_PT293")
        Me.Lbl_PT293.Name = "Lbl_PT293"
        '
        'Lbl_PT292
        '
        resources.ApplyResources(Me.Lbl_PT292, "Lbl_PT292")
        Me.Lbl_PT292.Name = "Lbl_PT292"
        '
        'Lbl_PSet291
        '
        resources.ApplyResources(Me.Lbl_PSet291, "Lbl_PSet291")
        Me.Lbl_PSet291.Name = "Lbl_PSet291"
        '
        'Lbl_PSet290
        '
        resources.ApplyResources(Me.Lbl_PSet290, "Lbl_PSet290")
        Me.Lbl_PSet290.Name = "Lbl_PSet290"
        '
        'Lbl_PT291
        '
        resources.ApplyResources(Me.Lbl_PT291, "Lbl_PT291")
        Me.Lbl_PT291.Name = "Lbl_PT291"
        '
        'Lbl_PT290
        '
        resources.ApplyResources(Me.Lbl_PT290, "Lbl_PT290")
        Me.Lbl_PT290.Name = "Lbl_PT290"
        '
        'Lbl_PSet289
        '
        resources.ApplyResources(Me.Lbl_PSet289, "Lbl_PSet289")
        Me.Lbl_PSet289.Name = "Lbl_PSet289"
        '
        'Lbl_PSet288
        '
        resources.ApplyResources(Me.Lbl_PSet288, "Lbl_PSet288")
        Me.Lbl_PSet288.Name = "Lbl_PSet288"
        '
        'Lbl_PSet287
        '
        resources.ApplyResources(Me.Lbl_PSet287, "Lbl_PSet287")
        Me.Lbl_PSet287.Name = "Lbl_PSet287"
        '
        'Lbl_PSet286
        '
        resources.ApplyResources(Me.Lbl_PSet286, "Lbl_PSet286")
        Me.Lbl_PSet286.Name = "Lbl_PSet286"
        '
        'Lbl_PSet285
        '
        resources.ApplyResources(Me.Lbl_PSet285, "Lbl_PSet285")
        Me.Lbl_PSet285.Name = "Lbl_PSet285"
        '
        'Lbl_PSet284
        '
        resources.ApplyResources(Me.Lbl_PSet284, "Lbl_PSet284")
        Me.Lbl_PSet284.Name = "Lbl_PSet284"
        '
        'Lbl_PSet283
        '
        resources.ApplyResources(Me.Lbl_PSet283, "Lbl_PSet283")
        Me.Lbl_PSet283.Name = "Lbl_PSet283"
        '
        'Lbl_PSet282
        '
        resources.ApplyResources(Me.Lbl_PSet282, "Lbl_PSet282")
        Me.Lbl_PSet282.Name = "Lbl_PSet282"
        '
        'Lbl_PSet281
        '
        resources.ApplyResources(Me.Lbl_PSet281, "Lbl_PSet281")
        Me.Lbl_PSet281.Name = "Lbl_PSet281"
        '
        'Lbl_PSet280
        '
        resources.ApplyResources(Me.Lbl_PSet280, "Lbl_PSet280")
        Me.Lbl_PSet280.Name = "Lbl_PSet280"
        '
        'Lbl_PSet279
        '
        resources.ApplyResources(Me.Lbl_PSet279, "Lbl_PSet279")
        Me.Lbl_PSet279.Name = "Lbl_PSet279"
        '
        'Lbl_PT289
        '
        resources.ApplyResources(Me.Lbl_PT289, "Lbl_PT289")
        Me.Lbl_PT289.Name = "Lbl_PT289"
        '
        'Lbl_PT288
        '
        resources.ApplyResources(Me.Lbl_PT288, "Lbl_PT288")
        Me.Lbl_PT288.Name = "Lbl_PT288"
        '
        'Lbl_PT287
        '
        resources.ApplyResources(Me.Lbl_PT287, "Lbl_PT287")
        Me.Lbl_PT287.Name = "Lbl_PT287"
        '
        'Lbl_PT286
        '
        resources.ApplyResources(Me.Lbl_PT286, "Lbl_PT286")
        Me.Lbl_PT286.Name = "Lbl_PT286"
        '
        'Lbl_PT285
        '
        resources.ApplyResources(Me.Lbl_PT285, "Lbl_PT285")
        Me.Lbl_PT285.Name = "Lbl_PT285"
        '
        'Lbl_PT284
        '
        resources.ApplyResources(Me.Lbl_PT284, "Lbl_PT284")
        Me.Lbl_PT284.Name = "Lbl_PT284"
        '
        'Lbl_PT283
        '
        resources.ApplyResources(Me.Lbl_PT283, "Lbl_PT283")
        Me.Lbl_PT283.Name = "Lbl_PT283"
        '
        'Lbl_PT282
        '
        resources.ApplyResources(Me.Lbl_PT282, "Lbl_PT282")
        Me.Lbl_PT282.Name = "Lbl_PT282"
        '
        'StepTabPage8
        '
        Me.StepTabPage8.Controls.Add(Me.Lbl_P317)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P316)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P315)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P314)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P313)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P312)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P311)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P310)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P309)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P308)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P307)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P306)
        Me.StepTabPage8.Controls.Add(Me.Lbl_P305)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet317)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet316)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT317)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT316)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet315)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet314)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet313)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet312)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet311)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet310)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet309)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet308)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet307)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet306)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PSet305)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT315)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT314)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT313)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT312)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT311)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT310)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT309)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT308)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT307)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT306)
        Me.StepTabPage8.Controls.Add(Me.Lbl_PT305)
        resources.ApplyResources(Me.StepTabPage8, "StepTabPage8")
        Me.StepTabPage8.Name = "StepTabPage8"
        Me.StepTabPage8.UseVisualStyleBackColor = True
        '
        'Lbl_P317
        '
        Me.Lbl_P317.BackColor = System.Drawing.Color.White
        Me.Lbl_P317.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P317, "Lbl_P317")
        Me.Lbl_P317.Name = "Lbl_P317"
        '
        'Lbl_P316
        '
        Me.Lbl_P316.BackColor = System.Drawing.Color.White
        Me.Lbl_P316.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P316, "Lbl_P316")
        Me.Lbl_P316.Name = "Lbl_P316"
        '
        'Lbl_P315
        '
        Me.Lbl_P315.BackColor = System.Drawing.Color.White
        Me.Lbl_P315.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P315, "Lbl_P315")
        Me.Lbl_P315.Name = "Lbl_P315"
        '
        'Lbl_P314
        '
        Me.Lbl_P314.BackColor = System.Drawing.Color.White
        Me.Lbl_P314.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P314, "Lbl_P314")
        Me.Lbl_P314.Name = "Lbl_P314"
        '
        'Lbl_P313
        '
        Me.Lbl_P313.BackColor = System.Drawing.Color.White
        Me.Lbl_P313.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P313, "Lbl_P313")
        Me.Lbl_P313.Name = "Lbl_P313"
        '
        'Lbl_P312
        '
        Me.Lbl_P312.BackColor = System.Drawing.Color.White
        Me.Lbl_P312.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P312, "Lbl_P312")
        Me.Lbl_P312.Name = "Lbl_P312"
        '
        'Lbl_P311
        '
        Me.Lbl_P311.BackColor = System.Drawing.Color.White
        Me.Lbl_P311.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P311, "Lbl_P311")
        Me.Lbl_P311.Name = "Lbl_P311"
        '
        'Lbl_P310
        '
        Me.Lbl_P310.BackColor = System.Drawing.Color.White
        Me.Lbl_P310.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P310, "Lbl_P310")
        Me.Lbl_P310.Name = "Lbl_P310"
        '
        'Lbl_P309
        '
        Me.Lbl_P309.BackColor = System.Drawing.Color.White
        Me.Lbl_P309.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P309, "Lbl_P309")
        Me.Lbl_P309.Name = "Lbl_P309"
        '
        'Lbl_P308
        '
        Me.Lbl_P308.BackColor = System.Drawing.Color.White
        Me.Lbl_P308.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P308, "Lbl_P308")
        Me.Lbl_P308.Name = "Lbl_P308"
        '
        'Lbl_P307
        '
        Me.Lbl_P307.BackColor = System.Drawing.Color.White
        Me.Lbl_P307.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P307, "Lbl_P307")
        Me.Lbl_P307.Name = "Lbl_P307"
        '
        'Lbl_P306
        '
        Me.Lbl_P306.BackColor = System.Drawing.Color.White
        Me.Lbl_P306.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P306, "Lbl_P306")
        Me.Lbl_P306.Name = "Lbl_P306"
        '
        'Lbl_P305
        '
        Me.Lbl_P305.BackColor = System.Drawing.Color.White
        Me.Lbl_P305.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P305, "Lbl_P305")
        Me.Lbl_P305.Name = "Lbl_P305"
        '
        'Lbl_PSet317
        '
        resources.ApplyResources(Me.Lbl_PSet317, "Lbl_PSet317")
        Me.Lbl_PSet317.Name = "Lbl_PSet317"
        '
        'Lbl_PSet316
        '
        resources.ApplyResources(Me.Lbl_PSet316, "Lbl_PSet316")
        Me.Lbl_PSet316.Name = "Lbl_PSet316"
        '
        'Lbl_PT317
        '
        resources.ApplyResources(Me.Lbl_PT317, "Lbl_PT317")
        Me.Lbl_PT317.Name = "Lbl_PT317"
        '
        'Lbl_PT316
        '
        resources.ApplyResources(Me.Lbl_PT316, "Lbl_PT316")
        Me.Lbl_PT316.Name = "Lbl_PT316"
        '
        'Lbl_PSet315
        '
        resources.ApplyResources(Me.Lbl_PSet315, "Lbl_PSet315")
        Me.Lbl_PSet315.Name = "Lbl_PSet315"
        '
        'Lbl_PSet314
        '
        resources.ApplyResources(Me.Lbl_PSet314, "Lbl_PSet314")
        Me.Lbl_PSet314.Name = "Lbl_PSet314"
        '
        'Lbl_PSet313
        '
        resources.ApplyResources(Me.Lbl_PSet313, "Lbl_PSet313")
        Me.Lbl_PSet313.Name = "Lbl_PSet313"
        '
        'Lbl_PSet312
        '
        resources.ApplyResources(Me.Lbl_PSet312, "Lbl_PSet312")
        Me.Lbl_PSet312.Name = "Lbl_PSet312"
        '
        'Lbl_PSet311
        '
        resources.ApplyResources(Me.Lbl_PSet311, "Lbl_PSet311")
        Me.Lbl_PSet311.Name = "Lbl_PSet311"
        '
        'Lbl_PSet310
        '
        resources.ApplyResources(Me.Lbl_PSet310, "Lbl_PSet310")
        Me.Lbl_PSet310.Name = "Lbl_PSet310"
        '
        'Lbl_PSet309
        '
        resources.ApplyResources(Me.Lbl_PSet309, "Lbl_PSet309")
        Me.Lbl_PSet309.Name = "Lbl_PSet309"
        '
        'Lbl_PSet308
        '
        resources.ApplyResources(Me.Lbl_PSet308, "Lbl_PSet308")
        Me.Lbl_PSet308.Name = "Lbl_PSet308"
        '
        'Lbl_PSet307
        '
        resources.ApplyResources(Me.Lbl_PSet307, "Lbl_PSet307")
        Me.Lbl_PSet307.Name = "Lbl_PSet307"
        '
        'Lbl_PSet306
        '
        resources.ApplyResources(Me.Lbl_PSet306, "Lbl_PSet306")
        Me.Lbl_PSet306.Name = "Lbl_PSet306"
        '
        'Lbl_PSet305
        '
        resources.ApplyResources(Me.Lbl_PSet305, "Lbl_PSet305")
        Me.Lbl_PSet305.Name = "Lbl_PSet305"
        '
        'Lbl_PT315
        '
        resources.ApplyResources(Me.Lbl_PT315, "Lbl_PT315")
        Me.Lbl_PT315.Name = "Lbl_PT315"
        '
        'Lbl_PT314
        '
        resources.ApplyResources(Me.Lbl_PT314, "Lbl_PT314")
        Me.Lbl_PT314.Name = "Lbl_PT314"
        '
        'Lbl_PT313
        '
        resources.ApplyResources(Me.Lbl_PT313, "Lbl_PT313")
        Me.Lbl_PT313.Name = "Lbl_PT313"
        '
        'Lbl_PT312
        '
        resources.ApplyResources(Me.Lbl_PT312, "Lbl_PT312")
        Me.Lbl_PT312.Name = "Lbl_PT312"
        '
        'Lbl_PT311
        '
        resources.ApplyResources(Me.Lbl_PT311, "Lbl_PT311")
        Me.Lbl_PT311.Name = "Lbl_PT311"
        '
        'Lbl_PT310
        '
        resources.ApplyResources(Me.Lbl_PT310, "Lbl_PT310")
        Me.Lbl_PT310.Name = "Lbl_PT310"
        '
        'Lbl_PT309
        '
        resources.ApplyResources(Me.Lbl_PT309, "Lbl_PT309")
        Me.Lbl_PT309.Name = "Lbl_PT309"
        '
        'Lbl_PT308
        '
        resources.ApplyResources(Me.Lbl_PT308, "Lbl_PT308")
        Me.Lbl_PT308.Name = "Lbl_PT308"
        '
        'Lbl_PT307
        '
        resources.ApplyResources(Me.Lbl_PT307, "Lbl_PT307")
        Me.Lbl_PT307.Name = "Lbl_PT307"
        '
        'Lbl_PT306
        '
        resources.ApplyResources(Me.Lbl_PT306, "Lbl_PT306")
        Me.Lbl_PT306.Name = "Lbl_PT306"
        '
        'Lbl_PT305
        '
        resources.ApplyResources(Me.Lbl_PT305, "Lbl_PT305")
        Me.Lbl_PT305.Name = "Lbl_PT305"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage29)
        Me.TabControl4.Controls.Add(Me.TabPage30)
        Me.TabControl4.Controls.Add(Me.TabPage33)
        Me.TabControl4.Controls.Add(Me.TabPage34)
        Me.TabControl4.Controls.Add(Me.TabPage35)
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.Lbl_Set325)
        Me.TabPage29.Controls.Add(Me.Lbl_Set324)
        Me.TabPage29.Controls.Add(Me.Lbl_Set323)
        Me.TabPage29.Controls.Add(Me.Lbl_Set322)
        Me.TabPage29.Controls.Add(Me.Lbl_B325)
        Me.TabPage29.Controls.Add(Me.Lbl_B323)
        Me.TabPage29.Controls.Add(Me.Lbl_B322)
        Me.TabPage29.Controls.Add(Me.Lbl_325)
        Me.TabPage29.Controls.Add(Me.Lbl_324)
        Me.TabPage29.Controls.Add(Me.Lbl_323)
        Me.TabPage29.Controls.Add(Me.Lbl_322)
        Me.TabPage29.Controls.Add(Me.Lbl_Set321)
        Me.TabPage29.Controls.Add(Me.Lbl_Set320)
        Me.TabPage29.Controls.Add(Me.Lbl_Set319)
        Me.TabPage29.Controls.Add(Me.Lbl_Set318)
        Me.TabPage29.Controls.Add(Me.Lbl_B321)
        Me.TabPage29.Controls.Add(Me.Lbl_B320)
        Me.TabPage29.Controls.Add(Me.Lbl_B319)
        Me.TabPage29.Controls.Add(Me.Lbl_B318)
        Me.TabPage29.Controls.Add(Me.Lbl_321)
        Me.TabPage29.Controls.Add(Me.Lbl_320)
        Me.TabPage29.Controls.Add(Me.Lbl_319)
        Me.TabPage29.Controls.Add(Me.Lbl_318)
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'Lbl_Set325
        '
        resources.ApplyResources(Me.Lbl_Set325, "Lbl_Set325")
        Me.Lbl_Set325.Name = "Lbl_Set325"
        '
        'Lbl_Set324
        '
        resources.ApplyResources(Me.Lbl_Set324, "Lbl_Set324")
        Me.Lbl_Set324.Name = "Lbl_Set324"
        '
        'Lbl_Set323
        '
        resources.ApplyResources(Me.Lbl_Set323, "Lbl_Set323")
        Me.Lbl_Set323.Name = "Lbl_Set323"
        '
        'Lbl_Set322
        '
        resources.ApplyResources(Me.Lbl_Set322, "Lbl_Set322")
        Me.Lbl_Set322.Name = "Lbl_Set322"
        '
        'Lbl_B325
        '
        resources.ApplyResources(Me.Lbl_B325, "Lbl_B325")
        Me.Lbl_B325.Name = "Lbl_B325"
        '
        'Lbl_B323
        '
        resources.ApplyResources(Me.Lbl_B323, "Lbl_B323")
        Me.Lbl_B323.Name = "Lbl_B323"
        '
        'Lbl_B322
        '
        resources.ApplyResources(Me.Lbl_B322, "Lbl_B322")
        Me.Lbl_B322.Name = "Lbl_B322"
        '
        'Lbl_325
        '
        Me.Lbl_325.BackColor = System.Drawing.Color.White
        Me.Lbl_325.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_325, "Lbl_325")
        Me.Lbl_325.Name = "Lbl_325"
        '
        'Lbl_324
        '
        Me.Lbl_324.BackColor = System.Drawing.Color.White
        Me.Lbl_324.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_324, "Lbl_324")
        Me.Lbl_324.Name = "Lbl_324"
        '
        'Lbl_323
        '
        Me.Lbl_323.BackColor = System.Drawing.Color.White
        Me.Lbl_323.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_323, "Lbl_323")
        Me.Lbl_323.Name = "Lbl_323"
        '
        'Lbl_322
        '
        Me.Lbl_322.BackColor = System.Drawing.Color.White
        Me.Lbl_322.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_322, "Lbl_322")
        Me.Lbl_322.Name = "Lbl_322"
        '
        'Lbl_Set321
        '
        resources.ApplyResources(Me.Lbl_Set321, "Lbl_Set321")
        Me.Lbl_Set321.Name = "Lbl_Set321"
        '
        'Lbl_Set320
        '
        resources.ApplyResources(Me.Lbl_Set320, "Lbl_Set320")
        Me.Lbl_Set320.Name = "Lbl_Set320"
        '
        'Lbl_Set319
        '
        resources.ApplyResources(Me.Lbl_Set319, "Lbl_Set319")
        Me.Lbl_Set319.Name = "Lbl_Set319"
        '
        'Lbl_Set318
        '
        resources.ApplyResources(Me.Lbl_Set318, "Lbl_Set318")
        Me.Lbl_Set318.Name = "Lbl_Set318"
        '
        'Lbl_B321
        '
        resources.ApplyResources(Me.Lbl_B321, "Lbl_B321")
        Me.Lbl_B321.Name = "Lbl_B321"
        '
        'Lbl_B320
        '
        resources.ApplyResources(Me.Lbl_B320, "Lbl_B320")
        Me.Lbl_B320.Name = "Lbl_B320"
        '
        'Lbl_B319
        '
        resources.ApplyResources(Me.Lbl_B319, "Lbl_B319")
        Me.Lbl_B319.Name = "Lbl_B319"
        '
        'Lbl_B318
        '
        resources.ApplyResources(Me.Lbl_B318, "Lbl_B318")
        Me.Lbl_B318.Name = "Lbl_B318"
        '
        'Lbl_321
        '
        Me.Lbl_321.BackColor = System.Drawing.Color.White
        Me.Lbl_321.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_321, "Lbl_321")
        Me.Lbl_321.Name = "Lbl_321"
        '
        'Lbl_320
        '
        Me.Lbl_320.BackColor = System.Drawing.Color.White
        Me.Lbl_320.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_320, "Lbl_320")
        Me.Lbl_320.Name = "Lbl_320"
        '
        'Lbl_319
        '
        Me.Lbl_319.BackColor = System.Drawing.Color.White
        Me.Lbl_319.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_319, "Lbl_319")
        Me.Lbl_319.Name = "Lbl_319"
        '
        'Lbl_318
        '
        Me.Lbl_318.BackColor = System.Drawing.Color.White
        Me.Lbl_318.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_318, "Lbl_318")
        Me.Lbl_318.Name = "Lbl_318"
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.Lbl_Set333)
        Me.TabPage30.Controls.Add(Me.Lbl_Set332)
        Me.TabPage30.Controls.Add(Me.Lbl_Set331)
        Me.TabPage30.Controls.Add(Me.Lbl_Set330)
        Me.TabPage30.Controls.Add(Me.Lbl_B333)
        Me.TabPage30.Controls.Add(Me.Lbl_B331)
        Me.TabPage30.Controls.Add(Me.Lbl_B330)
        Me.TabPage30.Controls.Add(Me.Lbl_333)
        Me.TabPage30.Controls.Add(Me.Lbl_332)
        Me.TabPage30.Controls.Add(Me.Lbl_331)
        Me.TabPage30.Controls.Add(Me.Lbl_330)
        Me.TabPage30.Controls.Add(Me.Lbl_Set329)
        Me.TabPage30.Controls.Add(Me.Lbl_Set328)
        Me.TabPage30.Controls.Add(Me.Lbl_Set327)
        Me.TabPage30.Controls.Add(Me.Lbl_Set326)
        Me.TabPage30.Controls.Add(Me.Lbl_B329)
        Me.TabPage30.Controls.Add(Me.Lbl_B328)
        Me.TabPage30.Controls.Add(Me.Lbl_B327)
        Me.TabPage30.Controls.Add(Me.Lbl_B326)
        Me.TabPage30.Controls.Add(Me.Lbl_329)
        Me.TabPage30.Controls.Add(Me.Lbl_328)
        Me.TabPage30.Controls.Add(Me.Lbl_327)
        Me.TabPage30.Controls.Add(Me.Lbl_326)
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Lbl_Set333
        '
        resources.ApplyResources(Me.Lbl_Set333, "Lbl_Set333")
        Me.Lbl_Set333.Name = "Lbl_Set333"
        '
        'Lbl_Set332
        '
        resources.ApplyResources(Me.Lbl_Set332, "Lbl_Set332")
        Me.Lbl_Set332.Name = "Lbl_Set332"
        '
        'Lbl_Set331
        '
        resources.ApplyResources(Me.Lbl_Set331, "Lbl_Set331")
        Me.Lbl_Set331.Name = "Lbl_Set331"
        '
        'Lbl_Set330
        '
        resources.ApplyResources(Me.Lbl_Set330, "Lbl_Set330")
        Me.Lbl_Set330.Name = "Lbl_Set330"
        '
        'Lbl_B333
        '
        resources.ApplyResources(Me.Lbl_B333, "Lbl_B333")
        Me.Lbl_B333.Name = "Lbl_B333"
        '
        'Lbl_B331
        '
        resources.ApplyResources(Me.Lbl_B331, "Lbl_B331")
        Me.Lbl_B331.Name = "Lbl_B331"
        '
        'Lbl_B330
        '
        resources.ApplyResources(Me.Lbl_B330, "Lbl_B330")
        Me.Lbl_B330.Name = "Lbl_B330"
        '
        'Lbl_333
        '
        Me.Lbl_333.BackColor = System.Drawing.Color.White
        Me.Lbl_333.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_333, "Lbl_333")
        Me.Lbl_333.Name = "Lbl_333"
        '
        'Lbl_332
        '
        Me.Lbl_332.BackColor = System.Drawing.Color.White
        Me.Lbl_332.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_332, "Lbl_332")
        Me.Lbl_332.Name = "Lbl_332"
        '
        'Lbl_331
        '
        Me.Lbl_331.BackColor = System.Drawing.Color.White
        Me.Lbl_331.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_331, "Lbl_331")
        Me.Lbl_331.Name = "Lbl_331"
        '
        'Lbl_330
        '
        Me.Lbl_330.BackColor = System.Drawing.Color.White
        Me.Lbl_330.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_330, "Lbl_330")
        Me.Lbl_330.Name = "Lbl_330"
        '
        'Lbl_Set329
        '
        resources.ApplyResources(Me.Lbl_Set329, "Lbl_Set329")
        Me.Lbl_Set329.Name = "Lbl_Set329"
        '
        'Lbl_Set328
        '
        resources.ApplyResources(Me.Lbl_Set328, "Lbl_Set328")
        Me.Lbl_Set328.Name = "Lbl_Set328"
        '
        'Lbl_Set327
        '
        resources.ApplyResources(Me.Lbl_Set327, "Lbl_Set327")
        Me.Lbl_Set327.Name = "Lbl_Set327"
        '
        'Lbl_Set326
        '
        resources.ApplyResources(Me.Lbl_Set326, "Lbl_Set326")
        Me.Lbl_Set326.Name = "Lbl_Set326"
        '
        'Lbl_B329
        '
        resources.ApplyResources(Me.Lbl_B329, "Lbl_B329")
        Me.Lbl_B329.Name = "Lbl_B329"
        '
        'Lbl_B328
        '
        resources.ApplyResources(Me.Lbl_B328, "Lbl_B328")
        Me.Lbl_B328.Name = "Lbl_B328"
        '
        'Lbl_B327
        '
        resources.ApplyResources(Me.Lbl_B327, "Lbl_B327")
        Me.Lbl_B327.Name = "Lbl_B327"
        '
        'Lbl_B326
        '
        resources.ApplyResources(Me.Lbl_B326, "Lbl_B326")
        Me.Lbl_B326.Name = "Lbl_B326"
        '
        'Lbl_329
        '
        Me.Lbl_329.BackColor = System.Drawing.Color.White
        Me.Lbl_329.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_329, "Lbl_329")
        Me.Lbl_329.Name = "Lbl_329"
        '
        'Lbl_328
        '
        Me.Lbl_328.BackColor = System.Drawing.Color.White
        Me.Lbl_328.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_328, "Lbl_328")
        Me.Lbl_328.Name = "Lbl_328"
        '
        'Lbl_327
        '
        Me.Lbl_327.BackColor = System.Drawing.Color.White
        Me.Lbl_327.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_327, "Lbl_327")
        Me.Lbl_327.Name = "Lbl_327"
        '
        'Lbl_326
        '
        Me.Lbl_326.BackColor = System.Drawing.Color.White
        Me.Lbl_326.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_326, "Lbl_326")
        Me.Lbl_326.Name = "Lbl_326"
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Lbl_Set341)
        Me.TabPage33.Controls.Add(Me.Lbl_Set340)
        Me.TabPage33.Controls.Add(Me.Lbl_Set339)
        Me.TabPage33.Controls.Add(Me.Lbl_Set338)
        Me.TabPage33.Controls.Add(Me.Lbl_B341)
        Me.TabPage33.Controls.Add(Me.Lbl_B339)
        Me.TabPage33.Controls.Add(Me.Lbl_B338)
        Me.TabPage33.Controls.Add(Me.Lbl_341)
        Me.TabPage33.Controls.Add(Me.Lbl_340)
        Me.TabPage33.Controls.Add(Me.Lbl_339)
        Me.TabPage33.Controls.Add(Me.Lbl_338)
        Me.TabPage33.Controls.Add(Me.Lbl_Set337)
        Me.TabPage33.Controls.Add(Me.Lbl_Set336)
        Me.TabPage33.Controls.Add(Me.Lbl_Set335)
        Me.TabPage33.Controls.Add(Me.Lbl_Set334)
        Me.TabPage33.Controls.Add(Me.Lbl_B337)
        Me.TabPage33.Controls.Add(Me.Lbl_B336)
        Me.TabPage33.Controls.Add(Me.Lbl_B335)
        Me.TabPage33.Controls.Add(Me.Lbl_B334)
        Me.TabPage33.Controls.Add(Me.Lbl_337)
        Me.TabPage33.Controls.Add(Me.Lbl_336)
        Me.TabPage33.Controls.Add(Me.Lbl_335)
        Me.TabPage33.Controls.Add(Me.Lbl_334)
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Lbl_Set341
        '
        resources.ApplyResources(Me.Lbl_Set341, "Lbl_Set341")
        Me.Lbl_Set341.Name = "Lbl_Set341"
        '
        'Lbl_Set340
        '
        resources.ApplyResources(Me.Lbl_Set340, "Lbl_Set340")
        Me.Lbl_Set340.Name = "Lbl_Set340"
        '
        'Lbl_Set339
        '
        resources.ApplyResources(Me.Lbl_Set339, "Lbl_Set339")
        Me.Lbl_Set339.Name = "Lbl_Set339"
        '
        'Lbl_Set338
        '
        resources.ApplyResources(Me.Lbl_Set338, "Lbl_Set338")
        Me.Lbl_Set338.Name = "Lbl_Set338"
        '
        'Lbl_B341
        '
        resources.ApplyResources(Me.Lbl_B341, "Lbl_B341")
        Me.Lbl_B341.Name = "Lbl_B341"
        '
        'Lbl_B339
        '
        resources.ApplyResources(Me.Lbl_B339, "Lbl_B339")
        Me.Lbl_B339.Name = "Lbl_B339"
        '
        'Lbl_B338
        '
        resources.ApplyResources(Me.Lbl_B338, "Lbl_B338")
        Me.Lbl_B338.Name = "Lbl_B338"
        '
        'Lbl_341
        '
        Me.Lbl_341.BackColor = System.Drawing.Color.White
        Me.Lbl_341.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_341, "Lbl_341")
        Me.Lbl_341.Name = "Lbl_341"
        '
        'Lbl_340
        '
        Me.Lbl_340.BackColor = System.Drawing.Color.White
        Me.Lbl_340.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_340, "Lbl_340")
        Me.Lbl_340.Name = "Lbl_340"
        '
        'Lbl_339
        '
        Me.Lbl_339.BackColor = System.Drawing.Color.White
        Me.Lbl_339.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_339, "Lbl_339")
        Me.Lbl_339.Name = "Lbl_339"
        '
        'Lbl_338
        '
        Me.Lbl_338.BackColor = System.Drawing.Color.White
        Me.Lbl_338.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_338, "Lbl_338")
        Me.Lbl_338.Name = "Lbl_338"
        '
        'Lbl_Set337
        '
        resources.ApplyResources(Me.Lbl_Set337, "Lbl_Set337")
        Me.Lbl_Set337.Name = "Lbl_Set337"
        '
        'Lbl_Set336
        '
        resources.ApplyResources(Me.Lbl_Set336, "Lbl_Set336")
        Me.Lbl_Set336.Name = "Lbl_Set336"
        '
        'Lbl_Set335
        '
        resources.ApplyResources(Me.Lbl_Set335, "Lbl_Set335")
        Me.Lbl_Set335.Name = "Lbl_Set335"
        '
        'Lbl_Set334
        '
        resources.ApplyResources(Me.Lbl_Set334, "Lbl_Set334")
        Me.Lbl_Set334.Name = "Lbl_Set334"
        '
        'Lbl_B337
        '
        resources.ApplyResources(Me.Lbl_B337, "Lbl_B337")
        Me.Lbl_B337.Name = "Lbl_B337"
        '
        'Lbl_B336
        '
        resources.ApplyResources(Me.Lbl_B336, "Lbl_B336")
        Me.Lbl_B336.Name = "Lbl_B336"
        '
        'Lbl_B335
        '
        resources.ApplyResources(Me.Lbl_B335, "Lbl_B335")
        Me.Lbl_B335.Name = "Lbl_B335"
        '
        'Lbl_B334
        '
        resources.ApplyResources(Me.Lbl_B334, "Lbl_B334")
        Me.Lbl_B334.Name = "Lbl_B334"
        '
        'Lbl_337
        '
        Me.Lbl_337.BackColor = System.Drawing.Color.White
        Me.Lbl_337.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_337, "Lbl_337")
        Me.Lbl_337.Name = "Lbl_337"
        '
        'Lbl_336
        '
        Me.Lbl_336.BackColor = System.Drawing.Color.White
        Me.Lbl_336.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_336, "Lbl_336")
        Me.Lbl_336.Name = "Lbl_336"
        '
        'Lbl_335
        '
        Me.Lbl_335.BackColor = System.Drawing.Color.White
        Me.Lbl_335.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_335, "Lbl_335")
        Me.Lbl_335.Name = "Lbl_335"
        '
        'Lbl_334
        '
        Me.Lbl_334.BackColor = System.Drawing.Color.White
        Me.Lbl_334.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_334, "Lbl_334")
        Me.Lbl_334.Name = "Lbl_334"
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.Lbl_Set349)
        Me.TabPage34.Controls.Add(Me.Lbl_Set348)
        Me.TabPage34.Controls.Add(Me.Lbl_Set347)
        Me.TabPage34.Controls.Add(Me.Lbl_Set346)
        Me.TabPage34.Controls.Add(Me.Lbl_B349)
        Me.TabPage34.Controls.Add(Me.Lbl_B347)
        Me.TabPage34.Controls.Add(Me.Lbl_B346)
        Me.TabPage34.Controls.Add(Me.Lbl_349)
        Me.TabPage34.Controls.Add(Me.Lbl_348)
        Me.TabPage34.Controls.Add(Me.Lbl_347)
        Me.TabPage34.Controls.Add(Me.Lbl_346)
        Me.TabPage34.Controls.Add(Me.Lbl_Set345)
        Me.TabPage34.Controls.Add(Me.Lbl_Set344)
        Me.TabPage34.Controls.Add(Me.Lbl_Set343)
        Me.TabPage34.Controls.Add(Me.Lbl_Set342)
        Me.TabPage34.Controls.Add(Me.Lbl_B345)
        Me.TabPage34.Controls.Add(Me.Lbl_B344)
        Me.TabPage34.Controls.Add(Me.Lbl_B343)
        Me.TabPage34.Controls.Add(Me.Lbl_B342)
        Me.TabPage34.Controls.Add(Me.Lbl_345)
        Me.TabPage34.Controls.Add(Me.Lbl_344)
        Me.TabPage34.Controls.Add(Me.Lbl_343)
        Me.TabPage34.Controls.Add(Me.Lbl_342)
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Lbl_Set349
        '
        resources.ApplyResources(Me.Lbl_Set349, "Lbl_Set349")
        Me.Lbl_Set349.Name = "Lbl_Set349"
        '
        'Lbl_Set348
        '
        resources.ApplyResources(Me.Lbl_Set348, "Lbl_Set348")
        Me.Lbl_Set348.Name = "Lbl_Set348"
        '
        'Lbl_Set347
        '
        resources.ApplyResources(Me.Lbl_Set347, "Lbl_Set347")
        Me.Lbl_Set347.Name = "Lbl_Set347"
        '
        'Lbl_Set346
        '
        resources.ApplyResources(Me.Lbl_Set346, "Lbl_Set346")
        Me.Lbl_Set346.Name = "Lbl_Set346"
        '
        'Lbl_B349
        '
        resources.ApplyResources(Me.Lbl_B349, "Lbl_B349")
        Me.Lbl_B349.Name = "Lbl_B349"
        '
        'Lbl_B347
        '
        resources.ApplyResources(Me.Lbl_B347, "Lbl_B347")
        Me.Lbl_B347.Name = "Lbl_B347"
        '
        'Lbl_B346
        '
        resources.ApplyResources(Me.Lbl_B346, "Lbl_B346")
        Me.Lbl_B346.Name = "Lbl_B346"
        '
        'Lbl_349
        '
        Me.Lbl_349.BackColor = System.Drawing.Color.White
        Me.Lbl_349.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_349, "Lbl_349")
        Me.Lbl_349.Name = "Lbl_349"
        '
        'Lbl_348
        '
        Me.Lbl_348.BackColor = System.Drawing.Color.White
        Me.Lbl_348.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_348, "Lbl_348")
        Me.Lbl_348.Name = "Lbl_348"
        '
        'Lbl_347
        '
        Me.Lbl_347.BackColor = System.Drawing.Color.White
        Me.Lbl_347.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_347, "Lbl_347")
        Me.Lbl_347.Name = "Lbl_347"
        '
        'Lbl_346
        '
        Me.Lbl_346.BackColor = System.Drawing.Color.White
        Me.Lbl_346.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_346, "Lbl_346")
        Me.Lbl_346.Name = "Lbl_346"
        '
        'Lbl_Set345
        '
        resources.ApplyResources(Me.Lbl_Set345, "Lbl_Set345")
        Me.Lbl_Set345.Name = "Lbl_Set345"
        '
        'Lbl_Set344
        '
        resources.ApplyResources(Me.Lbl_Set344, "Lbl_Set344")
        Me.Lbl_Set344.Name = "Lbl_Set344"
        '
        'Lbl_Set343
        '
        resources.ApplyResources(Me.Lbl_Set343, "Lbl_Set343")
        Me.Lbl_Set343.Name = "Lbl_Set343"
        '
        'Lbl_Set342
        '
        resources.ApplyResources(Me.Lbl_Set342, "Lbl_Set342")
        Me.Lbl_Set342.Name = "Lbl_Set342"
        '
        'Lbl_B345
        '
        resources.ApplyResources(Me.Lbl_B345, "Lbl_B345")
        Me.Lbl_B345.Name = "Lbl_B345"
        '
        'Lbl_B344
        '
        resources.ApplyResources(Me.Lbl_B344, "Lbl_B344")
        Me.Lbl_B344.Name = "Lbl_B344"
        '
        'Lbl_B343
        '
        resources.ApplyResources(Me.Lbl_B343, "Lbl_B343")
        Me.Lbl_B343.Name = "Lbl_B343"
        '
        'Lbl_B342
        '
        resources.ApplyResources(Me.Lbl_B342, "Lbl_B342")
        Me.Lbl_B342.Name = "Lbl_B342"
        '
        'Lbl_345
        '
        Me.Lbl_345.BackColor = System.Drawing.Color.White
        Me.Lbl_345.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_345, "Lbl_345")
        Me.Lbl_345.Name = "Lbl_345"
        '
        'Lbl_344
        '
        Me.Lbl_344.BackColor = System.Drawing.Color.White
        Me.Lbl_344.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_344, "Lbl_344")
        Me.Lbl_344.Name = "Lbl_344"
        '
        'Lbl_343
        '
        Me.Lbl_343.BackColor = System.Drawing.Color.White
        Me.Lbl_343.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_343, "Lbl_343")
        Me.Lbl_343.Name = "Lbl_343"
        '
        'Lbl_342
        '
        Me.Lbl_342.BackColor = System.Drawing.Color.White
        Me.Lbl_342.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_342, "Lbl_342")
        Me.Lbl_342.Name = "Lbl_342"
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.Lbl_Set357)
        Me.TabPage35.Controls.Add(Me.Lbl_Set356)
        Me.TabPage35.Controls.Add(Me.Lbl_Set355)
        Me.TabPage35.Controls.Add(Me.Lbl_Set354)
        Me.TabPage35.Controls.Add(Me.Lbl_B357)
        Me.TabPage35.Controls.Add(Me.Lbl_B355)
        Me.TabPage35.Controls.Add(Me.Lbl_B354)
        Me.TabPage35.Controls.Add(Me.Lbl_357)
        Me.TabPage35.Controls.Add(Me.Lbl_356)
        Me.TabPage35.Controls.Add(Me.Lbl_355)
        Me.TabPage35.Controls.Add(Me.Lbl_354)
        Me.TabPage35.Controls.Add(Me.Lbl_Set353)
        Me.TabPage35.Controls.Add(Me.Lbl_Set352)
        Me.TabPage35.Controls.Add(Me.Lbl_Set351)
        Me.TabPage35.Controls.Add(Me.Lbl_Set350)
        Me.TabPage35.Controls.Add(Me.Lbl_B353)
        Me.TabPage35.Controls.Add(Me.Lbl_B352)
        Me.TabPage35.Controls.Add(Me.Lbl_B351)
        Me.TabPage35.Controls.Add(Me.Lbl_B350)
        Me.TabPage35.Controls.Add(Me.Lbl_353)
        Me.TabPage35.Controls.Add(Me.Lbl_352)
        Me.TabPage35.Controls.Add(Me.Lbl_351)
        Me.TabPage35.Controls.Add(Me.Lbl_350)
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'Lbl_Set357
        '
        resources.ApplyResources(Me.Lbl_Set357, "Lbl_Set357")
        Me.Lbl_Set357.Name = "Lbl_Set357"
        '
        'Lbl_Set356
        '
        resources.ApplyResources(Me.Lbl_Set356, "Lbl_Set356")
        Me.Lbl_Set356.Name = "Lbl_Set356"
        '
        'Lbl_Set355
        '
        resources.ApplyResources(Me.Lbl_Set355, "Lbl_Set355")
        Me.Lbl_Set355.Name = "Lbl_Set355"
        '
        'Lbl_Set354
        '
        resources.ApplyResources(Me.Lbl_Set354, "Lbl_Set354")
        Me.Lbl_Set354.Name = "Lbl_Set354"
        '
        'Lbl_B357
        '
        resources.ApplyResources(Me.Lbl_B357, "Lbl_B357")
        Me.Lbl_B357.Name = "Lbl_B357"
        '
        'Lbl_B355
        '
        resources.ApplyResources(Me.Lbl_B355, "Lbl_B355")
        Me.Lbl_B355.Name = "Lbl_B355"
        '
        'Lbl_B354
        '
        resources.ApplyResources(Me.Lbl_B354, "Lbl_B354")
        Me.Lbl_B354.Name = "Lbl_B354"
        '
        'Lbl_357
        '
        Me.Lbl_357.BackColor = System.Drawing.Color.White
        Me.Lbl_357.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_357, "Lbl_357")
        Me.Lbl_357.Name = "Lbl_357"
        '
        'Lbl_356
        '
        Me.Lbl_356.BackColor = System.Drawing.Color.White
        Me.Lbl_356.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_356, "Lbl_356")
        Me.Lbl_356.Name = "Lbl_356"
        '
        'Lbl_355
        '
        Me.Lbl_355.BackColor = System.Drawing.Color.White
        Me.Lbl_355.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_355, "Lbl_355")
        Me.Lbl_355.Name = "Lbl_355"
        '
        'Lbl_354
        '
        Me.Lbl_354.BackColor = System.Drawing.Color.White
        Me.Lbl_354.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_354, "Lbl_354")
        Me.Lbl_354.Name = "Lbl_354"
        '
        'Lbl_Set353
        '
        resources.ApplyResources(Me.Lbl_Set353, "Lbl_Set353")
        Me.Lbl_Set353.Name = "Lbl_Set353"
        '
        'Lbl_Set352
        '
        resources.ApplyResources(Me.Lbl_Set352, "Lbl_Set352")
        Me.Lbl_Set352.Name = "Lbl_Set352"
        '
        'Lbl_Set351
        '
        resources.ApplyResources(Me.Lbl_Set351, "Lbl_Set351")
        Me.Lbl_Set351.Name = "Lbl_Set351"
        '
        'Lbl_Set350
        '
        resources.ApplyResources(Me.Lbl_Set350, "Lbl_Set350")
        Me.Lbl_Set350.Name = "Lbl_Set350"
        '
        'Lbl_B353
        '
        resources.ApplyResources(Me.Lbl_B353, "Lbl_B353")
        Me.Lbl_B353.Name = "Lbl_B353"
        '
        'Lbl_B352
        '
        resources.ApplyResources(Me.Lbl_B352, "Lbl_B352")
        Me.Lbl_B352.Name = "Lbl_B352"
        '
        'Lbl_B351
        '
        resources.ApplyResources(Me.Lbl_B351, "Lbl_B351")
        Me.Lbl_B351.Name = "Lbl_B351"
        '
        'Lbl_B350
        '
        resources.ApplyResources(Me.Lbl_B350, "Lbl_B350")
        Me.Lbl_B350.Name = "Lbl_B350"
        '
        'Lbl_353
        '
        Me.Lbl_353.BackColor = System.Drawing.Color.White
        Me.Lbl_353.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
