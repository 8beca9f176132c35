<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarGraph
    Inherits System.Windows.Forms.UserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BarGraph))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LMax = New System.Windows.Forms.Label
        Me.LMin = New System.Windows.Forms.Label
        Me.LCrtVal = New System.Windows.Forms.Label
        Me.LBar = New System.Windows.Forms.Label
        Me.LBack = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LBar)
        Me.GroupBox1.Controls.Add(Me.LBack)
        Me.GroupBox1.Controls.Add(Me.LMax)
        Me.GroupBox1.Controls.Add(Me.LMin)
        Me.GroupBox1.Controls.Add(Me.LCrtVal)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'LMax
        '
        resources.ApplyResources(Me.LMax, "LMax")
        Me.LMax.Name = "LMax"
        '
        'LMin
        '
        resources.ApplyResources(Me.LMin, "LMin")
        Me.LMin.Name = "LMin"
        '
        'LCrtVal
        '
        Me.LCrtVal.BackColor = System.Drawing.Color.White
        Me.LCrtVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LCrtVal, "LCrtVal")
        Me.LCrtVal.Name = "LCrtVal"
        '
        'LBar
        '
        Me.LBar.AutoSize = False
        Me.LBar.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.LBar, "LBar")
        Me.LBar.Name = "LBar"
        '
        'LBack
        '
        Me.LBack.AutoSize = False
        Me.LBack.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LBack, "LBack")
        Me.LBack.Name = "LBack"
        '
        'BarGraph
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "BarGraph"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LMax As System.Windows.Forms.Label
    Friend WithEvents LMin As System.Windows.Forms.Label
    Friend WithEvents LCrtVal As System.Windows.Forms.Label
    Friend WithEvents LBar As System.Windows.Forms.Label
    Friend WithEvents LBack As System.Windows.Forms.Label

End Class
