''' <summary>
''' Opens the change-password form and the about box as modal dialogs when their buttons are
''' clicked.
''' </summary>
Public Class Form1

    Private Sub passbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles passbtn.Click
        Form2.ShowDialog()
    End Sub

    Private Sub aboutbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutbtn.Click
        about.ShowDialog()
    End Sub
End Class
