Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Tests FormFreeware three ways: shown directly with its title, nag text and logo size checked;
''' started through the assembly's entry point and closed with its button; and with its link label
''' clicked through reflection. The link test accepts a Process.Start failure only under Mono.
''' </summary>
Public Class FormFreewareTests
    <Fact>
    Public Sub OpensWithTitleNagTextAndLogo()
        Using form As New FormFreeware()
            form.Show()
            Assert.Equal("SillyClocks Freeware", form.Text)
            Assert.StartsWith("SillyClocks costs nothing", form.Controls("TextBoxNagText").Text)
            Assert.Equal(New System.Drawing.Size(154, 261), CType(form.Controls("PictureBox1"), PictureBox).Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsWithTheDialogAndItsCloseButtonEndsIt()
        ' Runs the program's entry point with an empty argument array on its own STA thread, which
        ' WinForms needs, so this thread can watch for its form.
        Dim program As New System.Threading.Thread(Sub() GetType(FormFreeware).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        program.SetApartmentState(System.Threading.ApartmentState.STA)
        program.Start()
        Dim form As Form = Nothing
        ' Polls up to 100 times at 100 ms, about ten seconds, because Invoke needs the form's
        ' handle to exist.
        For wait = 1 To 100
            form = Application.OpenForms.OfType(Of FormFreeware)().FirstOrDefault()
            If form IsNot Nothing AndAlso form.IsHandleCreated Then Exit For
            System.Threading.Thread.Sleep(100)
        Next
        Assert.True(form.Visible)
        ' Invoke runs the click on the program's UI thread.
        form.Invoke(Sub() CType(form.Controls("ButtonClose"), Button).PerformClick())
        ' Join returns False if the program has not ended within 10000 ms.
        Assert.True(program.Join(10000))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LinkClickMarksItVisitedAndOpensTheSite()
        Using form As New FormFreeware()
            form.Show()
            Dim link = CType(form.Controls("LinkLabel1"), LinkLabel)
            ' OnLinkClicked is not public, so reflection is needed to raise the click.
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim thrown = Record.Exception(Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
            ' The type "Mono.Runtime" only resolves under Mono, so this detects the runtime.
            If Type.GetType("Mono.Runtime") Is Nothing Then
                Assert.Null(thrown)
            Else
                ' Mono 6.8 cannot shell-execute a URL (README): the call fails inside Process.Start.
                Assert.IsType(Of System.ComponentModel.Win32Exception)(thrown.InnerException)
                Assert.Contains("System.Diagnostics.Process.Start", thrown.InnerException.StackTrace)
            End If
            ' Expected in both branches, so it does not depend on whether Process.Start succeeded.
            Assert.True(link.LinkVisited)
        End Using
    End Sub
End Class
