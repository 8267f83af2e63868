' Shows the About dialog as a host program does.
Module Program
    <STAThread>
    Sub Main()
        Dim about As New App.Resources.AboutForm()
        about.ShowDialog()
    End Sub
End Module
