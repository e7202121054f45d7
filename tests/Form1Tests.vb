'All tests stay in this one class, so xunit runs them one after another: the copies that
'TheSecondCopyRefusesToRun starts must not be running while Form1 is shown in this process.
Public Class Form1Tests

    'Shows a new Form1 on a thread of its own and runs act once it is shown. A timer answers every
    'message box that opens and notes its title; the titles are returned.
    Private Shared Function Run(act As Action(Of Form1)) As List(Of String)
        Dim titles As New List(Of String)
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(
            Sub()
                Dim form As New Form1()
                Dim closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick,
                    Sub()
                        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            If box IsNot form Then titles.Add(box.Text) : box.Close()
                        Next
                    End Sub
                AddHandler form.Shown,
                    Sub()
                        Try
                            act(form)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        If Not form.IsDisposed Then form.Close()
                    End Sub
                closer.Start()
                Application.Run(form)
                'Sends the closed windows' last requests to X; they would stay on screen otherwise.
                Application.DoEvents()
                closer.Dispose()
            End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(60000), "the window did not close")
        If failure IsNot Nothing Then Throw failure
        Return titles
    End Function

    <Fact>
    Public Sub EachTemplateButtonFillsSelectsAndCopiesItsScript()
        Dim titles = Run(
            Sub(form)
                For Each pair In {Tuple.Create(form.Button3, "PED"), Tuple.Create(form.Button4, "WEAPON"),
                                  Tuple.Create(form.Button5, "PED2"), Tuple.Create(form.Button6, "MYCHEAT"),
                                  Tuple.Create(form.SCRIPT1, "MONEY"), Tuple.Create(form.SCRIPT2, "CAR")}
                    pair.Item1.PerformClick()
                    Dim box = form.RichTextBox1
                    Assert.StartsWith("{$CLEO .cs}", box.Text)
                    Assert.Contains("03A4: name_thread '" & pair.Item2 & "'", box.Text)
                    Assert.Equal(box.Text, box.SelectedText)
                    Assert.Equal(box.Text, Clipboard.GetText())
                Next
            End Sub)
        Assert.Equal(Enumerable.Repeat("CLEO SCRIPT GENERATOR", 6), titles)
    End Sub

    <Fact>
    Public Sub CreditsShowsItsBox()
        Assert.Equal({"Credits"}, Run(Sub(form) form.CREDITSToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Run(Sub(form)
                form.EXITToolStripMenuItem.PerformClick()
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    'Starts a copy of the program the README's way: through the start script at the project's root.
    Private Shared Function StartCopy() As Process
        Return Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "start"))
    End Function

    'Waits for a visible window with the given title and returns its id. xdotool may stop on a
    'window that closes while it looks, so it is asked again each half second.
    Private Shared Function WaitForWindow(title As String) As String
        For attempt = 1 To 120
            Dim tool = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ""^" & title & "$""") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim found = tool.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            tool.WaitForExit()
            If found.Length > 0 Then Return found(0)
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException(title & " did not show")
    End Function

    <Fact>
    Public Sub TheSecondCopyRefusesToRun()
        Dim first = StartCopy()
        Dim second As Process = Nothing
        Try
            WaitForWindow("CLEO SCRIPT GENERATOR")
            second = StartCopy()
            Dim box = WaitForWindow("ERROR")
            Assert.False(second.HasExited)
            'The box may not take keys yet when it first shows, so Enter is pressed until it is answered.
            For attempt = 1 To 30
                Process.Start("xdotool", "keydown --window " & box & " Return").WaitForExit()
                If second.WaitForExit(1000) Then Exit For
            Next
            Assert.True(second.HasExited, "the second copy did not end")
            Assert.False(first.HasExited)
        Finally
            For Each copy In {first, second}
                If copy IsNot Nothing AndAlso Not copy.HasExited Then copy.Kill() : copy.WaitForExit()
            Next
        End Try
    End Sub
End Class
