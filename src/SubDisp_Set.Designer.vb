<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubDisp_Set
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubDisp_Set))
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmbCH = New System.Windows.Forms.ComboBox
        Me.GrbAT = New System.Windows.Forms.GroupBox
        Me.Lbl_Set012 = New System.Windows.Forms.Label
        Me.Lbl_012 = New System.Windows.Forms.Label
        Me.Lbl_099 = New System.Windows.Forms.Label
        Me.GrbErr = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ListView4 = New System.Windows.Forms.ListView
        Me.ListView5 = New System.Windows.Forms.ListView
        Me.ListView6 = New System.Windows.Forms.ListView
        Me.BtnLoadSave = New System.Windows.Forms.Button
        Me.BtnAllLoadSave = New System.Windows.Forms.Button
        Me.BtnCopy = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GrbAT.SuspendLayout()
        Me.GrbErr.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'CmbCH
        '
        Me.CmbCH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CmbCH, "CmbCH")
        Me.CmbCH.Name = "CmbCH"
        '
        'GrbAT
        '
        Me.GrbAT.Controls.Add(Me.Lbl_012)
        Me.GrbAT.Controls.Add(Me.Lbl_Set012)
        resources.ApplyResources(Me.GrbAT, "GrbAT")
        Me.GrbAT.Name = "GrbAT"
        Me.GrbAT.TabStop = False
        '
        'Lbl_Set012
        '
        resources.ApplyResources(Me.Lbl_Set012, "Lbl_Set012")
        Me.Lbl_Set012.Name = "Lbl_Set012"
        '
        'Lbl_012
        '
        Me.Lbl_012.BackColor = System.Drawing.Color.White
        Me.Lbl_012.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_012, "Lbl_012")
        Me.Lbl_012.Name = "Lbl_012"
        '
        'Lbl_099
        '
        Me.Lbl_099.BackColor = System.Drawing.Color.White
        Me.Lbl_099.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Lbl_099, "Lbl_099")
        Me.Lbl_099.Name = "Lbl_099"
        '
        'GrbErr
        '
        Me.GrbErr.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.GrbErr, "GrbErr")
        Me.GrbErr.Name = "GrbErr"
        Me.GrbErr.TabStop = False
        Me.GrbErr.Visible = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        '
        'TabPage1 to TabPage6, each with its list
        '
        Me.TabPage1.Controls.Add(Me.ListView1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage2.Controls.Add(Me.ListView2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage3.Controls.Add(Me.ListView3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage4.Controls.Add(Me.ListView4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage5.Controls.Add(Me.ListView5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage6.Controls.Add(Me.ListView6)
        Me.TabPage6.Name = "TabPage6"
        For Each List As System.Windows.Forms.ListView In New System.Windows.Forms.ListView() {Me.ListView1, Me.ListView2, Me.ListView3, Me.ListView4, Me.ListView5, Me.ListView6}
            List.Dock = System.Windows.Forms.DockStyle.Fill
            List.FullRowSelect = True
            List.GridLines = True
            List.HideSelection = False
            List.MultiSelect = False
            List.View = System.Windows.Forms.View.Details
            List.Columns.Add(resources.GetString("ColumnSetting.Text"), 300)
            List.Columns.Add(resources.GetString("ColumnValue.Text"), 120)
            List.Columns.Add(resources.GetString("ColumnUnit.Text"), 80)
        Next
        '
        'BtnLoadSave
        '
        resources.ApplyResources(Me.BtnLoadSave, "BtnLoadSave")
        Me.BtnLoadSave.Name = "BtnLoadSave"
        Me.BtnLoadSave.UseVisualStyleBackColor = True
        '
        'BtnAllLoadSave
        '
        resources.ApplyResources(Me.BtnAllLoadSave, "BtnAllLoadSave")
        Me.BtnAllLoadSave.Name = "BtnAllLoadSave"
        Me.BtnAllLoadSave.UseVisualStyleBackColor = True
        '
        'BtnCopy
        '
        resources.ApplyResources(Me.BtnCopy, "BtnCopy")
        Me.BtnCopy.Name = "BtnCopy"
        Me.BtnCopy.UseVisualStyleBackColor = True
        '
        'BtnClose
        '
        resources.ApplyResources(Me.BtnClose, "BtnClose")
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'SubDisp_Set
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnCopy)
        Me.Controls.Add(Me.BtnAllLoadSave)
        Me.Controls.Add(Me.BtnLoadSave)
        Me.Controls.Add(Me.GrbErr)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Lbl_099)
        Me.Controls.Add(Me.GrbAT)
        Me.Controls.Add(Me.CmbCH)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SubDisp_Set"
        Me.GrbAT.ResumeLayout(False)
        Me.GrbErr.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbCH As System.Windows.Forms.ComboBox
    Friend WithEvents GrbAT As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Set012 As System.Windows.Forms.Label
    Friend WithEvents Lbl_012 As System.Windows.Forms.Label
    Friend WithEvents Lbl_099 As System.Windows.Forms.Label
    Friend WithEvents GrbErr As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents BtnLoadSave As System.Windows.Forms.Button
    Friend WithEvents BtnAllLoadSave As System.Windows.Forms.Button
    Friend WithEvents BtnCopy As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
