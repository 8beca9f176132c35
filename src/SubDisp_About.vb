''' <summary>
''' Help > Version: the program's name and version, closed with OK.
''' </summary>
Public Class SubDisp_About

    Private Sub SubDisp_About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblVersion.Text = "Ver " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub
End Class
