''' <summary>
''' Replaces the stored password by hashing the entry into the same setting that pass writes, with
''' an optional plaintext mode that drops the confirmation field; a progress bar tracks the entry's
''' length.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' All three check boxes land here, but only SHOW1 decides the layout: checked unmasks NEWPASS
    ''' and hides the confirmation box, which OKBUTTON_Click then ignores.
    ''' </summary>
    Private Sub SHOW1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SHOW1.CheckedChanged, SHOWPASS.CheckedChanged, CheckBox1.CheckedChanged
        If SHOW1.Checked = True Then
            NEWPASSSURE.Visible = False
            NEWPASS.PasswordChar = ""
            NEWPASS.UseSystemPasswordChar = False
            Label3.Visible = False
        End If
        If SHOW1.Checked = False Then
            NEWPASSSURE.Visible = True
            NEWPASS.UseSystemPasswordChar = True
            NEWPASS.PasswordChar = "*"
            Label3.Visible = True
        End If


    End Sub
    Private Sub CANCELBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CANCELBTN.Click
        Me.Close()
    End Sub

    Private Sub OKBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBUTTON.Click
        ' Only the masked mode requires NEWPASS and NEWPASSSURE to match before saving.
        If SHOW1.Checked = False Then
            If NEWPASS.Text = NEWPASSSURE.Text Then
                SaveSetting("firstrun", 1, 1, HashPassword(NEWPASSSURE.Text))
                MsgBox("لقد تم تغيير كلمة السر بنجاح ", MsgBoxStyle.OkOnly, "نجاح")
                Me.Close()

            Else
                MsgBox("كلمات السر غير متطابقة", MsgBoxStyle.Question, "تنبيه")
            End If
        Else
            SaveSetting("firstrun", 1, 1, HashPassword(NEWPASS.Text))
            MsgBox("لقد تم تغيير كلمة السر بنجاح ", MsgBoxStyle.OkOnly, "نجاح")
            Me.Close()
        End If


    End Sub


    Private Sub NEWPASS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEWPASS.TextChanged
        ' Setting a Value past the bar's Maximum throws and the error is skipped, so with a
        ' Maximum of 10 an 11th character leaves the bar at 10.
        On Error Resume Next
        progress.Value = NEWPASS.TextLength

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick

        ' Runs on every tick for as long as the form is open, so the window keeps drifting one
        ' pixel down and right.
        Me.Top += 1
        Me.Left += 1
    End Sub
End Class
