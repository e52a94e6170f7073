Public Class about

    Private Sub okbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbtn.Click
        Me.Close()
    End Sub

    Private Sub about_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Application.DoEvents() ' lets the first paint happen, which would otherwise clear the credits
        Call msg()

    End Sub
    ''' <summary>
    ''' Draws straight onto the images surface and keeps nothing, so any repaint of the PictureBox
    ''' clears this text. The positions here must match those in showbtn_Click, which repeats them.
    ''' </summary>
    Private Sub msg()
        Dim fnt As New System.Drawing.Font("CENTURY", 19, FontStyle.Italic, GraphicsUnit.Pixel, 100, True)
        Dim gr As Graphics = images.CreateGraphics()
        gr.DrawString("Created By ", fnt, Brushes.Red, 1, 3)
        gr.DrawString("____________", fnt, Brushes.Blue, 1, 15)
        gr.DrawString("SAMPLE AUTHOR", fnt, Brushes.Red, 1, 45)
        gr.DrawString("____________", fnt, Brushes.Blue, 1, 55)
        gr.DrawString("E - MAIL :", fnt, Brushes.Red, 1, 80)
        gr.DrawString("AUTHOR@MAIL.EXAMPLE", fnt, Brushes.Red, 1, 101)
        gr.DrawString("____________", fnt, Brushes.Blue, 1, 110)
        gr.DrawString("Country - City", fnt, Brushes.Red, 1, 132)
        gr.Dispose()
        fnt.Dispose()
    End Sub

    Private Sub showbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showbtn.Click
        Dim fnt As New System.Drawing.Font("CENTURY", 19, FontStyle.Italic, GraphicsUnit.Pixel, 100, True)
        Dim gr As Graphics = images.CreateGraphics()
        gr.DrawString("Created By ", fnt, Brushes.Red, 1, 3)
        gr.DrawString("____________", fnt, Brushes.Blue, 1, 15)
        gr.DrawString("SAMPLE AUTHOR", fnt, Brushes.Red, 1, 45)
        gr.DrawString("____________", fnt, Brushes.Blue, 1, 55)
        gr.DrawString("E - MAIL :", fnt, Brushes.Red, 1, 80)
        gr.DrawString("AUTHOR@MAIL.EXAMPLE", fnt, Brushes.Red, 1, 101)
        gr.DrawString("____________", fnt, Brushes.Blue, 1, 110)
        gr.DrawString("Country - City", fnt, Brushes.Red, 1, 132)
        gr.Dispose()
        fnt.Dispose()
    End Sub

End Class
