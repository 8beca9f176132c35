<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubDisp_EVTColor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubDisp_EVTColor))
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.BtnUP = New System.Windows.Forms.Button
        Me.BtnEVT1 = New System.Windows.Forms.Button
        Me.BtnEVT2 = New System.Windows.Forms.Button
        Me.BtnEVT3 = New System.Windows.Forms.Button
        Me.BtnEVT4 = New System.Windows.Forms.Button
        Me.BtnEVT5 = New System.Windows.Forms.Button
        Me.BtnOUT2 = New System.Windows.Forms.Button
        Me.BtnOUT1 = New System.Windows.Forms.Button
        Me.BtnDOWN = New System.Windows.Forms.Button
        Me.BtnComErr = New System.Windows.Forms.Button
        Me.BtnAT = New System.Windows.Forms.Button
        Me.BtnEI1 = New System.Windows.Forms.Button
        Me.BtnEI2 = New System.Windows.Forms.Button
        Me.BtnEI3 = New System.Windows.Forms.Button
        Me.BtnEI4 = New System.Windows.Forms.Button
        Me.BtnWAIT = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'BtnOK
        '
        resources.ApplyResources(Me.BtnOK, "BtnOK")
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        resources.ApplyResources(Me.BtnCancel, "BtnCancel")
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnUP
        '
        Me.BtnUP.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnUP, "BtnUP")
        Me.BtnUP.Name = "BtnUP"
        Me.BtnUP.UseVisualStyleBackColor = False
        '
        'BtnEVT1
        '
        Me.BtnEVT1.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnEVT1, "BtnEVT1")
        Me.BtnEVT1.Name = "BtnEVT1"
        Me.BtnEVT1.UseVisualStyleBackColor = False
        '
        'BtnEVT2
        '
        Me.BtnEVT2.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnEVT2, "BtnEVT2")
        Me.BtnEVT2.Name = "BtnEVT2"
        Me.BtnEVT2.UseVisualStyleBackColor = False
        '
        'BtnEVT3
        '
        Me.BtnEVT3.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnEVT3, "BtnEVT3")
        Me.BtnEVT3.Name = "BtnEVT3"
        Me.BtnEVT3.UseVisualStyleBackColor = False
        '
        'BtnEVT4
        '
        Me.BtnEVT4.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnEVT4, "BtnEVT4")
        Me.BtnEVT4.Name = "BtnEVT4"
        Me.BtnEVT4.UseVisualStyleBackColor = False
        '
        'BtnEVT5
        '
        Me.BtnEVT5.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnEVT5, "BtnEVT5")
        Me.BtnEVT5.Name = "BtnEVT5"
        Me.BtnEVT5.UseVisualStyleBackColor = False
        '
        'BtnOUT2
        '
        Me.BtnOUT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.BtnOUT2, "BtnOUT2")
        Me.BtnOUT2.Name = "BtnOUT2"
        Me.BtnOUT2.UseVisualStyleBackColor = False
        '
        'BtnOUT1
        '
        Me.BtnOUT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.BtnOUT1, "BtnOUT1")
        Me.BtnOUT1.Name = "BtnOUT1"
        Me.BtnOUT1.UseVisualStyleBackColor = False
        '
        'BtnDOWN
        '
        Me.BtnDOWN.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnDOWN, "BtnDOWN")
        Me.BtnDOWN.Name = "BtnDOWN"
        Me.BtnDOWN.UseVisualStyleBackColor = False
        '
        'BtnComErr
        '
        Me.BtnComErr.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.BtnComErr, "BtnComErr")
        Me.BtnComErr.Name = "BtnComErr"
        Me.BtnComErr.UseVisualStyleBackColor = False
        '
        'BtnAT
        '
        Me.BtnAT.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.BtnAT, "BtnAT")
        Me.BtnAT.Name = "BtnAT"
        Me.BtnAT.UseVisualStyleBackColor = False
        '
        'BtnEI1
        '
        Me.BtnEI1.BackColor = System.Drawing.Color.Cyan
        resources.ApplyResources(Me.BtnEI1, "BtnEI1")
        Me.BtnEI1.Name = "BtnEI1"
        Me.BtnEI1.UseVisualStyleBackColor = False
        '
        'BtnEI2
        '
        Me.BtnEI2.BackColor = System.Drawing.Color.Cyan
        resources.ApplyResources(Me.BtnEI2, "BtnEI2")
        Me.BtnEI2.Name = "BtnEI2"
        Me.BtnEI2.UseVisualStyleBackColor = False
        '
        'BtnEI3
        '
        Me.BtnEI3.BackColor = System.Drawing.Color.Cyan
        resources.ApplyResources(Me.BtnEI3, "BtnEI3")
        Me.BtnEI3.Name = "BtnEI3"
        Me.BtnEI3.UseVisualStyleBackColor = False
        '
        'BtnEI4
        '
        Me.BtnEI4.BackColor = System.Drawing.Color.Cyan
        resources.ApplyResources(Me.BtnEI4, "BtnEI4")
        Me.BtnEI4.Name = "BtnEI4"
        Me.BtnEI4.UseVisualStyleBackColor = False
        '
        'BtnWAIT
        '
        Me.BtnWAIT.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.BtnWAIT, "BtnWAIT")
        Me.BtnWAIT.Name = "BtnWAIT"
        Me.BtnWAIT.UseVisualStyleBackColor = False
        '
        'SubDisp_EVTColor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.BtnWAIT)
        Me.Controls.Add(Me.BtnEI4)
        Me.Controls.Add(Me.BtnEI3)
        Me.Controls.Add(Me.BtnEI2)
        Me.Controls.Add(Me.BtnEI1)
        Me.Controls.Add(Me.BtnAT)
        Me.Controls.Add(Me.BtnComErr)
        Me.Controls.Add(Me.BtnDOWN)
        Me.Controls.Add(Me.BtnOUT1)
        Me.Controls.Add(Me.BtnOUT2)
        Me.Controls.Add(Me.BtnEVT5)
        Me.Controls.Add(Me.BtnEVT4)
        Me.Controls.Add(Me.BtnEVT3)
        Me.Controls.Add(Me.BtnEVT2)
        Me.Controls.Add(Me.BtnEVT1)
        Me.Controls.Add(Me.BtnUP)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Name = "SubDisp_EVTColor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnUP As System.Windows.Forms.Button
    Friend WithEvents BtnEVT1 As System.Windows.Forms.Button
    Friend WithEvents BtnEVT2 As System.Windows.Forms.Button
    Friend WithEvents BtnEVT3 As System.Windows.Forms.Button
    Friend WithEvents BtnEVT4 As System.Windows.Forms.Button
    Friend WithEvents BtnEVT5 As System.Windows.Forms.Button
    Friend WithEvents BtnOUT2 As System.Windows.Forms.Button
    Friend WithEvents BtnOUT1 As System.Windows.Forms.Button
    Friend WithEvents BtnDOWN As System.Windows.Forms.Button
    Friend WithEvents BtnComErr As System.Windows.Forms.Button
    Friend WithEvents BtnAT As System.Windows.Forms.Button
    Friend WithEvents BtnEI1 As System.Windows.Forms.Button
    Friend WithEvents BtnEI2 As System.Windows.Forms.Button
    Friend WithEvents BtnEI3 As System.Windows.Forms.Button
    Friend WithEvents BtnEI4 As System.Windows.Forms.Button
    Friend WithEvents BtnWAIT As System.Windows.Forms.Button
End Class
