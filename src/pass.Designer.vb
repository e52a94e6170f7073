<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pass
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Okey = New System.Windows.Forms.Button
        Me.passtext = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.repass = New System.Windows.Forms.TextBox
        Me.exits = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Okey
        '
        Me.Okey.Location = New System.Drawing.Point(13, 90)
        Me.Okey.Name = "Okey"
        Me.Okey.Size = New System.Drawing.Size(75, 23)
        Me.Okey.TabIndex = 0
        Me.Okey.Text = "موافق"
        '
        'passtext
        '
        Me.passtext.Location = New System.Drawing.Point(13, 25)
        Me.passtext.Name = "passtext"
        Me.passtext.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.passtext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.passtext.Size = New System.Drawing.Size(403, 20)
        Me.passtext.TabIndex = 1
        Me.passtext.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "كلمة السر"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "تأكيد كلمة السر"
        '
        'repass
        '
        Me.repass.Location = New System.Drawing.Point(13, 64)
        Me.repass.Name = "repass"
        Me.repass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.repass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repass.Size = New System.Drawing.Size(403, 20)
        Me.repass.TabIndex = 3
        Me.repass.UseSystemPasswordChar = True
        '
        'exits
        '
        Me.exits.Location = New System.Drawing.Point(94, 90)
        Me.exits.Name = "exits"
        Me.exits.Size = New System.Drawing.Size(75, 23)
        Me.exits.TabIndex = 5
        Me.exits.Text = "خروج"
        '
        'pass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 119)
        Me.Controls.Add(Me.exits)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.repass)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.passtext)
        Me.Controls.Add(Me.Okey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pass"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تحديد كلمة سر"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Okey As System.Windows.Forms.Button
    Friend WithEvents passtext As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents repass As System.Windows.Forms.TextBox
    Friend WithEvents exits As System.Windows.Forms.Button
End Class
