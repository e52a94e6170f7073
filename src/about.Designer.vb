<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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
        Me.images = New System.Windows.Forms.PictureBox()
        Me.okbtn = New System.Windows.Forms.Button()
        Me.showbtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.images, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'images
        '
        Me.images.BackColor = System.Drawing.Color.Black
        Me.images.Location = New System.Drawing.Point(-2, 0)
        Me.images.Name = "images"
        Me.images.Size = New System.Drawing.Size(368, 178)
        Me.images.TabIndex = 11
        Me.images.TabStop = False
        '
        'okbtn
        '
        Me.okbtn.Location = New System.Drawing.Point(291, 184)
        Me.okbtn.Name = "okbtn"
        Me.okbtn.Size = New System.Drawing.Size(75, 23)
        Me.okbtn.TabIndex = 12
        Me.okbtn.Text = "موافق"
        '
        'showbtn
        '
        Me.showbtn.Location = New System.Drawing.Point(210, 184)
        Me.showbtn.Name = "showbtn"
        Me.showbtn.Size = New System.Drawing.Size(75, 23)
        Me.showbtn.TabIndex = 13
        Me.showbtn.Text = "إظهار"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(-3, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "___________________________________________________________________"
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(369, 211)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.showbtn)
        Me.Controls.Add(Me.okbtn)
        Me.Controls.Add(Me.images)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.TopMost = True
        CType(Me.images, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents images As System.Windows.Forms.PictureBox
    Friend WithEvents okbtn As System.Windows.Forms.Button
    Friend WithEvents showbtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
