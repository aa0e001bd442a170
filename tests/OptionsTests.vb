''' <summary>The harmless mistakes the Options dialog checks for leave everything as it was.</summary>
Public Class OptionsTests
    Inherits FormTest

    ''' <summary>
    ''' Joins the six stored look settings with what the menu strip and editor actually show into
    ''' one string, so a single equality check catches a change in either the settings or the
    ''' controls.
    ''' </summary>
    Private Function Look() As String
        Dim editor = Forms.Form1.RichTextBox1
        Return String.Join("|", Settings.PBcolor, Settings.PFcolor, Settings.PFont, Settings.EBcolor, Settings.EFcolor, Settings.EFont,
                           Forms.Form1.MenuStrip1.BackColor, Forms.Form1.MenuStrip1.ForeColor, Forms.Form1.MenuStrip1.Font,
                           editor.BackColor, editor.ForeColor, editor.Font)
    End Function

    <Theory>
    <InlineData("Button3")>
    <InlineData("Button4")>
    <InlineData("Button5")>
    <InlineData("Button6")>
    <InlineData("Button7")>
    <InlineData("Button8")>
    Public Sub CancelInAColourOrFontDialogChangesNothing(button As String)
        Run(Sub()
                Dim options = OpenOptions()
                Dim before = Look()
                ' Each button opens one colour or font dialog; Cancel in it must leave settings
                ' and controls exactly as Look saw them before the click.
                Answering(Sub() CType(options.Controls.Find(button, True).Single(), Button).PerformClick(), Sub(dialog) Press(dialog, "Cancel"))
                Assert.Equal(before, Look())
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadOfTheLanguageInUseCanBeCancelled()
        ' English is the language in use after Run resets the settings, so Download asks about it
        ' first; Cancel ends there, and Opened, checked after Run returns, must stay empty after
        ' its one-second wait.
        Run(Sub() Assert.StartsWith("You are currently using the english version", Download("English(Defult)", "Cancel").Single()))
        Assert.Empty(Opened())
    End Sub

    <Theory>
    <InlineData("English(Defult)", "English", "http://downloads.example/downloads.html")>
    <InlineData("Armenian(Հայերեն)", "Armenian", "http://am.downloads.example/1350138114081378138114041398140014101396139813811408.html")>
    <InlineData("Russian(Русский)", "Russian", "http://ru.downloads.example/10471072107510881091107910821080.html")>
    Public Sub DownloadNamesTheChosenLanguageAndOpensItsPage(choice As String, language As String, page As String)
        ' The language in use is asked about first.
        Dim buttons = If(choice = "English(Defult)", {"OK", "OK"}, {"OK"})
        ' Only the last message names the language to download; the page is checked outside Run
        ' because the opener writes it on its own.
        Run(Sub() Assert.Contains("download there " & language & " version", Download(choice, buttons).Last()))
        Assert.Equal({page}, Opened())
    End Sub

    <Fact>
    Public Sub CancelOnDefaultSettingsChangesNothing()
        Run(Sub()
                Settings.PBcolor = Color.Teal
                Settings.Lezu = "Dutch(Nederlands)"
                Dim options = OpenOptions()
                ' The width is changed after the window opens, so a restore of the window would
                ' show.
                Forms.Form1.Width = 800
                ' Button1 asks before restoring defaults; Cancel must keep the altered colour,
                ' language and width.
                Answering(Sub() options.Button1.PerformClick(), Sub(box) Press(box, "Cancel"))
                Assert.Equal(Color.Teal, Settings.PBcolor)
                Assert.Equal("Dutch(Nederlands)", Settings.Lezu)
                Assert.Equal(800, Forms.Form1.Width)
            End Sub)
    End Sub

End Class
