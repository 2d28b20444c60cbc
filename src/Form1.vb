' Mirrors txtUse into txtHack and txtHacker into txtUser, and undoes direct edits to txtHack or
' txtUser by copying their source text back.
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub txtUse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUse.TextChanged
        txtHack.Text = txtUse.Text
    End Sub

    ''' <summary>
    ''' Any edit typed here is replaced at once with txtHacker's text.
    ''' </summary>
    Private Sub txtUser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUser.TextChanged
        txtUser.Text = txtHacker.Text
    End Sub

    Private Sub txtHacker_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHacker.TextChanged
        txtUser.Text = txtHacker.Text
    End Sub

    ''' <summary>
    ''' Any edit typed here is replaced at once with txtUse's text.
    ''' </summary>
    Private Sub txtHack_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHack.TextChanged
        txtHack.Text = txtUse.Text
    End Sub
End Class
