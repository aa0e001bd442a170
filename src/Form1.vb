''' <summary>
''' Applies the stored look when the main window loads and opens other windows from its menu. The
''' program colours and font (PBcolor, PFcolor, PFont) go to the form and its menu, tool and status
''' strips. The editor ones (EBcolor, EFcolor, EFont) go to the rich text box and both tool-strip
''' text boxes. The backup notice follows, and About opens as a modal dialog.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.PBcolor
        Me.ForeColor = My.Settings.PFcolor
        Me.Font = My.Settings.PFont
        MenuStrip1.BackColor = My.Settings.PBcolor
        ToolStrip1.BackColor = My.Settings.PBcolor
        ToolStrip2.BackColor = My.Settings.PBcolor
        StatusStrip1.BackColor = My.Settings.PBcolor
        MenuStrip1.ForeColor = My.Settings.PFcolor
        ToolStrip1.ForeColor = My.Settings.PFcolor
        ToolStrip2.ForeColor = My.Settings.PFcolor
        StatusStrip1.ForeColor = My.Settings.PFcolor
        MenuStrip1.Font = My.Settings.PFont
        ToolStrip1.Font = My.Settings.PFont
        ToolStrip2.Font = My.Settings.PFont
        StatusStrip1.Font = My.Settings.PFont
        ' Text-entry controls take the editor settings, not the program ones, so the editing areas
        ' can differ from the window around them.
        RichTextBox1.BackColor = My.Settings.EBcolor
        ToolStripTextBox1.BackColor = My.Settings.EBcolor
        ToolStripTextBox2.BackColor = My.Settings.EBcolor
        RichTextBox1.ForeColor = My.Settings.EFcolor
        ToolStripTextBox1.ForeColor = My.Settings.EFcolor
        ToolStripTextBox2.ForeColor = My.Settings.EFcolor
        RichTextBox1.Font = My.Settings.EFont
        ToolStripTextBox1.Font = My.Settings.EFont
        ToolStripTextBox2.Font = My.Settings.EFont
        'First start: offer a backup of the host file until one is made or refused.
        If My.Settings.FSbuckup = False Then
            ' Shown modeless, so Load returns and the main window appears with the notice over it.
            FSbuckup.Show()
        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        'Shown modeless: Options' "Load defult settings" restarts the program from inside it.
        Form2.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Modal: the menu click does not return until the About box is closed.
        AboutBox1.ShowDialog()
    End Sub

End Class
