''' <summary>
''' One unit's bar on the monitor tab: the unit number as the caption, the range high and low
''' beside the bar, and the PV below it. MainDisp sizes and moves LBar over LBack.
''' </summary>
Public Class BarGraph

    Public Property DevNoDisp() As String
        Get
            Return GroupBox1.Text
        End Get
        Set(ByVal value As String)
            GroupBox1.Text = value
        End Set
    End Property

End Class
