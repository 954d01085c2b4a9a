' One class, so that its tests run one after another and never show two windows at once.
Public Class Form1Tests
    Implements IDisposable

    Public Sub New()
        ' Mono's WebBrowser picks its engine when the form is made: the stand-in in stubs/.
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
    End Sub

    <Fact>
    Public Sub StartShowsTheWindowAndQuitEndsTheProcess()
        Dim exe = GetType(Form1).Assembly.Location
        Dim app = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Try
            Dim window = ""
            For tries = 1 To 60
                window = Xdotool("search --onlyvisible --name ""^SolviVel WebMail$""")
                If window <> "" Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.NotEqual("", window)
            Threading.Thread.Sleep(1000)
            ' Quit sits right of "WebMail Services" in the menu bar.
            Xdotool("mousemove --window " & window & " 183 12 click 1")
            Assert.True(app.WaitForExit(5000), "Quit did not end the program")
            Assert.Equal(0, app.ExitCode)
        Finally
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub GmailLoadsItsSiteIntoTheBrowser()
        Using form As New Form1
            form.Show()
            ClickMenu(form, "WebMail Services", "Gmail")
            Assert.Equal(New Uri("http://mail.google.com/"), form.Controls.OfType(Of WebBrowser)().Single().Url)
        End Using
    End Sub

    <Fact>
    Public Sub YahooMailReplacesTheOpenPageInTheSameBrowser()
        Using form As New Form1
            form.Show()
            ClickMenu(form, "WebMail Services", "Gmail")
            ClickMenu(form, "WebMail Services", "Yahoo Mail")
            Assert.Equal(New Uri("http://mail.yahoo.com/"), form.Controls.OfType(Of WebBrowser)().Single().Url)
        End Using
    End Sub

    ' Lets Mono take down the window of a disposed form before the next test looks for one.
    Public Sub Dispose() Implements IDisposable.Dispose
        Application.DoEvents()
    End Sub

    Private Shared Sub ClickMenu(ByVal form As Form, ByVal ParamArray path As String())
        Dim items = form.MainMenuStrip.Items
        Dim item As ToolStripMenuItem = Nothing
        For Each caption In path
            item = items.OfType(Of ToolStripMenuItem)().Single(Function(i) i.Text = caption)
            items = item.DropDownItems
        Next
        item.PerformClick()
    End Sub

    Private Shared Function Xdotool(ByVal arguments As String) As String
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using run = Process.Start(info)
            Dim output = run.StandardOutput.ReadToEnd()
            run.WaitForExit()
            Return If(output.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault(), "").Trim()
        End Using
    End Function

End Class
