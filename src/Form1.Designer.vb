Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtUse As System.Windows.Forms.TextBox
    Friend WithEvents txtHack As System.Windows.Forms.TextBox
    Friend WithEvents txtHacker As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtUse = New System.Windows.Forms.TextBox()
        Me.txtHack = New System.Windows.Forms.TextBox()
        Me.txtHacker = New System.Windows.Forms.TextBox()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtUse
        '
        Me.txtUse.Location = New System.Drawing.Point(104, 112)
        Me.txtUse.Name = "txtUse"
        Me.txtUse.TabIndex = 0
        Me.txtUse.Text = ""
        '
        'txtHack
        '
        Me.txtHack.Location = New System.Drawing.Point(144, 184)
        Me.txtHack.Name = "txtHack"
        Me.txtHack.TabIndex = 1
        Me.txtHack.Text = ""
        '
        'txtHacker
        '
        Me.txtHacker.Location = New System.Drawing.Point(120, 248)
        Me.txtHacker.Name = "txtHacker"
        Me.txtHacker.TabIndex = 2
        Me.txtHacker.Text = ""
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(208, 296)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.TabIndex = 3
        Me.txtUser.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(736, 405)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.txtHacker)
        Me.Controls.Add(Me.txtHack)
        Me.Controls.Add(Me.txtUse)
        Me.Name = "Form1"
        Me.Text = "Encryption Tool"
        Me.ResumeLayout(False)

    End Sub

End Class
