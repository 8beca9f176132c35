' Form whose constructor builds its controls, and whose Dispose frees the components container
' before the base form cleanup.
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Private MV1_Data(95) As Short
    Private MV2_Data(95) As Short
    Private EVTOperation(4) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, when disposing is True, and only if
        ' the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
