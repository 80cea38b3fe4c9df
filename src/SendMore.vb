' A form whose Apply button hides it rather than closing it.
Option Explicit On
Option Strict On
Public Class SendMore

    Private Sub BTNApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNApply.Click
        ' Hiding leaves the form undisposed, so it can be shown again.
        Me.Hide()
    End Sub
End Class
