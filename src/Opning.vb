''' <summary>
''' Beeps once when the form loads, then sets the shared StepEnd flag to True.
''' </summary>
Public Class Opning
    Private Sub Opening_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'VBダミービープ'
        Beep()
        StepEnd = True
    End Sub
End Class
