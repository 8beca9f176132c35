Partial Class MainDisp
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDisp))
        '
        'Lbl_353
        '
        resources.ApplyResources(Me.Lbl_353, "Lbl_353")
        Me.Lbl_353.Name = "Lbl_353"
        '
        'Lbl_352
        '
        Me.Lbl_352.BackColor = System.Drawing.Color.White
        Me.Lbl_352.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_352, "Lbl_352")
        Me.Lbl_352.Name = "Lbl_352"
        '
        'Lbl_351
        '
        Me.Lbl_351.BackColor = System.Drawing.Color.White
        Me.Lbl_351.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_351, "Lbl_351")
        Me.Lbl_351.Name = "Lbl_351"
        '
        'Lbl_350
        '
        Me.Lbl_350.BackColor = System.Drawing.Color.White
        Me.Lbl_350.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_350, "Lbl_350")
        Me.Lbl_350.Name = "Lbl_350"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.LblLogMsg)
        Me.TabPage8.Controls.Add(Me.CkbSynchro2)
        Me.TabPage8.Controls.Add(Me.CkbSynchro)
        Me.TabPage8.Controls.Add(Me.Label23)
        Me.TabPage8.Controls.Add(Me.Label48)
        Me.TabPage8.Controls.Add(Me.LblXS11)
        Me.TabPage8.Controls.Add(Me.LblXS10)
        Me.TabPage8.Controls.Add(Me.LblXS9)
        Me.TabPage8.Controls.Add(Me.LblXS8)
        Me.TabPage8.Controls.Add(Me.LblXS7)
        Me.TabPage8.Controls.Add(Me.LblXS6)
        Me.TabPage8.Controls.Add(Me.LblXS5)
        Me.TabPage8.Controls.Add(Me.LblXS4)
        Me.TabPage8.Controls.Add(Me.LblXS3)
        Me.TabPage8.Controls.Add(Me.LblXS2)
        Me.TabPage8.Controls.Add(Me.LblXS1)
        Me.TabPage8.Controls.Add(Me.LblYS1)
        Me.TabPage8.Controls.Add(Me.LblYS2)
        Me.TabPage8.Controls.Add(Me.LblYS3)
        Me.TabPage8.Controls.Add(Me.LblTraceMsg)
        Me.TabPage8.Controls.Add(Me.CmdTrace)
        Me.TabPage8.Controls.Add(Me.CmdLogging)
        Me.TabPage8.Controls.Add(Me.LblLogging)
        Me.TabPage8.Controls.Add(Me.Label65)
        Me.TabPage8.Controls.Add(Me.GroupChart)
        Me.TabPage8.Controls.Add(Me.GroupYScal)
        Me.TabPage8.Controls.Add(Me.PictureBox1)
        Me.TabPage8.Controls.Add(Me.GroupXScal)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'LblLogMsg
        '
        Me.LblLogMsg.BackColor = System.Drawing.Color.White
        Me.LblLogMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblLogMsg, "LblLogMsg")
        Me.LblLogMsg.Name = "LblLogMsg"
        '
        'CkbSynchro2
        '
        resources.ApplyResources(Me.CkbSynchro2, "CkbSynchro2")
        Me.CkbSynchro2.Name = "CkbSynchro2"
        Me.CkbSynchro2.UseVisualStyleBackColor = True
        '
        'CkbSynchro
        '
        resources.ApplyResources(Me.CkbSynchro, "CkbSynchro")
        Me.CkbSynchro.Name = "CkbSynchro"
        Me.CkbSynchro.UseVisualStyleBackColor = True
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'LblXS11
        '
        resources.ApplyResources(Me.LblXS11, "LblXS11")
        Me.LblXS11.Name = "LblXS11"
        '
        'LblXS10
        '
        resources.ApplyResources(Me.LblXS10, "LblXS10")
        Me.LblXS10.Name = "LblXS10"
        '
        'LblXS9
        '
        resources.ApplyResources(Me.LblXS9, "LblXS9")
        Me.LblXS9.Name = "LblXS9"
        '
        'LblXS8
        '
        resources.ApplyResources(Me.LblXS8, "LblXS8")
        Me.LblXS8.Name = "LblXS8"
        '
        'LblXS7
        '
        resources.ApplyResources(Me.LblXS7, "LblXS7")
        Me.LblXS7.Name = "LblXS7"
        '
        'LblXS6
        '
        resources.ApplyResources(Me.LblXS6, "LblXS6")
        Me.LblXS6.Name = "LblXS6"
        '
        'LblXS5
        '
        resources.ApplyResources(Me.LblXS5, "LblXS5")
        Me.LblXS5.Name = "LblXS5"
        '
        'LblXS4
        '
        resources.ApplyResources(Me.LblXS4, "LblXS4")
        Me.LblXS4.Name = "LblXS4"
        '
        'LblXS3
        '
        resources.ApplyResources(Me.LblXS3, "LblXS3")
        Me.LblXS3.Name = "LblXS3"
        '
        'LblXS2
        '
        resources.ApplyResources(Me.LblXS2, "LblXS2")
        Me.LblXS2.Name = "LblXS2"
        '
        'LblXS1
        '
        resources.ApplyResources(Me.LblXS1, "LblXS1")
        Me.LblXS1.Name = "LblXS1"
        '
        'LblYS1
        '
        resources.ApplyResources(Me.LblYS1, "LblYS1")
        Me.LblYS1.Name = "LblYS1"
        '
        'LblYS2
        '
        resources.ApplyResources(Me.LblYS2, "LblYS2")
        Me.LblYS2.Name = "LblYS2"
        '
        'LblYS3
        '
        resources.ApplyResources(Me.LblYS3, "LblYS3")
        Me.LblYS3.Name = "LblYS3"
        '
        'LblTraceMsg
        '
        Me.LblTraceMsg.BackColor = System.Drawing.Color.White
        Me.LblTraceMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblTraceMsg, "LblTraceMsg")
        Me.LblTraceMsg.Name = "LblTraceMsg"
        '
        'CmdTrace
        '
        resources.ApplyResources(Me.CmdTrace, "CmdTrace")
        Me.CmdTrace.Name = "CmdTrace"
        Me.CmdTrace.UseVisualStyleBackColor = True
        '
        'CmdLogging
        '
        resources.ApplyResources(Me.CmdLogging, "CmdLogging")
        Me.CmdLogging.Name = "CmdLogging"
        Me.CmdLogging.UseVisualStyleBackColor = True
        '
        'LblLogging
        '
        Me.LblLogging.BackColor = System.Drawing.Color.White
        Me.LblLogging.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblLogging, "LblLogging")
        Me.LblLogging.Name = "LblLogging"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'GroupChart
        '
        Me.GroupChart.Controls.Add(Me.Cmd_Color4)
        Me.GroupChart.Controls.Add(Me.Cmd_Color3)
        Me.GroupChart.Controls.Add(Me.Cmd_Color2)
        Me.GroupChart.Controls.Add(Me.Cmd_Color1)
        resources.ApplyResources(Me.GroupChart, "GroupChart")
        Me.GroupChart.Name = "GroupChart"
        Me.GroupChart.TabStop = False
        '
        'Cmd_Color4
        '
        Me.Cmd_Color4.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_Color4, "Cmd_Color4")
        Me.Cmd_Color4.Name = "Cmd_Color4"
        Me.Cmd_Color4.UseVisualStyleBackColor = False
        '
        'Cmd_Color3
        '
        Me.Cmd_Color3.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_Color3, "Cmd_Color3")
        Me.Cmd_Color3.Name = "Cmd_Color3"
        Me.Cmd_Color3.UseVisualStyleBackColor = False
        '
        'Cmd_Color2
        '
        Me.Cmd_Color2.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_Color2, "Cmd_Color2")
        Me.Cmd_Color2.Name = "Cmd_Color2"
        Me.Cmd_Color2.UseVisualStyleBackColor = False
        '
        'Cmd_Color1
        '
        Me.Cmd_Color1.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_Color1, "Cmd_Color1")
        Me.Cmd_Color1.Name = "Cmd_Color1"
        Me.Cmd_Color1.UseVisualStyleBackColor = False
        '
        'GroupYScal
        '
        Me.GroupYScal.Controls.Add(Me.Cmd_Division)
        Me.GroupYScal.Controls.Add(Me.Cmd_SL)
        Me.GroupYScal.Controls.Add(Me.Cmd_SH)
        Me.GroupYScal.Controls.Add(Me.Lbl_Division1)
        Me.GroupYScal.Controls.Add(Me.Lbl_Low1)
        Me.GroupYScal.Controls.Add(Me.Lbl_High1)
        resources.ApplyResources(Me.GroupYScal, "GroupYScal")
        Me.GroupYScal.Name = "GroupYScal"
        Me.GroupYScal.TabStop = False
        '
        'Cmd_Division
        '
        Me.Cmd_Division.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_Division, "Cmd_Division")
        Me.Cmd_Division.Name = "Cmd_Division"
        Me.Cmd_Division.UseVisualStyleBackColor = False
        '
        'Cmd_SL
        '
        Me.Cmd_SL.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_SL, "Cmd_SL")
        Me.Cmd_SL.Name = "Cmd_SL"
        Me.Cmd_SL.UseVisualStyleBackColor = False
        '
        'Cmd_SH
        '
        Me.Cmd_SH.BackColor = System.Drawing.Color.Aquamarine
        resources.ApplyResources(Me.Cmd_SH, "Cmd_SH")
        Me.Cmd_SH.Name = "Cmd_SH"
        Me.Cmd_SH.UseVisualStyleBackColor = False
        '
        'Lbl_Division1
        '
        Me.Lbl_Division1.BackColor = System.Drawing.Color.White
        Me.Lbl_Division1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_Division1, "Lbl_Division1")
        Me.Lbl_Division1.Name = "Lbl_Division1"
        '
        'Lbl_Low1
        '
        Me.Lbl_Low1.BackColor = System.Drawing.Color.White
        Me.Lbl_Low1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_Low1, "Lbl_Low1")
        Me.Lbl_Low1.Name = "Lbl_Low1"
        '
        'Lbl_High1
        '
        Me.Lbl_High1.BackColor = System.Drawing.Color.White
        Me.Lbl_High1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_High1, "Lbl_High1")
        Me.Lbl_High1.Name = "Lbl_High1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(27000, 3800)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'GroupXScal
        '
        Me.GroupXScal.Controls.Add(Me.Lbl_T3)
        Me.GroupXScal.Controls.Add(Me.Opt_03)
        Me.GroupXScal.Controls.Add(Me.Opt_02)
        Me.GroupXScal.Controls.Add(Me.Opt_01)
        Me.GroupXScal.Controls.Add(Me.Cmd_Time)
        Me.GroupXScal.Controls.Add(Me.Lbl_T2)
        resources.ApplyResources(Me.GroupXScal, "GroupXScal")
        Me.GroupXScal.Name = "GroupXScal"
        Me.GroupXScal.TabStop = False
        '
        'Lbl_T3
        '
        resources.ApplyResources(Me.Lbl_T3, "Lbl_T3")
        Me.Lbl_T3.Name = "Lbl_T3"
        '
        'Opt_03
        '
        resources.ApplyResources(Me.Opt_03, "Opt_03")
        Me.Opt_03.Name = "Opt_03"
        Me.Opt_03.UseVisualStyleBackColor = True
        '
        'Opt_02
        '
        resources.ApplyResources(Me.Opt_02, "Opt_02")
        Me.Opt_02.Name = "Opt_02"
        Me.Opt_02.UseVisualStyleBackColor = True
        '
        'Opt_01
        '
        Me.Opt_01.Checked = True
        resources.ApplyResources(Me.Opt_01, "Opt_01")
        Me.Opt_01.Name = "Opt_01"
        Me.Opt_01.TabStop = True
        Me.Opt_01.UseVisualStyleBackColor = True
        '
        'Cmd_Time
        '
        Me.Cmd_Time.BackColor = System.Drawing.Color.Aquamarine
        Me.Cmd_Time.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Cmd_Time, "Cmd_Time")
        Me.Cmd_Time.Name = "Cmd_Time"
        Me.Cmd_Time.UseVisualStyleBackColor = False
        '
        'Lbl_T2
        '
        Me.Lbl_T2.BackColor = System.Drawing.Color.White
        Me.Lbl_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_T2, "Lbl_T2")
        Me.Lbl_T2.Name = "Lbl_T2"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'TimerChart
        '
        Me.TimerChart.Interval = 300
        '
        'MainDisp
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainDisp"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GrbErr1.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GrbPID.ResumeLayout(False)
        Me.GrbSV.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GrbEVTOut.ResumeLayout(False)
        Me.GrbEVTIn.ResumeLayout(False)
        Me.GrbAT.ResumeLayout(False)
        Me.GrbInput.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GrbTimeSignal.ResumeLayout(False)
        Me.GrbLoop.ResumeLayout(False)
        Me.GrbHeater.ResumeLayout(False)
        Me.GrbTime.ResumeLayout(False)
        Me.GrbPro.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.GrbOut.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.GrbExternal.ResumeLayout(False)
        Me.GrbAlarm.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GrbMode.ResumeLayout(False)
        Me.GrbOther.ResumeLayout(False)
        Me.GrbTrans.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        Me.GrbErr2.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.StepTabPage1.ResumeLayout(False)
        Me.StepTabPage2.ResumeLayout(False)
        Me.StepTabPage3.ResumeLayout(False)
        Me.StepTabPage4.ResumeLayout(False)
        Me.StepTabPage5.ResumeLayout(False)
        Me.StepTabPage6.ResumeLayout(False)
        Me.StepTabPage7.ResumeLayout(False)
        Me.StepTabPage8.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage34.ResumeLayout(False)
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupChart.ResumeLayout(False)
        Me.GroupYScal.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupXScal.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
