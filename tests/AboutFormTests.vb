Imports System.Reflection
Imports Xunit

Public Class AboutFormTests

    ''' <summary>
    ''' Calling Show and then pumping pending messages creates the form's handle and its child
    ''' controls, so a test can read their state or send them input.
    ''' </summary>
    Private Shared Function ShowAbout() As AboutForm
        Dim about As New AboutForm()
        about.Show()
        Application.DoEvents()
        Return about
    End Function

    ''' <summary>
    ''' This invokes the protected Control.OnMouseDown through reflection. It raises MouseDown on
    ''' the target as a left click at (5,5) would, without any real mouse input.
    ''' </summary>
    Private Shared Sub MouseDownOn(ByVal target As Control)
        Dim onMouseDown As MethodInfo = GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        onMouseDown.Invoke(target, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    <Fact>
    Public Sub ShowsWithItsLabels()
        Dim about As AboutForm = ShowAbout()
        For Each label As Label In New Label() {about.TitleLabel, about.HeaderLabel, about.DescriptionLabel, about.WebsiteLink}
            Assert.True(label.Visible)
            Assert.NotEqual("", label.Text)
        Next
        Assert.True(about.LogoPictureBox.Visible)
        about.Close()
    End Sub

    <Fact>
    Public Sub EscapeOnTheFocusedLinkClosesThroughKeyPreview()
        Dim about As AboutForm = ShowAbout()
        ' &H100 is WM_KEYDOWN and is aimed at the link's handle. ProcessKeyMessage first offers it
        ' to the form's ProcessKeyPreview, so Escape reaches the form even though the link has
        ' focus. Closing a modeless form disposes it, which is why IsDisposed shows the close
        ' happened.
        Dim message As Message = Message.Create(about.WebsiteLink.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
        Dim processKeyMessage As MethodInfo = GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.Instance Or BindingFlags.NonPublic)
        processKeyMessage.Invoke(about.WebsiteLink, New Object() {message})
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub MouseDownClosesExceptOnTheLink()
        Dim about As AboutForm = ShowAbout()
        ' A mouse-down on the link must leave the form open. Each other control in the list, and
        ' the form itself, must close it.
        MouseDownOn(about.WebsiteLink)
        Assert.False(about.IsDisposed)
        about.Close()

        For Each pick As Func(Of AboutForm, Control) In New Func(Of AboutForm, Control)() {
                Function(f) f, Function(f) f.LogoPictureBox, Function(f) f.TitleLabel,
                Function(f) f.HeaderLabel, Function(f) f.DescriptionLabel}
            ' Each pick needs a fresh form because the previous one was disposed when it closed.
            about = ShowAbout()
            MouseDownOn(pick(about))
            Assert.True(about.IsDisposed)
        Next
    End Sub
End Class
