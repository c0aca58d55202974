Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own with its own message loop, and answers the modal forms
''' (dialogs and message boxes) that the program opens, in order.
''' </summary>
Friend Module Ui

    Private ReadOnly home As String = Path.Combine(Path.GetTempPath(), "quanonix-tests-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Keeps My.Settings away from the user's own (Mono keeps them under HOME), and starts from
    ''' the folder of Browser.exe and its config, as the program must, with the page engine stand-in.
    ''' </summary>
    Sub Prepare()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Directory.CreateDirectory(home)
        Environment.SetEnvironmentVariable("HOME", home)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(home, ".config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(home, ".local/share"))
    End Sub

    ''' <summary>
    ''' Runs body on a new thread while each answer in turn is run on the next modal form that comes
    ''' to the top; returns the text of each form answered (a message box's message).
    ''' </summary>
    Function Run(ByVal body As Action, ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim seen As New List(Of String)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Dim pending As New Queue(Of Action(Of Form))(answers)
                Dim last As Form = Nothing
                Dim candidate As Form = Nothing
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        Dim top As Form = Nothing
                        For Each f As Form In Application.OpenForms
                            If f.Modal AndAlso f.Visible Then top = f
                        Next
                        ' A form is answered on the second tick that finds it on top, inside its own loop.
                        Dim settled As Boolean = top Is candidate
                        candidate = top
                        If top Is Nothing OrElse top Is last OrElse pending.Count = 0 OrElse Not settled Then Return
                        last = top
                        Dim field As FieldInfo = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(If(field Is Nothing, top.Text, CStr(field.GetValue(top))))
                        top.BeginInvoke(pending.Dequeue(), top)
                    End Sub
                timer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                timer.Dispose()
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("A form was left open.")
        If failure IsNot Nothing Then Throw New Exception("The test body failed.", failure)
        Return seen
    End Function

    ''' <summary>
    ''' Runs body on the main window as the program starts it (the offline dialog answered first),
    ''' then closes it; answers and returns the later forms as Run does.
    ''' </summary>
    Function WithBrowser(ByVal body As Action(Of Global.quanonix.Form1), ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim all As New List(Of Action(Of Form)) From {Answer(DialogResult.Cancel)}
        all.AddRange(answers)
        Dim seen = Run(
            Sub()
                Dim browser = Global.quanonix.My.MyProject.Forms.Form1
                browser.Show()
                body(browser)
                browser.Close()
            End Sub, all.ToArray())
        seen.RemoveAt(0)
        Return seen
    End Function

    ''' <summary>Writes a page into the temporary folder and returns its address.</summary>
    Function Page(ByVal name As String, ByVal html As String) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), name)
        System.IO.File.WriteAllText(file, html)
        Return New Uri(file).ToString()
    End Function

    ''' <summary>Answers a dialog or message box with the given result.</summary>
    Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

End Module
