<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.passbtn = New System.Windows.Forms.Button
        Me.aboutbtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'passbtn
        '
        Me.passbtn.Location = New System.Drawing.Point(12, 12)
        Me.passbtn.Name = "passbtn"
        Me.passbtn.Size = New System.Drawing.Size(120, 23)
        Me.passbtn.TabIndex = 0
        Me.passbtn.Text = "تغيير كلمة السر"
        '
        'aboutbtn
        '
        Me.aboutbtn.Location = New System.Drawing.Point(138, 12)
        Me.aboutbtn.Name = "aboutbtn"
        Me.aboutbtn.Size = New System.Drawing.Size(120, 23)
        Me.aboutbtn.TabIndex = 1
        Me.aboutbtn.Text = "حول البرنامج"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 47)
        Me.Controls.Add(Me.aboutbtn)
        Me.Controls.Add(Me.passbtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الرئيسية"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents passbtn As System.Windows.Forms.Button
    Friend WithEvents aboutbtn As System.Windows.Forms.Button
End Class
