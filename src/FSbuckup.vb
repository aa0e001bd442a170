Imports System
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Offers to back up the hosts file found under the folder shown in SettingsForm.Label1. Button1
''' copies that file's text into Form1's editor, asks where to save a .hfb file and writes it there;
''' Button3 skips the backup and Button2 just closes. Button1, after a successful write, and Button3
''' both set the FSbuckup setting to True. On load the form takes its colours and font from the
''' PBcolor, PFcolor and PFont settings.
''' </summary>
Public Class FSbuckup

    Dim settings As My.MySettings = New My.MySettings
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Create new buckup of HF file.
        Dim hfString As String = My.Computer.FileSystem.ReadAllText(SettingsForm.Label1.Text & "\system32\drivers\etc\hosts")
        Form1.RichTextBox1.Text = hfString
        SettingsForm.TextBox1.Text = ""
        'Save HFB file
        Dim sw As StreamWriter
        Dim dialog As New SaveFileDialog()
        dialog.Filter = "Host File Buckup (*.hfb)|*.hfb|All Files (*.)|*.*"
        dialog.CheckPathExists = True
        dialog.Title = "Save File"
        ' Cancelling exits here, after Form1's editor was already filled and SettingsForm.TextBox1
        ' cleared, but before any file is written or the setting is changed.
        If dialog.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' File.CreateText overwrites an existing file of the chosen name.
            sw = File.CreateText(dialog.FileName)
            sw.Write(Form1.RichTextBox1.Text)
            sw.Flush()
            sw.Close()
        Catch ex As Exception
            ' On failure the method returns before Form1's save controls are disabled or the flag
            ' is set.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' Reached only after the backup file was fully written and closed.
        Form1.ToolStripButton2.Enabled = False
        Form1.SaveToolStripMenuItem.Enabled = False
        My.Settings.FSbuckup = True
        settings.Save()
        Close()
    End Sub

    ''' <summary>
    ''' Only Button1 and Button3 set FSbuckup to True; this button leaves it unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Just close window
        Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Close window and write to settings, not to remind him later
        My.Settings.FSbuckup = True
        Close()
    End Sub

    Private Sub FSbuckup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.PBcolor
        Me.ForeColor = My.Settings.PFcolor
        Me.Font = My.Settings.PFont
        Label1.ForeColor = My.Settings.PFcolor
        Button1.BackColor = My.Settings.PBcolor
        Button2.BackColor = My.Settings.PBcolor
        Button3.BackColor = My.Settings.PBcolor
        Button1.ForeColor = My.Settings.PFcolor
        Button2.ForeColor = My.Settings.PFcolor
        Button3.ForeColor = My.Settings.PFcolor
        Button1.Font = My.Settings.PFont
        Button2.Font = My.Settings.PFont
        Button3.Font = My.Settings.PFont
    End Sub

End Class
