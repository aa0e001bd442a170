<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddHostLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteHostLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddMoreHostLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteMoreHostLinesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewHostFileContentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuckupHostFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreHostFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CleanHostFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddRemoveMoreHostFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowMenuBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpFileContentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicensingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendFeedBackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VideoAndTutorialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DonateThisProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterSelviZoHostFileEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.AddHostLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteHostLineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddMoreHostLinesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteMoreHostLinesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ShowToolStripMenuItem, Me.ExtraToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(446, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddHostLineToolStripMenuItem, Me.DeleteHostLineToolStripMenuItem, Me.AddMoreHostLinesToolStripMenuItem, Me.DeleteMoreHostLinesToolStripMenuItem1, Me.ViewHostFileContentToolStripMenuItem, Me.BuckupHostFileToolStripMenuItem, Me.RestoreHostFileToolStripMenuItem, Me.CleanHostFileToolStripMenuItem, Me.AddRemoveMoreHostFilesToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'AddHostLineToolStripMenuItem
        '
        Me.AddHostLineToolStripMenuItem.Name = "AddHostLineToolStripMenuItem"
        Me.AddHostLineToolStripMenuItem.Text = "Add Host Line"
        '
        'DeleteHostLineToolStripMenuItem
        '
        Me.DeleteHostLineToolStripMenuItem.Name = "DeleteHostLineToolStripMenuItem"
        Me.DeleteHostLineToolStripMenuItem.Text = "Delete Host Line"
        '
        'AddMoreHostLinesToolStripMenuItem
        '
        Me.AddMoreHostLinesToolStripMenuItem.Name = "AddMoreHostLinesToolStripMenuItem"
        Me.AddMoreHostLinesToolStripMenuItem.Text = "Add More Host Lines"
        '
        'DeleteMoreHostLinesToolStripMenuItem1
        '
        Me.DeleteMoreHostLinesToolStripMenuItem1.Name = "DeleteMoreHostLinesToolStripMenuItem1"
        Me.DeleteMoreHostLinesToolStripMenuItem1.Text = "Delete More Host Lines"
        '
        'ViewHostFileContentToolStripMenuItem
        '
        Me.ViewHostFileContentToolStripMenuItem.Name = "ViewHostFileContentToolStripMenuItem"
        Me.ViewHostFileContentToolStripMenuItem.Text = "View Host File Content"
        '
        'BuckupHostFileToolStripMenuItem
        '
        Me.BuckupHostFileToolStripMenuItem.Name = "BuckupHostFileToolStripMenuItem"
        Me.BuckupHostFileToolStripMenuItem.Text = "Buckup Host File"
        '
        'RestoreHostFileToolStripMenuItem
        '
        Me.RestoreHostFileToolStripMenuItem.Name = "RestoreHostFileToolStripMenuItem"
        Me.RestoreHostFileToolStripMenuItem.Text = "Restore Host File"
        '
        'CleanHostFileToolStripMenuItem
        '
        Me.CleanHostFileToolStripMenuItem.Name = "CleanHostFileToolStripMenuItem"
        Me.CleanHostFileToolStripMenuItem.Text = "Clean Host File"
        '
        'AddRemoveMoreHostFilesToolStripMenuItem
        '
        Me.AddRemoveMoreHostFilesToolStripMenuItem.Name = "AddRemoveMoreHostFilesToolStripMenuItem"
        Me.AddRemoveMoreHostFilesToolStripMenuItem.Text = "Add/Remove More Host Files"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolbarToolStripMenuItem, Me.ShowMenuBarToolStripMenuItem})
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Text = "&Show"
        '
        'ShowToolbarToolStripMenuItem
        '
        Me.ShowToolbarToolStripMenuItem.Name = "ShowToolbarToolStripMenuItem"
        Me.ShowToolbarToolStripMenuItem.Text = "Show Toolbar"
        '
        'ShowMenuBarToolStripMenuItem
        '
        Me.ShowMenuBarToolStripMenuItem.Name = "ShowMenuBarToolStripMenuItem"
        Me.ShowMenuBarToolStripMenuItem.Text = "Show Menu Bar"
        '
        'ExtraToolStripMenuItem
        '
        Me.ExtraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ExtraToolStripMenuItem.Name = "ExtraToolStripMenuItem"
        Me.ExtraToolStripMenuItem.Text = "E&xtra"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpFileContentToolStripMenuItem, Me.GoHomeToolStripMenuItem, Me.CheckForUpdateToolStripMenuItem, Me.LicensingToolStripMenuItem, Me.SendFeedBackToolStripMenuItem, Me.SupportToolStripMenuItem, Me.AboutToolStripMenuItem, Me.DonateThisProjectToolStripMenuItem, Me.RegisterSelviZoHostFileEditorToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpFileContentToolStripMenuItem
        '
        Me.HelpFileContentToolStripMenuItem.Name = "HelpFileContentToolStripMenuItem"
        Me.HelpFileContentToolStripMenuItem.Text = "Help File Content"
        '
        'GoHomeToolStripMenuItem
        '
        Me.GoHomeToolStripMenuItem.Name = "GoHomeToolStripMenuItem"
        Me.GoHomeToolStripMenuItem.Text = "Go Home"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Text = "Check For Update"
        '
        'LicensingToolStripMenuItem
        '
        Me.LicensingToolStripMenuItem.Name = "LicensingToolStripMenuItem"
        Me.LicensingToolStripMenuItem.Text = "Licensing"
        '
        'SendFeedBackToolStripMenuItem
        '
        Me.SendFeedBackToolStripMenuItem.Name = "SendFeedBackToolStripMenuItem"
        Me.SendFeedBackToolStripMenuItem.Text = "Send FeedBack"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForumsToolStripMenuItem, Me.VideoAndTutorialsToolStripMenuItem, Me.ContactToolStripMenuItem})
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Text = "Support"
        '
        'ForumsToolStripMenuItem
        '
        Me.ForumsToolStripMenuItem.Name = "ForumsToolStripMenuItem"
        Me.ForumsToolStripMenuItem.Text = "Forums"
        '
        'VideoAndTutorialsToolStripMenuItem
        '
        Me.VideoAndTutorialsToolStripMenuItem.Name = "VideoAndTutorialsToolStripMenuItem"
        Me.VideoAndTutorialsToolStripMenuItem.Text = "Video And Tutorials"
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        Me.ContactToolStripMenuItem.Text = "Contact"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DonateThisProjectToolStripMenuItem
        '
        Me.DonateThisProjectToolStripMenuItem.Name = "DonateThisProjectToolStripMenuItem"
        Me.DonateThisProjectToolStripMenuItem.Text = "Donate This Project"
        '
        'RegisterSelviZoHostFileEditorToolStripMenuItem
        '
        Me.RegisterSelviZoHostFileEditorToolStripMenuItem.Name = "RegisterSelviZoHostFileEditorToolStripMenuItem"
        Me.RegisterSelviZoHostFileEditorToolStripMenuItem.Text = "Register SelviZo Host File Editor"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(446, 25)
        Me.ToolStrip1.TabIndex = 1
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Save"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripTextBox2, Me.AddHostLineToolStripMenuItem1, Me.DeleteHostLineToolStripMenuItem1, Me.AddMoreHostLinesToolStripMenuItem1, Me.DeleteMoreHostLinesToolStripMenuItem2})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(446, 25)
        Me.ToolStrip2.TabIndex = 2
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'AddHostLineToolStripMenuItem1
        '
        Me.AddHostLineToolStripMenuItem1.Name = "AddHostLineToolStripMenuItem1"
        Me.AddHostLineToolStripMenuItem1.Text = "Add"
        '
        'DeleteHostLineToolStripMenuItem1
        '
        Me.DeleteHostLineToolStripMenuItem1.Name = "DeleteHostLineToolStripMenuItem1"
        Me.DeleteHostLineToolStripMenuItem1.Text = "Delete"
        '
        'AddMoreHostLinesToolStripMenuItem1
        '
        Me.AddMoreHostLinesToolStripMenuItem1.Name = "AddMoreHostLinesToolStripMenuItem1"
        Me.AddMoreHostLinesToolStripMenuItem1.Text = "Add More"
        '
        'DeleteMoreHostLinesToolStripMenuItem2
        '
        Me.DeleteMoreHostLinesToolStripMenuItem2.Name = "DeleteMoreHostLinesToolStripMenuItem2"
        Me.DeleteMoreHostLinesToolStripMenuItem2.Text = "Delete More"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 533)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(446, 22)
        Me.StatusStrip1.TabIndex = 3
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 74)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(446, 459)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 555)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelviZo Host File Editor v.1.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddHostLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteHostLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddMoreHostLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMoreHostLinesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHostFileContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuckupHostFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreHostFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CleanHostFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRemoveMoreHostFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMenuBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpFileContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoHomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicensingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendFeedBackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoAndTutorialsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateThisProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterSelviZoHostFileEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AddHostLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteHostLineToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddMoreHostLinesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMoreHostLinesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
