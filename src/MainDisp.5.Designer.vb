Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDisp))
        Me.Lbl_P191.BackColor = System.Drawing.Color.White
        Me.Lbl_P191.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P191, "Lbl_P191")
        Me.Lbl_P191.Name = "Lbl_P191"
        Me.Lbl_P190.BackColor = System.Drawing.Color.White
        Me.Lbl_P190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P190, "Lbl_P190")
        Me.Lbl_P190.Name = "Lbl_P190"
        Me.Lbl_P189.BackColor = System.Drawing.Color.White
        Me.Lbl_P189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P189, "Lbl_P189")
        Me.Lbl_P189.Name = "Lbl_P189"
        Me.Lbl_P188.BackColor = System.Drawing.Color.White
        Me.Lbl_P188.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P188, "Lbl_P188")
        Me.Lbl_P188.Name = "Lbl_P188"
        resources.ApplyResources(Me.Lbl_PSet187, "Lbl_PSet187")
        Me.Lbl_PSet187.Name = "Lbl_PSet187"
        resources.ApplyResources(Me.Lbl_PSet186, "Lbl_PSet186")
        Me.Lbl_PSet186.Name = "Lbl_PSet186"
        resources.ApplyResources(Me.Lbl_PT187, "Lbl_PT187")
        Me.Lbl_PT187.Name = "Lbl_PT187"
        resources.ApplyResources(Me.Lbl_PT186, "Lbl_PT186")
        Me.Lbl_PT186.Name = "Lbl_PT186"
        Me.Lbl_P187.BackColor = System.Drawing.Color.White
        Me.Lbl_P187.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P187, "Lbl_P187")
        Me.Lbl_P187.Name = "Lbl_P187"
        Me.Lbl_P186.BackColor = System.Drawing.Color.White
        Me.Lbl_P186.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P186, "Lbl_P186")
        Me.Lbl_P186.Name = "Lbl_P186"
        resources.ApplyResources(Me.Lbl_PSet185, "Lbl_PSet185")
        Me.Lbl_PSet185.Name = "Lbl_PSet185"
        resources.ApplyResources(Me.Lbl_PSet184, "Lbl_PSet184")
        Me.Lbl_PSet184.Name = "Lbl_PSet184"
        resources.ApplyResources(Me.Lbl_PSet183, "Lbl_PSet183")
        Me.Lbl_PSet183.Name = "Lbl_PSet183"
        resources.ApplyResources(Me.Lbl_PSet182, "Lbl_PSet182")
        Me.Lbl_PSet182.Name = "Lbl_PSet182"
        resources.ApplyResources(Me.Lbl_PSet181, "Lbl_PSet181")
        Me.Lbl_PSet181.Name = "Lbl_PSet181"
        resources.ApplyResources(Me.Lbl_PSet180, "Lbl_PSet180")
        Me.Lbl_PSet180.Name = "Lbl_PSet180"
        resources.ApplyResources(Me.Lbl_PSet179, "Lbl_PSet179")
        Me.Lbl_PSet179.Name = "Lbl_PSet179"
        resources.ApplyResources(Me.Lbl_PSet178, "Lbl_PSet178")
        Me.Lbl_PSet178.Name = "Lbl_PSet178"
        resources.ApplyResources(Me.Lbl_PSet177, "Lbl_PSet177")
        Me.Lbl_PSet177.Name = "Lbl_PSet177"
        resources.ApplyResources(Me.Lbl_PSet176, "Lbl_PSet176")
        Me.Lbl_PSet176.Name = "Lbl_PSet176"
        resources.ApplyResources(Me.Lbl_PSet175, "Lbl_PSet175")
        Me.Lbl_PSet175.Name = "Lbl_PSet175"
        resources.ApplyResources(Me.Lbl_PT185, "Lbl_PT185")
        Me.Lbl_PT185.Name = "Lbl_PT185"
        resources.ApplyResources(Me.Lbl_PT184, "Lbl_PT184")
        Me.Lbl_PT184.Name = "Lbl_PT184"
        resources.ApplyResources(Me.Lbl_PT183, "Lbl_PT183")
        Me.Lbl_PT183.Name = "Lbl_PT183"
        resources.ApplyResources(Me.Lbl_PT182, "Lbl_PT182")
        Me.Lbl_PT182.Name = "Lbl_PT182"
        resources.ApplyResources(Me.Lbl_PT181, "Lbl_PT181")
        Me.Lbl_PT181.Name = "Lbl_PT181"
        resources.ApplyResources(Me.Lbl_PT180, "Lbl_PT180")
        Me.Lbl_PT180.Name = "Lbl_PT180"
        resources.ApplyResources(Me.Lbl_PT179, "Lbl_PT179")
        Me.Lbl_PT179.Name = "Lbl_PT179"
        resources.ApplyResources(Me.Lbl_PT178, "Lbl_PT178")
        Me.Lbl_PT178.Name = "Lbl_PT178"
        resources.ApplyResources(Me.Lbl_PT177, "Lbl_PT177")
        Me.Lbl_PT177.Name = "Lbl_PT177"
        resources.ApplyResources(Me.Lbl_PT176, "Lbl_PT176")
        Me.Lbl_PT176.Name = "Lbl_PT176"
        resources.ApplyResources(Me.Lbl_PT175, "Lbl_PT175")
        Me.Lbl_PT175.Name = "Lbl_PT175"
        Me.Lbl_P185.BackColor = System.Drawing.Color.White
        Me.Lbl_P185.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P185, "Lbl_P185")
        Me.Lbl_P185.Name = "Lbl_P185"
        Me.Lbl_P184.BackColor = System.Drawing.Color.White
        Me.Lbl_P184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P184, "Lbl_P184")
        Me.Lbl_P184.Name = "Lbl_P184"
        Me.Lbl_P183.BackColor = System.Drawing.Color.White
        Me.Lbl_P183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P183, "Lbl_P183")
        Me.Lbl_P183.Name = "Lbl_P183"
        Me.Lbl_P182.BackColor = System.Drawing.Color.White
        Me.Lbl_P182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P182, "Lbl_P182")
        Me.Lbl_P182.Name = "Lbl_P182"
        Me.Lbl_P181.BackColor = System.Drawing.Color.White
        Me.Lbl_P181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P181, "Lbl_P181")
        Me.Lbl_P181.Name = "Lbl_P181"
        Me.Lbl_P180.BackColor = System.Drawing.Color.White
        Me.Lbl_P180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P180, "Lbl_P180")
        Me.Lbl_P180.Name = "Lbl_P180"
        Me.Lbl_P179.BackColor = System.Drawing.Color.White
        Me.Lbl_P179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P179, "Lbl_P179")
        Me.Lbl_P179.Name = "Lbl_P179"
        Me.Lbl_P178.BackColor = System.Drawing.Color.White
        Me.Lbl_P178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P178, "Lbl_P178")
        Me.Lbl_P178.Name = "Lbl_P178"
        Me.Lbl_P177.BackColor = System.Drawing.Color.White
        Me.Lbl_P177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P177, "Lbl_P177")
        Me.Lbl_P177.Name = "Lbl_P177"
        Me.Lbl_P176.BackColor = System.Drawing.Color.White
        Me.Lbl_P176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P176, "Lbl_P176")
        Me.Lbl_P176.Name = "Lbl_P176"
        Me.Lbl_P175.BackColor = System.Drawing.Color.White
        Me.Lbl_P175.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P175, "Lbl_P175")
        Me.Lbl_P175.Name = "Lbl_P175"
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT203)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT202)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT201)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P226)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P225)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P224)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P223)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P222)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P221)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P220)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P219)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P218)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P217)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P216)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P215)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P214)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P213)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P212)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P211)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P210)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P209)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P208)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P207)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P206)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P205)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P204)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P203)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P202)
        Me.StepTabPage4.Controls.Add(Me.Lbl_P201)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet226)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet225)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT226)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT225)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet224)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet223)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet222)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet221)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet220)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet219)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet218)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet217)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet216)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet215)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet214)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT224)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT223)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT222)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT221)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT220)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT219)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT218)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT217)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT216)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT215)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT214)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet213)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet212)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT213)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT212)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet211)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet210)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet209)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet208)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet207)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet206)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet205)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet204)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet203)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet202)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PSet201)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT211)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT210)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT209)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT208)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT207)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT206)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT205)
        Me.StepTabPage4.Controls.Add(Me.Lbl_PT204)
        resources.ApplyResources(Me.StepTabPage4, "StepTabPage4")
        Me.StepTabPage4.Name = "StepTabPage4"
        Me.StepTabPage4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Lbl_PT203, "Lbl_PT203")
        Me.Lbl_PT203.Name = "Lbl_PT203"
        resources.ApplyResources(Me.Lbl_PT202, "Lbl_PT202")
        Me.Lbl_PT202.Name = "Lbl_PT202"
        resources.ApplyResources(Me.Lbl_PT201, "Lbl_PT201")
        Me.Lbl_PT201.Name = "Lbl_PT201"
        Me.Lbl_P226.BackColor = System.Drawing.Color.White
        Me.Lbl_P226.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P226, "Lbl_P226")
        Me.Lbl_P226.Name = "Lbl_P226"
        Me.Lbl_P225.BackColor = System.Drawing.Color.White
        Me.Lbl_P225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P225, "Lbl_P225")
        Me.Lbl_P225.Name = "Lbl_P225"
        Me.Lbl_P224.BackColor = System.Drawing.Color.White
        Me.Lbl_P224.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P224, "Lbl_P224")
        Me.Lbl_P224.Name = "Lbl_P224"
        Me.Lbl_P223.BackColor = System.Drawing.Color.White
        Me.Lbl_P223.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P223, "Lbl_P223")
        Me.Lbl_P223.Name = "Lbl_P223"
        Me.Lbl_P222.BackColor = System.Drawing.Color.White
        Me.Lbl_P222.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P222, "Lbl_P222")
        Me.Lbl_P222.Name = "Lbl_P222"
        Me.Lbl_P221.BackColor = System.Drawing.Color.White
        Me.Lbl_P221.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P221, "Lbl_P221")
        Me.Lbl_P221.Name = "Lbl_P221"
        Me.Lbl_P220.BackColor = System.Drawing.Color.White
        Me.Lbl_P220.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P220, "Lbl_P220")
        Me.Lbl_P220.Name = "Lbl_P220"
        Me.Lbl_P219.BackColor = System.Drawing.Color.White
        Me.Lbl_P219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P219, "Lbl_P219")
        Me.Lbl_P219.Name = "Lbl_P219"
        Me.Lbl_P218.BackColor = System.Drawing.Color.White
        Me.Lbl_P218.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P218, "Lbl_P218")
        Me.Lbl_P218.Name = "Lbl_P218"
        Me.Lbl_P217.BackColor = System.Drawing.Color.White
        Me.Lbl_P217.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P217, "Lbl_P217")
        Me.Lbl_P217.Name = "Lbl_P217"
        Me.Lbl_P216.BackColor = System.Drawing.Color.White
        Me.Lbl_P216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P216, "Lbl_P216")
        Me.Lbl_P216.Name = "Lbl_P216"
        Me.Lbl_P215.BackColor = System.Drawing.Color.White
        Me.Lbl_P215.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P215, "Lbl_P215")
        Me.Lbl_P215.Name = "Lbl_P215"
        Me.Lbl_P214.BackColor = System.Drawing.Color.White
        Me.Lbl_P214.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P214, "Lbl_P214")
        Me.Lbl_P214.Name = "Lbl_P214"
        Me.Lbl_P213.BackColor = System.Drawing.Color.White
        Me.Lbl_P213.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P213, "Lbl_P213")
        Me.Lbl_P213.Name = "Lbl_P213"
        Me.Lbl_P212.BackColor = System.Drawing.Color.White
        Me.Lbl_P212.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P212, "Lbl_P212")
        Me.Lbl_P212.Name = "Lbl_P212"
        Me.Lbl_P211.BackColor = System.Drawing.Color.White
        Me.Lbl_P211.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P211, "Lbl_P211")
        Me.Lbl_P211.Name = "Lbl_P211"
        Me.Lbl_P210.BackColor = System.Drawing.Color.White
        Me.Lbl_P210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P210, "Lbl_P210")
        Me.Lbl_P210.Name = "Lbl_P210"
        Me.Lbl_P209.BackColor = System.Drawing.Color.White
        Me.Lbl_P209.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P209, "Lbl_P209")
        Me.Lbl_P209.Name = "Lbl_P209"
        Me.Lbl_P208.BackColor = System.Drawing.Color.White
        Me.Lbl_P208.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P208, "Lbl_P208")
        Me.Lbl_P208.Name = "Lbl_P208"
        Me.Lbl_P207.BackColor = System.Drawing.Color.White
        Me.Lbl_P207.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P207, "Lbl_P207")
        Me.Lbl_P207.Name = "Lbl_P207"
        Me.Lbl_P206.BackColor = System.Drawing.Color.White
        Me.Lbl_P206.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P206, "Lbl_P206")
        Me.Lbl_P206.Name = "Lbl_P206"
        Me.Lbl_P205.BackColor = System.Drawing.Color.White
        Me.Lbl_P205.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P205, "Lbl_P205")
        Me.Lbl_P205.Name = "Lbl_P205"
        Me.Lbl_P204.BackColor = System.Drawing.Color.White
        Me.Lbl_P204.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P204, "Lbl_P204")
        Me.Lbl_P204.Name = "Lbl_P204"
        Me.Lbl_P203.BackColor = System.Drawing.Color.White
        Me.Lbl_P203.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P203, "Lbl_P203")
        Me.Lbl_P203.Name = "Lbl_P203"
        Me.Lbl_P202.BackColor = System.Drawing.Color.White
        Me.Lbl_P202.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P202, "Lbl_P202")
        Me.Lbl_P202.Name = "Lbl_P202"
        Me.Lbl_P201.BackColor = System.Drawing.Color.White
        Me.Lbl_P201.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P201, "Lbl_P201")
        Me.Lbl_P201.Name = "Lbl_P201"
        resources.ApplyResources(Me.Lbl_PSet226, "Lbl_PSet226")
        Me.Lbl_PSet226.Name = "Lbl_PSet226"
        resources.ApplyResources(Me.Lbl_PSet225, "Lbl_PSet225")
        Me.Lbl_PSet225.Name = "Lbl_PSet225"
        resources.ApplyResources(Me.Lbl_PT226, "Lbl_PT226")
        Me.Lbl_PT226.Name = "Lbl_PT226"
        resources.ApplyResources(Me.Lbl_PT225, "Lbl_PT225")
        Me.Lbl_PT225.Name = "Lbl_PT225"
        resources.ApplyResources(Me.Lbl_PSet224, "Lbl_PSet224")
        Me.Lbl_PSet224.Name = "Lbl_PSet224"
        resources.ApplyResources(Me.Lbl_PSet223, "Lbl_PSet223")
        Me.Lbl_PSet223.Name = "Lbl_PSet223"
        resources.ApplyResources(Me.Lbl_PSet222, "Lbl_PSet222")
        Me.Lbl_PSet222.Name = "Lbl_PSet222"
        resources.ApplyResources(Me.Lbl_PSet221, "Lbl_PSet221")
        Me.Lbl_PSet221.Name = "Lbl_PSet221"
        resources.ApplyResources(Me.Lbl_PSet220, "Lbl_PSet220")
        Me.Lbl_PSet220.Name = "Lbl_PSet220"
        resources.ApplyResources(Me.Lbl_PSet219, "Lbl_PSet219")
        Me.Lbl_PSet219.Name = "Lbl_PSet219"
        resources.ApplyResources(Me.Lbl_PSet218, "Lbl_PSet218")
        Me.Lbl_PSet218.Name = "Lbl_PSet218"
        resources.ApplyResources(Me.Lbl_PSet217, "Lbl_PSet217")
        Me.Lbl_PSet217.Name = "Lbl_PSet217"
        resources.ApplyResources(Me.Lbl_PSet216, "Lbl_PSet216")
        Me.Lbl_PSet216.Name = "Lbl_PSet216"
        resources.ApplyResources(Me.Lbl_PSet215, "Lbl_PSet215")
        Me.Lbl_PSet215.Name = "Lbl_PSet215"
        resources.ApplyResources(Me.Lbl_PSet214, "Lbl_PSet214")
        Me.Lbl_PSet214.Name = "Lbl_PSet214"
        resources.ApplyResources(Me.Lbl_PT224, "Lbl_PT224")
        Me.Lbl_PT224.Name = "Lbl_PT224"
        resources.ApplyResources(Me.Lbl_PT223, "Lbl_PT223")
        Me.Lbl_PT223.Name = "Lbl_PT223"
        resources.ApplyResources(Me.Lbl_PT222, "Lbl_PT222")
        Me.Lbl_PT222.Name = "Lbl_PT222"
        resources.ApplyResources(Me.Lbl_PT221, "Lbl_PT221")
        Me.Lbl_PT221.Name = "Lbl_PT221"
        resources.ApplyResources(Me.Lbl_PT220, "Lbl_PT220")
        Me.Lbl_PT220.Name = "Lbl_PT220"
        resources.ApplyResources(Me.Lbl_PT219, "Lbl_PT219")
        Me.Lbl_PT219.Name = "Lbl_PT219"
        resources.ApplyResources(Me.Lbl_PT218, "Lbl_PT218")
        Me.Lbl_PT218.Name = "Lbl_PT218"
        resources.ApplyResources(Me.Lbl_PT217, "Lbl_PT217")
        Me.Lbl_PT217.Name = "Lbl_PT217"
        resources.ApplyResources(Me.Lbl_PT216, "Lbl_PT216")
        Me.Lbl_PT216.Name = "Lbl_PT216"
        resources.ApplyResources(Me.Lbl_PT215, "Lbl_PT215")
        Me.Lbl_PT215.Name = "Lbl_PT215"
        resources.ApplyResources(Me.Lbl_PT214, "Lbl_PT214")
        Me.Lbl_PT214.Name = "Lbl_PT214"
        resources.ApplyResources(Me.Lbl_PSet213, "Lbl_PSet213")
        Me.Lbl_PSet213.Name = "Lbl_PSet213"
        resources.ApplyResources(Me.Lbl_PSet212, "Lbl_PSet212")
        Me.Lbl_PSet212.Name = "Lbl_PSet212"
        resources.ApplyResources(Me.Lbl_PT213, "Lbl_PT213")
        Me.Lbl_PT213.Name = "Lbl_PT213"
        resources.ApplyResources(Me.Lbl_PT212, "Lbl_PT212")
        Me.Lbl_PT212.Name = "Lbl_PT212"
        resources.ApplyResources(Me.Lbl_PSet211, "Lbl_PSet211")
        Me.Lbl_PSet211.Name = "Lbl_PSet211"
        resources.ApplyResources(Me.Lbl_PSet210, "Lbl_PSet210")
        Me.Lbl_PSet210.Name = "Lbl_PSet210"
        resources.ApplyResources(Me.Lbl_PSet209, "Lbl_PSet209")
        Me.Lbl_PSet209.Name = "Lbl_PSet209"
        resources.ApplyResources(Me.Lbl_PSet208, "Lbl_PSet208")
        Me.Lbl_PSet208.Name = "Lbl_PSet208"
        resources.ApplyResources(Me.Lbl_PSet207, "Lbl_PSet207")
        Me.Lbl_PSet207.Name = "Lbl_PSet207"
        resources.ApplyResources(Me.Lbl_PSet206, "Lbl_PSet206")
        Me.Lbl_PSet206.Name = "Lbl_PSet206"
        resources.ApplyResources(Me.Lbl_PSet205, "Lbl_PSet205")
        Me.Lbl_PSet205.Name = "Lbl_PSet205"
        resources.ApplyResources(Me.Lbl_PSet204, "Lbl_PSet204")
        Me.Lbl_PSet204.Name = "Lbl_PSet204"
        resources.ApplyResources(Me.Lbl_PSet203, "Lbl_PSet203")
        Me.Lbl_PSet203.Name = "Lbl_PSet203"
        resources.ApplyResources(Me.Lbl_PSet202, "Lbl_PSet202")
        Me.Lbl_PSet202.Name = "Lbl_PSet202"
        resources.ApplyResources(Me.Lbl_PSet201, "Lbl_PSet201")
        Me.Lbl_PSet201.Name = "Lbl_PSet201"
        resources.ApplyResources(Me.Lbl_PT211, "Lbl_PT211")
        Me.Lbl_PT211.Name = "Lbl_PT211"
        resources.ApplyResources(Me.Lbl_PT210, "Lbl_PT210")
        Me.Lbl_PT210.Name = "Lbl_PT210"
        resources.ApplyResources(Me.Lbl_PT209, "Lbl_PT209")
        Me.Lbl_PT209.Name = "Lbl_PT209"
        resources.ApplyResources(Me.Lbl_PT208, "Lbl_PT208")
        Me.Lbl_PT208.Name = "Lbl_PT208"
        resources.ApplyResources(Me.Lbl_PT207, "Lbl_PT207")
        Me.Lbl_PT207.Name = "Lbl_PT207"
        resources.ApplyResources(Me.Lbl_PT206, "Lbl_PT206")
        Me.Lbl_PT206.Name = "Lbl_PT206"
        resources.ApplyResources(Me.Lbl_PT205, "Lbl_PT205")
        Me.Lbl_PT205.Name = "Lbl_PT205"
        resources.ApplyResources(Me.Lbl_PT204, "Lbl_PT204")
        Me.Lbl_PT204.Name = "Lbl_PT204"
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT229)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT228)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT227)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P252)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P251)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P250)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P249)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P248)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P247)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P246)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P245)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P244)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P243)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P242)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P241)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P240)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P239)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P238)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P237)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P236)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P235)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P234)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P233)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P232)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P231)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P230)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P229)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P228)
        Me.StepTabPage5.Controls.Add(Me.Lbl_P227)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet252)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet251)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT252)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT251)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet250)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet249)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet248)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet247)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet246)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet245)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet244)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet243)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet242)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet241)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet240)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT250)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT249)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT248)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT247)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT246)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT245)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT244)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT243)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT242)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT241)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT240)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet239)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet238)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT239)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT238)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet237)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet236)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet235)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet234)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet233)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet232)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet231)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet230)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet229)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet228)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PSet227)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT237)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT236)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT235)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT234)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT233)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT232)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT231)
        Me.StepTabPage5.Controls.Add(Me.Lbl_PT230)
        resources.ApplyResources(Me.StepTabPage5, "StepTabPage5")
        Me.StepTabPage5.Name = "StepTabPage5"
        Me.StepTabPage5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Lbl_PT229, "Lbl_PT229")
        Me.Lbl_PT229.Name = "Lbl_PT229"
        resources.ApplyResources(Me.Lbl_PT228, "Lbl_PT228")
        Me.Lbl_PT228.Name = "Lbl_PT228"
        resources.ApplyResources(Me.Lbl_PT227, "Lbl_PT227")
        Me.Lbl_PT227.Name = "Lbl_PT227"
        Me.Lbl_P252.BackColor = System.Drawing.Color.White
        Me.Lbl_P252.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P252, "Lbl_P252")
        Me.Lbl_P252.Name = "Lbl_P252"
        Me.Lbl_P251.BackColor = System.Drawing.Color.White
        Me.Lbl_P251.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P251, "Lbl_P251")
        Me.Lbl_P251.Name = "Lbl_P251"
        Me.Lbl_P250.BackColor = System.Drawing.Color.White
        Me.Lbl_P250.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P250, "Lbl_P250")
        Me.Lbl_P250.Name = "Lbl_P250"
        Me.Lbl_P249.BackColor = System.Drawing.Color.White
        Me.Lbl_P249.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P249, "Lbl_P249")
        Me.Lbl_P249.Name = "Lbl_P249"
        Me.Lbl_P248.BackColor = System.Drawing.Color.White
        Me.Lbl_P248.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P248, "Lbl_P248")
        Me.Lbl_P248.Name = "Lbl_P248"
        Me.Lbl_P247.BackColor = System.Drawing.Color.White
        Me.Lbl_P247.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P247, "Lbl_P247")
        Me.Lbl_P247.Name = "Lbl_P247"
        Me.Lbl_P246.BackColor = System.Drawing.Color.White
        Me.Lbl_P246.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P246, "Lbl_P246")
        Me.Lbl_P246.Name = "Lbl_P246"
        Me.Lbl_P245.BackColor = System.Drawing.Color.White
        Me.Lbl_P245.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P245, "Lbl_P245")
        Me.Lbl_P245.Name = "Lbl_P245"
        Me.Lbl_P244.BackColor = System.Drawing.Color.White
        Me.Lbl_P244.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P244, "Lbl_P244")
        Me.Lbl_P244.Name = "Lbl_P244"
        Me.Lbl_P243.BackColor = System.Drawing.Color.White
        Me.Lbl_P243.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P243, "Lbl_P243")
        Me.Lbl_P243.Name = "Lbl_P243"
        Me.Lbl_P242.BackColor = System.Drawing.Color.White
        Me.Lbl_P242.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P242, "Lbl_P242")
        Me.Lbl_P242.Name = "Lbl_P242"
        Me.Lbl_P241.BackColor = System.Drawing.Color.White
        Me.Lbl_P241.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P241, "Lbl_P241")
        Me.Lbl_P241.Name = "Lbl_P241"
        Me.Lbl_P240.BackColor = System.Drawing.Color.White
        Me.Lbl_P240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P240, "Lbl_P240")
        Me.Lbl_P240.Name = "Lbl_P240"
        Me.Lbl_P239.BackColor = System.Drawing.Color.White
        Me.Lbl_P239.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P239, "Lbl_P239")
        Me.Lbl_P239.Name = "Lbl_P239"
        Me.Lbl_P238.BackColor = System.Drawing.Color.White
        Me.Lbl_P238.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P238, "Lbl_P238")
        Me.Lbl_P238.Name = "Lbl_P238"
        Me.Lbl_P237.BackColor = System.Drawing.Color.White
        Me.Lbl_P237.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P237, "Lbl_P237")
        Me.Lbl_P237.Name = "Lbl_P237"
        Me.Lbl_P236.BackColor = System.Drawing.Color.White
        Me.Lbl_P236.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P236, "Lbl_P236")
        Me.Lbl_P236.Name = "Lbl_P236"
        Me.Lbl_P235.BackColor = System.Drawing.Color.White
        Me.Lbl_P235.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P235, "Lbl_P235")
        Me.Lbl_P235.Name = "Lbl_P235"
        Me.Lbl_P234.BackColor = System.Drawing.Color.White
        Me.Lbl_P234.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P234, "Lbl_P234")
        Me.Lbl_P234.Name = "Lbl_P234"
        Me.Lbl_P233.BackColor = System.Drawing.Color.White
        Me.Lbl_P233.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P233, "Lbl_P233")
        Me.Lbl_P233.Name = "Lbl_P233"
        Me.Lbl_P232.BackColor = System.Drawing.Color.White
        Me.Lbl_P232.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P232, "Lbl_P232")
        Me.Lbl_P232.Name = "Lbl_P232"
        Me.Lbl_P231.BackColor = System.Drawing.Color.White
        Me.Lbl_P231.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P231, "Lbl_P231")
        Me.Lbl_P231.Name = "Lbl_P231"
        Me.Lbl_P230.BackColor = System.Drawing.Color.White
        Me.Lbl_P230.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P230, "Lbl_P230")
        Me.Lbl_P230.Name = "Lbl_P230"
        Me.Lbl_P229.BackColor = System.Drawing.Color.White
        Me.Lbl_P229.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P229, "Lbl_P229")
        Me.Lbl_P229.Name = "Lbl_P229"
        Me.Lbl_P228.BackColor = System.Drawing.Color.White
        Me.Lbl_P228.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P228, "Lbl_P228")
        Me.Lbl_P228.Name = "Lbl_P228"
        Me.Lbl_P227.BackColor = System.Drawing.Color.White
        Me.Lbl_P227.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P227, "Lbl_P227")
        Me.Lbl_P227.Name = "Lbl_P227"
        resources.ApplyResources(Me.Lbl_PSet252, "Lbl_PSet252")
        Me.Lbl_PSet252.Name = "Lbl_PSet252"
        resources.ApplyResources(Me.Lbl_PSet251, "Lbl_PSet251")
        Me.Lbl_PSet251.Name = "Lbl_PSet251"
        resources.ApplyResources(Me.Lbl_PT252, "Lbl_PT252")
        Me.Lbl_PT252.Name = "Lbl_PT252"
        resources.ApplyResources(Me.Lbl_PT251, "Lbl_PT251")
        Me.Lbl_PT251.Name = "Lbl_PT251"
        resources.ApplyResources(Me.Lbl_PSet250, "Lbl_PSet250")
        Me.Lbl_PSet250.Name = "Lbl_PSet250"
        resources.ApplyResources(Me.Lbl_PSet249, "Lbl_PSet249")
        Me.Lbl_PSet249.Name = "Lbl_PSet249"
        resources.ApplyResources(Me.Lbl_PSet248, "Lbl_PSet248")
        Me.Lbl_PSet248.Name = "Lbl_PSet248"
        resources.ApplyResources(Me.Lbl_PSet247, "Lbl_PSet247")
        Me.Lbl_PSet247.Name = "Lbl_PSet247"
        resources.ApplyResources(Me.Lbl_PSet246, "Lbl_PSet246")
        Me.Lbl_PSet246.Name = "Lbl_PSet246"
        resources.ApplyResources(Me.Lbl_PSet245, "Lbl_PSet245")
        Me.Lbl_PSet245.Name = "Lbl_PSet245"
        resources.ApplyResources(Me.Lbl_PSet244, "Lbl_PSet244")
        Me.Lbl_PSet244.Name = "Lbl_PSet244"
        resources.ApplyResources(Me.Lbl_PSet243, "Lbl_PSet243")
        Me.Lbl_PSet243.Name = "Lbl_PSet243"
        resources.ApplyResources(Me.Lbl_PSet242, "Lbl_PSet242")
        Me.Lbl_PSet242.Name = "Lbl_PSet242"
        resources.ApplyResources(Me.Lbl_PSet241, "Lbl_PSet241")
        Me.Lbl_PSet241.Name = "Lbl_PSet241"
        resources.ApplyResources(Me.Lbl_PSet240, "Lbl_PSet240")
        Me.Lbl_PSet240.Name = "Lbl_PSet240"
        resources.ApplyResources(Me.Lbl_PT250, "Lbl_PT250")
        Me.Lbl_PT250.Name = "Lbl_PT250"
        resources.ApplyResources(Me.Lbl_PT249, "Lbl_PT249")
        Me.Lbl_PT249.Name = "Lbl_PT249"
        resources.ApplyResources(Me.Lbl_PT248, "Lbl_PT248")
        Me.Lbl_PT248.Name = "Lbl_PT248"
        resources.ApplyResources(Me.Lbl_PT247, "Lbl_PT247")
        Me.Lbl_PT247.Name = "Lbl_PT247"
        resources.ApplyResources(Me.Lbl_PT246, "Lbl_PT246")
        Me.Lbl_PT246.Name = "Lbl_PT246"
        resources.ApplyResources(Me.Lbl_PT245, "Lbl_PT245")
        Me.Lbl_PT245.Name = "Lbl_PT245"
        resources.ApplyResources(Me.Lbl_PT244, "Lbl_PT244")
        Me.Lbl_PT244.Name = "Lbl_PT244"
        resources.ApplyResources(Me.Lbl_PT243, "Lbl_PT243")
        Me.Lbl_PT243.Name = "Lbl_PT243"
        resources.ApplyResources(Me.Lbl_PT242, "Lbl_PT242")
        Me.Lbl_PT242.Name = "Lbl_PT242"
        resources.ApplyResources(Me.Lbl_PT241, "Lbl_PT241")
        Me.Lbl_PT241.Name = "Lbl_PT241"
        resources.ApplyResources(Me.Lbl_PT240, "Lbl_PT240")
        Me.Lbl_PT240.Name = "Lbl_PT240"
        resources.ApplyResources(Me.Lbl_PSet239, "Lbl_PSet239")
        Me.Lbl_PSet239.Name = "Lbl_PSet239"
        resources.ApplyResources(Me.Lbl_PSet238, "Lbl_PSet238")
        Me.Lbl_PSet238.Name = "Lbl_PSet238"
        resources.ApplyResources(Me.Lbl_PT239, "Lbl_PT239")
        Me.Lbl_PT239.Name = "Lbl_PT239"
        resources.ApplyResources(Me.Lbl_PT238, "Lbl_PT238")
        Me.Lbl_PT238.Name = "Lbl_PT238"
        resources.ApplyResources(Me.Lbl_PSet237, "Lbl_PSet237")
        Me.Lbl_PSet237.Name = "Lbl_PSet237"
        resources.ApplyResources(Me.Lbl_PSet236, "Lbl_PSet236")
        Me.Lbl_PSet236.Name = "Lbl_PSet236"
        resources.ApplyResources(Me.Lbl_PSet235, "Lbl_PSet235")
        Me.Lbl_PSet235.Name = "Lbl_PSet235"
        resources.ApplyResources(Me.Lbl_PSet234, "Lbl_PSet234")
        Me.Lbl_PSet234.Name = "Lbl_PSet234"
        resources.ApplyResources(Me.Lbl_PSet233, "Lbl_PSet233")
        Me.Lbl_PSet233.Name = "Lbl_PSet233"
        resources.ApplyResources(Me.Lbl_PSet232, "Lbl_PSet232")
        Me.Lbl_PSet232.Name = "Lbl_PSet232"
        resources.ApplyResources(Me.Lbl_PSet231, "Lbl_PSet231")
        Me.Lbl_PSet231.Name = "Lbl_PSet231"
        resources.ApplyResources(Me.Lbl_PSet230, "Lbl_PSet230")
        Me.Lbl_PSet230.Name = "Lbl_PSet230"
        resources.ApplyResources(Me.Lbl_PSet229, "Lbl_PSet229")
        Me.Lbl_PSet229.Name = "Lbl_PSet229"
        resources.ApplyResources(Me.Lbl_PSet228, "Lbl_PSet228")
        Me.Lbl_PSet228.Name = "Lbl_PSet228"
        resources.ApplyResources(Me.Lbl_PSet227, "Lbl_PSet227")
        Me.Lbl_PSet227.Name = "Lbl_PSet227"
        resources.ApplyResources(Me.Lbl_PT237, "Lbl_PT237")
        Me.Lbl_PT237.Name = "Lbl_PT237"
        resources.ApplyResources(Me.Lbl_PT236, "Lbl_PT236")
        Me.Lbl_PT236.Name = "Lbl_PT236"
        resources.ApplyResources(Me.Lbl_PT235, "Lbl_PT235")
        Me.Lbl_PT235.Name = "Lbl_PT235"
        resources.ApplyResources(Me.Lbl_PT234, "Lbl_PT234")
        Me.Lbl_PT234.Name = "Lbl_PT234"
        resources.ApplyResources(Me.Lbl_PT233, "Lbl_PT233")
        Me.Lbl_PT233.Name = "Lbl_PT233"
        resources.ApplyResources(Me.Lbl_PT232, "Lbl_PT232")
        Me.Lbl_PT232.Name = "Lbl_PT232"
        resources.ApplyResources(Me.Lbl_PT231, "Lbl_PT231")
        Me.Lbl_PT231.Name = "Lbl_PT231"
        resources.ApplyResources(Me.Lbl_PT230, "Lbl_PT230")
        Me.Lbl_PT230.Name = "Lbl_PT230"
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT255)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT254)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT253)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P278)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P277)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P276)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P275)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P274)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P273)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P272)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P271)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P270)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P269)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P268)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P267)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P266)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P265)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P264)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P263)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P262)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P261)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P260)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P259)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P258)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P257)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P256)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P255)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P254)
        Me.StepTabPage6.Controls.Add(Me.Lbl_P253)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet278)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet277)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT278)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT277)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet276)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet275)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet274)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet273)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet272)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet271)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet270)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet269)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet268)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet267)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet266)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT276)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT275)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT274)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT273)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT272)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT271)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT270)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT269)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT268)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT267)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT266)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet265)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet264)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT265)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT264)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet263)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet262)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet261)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet260)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet259)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet258)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet257)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet256)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet255)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet254)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PSet253)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT263)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT262)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT261)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT260)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT259)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT258)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT257)
        Me.StepTabPage6.Controls.Add(Me.Lbl_PT256)
        resources.ApplyResources(Me.StepTabPage6, "StepTabPage6")
        Me.StepTabPage6.Name = "StepTabPage6"
        Me.StepTabPage6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Lbl_PT255, "Lbl_PT255")
        Me.Lbl_PT255.Name = "Lbl_PT255"
        resources.ApplyResources(Me.Lbl_PT254, "Lbl_PT254")
        Me.Lbl_PT254.Name = "Lbl_PT254"
        resources.ApplyResources(Me.Lbl_PT253, "Lbl_PT253")
        Me.Lbl_PT253.Name = "Lbl_PT253"
        Me.Lbl_P278.BackColor = System.Drawing.Color.White
        Me.Lbl_P278.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P278, "Lbl_P278")
        Me.Lbl_P278.Name = "Lbl_P278"
        Me.Lbl_P277.BackColor = System.Drawing.Color.White
        Me.Lbl_P277.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P277, "Lbl_P277")
        Me.Lbl_P277.Name = "Lbl_P277"
        Me.Lbl_P276.BackColor = System.Drawing.Color.White
        Me.Lbl_P276.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P276, "Lbl_P276")
        Me.Lbl_P276.Name = "Lbl_P276"
        Me.Lbl_P275.BackColor = System.Drawing.Color.White
        Me.Lbl_P275.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P275, "Lbl_P275")
        Me.Lbl_P275.Name = "Lbl_P275"
        Me.Lbl_P274.BackColor = System.Drawing.Color.White
        Me.Lbl_P274.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P274, "Lbl_P274")
        Me.Lbl_P274.Name = "Lbl_P274"
        Me.Lbl_P273.BackColor = System.Drawing.Color.White
        Me.Lbl_P273.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P273, "Lbl_P273")
        Me.Lbl_P273.Name = "Lbl_P273"
        Me.Lbl_P272.BackColor = System.Drawing.Color.White
        Me.Lbl_P272.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P272, "Lbl_P272")
        Me.Lbl_P272.Name = "Lbl_P272"
        Me.Lbl_P271.BackColor = System.Drawing.Color.White
        Me.Lbl_P271.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P271, "Lbl_P271")
        Me.Lbl_P271.Name = "Lbl_P271"
        Me.Lbl_P270.BackColor = System.Drawing.Color.White
        Me.Lbl_P270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P270, "Lbl_P270")
        Me.Lbl_P270.Name = "Lbl_P270"
        Me.Lbl_P269.BackColor = System.Drawing.Color.White
        Me.Lbl_P269.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P269, "Lbl_P269")
        Me.Lbl_P269.Name = "Lbl_P269"
        Me.Lbl_P268.BackColor = System.Drawing.Color.White
        Me.Lbl_P268.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P268, "Lbl_P268")
        Me.Lbl_P268.Name = "Lbl_P268"
        Me.Lbl_P267.BackColor = System.Drawing.Color.White
        Me.Lbl_P267.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P267, "Lbl_P267")
        Me.Lbl_P267.Name = "Lbl_P267"
        Me.Lbl_P266.BackColor = System.Drawing.Color.White
        Me.Lbl_P266.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P266, "Lbl_P266")
        Me.Lbl_P266.Name = "Lbl_P266"
        Me.Lbl_P265.BackColor = System.Drawing.Color.White
        Me.Lbl_P265.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P265, "Lbl_P265")
        Me.Lbl_P265.Name = "Lbl_P265"
        Me.Lbl_P264.BackColor = System.Drawing.Color.White
        Me.Lbl_P264.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P264, "Lbl_P264")
        Me.Lbl_P264.Name = "Lbl_P264"
        Me.Lbl_P263.BackColor = System.Drawing.Color.White
        Me.Lbl_P263.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P263, "Lbl_P263")
        Me.Lbl_P263.Name = "Lbl_P263"
        Me.Lbl_P262.BackColor = System.Drawing.Color.White
        Me.Lbl_P262.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P262, "Lbl_P262")
        Me.Lbl_P262.Name = "Lbl_P262"
        Me.Lbl_P261.BackColor = System.Drawing.Color.White
        Me.Lbl_P261.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P261, "Lbl_P261")
        Me.Lbl_P261.Name = "Lbl_P261"
        Me.Lbl_P260.BackColor = System.Drawing.Color.White
        Me.Lbl_P260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P260, "Lbl_P260")
        Me.Lbl_P260.Name = "Lbl_P260"
        Me.Lbl_P259.BackColor = System.Drawing.Color.White
        Me.Lbl_P259.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P259, "Lbl_P259")
        Me.Lbl_P259.Name = "Lbl_P259"
        Me.Lbl_P258.BackColor = System.Drawing.Color.White
        Me.Lbl_P258.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P258, "Lbl_P258")
        Me.Lbl_P258.Name = "Lbl_P258"
        Me.Lbl_P257.BackColor = System.Drawing.Color.White
        Me.Lbl_P257.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P257, "Lbl_P257")
        Me.Lbl_P257.Name = "Lbl_P257"
        Me.Lbl_P256.BackColor = System.Drawing.Color.White
        Me.Lbl_P256.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P256, "Lbl_P256")
        Me.Lbl_P256.Name = "Lbl_P256"
        Me.Lbl_P255.BackColor = System.Drawing.Color.White
        Me.Lbl_P255.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P255, "Lbl_P255")
        Me.Lbl_P255.Name = "Lbl_P255"
        Me.Lbl_P254.BackColor = System.Drawing.Color.White
        Me.Lbl_P254.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P254, "Lbl_P254")
        Me.Lbl_P254.Name = "Lbl_P254"
        Me.Lbl_P253.BackColor = System.Drawing.Color.White
        Me.Lbl_P253.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_P253, "Lbl_P253")
        Me.Lbl_P253.Name = "Lbl_P253"
        resources.ApplyResources(Me.Lbl_PSet278, "Lbl_PSet278")
        Me.Lbl_PSet278.Name = "Lbl_PSet278"
        resources.ApplyResources(Me.Lbl_PSet277, "Lbl_PSet277")
        Me.Lbl_PSet277.Name = "Lbl_PSet277"
        resources.ApplyResources(Me.Lbl_PT278, "Lbl_PT278")
        Me.Lbl_PT278.Name = "Lbl_PT278"
        resources.ApplyResources(Me.Lbl_PT277, "Lbl_PT277")
        Me.Lbl_PT277.Name = "Lbl_PT277"
        resources.ApplyResources(Me.Lbl_PSet276, "Lbl_PSet276")
        Me.Lbl_PSet276.Name = "Lbl_PSet276"
        resources.ApplyResources(Me.Lbl_PSet275, "Lbl_PSet275")
        Me.Lbl_PSet275.Name = "Lbl_PSet275"
        resources.ApplyResources(Me.Lbl_PSet274, "Lbl_PSet274")
        Me.Lbl_PSet274.Name = "Lbl_PSet274"
        resources.ApplyResources(Me.Lbl_PSet273, "Lbl_PSet273")
        Me.Lbl_PSet273.Name = "Lbl_PSet273"
        resources.ApplyResources(Me.Lbl_PSet272, "Lbl_PSet272")
        Me.Lbl_PSet272.Name = "Lbl_PSet272"
        resources.ApplyResources(Me.Lbl_PSet271, "Lbl_PSet271")
        Me.Lbl_PSet271.Name = "Lbl_PSet271"
        resources.ApplyResources(Me.Lbl_PSet270, "Lbl_PSet270")
        Me.Lbl_PSet270.Name = "Lbl_PSet270"
        resources.ApplyResources(Me.Lbl_PSet269, "Lbl_PSet269")
        Me.Lbl_PSet269.Name = "Lbl_PSet269"
        resources.ApplyResources(Me.Lbl_PSet268, "Lbl_PSet268")
        Me.Lbl_PSet268.Name = "Lbl_PSet268"
    End Sub

End Class
