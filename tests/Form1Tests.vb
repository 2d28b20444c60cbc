''' <summary>
''' Starts the program's entry point on its own thread, waits for the window to appear, checks its
''' title and the controls' tab order, then closes it and expects the run to end. A second test
''' checks that each paired box copies its partner's text and undoes edits made to the copy.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub EntryPointOpensTheWindowAndClosingItEndsTheRun()
        Dim main = GetType(Form1).Assembly.EntryPoint
        Dim run As New Thread(Sub() main.Invoke(Nothing, Nothing))
        ' Windows Forms requires a single-threaded apartment for its UI thread.
        run.SetApartmentState(ApartmentState.STA)
        run.IsBackground = True
        run.Start()
        Dim form As Form = Nothing
        ' Polls up to 200 times at 50 ms each, about 10 seconds.
        For i = 1 To 200
            If Application.OpenForms.Count > 0 Then form = Application.OpenForms(0) : Exit For
            Thread.Sleep(50)
        Next
        Assert.NotNull(form)
        Dim names = form.Controls.Cast(Of Control)().OrderBy(Function(c) c.TabIndex).Select(Function(c) c.Name)
        Assert.Equal("Encryption Tool", form.Text)
        Assert.Equal({"txtUse", "txtHack", "txtHacker", "txtUser"}, names)
        ' Close runs through Invoke because the form belongs to the other thread.
        form.Invoke(New MethodInvoker(AddressOf form.Close))
        Assert.True(run.Join(10000))
    End Sub

    <Theory>
    <InlineData("txtUse", "txtHack")>
    <InlineData("txtHacker", "txtUser")>
    Public Sub SecondBoxMirrorsTheFirstAndRevertsWhatIsTypedIntoIt(ByVal first As String, ByVal second As String)
        Using form As New Form1()
            Dim source = form.Controls(first)
            Dim mirror = form.Controls(second)
            source.Text = "secret"
            Assert.Equal("secret", mirror.Text)
            ' An edit to the copy is expected to snap back to the source's text.
            mirror.Text = "secretX"
            Assert.Equal("secret", mirror.Text)
            source.Text = ""
            Assert.Equal("", mirror.Text)
        End Using
    End Sub
End Class
