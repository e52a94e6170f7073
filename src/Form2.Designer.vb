<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container
        Me.NEWPASS = New System.Windows.Forms.TextBox
        Me.NEWPASSSURE = New System.Windows.Forms.TextBox
        Me.OKBUTTON = New System.Windows.Forms.Button
        Me.CANCELBTN = New System.Windows.Forms.Button
        Me.SHOW1 = New System.Windows.Forms.CheckBox
        Me.SHOWPASS = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.progress = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'NEWPASS
        '
        Me.NEWPASS.Location = New System.Drawing.Point(2, 3)
        Me.NEWPASS.Name = "NEWPASS"
        Me.NEWPASS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.NEWPASS.Size = New System.Drawing.Size(283, 20)
        Me.NEWPASS.TabIndex = 1
        Me.NEWPASS.UseSystemPasswordChar = True
        '
        'NEWPASSSURE
        '
        Me.NEWPASSSURE.Location = New System.Drawing.Point(2, 37)
        Me.NEWPASSSURE.Name = "NEWPASSSURE"
        Me.NEWPASSSURE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.NEWPASSSURE.Size = New System.Drawing.Size(283, 20)
        Me.NEWPASSSURE.TabIndex = 2
        Me.NEWPASSSURE.UseSystemPasswordChar = True
        '
        'OKBUTTON
        '
        Me.OKBUTTON.Location = New System.Drawing.Point(210, 63)
        Me.OKBUTTON.Name = "OKBUTTON"
        Me.OKBUTTON.Size = New System.Drawing.Size(75, 23)
        Me.OKBUTTON.TabIndex = 3
        Me.OKBUTTON.Text = "موافق"
        '
        'CANCELBTN
        '
        Me.CANCELBTN.Location = New System.Drawing.Point(129, 63)
        Me.CANCELBTN.Name = "CANCELBTN"
        Me.CANCELBTN.Size = New System.Drawing.Size(75, 23)
        Me.CANCELBTN.TabIndex = 4
        Me.CANCELBTN.Text = "غير موافق"
        '
        'SHOW1
        '
        Me.SHOW1.AutoSize = True
        Me.SHOW1.Location = New System.Drawing.Point(2, 67)
        Me.SHOW1.Name = "SHOW1"
        Me.SHOW1.Size = New System.Drawing.Size(96, 17)
        Me.SHOW1.TabIndex = 5
        Me.SHOW1.Text = "إظهار كلمة السر"
        '
        'SHOWPASS
        '
        Me.SHOWPASS.AutoSize = True
        Me.SHOWPASS.Location = New System.Drawing.Point(12, 108)
        Me.SHOWPASS.Name = "SHOWPASS"
        Me.SHOWPASS.Size = New System.Drawing.Size(96, 17)
        Me.SHOWPASS.TabIndex = 5
        Me.SHOWPASS.Text = "إظهار كلمة السر"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 108)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "إظهار كلمة السر"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(317, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "كلمة السر الجديدة"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(291, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "تأكيد كلمة السر الجديدة"
        '
        'progress
        '
        Me.progress.Location = New System.Drawing.Point(2, 103)
        Me.progress.Maximum = 50
        Me.progress.Name = "progress"
        Me.progress.Size = New System.Drawing.Size(400, 15)
        Me.progress.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(333, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "قوة كلمة السر"
        '
        'timer
        '
        Me.timer.Interval = 1000
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 122)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.progress)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SHOW1)
        Me.Controls.Add(Me.CANCELBTN)
        Me.Controls.Add(Me.OKBUTTON)
        Me.Controls.Add(Me.NEWPASSSURE)
        Me.Controls.Add(Me.NEWPASS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تغيير كلمة السر"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NEWPASS As System.Windows.Forms.TextBox
    Friend WithEvents NEWPASSSURE As System.Windows.Forms.TextBox
    Friend WithEvents OKBUTTON As System.Windows.Forms.Button
    Friend WithEvents CANCELBTN As System.Windows.Forms.Button
    Friend WithEvents SHOW1 As System.Windows.Forms.CheckBox
    Friend WithEvents SHOWPASS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents progress As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents timer As System.Windows.Forms.Timer
End Class
