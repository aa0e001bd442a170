''' <summary>
''' Fills an about dialog with the program's assembly information and styles it from saved settings
''' when it loads; clicking OK closes it.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form and the description box are styled from two separate groups of saved color and
        ' font settings.
        Me.BackColor = My.Settings.PBcolor
        Me.ForeColor = My.Settings.PFcolor
        Me.Font = My.Settings.PFont
        Me.TextBoxDescription.BackColor = My.Settings.EBcolor
        Me.TextBoxDescription.ForeColor = My.Settings.EFcolor
        Me.TextBoxDescription.Font = My.Settings.EFont
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty title falls back to the assembly name with any extension removed, so the
        ' caption still names the program.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
