<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's own forms under Xvfb. The stored password is cleared first. A pass form is
' never closed here: closing it ends the whole program, and with it the test host.
Public Class FormTests

    ''' <summary>
    ''' DeleteSetting raises an error when the setting does not exist, so it is called only when a
    ''' value is present.
    ''' </summary>
    Private Shared Sub ClearPassword()
        If GetSetting("firstrun", 1, 1) <> "" Then DeleteSetting("firstrun")
    End Sub

    ' Whether the setting holds a salted hash of password, and so not the password itself.
    Private Shared Function Stores(ByVal password As String) As Boolean
        ' Base64 never contains ":", so a stored hash splits into exactly two parts (salt, hash).
        ' An empty value or plain text without a colon gives one part and returns False.
        Dim parts = GetSetting("firstrun", 1, 1).Split(":"c)
        If parts.Length <> 2 Then Return False
        ' Salt, iteration count, SHA-256 and 32-byte length must match HashPassword exactly, or an
        ' identical password would never compare equal.
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(password, Convert.FromBase64String(parts(0)), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return parts(1) = Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function

    ' Runs act; the first modal form (dialog or message box) that it opens is handed to answer,
    ' or closed, and returned. Nothing when act opens none.
    Private Shared Function Shown(ByVal act As Action, Optional ByVal answer As Action(Of Form) = Nothing) As Form
        Dim found As Form = Nothing, failure As Exception = Nothing
        ' The timer ticks on the UI thread, so it fires only while act pumps messages inside a
        ' modal loop (ShowDialog or a message box).
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' LastOrDefault takes the most recently opened visible modal
                                   ' form, which lets a nested Shown inside answer find the
                                   ' message box above the dialog.
                                   found = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
                                   If found Is Nothing Then Return
                                   ' Stopped before answering, so this timer cannot find the same
                                   ' form again while answer opens further modal forms.
                                   timer.Stop()
                                   Try
                                       If answer Is Nothing Then found.Close() Else answer(found)
                                   Catch ex As Exception
                                       ' An exception thrown inside Tick would go to the message
                                       ' loop rather than the test, so it is kept and rethrown
                                       ' once act returns.
                                       failure = ex
                                   End Try
                                   ' Hiding ends the modal loop when answer left the form open, so
                                   ' act can return.
                                   If found.Visible Then found.Hide()
                               End Sub
        timer.Start()
        act()
        ' When act opens nothing, it returns without pumping, the timer never ticks, and found
        ' stays Nothing.
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Return found
    End Function

    Private Shared Function Message(ByVal box As Form) As String
        ' The message box text is read from its non-public instance field msgbox_text by
        ' reflection.
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    <Fact()> _
    Public Sub Main_window_opens_the_change_password_dialog_and_the_about_box()
        ClearPassword()
        Using main As New Form1
            main.Show()
            Dim said As String = Nothing
            Dim dialog = Shown(AddressOf main.passbtn.PerformClick, Sub(f)
                                                                        Dim change = DirectCast(f, Form2)
                                                                        ' Unchecked, so the confirmation field is checked as
                                                                        ' well (see the last change-password test).
                                                                        change.SHOW1.Checked = False
                                                                        change.NEWPASS.Text = "new one"
                                                                        change.NEWPASSSURE.Text = "new one"
                                                                        ' OK opens a message box while Form2 is still modal.
                                                                        ' The inner Shown closes it and keeps its text.
                                                                        said = Message(Shown(AddressOf change.OKBUTTON.PerformClick))
                                                                    End Sub)
            Assert.IsType(Of Form2)(dialog)
            Assert.Equal("لقد تم تغيير كلمة السر بنجاح ", said)
            Assert.True(Stores("new one"))
            ' No answer is given, so the default handling closes the about box.
            Assert.IsType(Of about)(Shown(AddressOf main.aboutbtn.PerformClick))
        End Using
    End Sub

    <Fact()> _
    Public Sub First_run_asks_for_a_password_before_the_main_window_and_later_runs_do_not()
        ClearPassword()
        Dim app As New My.MyApplication
        ' OnStartup is protected. Invoking it raises Startup, which runs the first-run check
        ' without starting the whole application.
        Dim startup = GetType(My.MyApplication).GetMethod("OnStartup", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim start As Action = Sub() startup.Invoke(app, New Object() {New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)(New String() {}))})
        Dim asked = Shown(start, Sub(f)
                                     Dim first = DirectCast(f, pass)
                                     first.passtext.Text = "first"
                                     first.repass.Text = "first"
                                     ' The form is left open rather than closed, because closing a
                                     ' pass form ends the program and the test host with it.
                                     first.Okey.PerformClick()
                                 End Sub)
        Assert.IsType(Of pass)(asked)
        Assert.True(Stores("first"))
        ' The default pass instance is reset so that a later ShowDialog would create a fresh form.
        My.MyProject.Forms.pass = Nothing
        ' The setting now holds a hash, so startup opens no dialog. The answer hides instead of
        ' closing for the same reason as above.
        Assert.Null(Shown(start, Sub(f) f.Hide()))
    End Sub

    <Fact()> _
    Public Sub Set_password_refuses_an_empty_or_unconfirmed_one_and_stores_a_confirmed_one()
        ClearPassword()
        Dim first As New pass
        first.Show()
        ' Both fields are still empty here.
        Assert.Equal("الرجاء إدخال كلمة سر", Message(Shown(AddressOf first.Okey.PerformClick)))
        first.passtext.Text = "secret"
        first.repass.Text = "secreT"
        Assert.Equal("كلمات السر غير متطابقة", Message(Shown(AddressOf first.Okey.PerformClick)))
        Assert.Equal("", GetSetting("firstrun", 1, 1))
        first.repass.Text = "secret"
        ' A confirmed password opens no message box at all.
        Assert.Null(Shown(AddressOf first.Okey.PerformClick))
        Assert.True(Stores("secret"))
        ' The form is hidden, never closed.
        Assert.False(first.Visible)
    End Sub

    <Fact()> _
    Public Sub Change_password_needs_the_confirmation_unless_the_password_is_shown()
        ClearPassword()
        Using change As New Form2
            change.Show()
            change.NEWPASS.Text = "one"
            change.NEWPASSSURE.Text = "two"
            Assert.Equal("كلمات السر غير متطابقة", Message(Shown(AddressOf change.OKBUTTON.PerformClick)))
            Assert.Equal("", GetSetting("firstrun", 1, 1))
            ' Checking SHOW1 hides the confirmation field and shows the typed characters
            ' (PasswordChar ChrW(0)), so the mismatch is no longer checked.
            change.SHOW1.Checked = True
            Assert.False(change.NEWPASSSURE.Visible)
            Assert.False(change.NEWPASS.UseSystemPasswordChar)
            Assert.Equal(ChrW(0), change.NEWPASS.PasswordChar)
            Assert.Equal("لقد تم تغيير كلمة السر بنجاح ", Message(Shown(AddressOf change.OKBUTTON.PerformClick)))
            Assert.True(Stores("one"))
        End Using
    End Sub

    <Fact()> _
    Public Sub Strength_bar_follows_the_length_and_stops_at_its_end()
        Using change As New Form2
            change.NEWPASS.Text = "12345"
            Assert.Equal(5, change.progress.Value)
            ' With 50 characters and then a 51st, the value stays at 50 where the bar ends.
            change.NEWPASS.Text = New String("x"c, 50)
            change.NEWPASS.Text &= "x"
            Assert.Equal(50, change.progress.Value)
        End Using
    End Sub

    Private Shared Function RedPixels(ByVal surface As Control) As Integer
        Dim count = 0
        ' Copies from the screen, so the control must be shown and not covered.
        Using shot As New Bitmap(surface.Width, surface.Height)
            Using g = Graphics.FromImage(shot)
                g.CopyFromScreen(surface.PointToScreen(Point.Empty), Point.Empty, surface.Size)
            End Using
            For x = 0 To shot.Width - 1
                For y = 0 To shot.Height - 1
                    Dim c = shot.GetPixel(x, y)
                    ' Counts strongly red pixels only: (200,30,30) counts, (200,100,30) does not.
                    If c.R > 150 AndAlso c.G < 80 AndAlso c.B < 80 Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    <Fact()> _
    Public Sub About_box_opens_with_the_credits_and_its_show_button_draws_them_again_after_each_repaint()
        Using box As New about
            box.Show()
            ' Lets the first paint happen before the screen is captured.
            Application.DoEvents()
            Assert.NotEqual(0, RedPixels(box.images))
            For Each time In {1, 2}
                ' Refresh repaints the control and erases what the show button drew. The loop
                ' checks that the button redraws it each time.
                box.images.Refresh()
                Assert.Equal(0, RedPixels(box.images))
                box.showbtn.PerformClick()
                Assert.NotEqual(0, RedPixels(box.images))
            Next
        End Using
    End Sub
End Class
