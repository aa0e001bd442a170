Imports ElmeNix._1._0.My

''' <summary>What the program does, each tried through the forms as the main window joins them.</summary>
Public Class ProgramTests
    Inherits FormTest

    ''' <summary>
    ''' Shared by many tests; Assert.Equal on fonts goes through Font.Equals, which compares the
    ''' font's properties rather than the instance.
    ''' </summary>
    Private Shared ReadOnly Serif As New Font("DejaVu Serif", 12)

    ''' <summary>Closes the main window and starts it again, as the next start would.</summary>
    Private Sub StartAgain()
        ' Close disposes the default instance, so the next use of Forms.Form1 builds a fresh form
        ' whose Load reads the current settings again.
        Forms.Form1.Close()
        Forms.Form1.Show()
    End Sub

    ''' <summary>What the next start reads: the settings saved on exit, loaded anew.</summary>
    Private Function Stored() As MySettings
        ' Save runs the SettingsSaving handler; a new MySettings then reads the values back from
        ' storage instead of the ones held in memory.
        Settings.Save()
        Return New MySettings()
    End Function

    ''' <summary>Opens Options, sets what its dialog opens on, clicks the button and answers OK.</summary>
    Private Function Choose(seed As Action(Of Form2), button As Func(Of Form2, Button)) As Form2
        Dim options = OpenOptions()
        ' seed sets the control the dialog opens on, such as OkButton's BackColor, so pressing OK
        ' returns a known value without choosing one inside the dialog.
        seed(options)
        ' Exactly one dialog is expected; Answering fails the test if another appears or the
        ' answer is not used.
        Answering(Sub() button(options).PerformClick(), Sub(dialog) Press(dialog, "OK"))
        Return options
    End Function

    <Fact>
    Public Sub StartShowsTheStoredLook()
        Run(Sub()
                Settings.PBcolor = Color.Navy
                Settings.PFcolor = Color.Yellow
                Settings.EBcolor = Color.Olive
                Settings.EFcolor = Color.Purple
                Settings.EFont = Serif
                ' True marks the backup as already handled, so the notice must stay hidden.
                Settings.FSbuckup = True
                ' Show runs Load, which reads the settings assigned above.
                Forms.Form1.Show()
                Assert.Equal(Color.Navy, Forms.Form1.BackColor)
                Assert.Equal(Color.Navy, Forms.Form1.StatusStrip1.BackColor)
                Assert.Equal(Color.Yellow, Forms.Form1.ToolStrip2.ForeColor)
                Assert.Equal(Color.Olive, Forms.Form1.RichTextBox1.BackColor)
                Assert.Equal(Color.Purple, Forms.Form1.ToolStripTextBox2.ForeColor)
                Assert.Equal(Serif, Forms.Form1.RichTextBox1.Font)
                Assert.False(Forms.FSbuckup.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartShowsTheNotice()
        Run(Sub()
                ' Run has reset the settings, so FSbuckup is False and the notice shows; its
                ' button in PBcolor shows the notice is styled from the same settings.
                Settings.PBcolor = Color.Navy
                Forms.Form1.Show()
                Assert.True(Forms.FSbuckup.Visible)
                Assert.Equal(Color.Navy, Forms.FSbuckup.Button1.BackColor)
            End Sub)
    End Sub

    ''' <summary>A Windows folder of its own with a hosts file, which windir then names.</summary>
    Private Shared Function WindowsFolder() As String
        ' A random folder under the temp path keeps each test's hosts file apart; windir is set
        ' before Run, so the forms read it.
        Dim windows = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(windows, "system32", "drivers", "etc"))
        ' Known hosts content lets the tests recognise it later in the editor and in the backup
        ' file.
        IO.File.WriteAllText(IO.Path.Combine(windows, "system32", "drivers", "etc", "hosts"), "127.0.0.1 test.example")
        Environment.SetEnvironmentVariable("windir", windows)
        Return windows
    End Function

    ''' <summary>A done backup turns the save buttons off, closes the notice and is stored.</summary>
    Private Sub BackupDone(notice As Form, done As Boolean)
        ' Checks both ways: done means both save controls are off, the notice disposed and
        ' FSbuckup stored True; not done means the opposite of each.
        Assert.Equal(Not done, Forms.Form1.ToolStripButton2.Enabled)
        Assert.Equal(Not done, Forms.Form1.SaveToolStripMenuItem.Enabled)
        Assert.Equal(done, notice.IsDisposed)
        Assert.Equal(done, Stored().FSbuckup)
    End Sub

    <Fact>
    Public Sub BackupNowReplacesTheChosenFileWithTheHostsFile()
        ' The backup file already exists, so saving over it brings a replace confirmation as the
        ' second dialog.
        Dim backup = IO.Path.Combine(WindowsFolder(), "hosts.hfb")
        IO.File.WriteAllText(backup, "an older backup")
        Run(Sub()
                Forms.Form1.Show()
                Dim notice = Forms.FSbuckup
                Answering(Sub() notice.Button1.PerformClick(),
                          Sub(save)
                              ' The file-name box is the empty plain ComboBox in the save dialog;
                              ' the exact type check skips subclasses of ComboBox.
                              Find(Of ComboBox)(save, Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.Text = "").Text = backup
                              Press(save, "Save")
                          End Sub,
                          Sub(replace) Press(replace, "OK"))
                ' The hosts file is loaded into the editor as well as copied over the chosen file.
                Assert.Equal("127.0.0.1 test.example", Forms.Form1.RichTextBox1.Text)
                Assert.Equal("127.0.0.1 test.example", IO.File.ReadAllText(backup))
                BackupDone(notice, True)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackupCancelledMarksNothingDoneAndKeepsTheNotice()
        WindowsFolder()
        Run(Sub()
                Forms.Form1.Show()
                Dim notice = Forms.FSbuckup
                ' Cancelling the save dialog must leave the save controls on, the notice open and
                ' nothing stored.
                Answering(Sub() notice.Button1.PerformClick(), Sub(save) Press(save, "Cancel"))
                BackupDone(notice, False)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemindLaterShowsTheNoticeAgain()
        Run(Sub()
                Forms.Form1.Show()
                Dim notice = Forms.FSbuckup
                ' Button2 closes the notice without storing anything, so after a restart FSbuckup
                ' is still False and the notice returns.
                notice.Button2.PerformClick()
                Assert.True(notice.IsDisposed)
                StartAgain()
                Assert.True(Forms.FSbuckup.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub NeverRemindHidesTheNoticeForGood()
        Run(Sub()
                Forms.Form1.Show()
                Dim notice = Forms.FSbuckup
                ' Button3 closes the notice and stores FSbuckup as True.
                notice.Button3.PerformClick()
                Assert.True(notice.IsDisposed)
                ' Stored saves and rereads the settings, so the choice is shown to survive before
                ' the restart proves it takes effect.
                Assert.True(Stored().FSbuckup)
                StartAgain()
                Assert.False(Forms.FSbuckup.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptionsShowsTheStoredChoices()
        Run(Sub()
                Settings.Lezu = "Dutch(Nederlands)"
                Settings.Update_date = False
                Settings.PBcolor = Color.Navy
                Settings.PFont = Serif
                ' Options must open on the stored values: the language box, the update check box,
                ' Button8 in the program back colour and OkButton in the program font.
                Dim options = OpenOptions()
                Assert.True(options.Visible)
                Assert.Equal("Dutch(Nederlands)", options.ComboBox1.Text)
                Assert.False(options.CheckBox1.Checked)
                Assert.Equal(Color.Navy, options.Button8.BackColor)
                Assert.Equal(Serif, options.OkButton.Font)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramBackColourReachesEveryForm()
        Run(Sub()
                ' OkButton's BackColor seeds the colour dialog that Button3 opens for the program
                ' back colour.
                Dim options = Choose(Sub(o) o.OkButton.BackColor = Color.Teal, Function(o) o.Button3)
                ' The targets span many forms, so the chosen colour must reach windows other than
                ' the main one and Options itself.
                Assert.All({Forms.Form1.MenuStrip1.BackColor, Forms.Form1.AboutToolStripMenuItem.BackColor,
                            Forms.FSbuckup.Button3.BackColor, Forms.AboutBox1.BackColor, Forms.Update_checker.Button1.BackColor,
                            Forms.RestoreWizard.CutCtrlXToolStripMenuItem.BackColor, Forms.Registrations_results.Button1.BackColor,
                            Forms.Update_downloader.BackColor, options.BackColor},
                           Sub(target) Assert.Equal(Color.Teal, target))
                Dim saved = Stored()
                Assert.Equal(Color.Teal, saved.PBcolor)
                ' PFcolor was never set; Black after the reload shows the saving handler writes an
                ' unset default as its value, not as an empty colour.
                Assert.Equal(Color.Black, saved.PFcolor)
                ' The restart reads the stored colour back through Load.
                StartAgain()
                Assert.Equal(Color.Teal, Forms.Form1.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsNeverSetKeepTheirDefaultsWhenSaved()
        Run(Sub()
                Dim firstStart As New MySettings()
                firstStart.PBcolor = Color.Teal
                ' As on a first start, when the settings file does not hold it yet.
                firstStart.PropertyValues("PFcolor").SerializedValue = Nothing
                ' The default reads as Black before Save, so any other colour after the reload
                ' would come from saving.
                Assert.Equal(Color.Black, firstStart.PFcolor)
                ' Save goes through SettingsSaving, which assigns each value to itself so PFcolor
                ' is written as Black.
                firstStart.Save()
                Dim nextStart As New MySettings()
                Assert.Equal(Color.Teal, nextStart.PBcolor)
                Assert.Equal(Color.Black, nextStart.PFcolor)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramForeColourReachesEveryForm()
        Run(Sub()
                ' Button4 sets the program fore colour, seeded from OkButton's ForeColor.
                Dim options = Choose(Sub(o) o.OkButton.ForeColor = Color.Maroon, Function(o) o.Button4)
                Assert.All({Forms.Form1.ToolStripStatusLabel6.ForeColor, Forms.Form1.ExitToolStripMenuItem.ForeColor,
                            Forms.FSbuckup.Label1.ForeColor, Forms.FeedbackResults.Label1.ForeColor, Forms.Licensing.ToolStrip1.ForeColor,
                            Forms.AddRemoveHostline.ToolStripMenuItem4.ForeColor, options.CheckBox1.ForeColor},
                           Sub(target) Assert.Equal(Color.Maroon, target))
                Assert.Equal(Color.Maroon, Stored().PFcolor)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramFontReachesEveryForm()
        Run(Sub()
                Dim options = Choose(Sub(o) o.OkButton.Font = Serif, Function(o) o.Button5)
                ' The stored font is compared by name with the seed, while the targets are
                ' compared with the stored font itself.
                Assert.Equal("DejaVu Serif", Settings.PFont.Name)
                Assert.All({Forms.Form1.StatusStrip1.Font, Forms.Form1.GoHomeToolStripMenuItem.Font, Forms.FSbuckup.Button2.Font,
                            Forms.Registration.ToolStrip1.Font, Forms.Updater.Button1.Font, options.Button7.Font},
                           Sub(target) Assert.Equal(Settings.PFont, target))
                Assert.Equal("DejaVu Serif", Stored().PFont.Name)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditorBackColourReachesTheTextAreas()
        Run(Sub()
                ' The editor colour dialogs open on the main window's RichTextBox1, unlike the
                ' program ones seeded from OkButton.
                Choose(Sub(o) Forms.Form1.RichTextBox1.BackColor = Color.Olive, Function(o) o.Button6)
                Assert.All({Forms.Form1.ToolStripTextBox1.BackColor, Forms.Form1.ToolStripTextBox2.BackColor,
                            Forms.RestoreWizard.RichTextBox1.BackColor, Forms.AboutBox1.TextBoxDescription.BackColor},
                           Sub(target) Assert.Equal(Color.Olive, target))
                ' The colour must also be saved, so the next start opens with it.
                Assert.Equal(Color.Olive, Stored().EBcolor)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditorTextColourReachesTheTextAreas()
        Run(Sub()
                Choose(Sub(o) Forms.Form1.RichTextBox1.ForeColor = Color.Purple, Function(o) o.Button7)
                Assert.All({Forms.Form1.ToolStripTextBox1.ForeColor, Forms.Form1.ToolStripTextBox2.ForeColor,
                            Forms.RestoreWizard.RichTextBox1.ForeColor},
                           Sub(target) Assert.Equal(Color.Purple, target))
                Assert.Equal(Color.Purple, Stored().EFcolor)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditorFontReachesTheTextAreas()
        Run(Sub()
                ' Button8 sets the editor font, seeded from RichTextBox1's font.
                Choose(Sub(o) Forms.Form1.RichTextBox1.Font = Serif, Function(o) o.Button8)
                Assert.Equal("DejaVu Serif", Settings.EFont.Name)
                Assert.All({Forms.Form1.RichTextBox1.Font, Forms.Form1.ToolStripTextBox2.Font,
                            Forms.RestoreWizard.RichTextBox1.Font, Forms.AboutBox1.TextBoxDescription.Font},
                           Sub(target) Assert.Equal(Settings.EFont, target))
                Assert.Equal("DejaVu Serif", Stored().EFont.Name)
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadWithoutAChoiceAsksForOne()
        ' The whole message list must be exactly this one prompt.
        Run(Sub() Assert.Equal({"Please select the language that you want to download"}, Download("", "OK")))
    End Sub

    <Fact>
    Public Sub DownloadHandsTheChosenPageToTheOpener()
        ' Dutch is not the language in use, so only one message appears and Single holds.
        Run(Sub() Assert.Contains("download there Nederlands version", Download("Dutch(Nederlands)", "OK").Single()))
        Assert.Equal({"http://nl.downloads.example/downloads.html"}, Opened())
    End Sub

    <Fact>
    Public Sub OkStoresLanguageAndUpdateChoice()
        Run(Sub()
                Dim options = OpenOptions()
                options.ComboBox1.Text = "Russian(Русский)"
                options.CheckBox1.Checked = False
                ' OK stores the language and the update choice, then closes and disposes Options.
                options.OkButton.PerformClick()
                Assert.True(options.IsDisposed)
                Dim saved = Stored()
                Assert.Equal("Russian(Русский)", saved.Lezu)
                Assert.False(saved.Update_date)
            End Sub)
    End Sub

    <Fact>
    Public Sub DefaultSettingsForTheNextStart()
        Run(Sub()
                Settings.PBcolor = Color.Teal
                Settings.EFcolor = Color.Purple
                Settings.PFont = Serif
                Settings.Lezu = "Dutch(Nederlands)"
                Dim options = OpenOptions()
                Forms.Form1.Width = 800
                ' No to the question restores the defaults: Gray, Black, the control default font,
                ' English(Defult) and a width of 462.
                Answering(Sub() options.Button1.PerformClick(), Sub(box) Press(box, "No"))
                Dim saved = Stored()
                Assert.Equal(Color.Gray, saved.PBcolor)
                Assert.Equal(Color.Black, saved.EFcolor)
                Assert.Equal(Control.DefaultFont.Name, saved.PFont.Name)
                Assert.Equal("English(Defult)", saved.Lezu)
                ' The width returning to 462 shows the main window itself is reset, not just the
                ' stored settings.
                Assert.Equal(462, Forms.Form1.Width)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgram()
        Run(Sub()
                Settings.PBcolor = Color.Navy
                Settings.EBcolor = Color.Olive
                Forms.Form1.Show()
                Dim about = Forms.AboutBox1
                ' About is modal, so its checks run inside the answer while it is open;
                ' Assert.Same shows the default instance is the one shown.
                Answering(Sub() Forms.Form1.AboutToolStripMenuItem.PerformClick(),
                          Sub(box)
                              Assert.Same(about, box)
                              Assert.Equal("About SelviZo Host File Editor", about.Text)
                              Assert.Equal("SelviZo Host File Editor", about.LabelProductName.Text)
                              Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                              Assert.Equal("SelviZo", about.LabelCompanyName.Text)
                              Assert.Contains("SelviZo", about.LabelCopyright.Text)
                              Assert.Equal("Host file editor", about.TextBoxDescription.Text)
                              Assert.NotNull(about.LogoPictureBox.Image)
                              Assert.Equal(Color.Navy, about.BackColor)
                              Assert.Equal(Color.Olive, about.TextBoxDescription.BackColor)
                              Press(box, "OK")
                          End Sub)
                ' OK leaves the dialog hidden, as a closed modal dialog is hidden rather than
                ' disposed.
                Assert.False(about.Visible)
            End Sub)
    End Sub

End Class
