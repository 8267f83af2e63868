''' <summary>
''' Shows a dialog that closes when Escape is pressed or when the form, logo or any of its three
''' labels gets a mouse press, while its link opens a web address.
''' </summary>
Public Class AboutForm


    Private Sub AboutForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub CloseOnMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, LogoPictureBox.MouseDown, TitleLabel.MouseDown, DescriptionLabel.MouseDown, HeaderLabel.MouseDown
        Me.Close()
    End Sub

    Private Sub WebsiteLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebsiteLink.LinkClicked
        ' Passing a URL to Process.Start hands it to the system's default handler for that
        ' address.
        System.Diagnostics.Process.Start("https://mail.google.com/")
    End Sub
End Class
