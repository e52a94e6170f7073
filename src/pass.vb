''' <summary>
''' Collects the first password: a non-empty entry that matches its repeat is hashed into the same
''' setting Form2 updates, and leaving the form any other way ends the program.
''' </summary>
Public Class pass

    Private Sub Okey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Okey.Click
        If passtext.Text = "" Then
            MsgBox("الرجاء إدخال كلمة سر", MsgBoxStyle.Information, "خطأ")
        Else
            If passtext.Text = repass.Text Then


                SaveSetting("firstrun", 1, 1, HashPassword(passtext.Text))
                ' Hiding rather than closing keeps FormClosed from firing, which would end the
                ' whole application.
                Me.Hide()


            Else
                MsgBox("كلمات السر غير متطابقة", MsgBoxStyle.Exclamation, "خطأ")
            End If
        End If
    End Sub

    Private Sub exits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exits.Click
        End

    End Sub

    Private Sub pass_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End

    End Sub
End Class
