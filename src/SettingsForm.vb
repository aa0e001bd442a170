Public Class SettingsForm

    Public Sub New()
        InitializeComponent()
        'The Windows folder, which FSbuckup reads the hosts file from.
        Label1.Text = Environ("windir")
    End Sub

End Class
