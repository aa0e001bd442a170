''' <summary>
''' Options dialog. Each colour or font change is pushed straight onto the other forms through their
''' VB default instances and then recorded in My.Settings. The language choice goes through the
''' settings field declared at the bottom.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Applies a new panel background colour across the program. Names such as Form1 or FSbuckup
    ''' are VB default instances. Touching a form that was never opened, or was closed and disposed,
    ''' creates a fresh hidden instance that keeps these values until it is shown. A copy of a form
    ''' made with New is a separate object and gets none of these assignments.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The dialog opens on OkButton's colour because OkButton is recoloured below with
        ' everything else. It therefore holds the last accepted choice, or the saved PBcolor that
        ' Form2_Load gave it.
        Colordig.color = OkButton.BackColor
        ' Nothing changes unless the user accepts. On Cancel every control and PBcolor keep their
        ' old values.
        If Colordig.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The colour is copied onto each listed form, button, strip and menu item by name. A
            ' control added to any of these forms stays out of the theme until it gets a line here
            ' and in the matching foreground and font handlers.
            Update_checker.BackColor = (Colordig.color)
            Update_checker.Button1.BackColor = (Colordig.color)
            FSbuckup.BackColor = (Colordig.color)
            FSbuckup.Button1.BackColor = (Colordig.color)
            FSbuckup.Button2.BackColor = (Colordig.color)
            FSbuckup.Button3.BackColor = (Colordig.color)
            ' The numbered ToolStripMenuItem1 to ToolStripMenuItem4 entries are coloured alongside
            ' the named Select All, Copy, Paste and Cut items, so all eight items on that menu
            ' match.
            AddRemoveHostline.SelectAllCtrlAToolStripMenuItem.BackColor = (Colordig.color)
            AddRemoveHostline.ToolStripMenuItem1.BackColor = (Colordig.color)
            AddRemoveHostline.CopyCtrlCToolStripMenuItem.BackColor = (Colordig.color)
            AddRemoveHostline.ToolStripMenuItem2.BackColor = (Colordig.color)
            AddRemoveHostline.PasteCtrlVToolStripMenuItem.BackColor = (Colordig.color)
            AddRemoveHostline.ToolStripMenuItem3.BackColor = (Colordig.color)
            AddRemoveHostline.CutCtrlXToolStripMenuItem.BackColor = (Colordig.color)
            AddRemoveHostline.ToolStripMenuItem4.BackColor = (Colordig.color)
            ' Items inside drop-down menus belong to their owner item's drop-down rather than to
            ' MenuStrip1 itself. That is why each of Form1's menu items is set by name instead of
            ' relying on the strip's colour.
            Form1.ShowToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ShowToolbarToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ShowMenuBarToolStripMenuItem.BackColor = (Colordig.color)
            Form1.StatusStrip1.BackColor = (Colordig.color)
            Form1.AddMoreHostLinesToolStripMenuItem1.BackColor = (Colordig.color)
            Form1.DeleteMoreHostLinesToolStripMenuItem2.BackColor = (Colordig.color)
            Form1.MenuStrip1.BackColor = (Colordig.color)
            Form1.ToolStrip1.BackColor = (Colordig.color)
            Form1.ToolStrip2.BackColor = (Colordig.color)
            Form1.FileToolStripMenuItem.BackColor = (Colordig.color)
            Form1.OpenToolStripMenuItem.BackColor = (Colordig.color)
            Form1.SaveToolStripMenuItem.BackColor = (Colordig.color)
            Form1.SaveAsToolStripMenuItem.BackColor = (Colordig.color)
            Form1.PrintToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ExitToolStripMenuItem.BackColor = (Colordig.color)
            Form1.EditToolStripMenuItem.BackColor = (Colordig.color)
            Form1.AddHostLineToolStripMenuItem.BackColor = (Colordig.color)
            Form1.DeleteHostLineToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ViewHostFileContentToolStripMenuItem.BackColor = (Colordig.color)
            Form1.BuckupHostFileToolStripMenuItem.BackColor = (Colordig.color)
            Form1.RestoreHostFileToolStripMenuItem.BackColor = (Colordig.color)
            Form1.CleanHostFileToolStripMenuItem.BackColor = (Colordig.color)
            Form1.AddRemoveMoreHostFilesToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ExtraToolStripMenuItem.BackColor = (Colordig.color)
            Form1.OptionsToolStripMenuItem.BackColor = (Colordig.color)
            Form1.HelpToolStripMenuItem.BackColor = (Colordig.color)
            Form1.HelpFileContentToolStripMenuItem.BackColor = (Colordig.color)
            Form1.GoHomeToolStripMenuItem.BackColor = (Colordig.color)
            Form1.CheckForUpdateToolStripMenuItem.BackColor = (Colordig.color)
            Form1.LicensingToolStripMenuItem.BackColor = (Colordig.color)
            Form1.SendFeedBackToolStripMenuItem.BackColor = (Colordig.color)
            Form1.SupportToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ForumsToolStripMenuItem.BackColor = (Colordig.color)
            Form1.VideoAndTutorialsToolStripMenuItem.BackColor = (Colordig.color)
            Form1.ContactToolStripMenuItem.BackColor = (Colordig.color)
            Form1.AboutToolStripMenuItem.BackColor = (Colordig.color)
            Form1.DonateThisProjectToolStripMenuItem.BackColor = (Colordig.color)
            Form1.RegisterSelviZoHostFileEditorToolStripMenuItem.BackColor = (Colordig.color)
            Form1.AddHostLineToolStripMenuItem1.BackColor = (Colordig.color)
            Form1.DeleteHostLineToolStripMenuItem1.BackColor = (Colordig.color)
            Form1.AddMoreHostLinesToolStripMenuItem.BackColor = (Colordig.color)
            Form1.DeleteMoreHostLinesToolStripMenuItem1.BackColor = (Colordig.color)
            ' JALNENOFeedback has only its ToolStrip1 changed, here and in the foreground and font
            ' handlers alike. The form itself keeps whatever colours and font it already had.
            JALNENOFeedback.ToolStrip1.BackColor = (Colordig.color)
            FeedbackResults.BackColor = (Colordig.color)
            FeedbackResults.Button1.BackColor = (Colordig.color)
            AboutBox1.BackColor = (Colordig.color)
            Licensing.ToolStrip1.BackColor = (Colordig.color)
            Licensing.BackColor = (Colordig.color)
            Licensing.Button1.BackColor = (Colordig.color)
            Licensing.Button2.BackColor = (Colordig.color)
            Registration.BackColor = (Colordig.color)
            Registration.ToolStrip1.BackColor = (Colordig.color)
            Registration.Button1.BackColor = (Colordig.color)
            Registration.Button2.BackColor = (Colordig.color)
            Registrations_results.BackColor = (Colordig.color)
            Registrations_results.Button1.BackColor = (Colordig.color)
            AddRemoveHostline.BackColor = (Colordig.color)
            AddRemoveHostline.Button1.BackColor = (Colordig.color)
            AddRemoveHostline.Button2.BackColor = (Colordig.color)
            AddRemoveHostline.Button3.BackColor = (Colordig.color)
            ' This dialog and its own buttons are recoloured too, so the change shows at once.
            ' Form2_Load reapplies the saved values the next time the dialog loads.
            Me.BackColor = (Colordig.color)
            OkButton.BackColor = (Colordig.color)
            Button1.BackColor = (Colordig.color)
            Button2.BackColor = (Colordig.color)
            Button3.BackColor = (Colordig.color)
            Button4.BackColor = (Colordig.color)
            Button5.BackColor = (Colordig.color)
            Button6.BackColor = (Colordig.color)
            Button7.BackColor = (Colordig.color)
            Button8.BackColor = (Colordig.color)
            RestoreWizard.BackColor = (Colordig.color)
            RestoreWizard.Button1.BackColor = (Colordig.color)
            RestoreWizard.Button2.BackColor = (Colordig.color)
            RestoreWizard.Button3.BackColor = (Colordig.color)
            Updater.BackColor = (Colordig.color)
            Updater.Button1.BackColor = (Colordig.color)
            Updater.Button2.BackColor = (Colordig.color)
            Update_downloader.BackColor = (Colordig.color)
            RestoreWizard.SelectAllCtrlAToolStripMenuItem.BackColor = (Colordig.color)
            RestoreWizard.CopyCtrlCToolStripMenuItem.BackColor = (Colordig.color)
            RestoreWizard.PasteCtrlVToolStripMenuItem.BackColor = (Colordig.color)
            RestoreWizard.CutCtrlXToolStripMenuItem.BackColor = (Colordig.color)
            ' PBcolor is written only after every control has been updated. Form2_Load reads it
            ' back for this dialog's buttons.
            My.Settings.PBcolor = Colordig.Color
        End If
    End Sub

    ''' <summary>
    ''' Applies a new text colour across the program. Its list is longer than the background
    ''' handler's: CheckBox1, the labels on several forms and Form1's six status labels get a
    ''' ForeColor here but no BackColor in Button3_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The dialog opens on OkButton's current text colour, which follows the last accepted
        ' choice in the same way as the background colour does.
        Colordig1.color = OkButton.ForeColor
        If Colordig1.ShowDialog = Windows.Forms.DialogResult.OK Then
            CheckBox1.ForeColor = (Colordig1.color)
            Update_checker.ForeColor = (Colordig1.color)
            Update_checker.Label1.ForeColor = (Colordig1.color)
            Update_checker.Button1.ForeColor = (Colordig1.color)
            FSbuckup.ForeColor = (Colordig1.color)
            FSbuckup.Button1.ForeColor = (Colordig1.color)
            FSbuckup.Button2.ForeColor = (Colordig1.color)
            FSbuckup.Button3.ForeColor = (Colordig1.color)
            FSbuckup.Label1.ForeColor = (Colordig1.color)
            AddRemoveHostline.SelectAllCtrlAToolStripMenuItem.ForeColor = (Colordig1.color)
            AddRemoveHostline.ToolStripMenuItem1.ForeColor = (Colordig1.color)
            AddRemoveHostline.CopyCtrlCToolStripMenuItem.ForeColor = (Colordig1.color)
            AddRemoveHostline.ToolStripMenuItem2.ForeColor = (Colordig1.color)
            AddRemoveHostline.PasteCtrlVToolStripMenuItem.ForeColor = (Colordig1.color)
            AddRemoveHostline.ToolStripMenuItem3.ForeColor = (Colordig1.color)
            AddRemoveHostline.CutCtrlXToolStripMenuItem.ForeColor = (Colordig1.color)
            AddRemoveHostline.ToolStripMenuItem4.ForeColor = (Colordig1.color)
            Form1.ShowToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ShowToolbarToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ShowMenuBarToolStripMenuItem.ForeColor = (Colordig1.color)
            ' The status strip and each of its labels are set separately, so every label shows the
            ' new colour whatever value it held before.
            Form1.StatusStrip1.ForeColor = (Colordig1.color)
            Form1.ToolStripStatusLabel1.ForeColor = (Colordig1.color)
            Form1.ToolStripStatusLabel2.ForeColor = (Colordig1.color)
            Form1.ToolStripStatusLabel3.ForeColor = (Colordig1.color)
            Form1.ToolStripStatusLabel4.ForeColor = (Colordig1.color)
            Form1.ToolStripStatusLabel5.ForeColor = (Colordig1.color)
            Form1.ToolStripStatusLabel6.ForeColor = (Colordig1.color)
            Form1.AddMoreHostLinesToolStripMenuItem1.ForeColor = (Colordig1.color)
            Form1.DeleteMoreHostLinesToolStripMenuItem2.ForeColor = (Colordig1.color)
            Form1.MenuStrip1.ForeColor = (Colordig1.color)
            Form1.ToolStrip1.ForeColor = (Colordig1.color)
            Form1.ToolStrip2.ForeColor = (Colordig1.color)
            Form1.FileToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.OpenToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.SaveToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.SaveAsToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.PrintToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ExitToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.EditToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.AddHostLineToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.DeleteHostLineToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ViewHostFileContentToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.BuckupHostFileToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.RestoreHostFileToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.CleanHostFileToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.AddRemoveMoreHostFilesToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ExtraToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.OptionsToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.HelpToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.HelpFileContentToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.GoHomeToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.CheckForUpdateToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.LicensingToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.SendFeedBackToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.SupportToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ForumsToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.VideoAndTutorialsToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.ContactToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.AboutToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.DonateThisProjectToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.RegisterSelviZoHostFileEditorToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.AddHostLineToolStripMenuItem1.ForeColor = (Colordig1.color)
            Form1.DeleteHostLineToolStripMenuItem1.ForeColor = (Colordig1.color)
            Form1.AddMoreHostLinesToolStripMenuItem.ForeColor = (Colordig1.color)
            Form1.DeleteMoreHostLinesToolStripMenuItem1.ForeColor = (Colordig1.color)

            JALNENOFeedback.ToolStrip1.ForeColor = (Colordig1.color)
            FeedbackResults.ForeColor = (Colordig1.color)
            FeedbackResults.Button1.ForeColor = (Colordig1.color)
            FeedbackResults.Label1.ForeColor = (Colordig1.color)
            AboutBox1.ForeColor = (Colordig1.color)
            Licensing.ToolStrip1.ForeColor = (Colordig1.color)
            Licensing.ForeColor = (Colordig1.color)
            Licensing.Button1.ForeColor = (Colordig1.color)
            Licensing.Button2.ForeColor = (Colordig1.color)
            Registration.ForeColor = (Colordig1.color)
            Registration.ToolStrip1.ForeColor = (Colordig1.color)
            Registration.Button1.ForeColor = (Colordig1.color)
            Registration.Button2.ForeColor = (Colordig1.color)
            Registrations_results.ForeColor = (Colordig1.color)
            Registrations_results.Label1.ForeColor = (Colordig1.color)
            Registrations_results.Button1.ForeColor = (Colordig1.color)
            AddRemoveHostline.ForeColor = (Colordig1.color)
            AddRemoveHostline.Button1.ForeColor = (Colordig1.color)
            AddRemoveHostline.Button2.ForeColor = (Colordig1.color)
            AddRemoveHostline.Button3.ForeColor = (Colordig1.color)
            ' ForeColor on a form is inherited by child controls that have no value of their own.
            ' This dialog's buttons and CheckBox1 carry explicit values from Form2_Load, so they
            ' are set one by one below.
            Me.ForeColor = (Colordig1.color)
            OkButton.ForeColor = (Colordig1.color)
            Button1.ForeColor = (Colordig1.color)
            Button2.ForeColor = (Colordig1.color)
            Button3.ForeColor = (Colordig1.color)
            Button4.ForeColor = (Colordig1.color)
            Button5.ForeColor = (Colordig1.color)
            Button6.ForeColor = (Colordig1.color)
            Button7.ForeColor = (Colordig1.color)
            Button8.ForeColor = (Colordig1.color)
            RestoreWizard.ForeColor = (Colordig1.color)
            RestoreWizard.Button1.ForeColor = (Colordig1.color)
            RestoreWizard.Button2.ForeColor = (Colordig1.color)
            RestoreWizard.Button3.ForeColor = (Colordig1.color)
            Updater.ForeColor = (Colordig1.color)
            Updater.Button1.ForeColor = (Colordig1.color)
            Updater.Button2.ForeColor = (Colordig1.color)
            Update_downloader.ForeColor = (Colordig1.color)
            RestoreWizard.SelectAllCtrlAToolStripMenuItem.ForeColor = (Colordig1.color)
            RestoreWizard.CopyCtrlCToolStripMenuItem.ForeColor = (Colordig1.color)
            RestoreWizard.PasteCtrlVToolStripMenuItem.ForeColor = (Colordig1.color)
            RestoreWizard.CutCtrlXToolStripMenuItem.ForeColor = (Colordig1.color)
            ' Stored on My.Settings, which is saved when the program exits.
            My.Settings.PFcolor = Colordig1.Color
        End If
    End Sub

    ''' <summary>
    ''' Applies a new panel font. A FontDialog is created on each click and seeded with
    ''' OkButton.Font, so it opens on the font currently in use. The single Font object it returns
    ''' is assigned to every control, so all of them share that one instance.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim dlg As New FontDialog
        dlg.Font = OkButton.Font
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            CheckBox1.Font = dlg.Font
            Update_checker.Font = dlg.Font
            Update_checker.Label1.Font = dlg.Font
            Update_checker.Button1.Font = dlg.Font
            FSbuckup.Font = dlg.Font
            FSbuckup.Button1.Font = dlg.Font
            FSbuckup.Button2.Font = dlg.Font
            FSbuckup.Button3.Font = dlg.Font
            FSbuckup.Label1.Font = dlg.Font
            AddRemoveHostline.SelectAllCtrlAToolStripMenuItem.Font = dlg.Font
            AddRemoveHostline.ToolStripMenuItem1.Font = dlg.Font
            AddRemoveHostline.CopyCtrlCToolStripMenuItem.Font = dlg.Font
            AddRemoveHostline.ToolStripMenuItem2.Font = dlg.Font
            AddRemoveHostline.PasteCtrlVToolStripMenuItem.Font = dlg.Font
            AddRemoveHostline.ToolStripMenuItem3.Font = dlg.Font
            AddRemoveHostline.CutCtrlXToolStripMenuItem.Font = dlg.Font
            AddRemoveHostline.ToolStripMenuItem4.Font = dlg.Font
            Form1.ShowToolStripMenuItem.Font = dlg.Font
            Form1.ShowToolbarToolStripMenuItem.Font = dlg.Font
            Form1.ShowMenuBarToolStripMenuItem.Font = dlg.Font
            Form1.StatusStrip1.Font = dlg.Font
            Form1.ToolStripStatusLabel1.Font = dlg.Font
            Form1.ToolStripStatusLabel2.Font = dlg.Font
            Form1.ToolStripStatusLabel3.Font = dlg.Font
            Form1.ToolStripStatusLabel4.Font = dlg.Font
            Form1.ToolStripStatusLabel5.Font = dlg.Font
            Form1.ToolStripStatusLabel6.Font = dlg.Font
            Form1.AddMoreHostLinesToolStripMenuItem1.Font = dlg.Font
            Form1.DeleteMoreHostLinesToolStripMenuItem2.Font = dlg.Font
            Form1.MenuStrip1.Font = dlg.Font
            Form1.ToolStrip1.Font = dlg.Font
            Form1.ToolStrip2.Font = dlg.Font
            Form1.FileToolStripMenuItem.Font = dlg.Font
            Form1.OpenToolStripMenuItem.Font = dlg.Font
            Form1.SaveToolStripMenuItem.Font = dlg.Font
            Form1.SaveAsToolStripMenuItem.Font = dlg.Font
            Form1.PrintToolStripMenuItem.Font = dlg.Font
            Form1.ExitToolStripMenuItem.Font = dlg.Font
            Form1.EditToolStripMenuItem.Font = dlg.Font
            Form1.AddHostLineToolStripMenuItem.Font = dlg.Font
            Form1.DeleteHostLineToolStripMenuItem.Font = dlg.Font
            Form1.ViewHostFileContentToolStripMenuItem.Font = dlg.Font
            Form1.BuckupHostFileToolStripMenuItem.Font = dlg.Font
            Form1.RestoreHostFileToolStripMenuItem.Font = dlg.Font
            Form1.CleanHostFileToolStripMenuItem.Font = dlg.Font
            Form1.AddRemoveMoreHostFilesToolStripMenuItem.Font = dlg.Font
            Form1.ExtraToolStripMenuItem.Font = dlg.Font
            Form1.OptionsToolStripMenuItem.Font = dlg.Font
            Form1.HelpToolStripMenuItem.Font = dlg.Font
            Form1.HelpFileContentToolStripMenuItem.Font = dlg.Font
            Form1.GoHomeToolStripMenuItem.Font = dlg.Font
            Form1.CheckForUpdateToolStripMenuItem.Font = dlg.Font
            Form1.LicensingToolStripMenuItem.Font = dlg.Font
            Form1.SendFeedBackToolStripMenuItem.Font = dlg.Font
            Form1.SupportToolStripMenuItem.Font = dlg.Font
            Form1.ForumsToolStripMenuItem.Font = dlg.Font
            Form1.VideoAndTutorialsToolStripMenuItem.Font = dlg.Font
            Form1.ContactToolStripMenuItem.Font = dlg.Font
            Form1.AboutToolStripMenuItem.Font = dlg.Font
            Form1.DonateThisProjectToolStripMenuItem.Font = dlg.Font
            Form1.RegisterSelviZoHostFileEditorToolStripMenuItem.Font = dlg.Font
            Form1.AddHostLineToolStripMenuItem1.Font = dlg.Font
            Form1.DeleteHostLineToolStripMenuItem1.Font = dlg.Font
            Form1.AddMoreHostLinesToolStripMenuItem.Font = dlg.Font
            Form1.DeleteMoreHostLinesToolStripMenuItem1.Font = dlg.Font
            ' As in the colour handlers, only the strip of JALNENOFeedback takes the font.
            JALNENOFeedback.ToolStrip1.Font = dlg.Font
            FeedbackResults.Font = dlg.Font
            FeedbackResults.Button1.Font = dlg.Font
            FeedbackResults.Label1.Font = dlg.Font
            AboutBox1.Font = dlg.Font
            Licensing.ToolStrip1.Font = dlg.Font
            Licensing.Font = dlg.Font
            Licensing.Button1.Font = dlg.Font
            Licensing.Button2.Font = dlg.Font
            Registration.Font = dlg.Font
            Registration.ToolStrip1.Font = dlg.Font
            Registration.Button1.Font = dlg.Font
            Registration.Button2.Font = dlg.Font
            Registrations_results.Font = dlg.Font
            Registrations_results.Label1.Font = dlg.Font
            Registrations_results.Button1.Font = dlg.Font
            AddRemoveHostline.Font = dlg.Font
            AddRemoveHostline.Button1.Font = dlg.Font
            AddRemoveHostline.Button2.Font = dlg.Font
            AddRemoveHostline.Button3.Font = dlg.Font
            Me.Font = dlg.Font
            OkButton.Font = dlg.Font
            Button1.Font = dlg.Font
            Button2.Font = dlg.Font
            Button3.Font = dlg.Font
            Button4.Font = dlg.Font
            Button5.Font = dlg.Font
            Button6.Font = dlg.Font
            Button7.Font = dlg.Font
            Button8.Font = dlg.Font
            RestoreWizard.Font = dlg.Font
            RestoreWizard.Button1.Font = dlg.Font
            RestoreWizard.Button2.Font = dlg.Font
            RestoreWizard.Button3.Font = dlg.Font
            Updater.Font = dlg.Font
            Updater.Button1.Font = dlg.Font
            Updater.Button2.Font = dlg.Font
            Update_downloader.Font = dlg.Font
            RestoreWizard.SelectAllCtrlAToolStripMenuItem.Font = dlg.Font
            RestoreWizard.CopyCtrlCToolStripMenuItem.Font = dlg.Font
            RestoreWizard.PasteCtrlVToolStripMenuItem.Font = dlg.Font
            RestoreWizard.CutCtrlXToolStripMenuItem.Font = dlg.Font
            ' PFont holds the Font object itself. Form2_Load assigns it back to this dialog's
            ' controls when the dialog next loads.
            My.Settings.PFont = dlg.Font
        End If
    End Sub

    ''' <summary>
    ''' Editor background colour. It applies only to the text areas: Form1's RichTextBox1 and its
    ''' two tool strip text boxes, RestoreWizard's RichTextBox1 and AboutBox1's description box. The
    ''' seed comes from Form1.RichTextBox1, which also creates Form1's default instance if none
    ''' exists.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        eColordig.color = Form1.RichTextBox1.BackColor
        If eColordig.ShowDialog = Windows.Forms.DialogResult.OK Then

            AboutBox1.TextBoxDescription.BackColor = (eColordig.color)
            Form1.ToolStripTextBox1.BackColor = (eColordig.color)
            Form1.ToolStripTextBox2.BackColor = (eColordig.color)
            Form1.RichTextBox1.BackColor = (eColordig.color)
            RestoreWizard.RichTextBox1.BackColor = (eColordig.color)
            ' Form2_Load does not read EBcolor. In this dialog the value is applied only through
            ' this handler.
            My.Settings.EBcolor = eColordig.Color
        End If
    End Sub

    ''' <summary>
    ''' Editor text colour for the same five text areas, seeded from the current foreground of
    ''' Form1.RichTextBox1.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        eColordig1.color = Form1.RichTextBox1.ForeColor
        If eColordig1.ShowDialog = Windows.Forms.DialogResult.OK Then

            AboutBox1.TextBoxDescription.ForeColor = (eColordig1.color)
            Form1.ToolStripTextBox1.ForeColor = (eColordig1.color)
            Form1.ToolStripTextBox2.ForeColor = (eColordig1.color)
            Form1.RichTextBox1.ForeColor = (eColordig1.color)
            RestoreWizard.RichTextBox1.ForeColor = (eColordig1.color)
            My.Settings.EFcolor = eColordig1.Color
        End If
    End Sub

    ''' <summary>
    ''' Editor font for the same five text areas. Panels, buttons and menus keep PFont.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim dlg As New FontDialog
        dlg.Font = Form1.RichTextBox1.Font
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            AboutBox1.TextBoxDescription.Font = (dlg.Font)
            Form1.ToolStripTextBox1.Font = (dlg.Font)
            Form1.ToolStripTextBox2.Font = (dlg.Font)
            Form1.RichTextBox1.Font = (dlg.Font)
            RestoreWizard.RichTextBox1.Font = (dlg.Font)
            My.Settings.EFont = dlg.Font
        End If

    End Sub

    ''' <summary>
    ''' Restores this dialog's state from settings: the language text, the update checkbox, and the
    ''' P-prefixed colours and font on its own controls.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Lezu comes from the settings field. If it is empty the box shows no text, and Button2
        ' then asks the user to pick a language.
        ComboBox1.Text = settings.Lezu
        ' The If/ElseIf pair amounts to copying the Boolean Update_date into CheckBox1.Checked.
        ' One of the two branches always runs.
        If My.Settings.Update_date = True Then
            CheckBox1.Checked = True
        ElseIf My.Settings.Update_date = False Then
            CheckBox1.Checked = False
        End If
        ' Only this dialog's controls are themed on load. The other forms named in the Click
        ' handlers are not touched here.
        Me.BackColor = My.Settings.PBcolor
        Me.ForeColor = My.Settings.PFcolor
        ' The form's ForeColor and Font are set first so that controls without their own values
        ' inherit them. CheckBox1 and the buttons are then set explicitly anyway.
        Me.Font = My.Settings.PFont
        CheckBox1.ForeColor = My.Settings.PFcolor
        CheckBox1.Font = My.Settings.PFont
        OkButton.BackColor = My.Settings.PBcolor
        OkButton.ForeColor = My.Settings.PFcolor
        OkButton.Font = My.Settings.PFont
        Button1.BackColor = My.Settings.PBcolor
        Button1.ForeColor = My.Settings.PFcolor
        Button1.Font = My.Settings.PFont
        Button2.BackColor = My.Settings.PBcolor
        Button2.ForeColor = My.Settings.PFcolor
        Button2.Font = My.Settings.PFont
        Button3.BackColor = My.Settings.PBcolor
        Button3.ForeColor = My.Settings.PFcolor
        Button3.Font = My.Settings.PFont
        Button4.BackColor = My.Settings.PBcolor
        Button4.ForeColor = My.Settings.PFcolor
        Button4.Font = My.Settings.PFont
        Button5.BackColor = My.Settings.PBcolor
        Button5.ForeColor = My.Settings.PFcolor
        Button5.Font = My.Settings.PFont
        Button6.BackColor = My.Settings.PBcolor
        Button6.ForeColor = My.Settings.PFcolor
        Button6.Font = My.Settings.PFont
        Button7.BackColor = My.Settings.PBcolor
        Button7.ForeColor = My.Settings.PFcolor
        Button7.Font = My.Settings.PFont
        Button8.BackColor = My.Settings.PBcolor
        Button8.ForeColor = My.Settings.PFcolor
        Button8.Font = My.Settings.PFont

    End Sub

    ''' <summary>
    ''' Opens a download page for the chosen language. ComboBox1.Text is compared to four fixed
    ''' labels, including the native-script names. If the combo's items are edited, these literals
    ''' must stay in step. Text that matches none of them and is not empty does nothing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text = "English(Defult)" Then
            ' Only the English choice asks for confirmation first. eng holds the MsgBox result,
            ' and Cancel, which closing the box also returns, falls into the empty branch and does
            ' nothing.
            Dim eng = MsgBox("You are currently using the english version . Do you want to download it anywhay ? Click ok to download it , click cancel to cancel the operation", MsgBoxStyle.OkCancel)
            If eng = vbOK Then
                MsgBox("Your browser will open SelviZo Downloads page , you can download there English version of this program", MsgBoxStyle.Information)
                ' On .NET Framework, Process.Start with a URL string goes through the shell, which
                ' opens it in the default browser.
                Process.Start("http://downloads.example/downloads.html")

            ElseIf eng = vbCancel Then
            End If
        ElseIf ComboBox1.Text = "Armenian(Հայերեն)" Then
            MsgBox("Your browser will open SelviZo Downloads page , you can download there Armenian version of this program", MsgBoxStyle.Information)
            Process.Start("http://am.downloads.example/1350138114081378138114041398140014101396139813811408.html")
        ElseIf ComboBox1.Text = "Dutch(Nederlands)" Then
            MsgBox("Your browser will open SelviZo Downloads page , you can download there Nederlands version of this program", MsgBoxStyle.Information)
            Process.Start("http://nl.downloads.example/downloads.html")
        ElseIf ComboBox1.Text = "Russian(Русский)" Then
            MsgBox("Your browser will open SelviZo Downloads page , you can download there Russian version of this program", MsgBoxStyle.Information)
            Process.Start("http://ru.downloads.example/10471072107510881091107910821080.html")
        ElseIf ComboBox1.Text = Nothing Then
            ' In VB, comparing a String to Nothing with = treats Nothing as an empty string. This
            ' branch therefore runs when the box is blank, for example when Lezu held no text at
            ' load.
            MsgBox("Please select the language that you want to download", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Stores the language and the update flag, then closes. Colour and font choices were already
    ''' applied by their own buttons. Closing the window another way keeps those, but leaves Lezu
    ''' and Update_date unchanged.
    ''' </summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' Lezu is written and saved through the settings field.
        settings.Lezu = ComboBox1.Text
        ' settings is the My.Settings object itself. Save therefore writes every setting changed
        ' so far in this run, including the colours and fonts, not only Lezu.
        settings.Save()
        ' Update_date is assigned after the Save above. It reaches disk with the later save of
        ' My.Settings, not with this one.
        If CheckBox1.Checked = True Then
            My.Settings.Update_date = True
        ElseIf CheckBox1.Checked = False Then
            My.Settings.Update_date = False
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the appearance to defaults. Yes and No write the same values, and only Yes restarts
    ''' the program. Cancel, or closing the box, changes nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim loadsettings = MsgBox("To load defult settings , you have to restart the program ,click yes to restart now , click no to load defult settings next time when you will start the program , click cancel to cancel the operation", MsgBoxStyle.YesNoCancel)
        If loadsettings = vbYes Then
            ' Defaults are gray panels with black text and a light gray editor background with
            ' black text. DefaultFont is the shared default font of Windows Forms controls.
            My.Settings.PBcolor = Color.Gray
            My.Settings.PFcolor = Color.Black
            My.Settings.EBcolor = Color.LightGray
            My.Settings.EFcolor = Color.Black
            My.Settings.PFont = DefaultFont
            My.Settings.EFont = DefaultFont
            ' Form1 is resized directly on the running window to 462 by 593. No line here
            ' reapplies colours or fonts, so with No the controls already themed keep their
            ' current look for now.
            Form1.Width = 462
            Form1.Height = 593
            ' Stte receives the WindowState of this options dialog, the window that is active when
            ' the button is clicked.
            My.Settings.Stte = Me.WindowState
            ' This literal must match the English label in Button2_Click exactly for that branch
            ' to recognise it later.
            settings.Lezu = "English(Defult)"
            ' Saving before Application.Restart puts the defaults on disk for the new process to
            ' load. Restart then closes the open forms and starts a new instance.
            settings.Save()
            Application.Restart()

        ElseIf loadsettings = vbNo Then
            ' Same block as the Yes branch minus the restart. Any default added to one branch
            ' needs the same line in the other, or the two choices would leave different settings.
            My.Settings.PBcolor = Color.Gray
            My.Settings.PFcolor = Color.Black
            My.Settings.EBcolor = Color.LightGray
            My.Settings.EFcolor = Color.Black
            My.Settings.PFont = DefaultFont
            My.Settings.EFont = DefaultFont
            Form1.Width = 462
            Form1.Height = 593
            My.Settings.Stte = Me.WindowState
            settings.Lezu = "English(Defult)"
            ' Without a restart, the defaults are on disk but the open windows are only partly
            ' updated. Form1's size changes now, while the colours and fonts already applied stay
            ' as they are.
            settings.Save()
        ElseIf loadsettings = vbCancel Then
        End If
    End Sub
    ''' <summary>
    ''' The My.Settings default instance. A separate MySettings object would lose the language at
    ''' exit, where My.Settings is saved and Mono writes every setting, the unchanged ones too.
    ''' </summary>
    Private settings As My.MySettings = My.Settings

End Class
