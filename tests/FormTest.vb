Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports ElmeNix._1._0.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, so that the forms' default instances start anew, with
''' the settings at their defaults; answers the dialogs a click opens from a timer.
''' </summary>
Public MustInherit Class FormTest

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As MySettings
        Get
            Return MySettings.Default
        End Get
    End Property

    ''' <summary>Starts the main window and opens Extra > Options.</summary>
    Friend Function OpenOptions() As Form2
        Forms.Form1.Show()
        Forms.Form1.OptionsToolStripMenuItem.PerformClick()
        Return Forms.Form2
    End Function

    ''' <summary>Puts the stand-in opener in stubs/bin first on PATH, once for all tests.</summary>
    Shared Sub New()
        Dim opener = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/bin"))
        Environment.SetEnvironmentVariable("PATH", opener & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>The file that the stand-in opener in stubs/bin writes the pages it is handed to.</summary>
    Private ReadOnly Pages As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' Chooses a language in Options and clicks Download, answering the messages it shows with the
    ''' buttons in turn; returns the messages. The page goes to the stand-in opener.
    ''' </summary>
    Friend Function Download(choice As String, ParamArray buttons As String()) As List(Of String)
        Environment.SetEnvironmentVariable("OPENED_PAGES", Pages)
        Dim options = OpenOptions()
        options.ComboBox1.Text = choice
        Dim shown As New List(Of String)
        Answering(Sub() options.Button2.PerformClick(),
                  buttons.Select(Function(button) New Action(Of Form)(Sub(box)
                                                                          shown.Add(Message(box))
                                                                          Press(box, button)
                                                                      End Sub)).ToArray())
        Return shown
    End Function

    ''' <summary>The pages the opener was handed, waiting a second for it, as it runs on its own.</summary>
    Friend Function Opened() As String()
        Dim deadline = Date.Now.AddSeconds(1)
        Do While IO.File.ReadAllText(Pages) = "" AndAlso Date.Now < deadline
            Thread.Sleep(50)
        Loop
        Return IO.File.ReadAllLines(Pages)
    End Function

    Protected Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         Settings.Reset()
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs click; each modal dialog it opens is handed to the next answer. A dialog beyond the
    ''' answers, or an answer that fails, closes its dialog and fails the test.
    ''' </summary>
    Protected Sub Answering(click As Action, ParamArray answers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim answered As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
                                       If dialog Is Nothing Then Return
                                       answered.Add(dialog)
                                       Dim answer = If(pending.Count > 0, pending.Dequeue(), Sub(extra) Throw New InvalidOperationException("Unexpected dialog: " & If(Message(extra), extra.Text)))
                                       dialog.BeginInvoke(Sub()
                                                              Try
                                                                  answer(dialog)
                                                              Catch ex As Exception
                                                                  failure = ex
                                                                  dialog.Close()
                                                              End Try
                                                          End Sub)
                                   End Sub
            timer.Start()
            click()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.Empty(pending)
    End Sub

    ''' <summary>The text of a message box, as Mono's MessageBox form holds it.</summary>
    Protected Shared Function Message(dialog As Form) As String
        Dim field = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(dialog)))
    End Function

    ''' <summary>Clicks the dialog's button that has this text.</summary>
    Protected Shared Sub Press(dialog As Form, text As String)
        Find(Of Button)(dialog, Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    Protected Shared Function Find(Of T As Control)(parent As Control, match As Func(Of T, Boolean)) As T
        For Each child As Control In parent.Controls
            Dim found = TryCast(child, T)
            If found IsNot Nothing AndAlso match(found) Then Return found
            found = Find(child, match)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Class
