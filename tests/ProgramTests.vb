''' <summary>
''' Runs the program's menu commands end to end: Exit, About, Calculator, and keeping the power
''' factor after exit. Most tests open a window with OpenWindow and click through Click. The
''' settings test instead starts the whole application and acts from a timer, because
''' Application.Run blocks until its window closes.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = OpenWindow()
        Click(form.ExitToolStripMenuItem1)
        ' The window is disposed once Exit's click returns, so it is not wrapped in Using.
        Assert.True(form.IsDisposed)
    End Sub

    ' The program as started: the power factor typed on AC Amperes is saved when Exit ends it, and
    ' the next window shows it.
    <Fact>
    Public Sub PowerFactorIsKeptAfterExit()
        Dim settings = Job_Helper.My.MySettings.Default
        Try
            Dim timer As New Timer With {.Interval = 100}
            ' The tick runs inside Run's message loop. Stopping the timer first makes it act only
            ' once, and clicking Exit ends Run.
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       Dim window = Application.OpenForms.OfType(Of FormElectric1)().Single()
                                       window.CalculatorTabs.SelectedTab = window.TabACamps
                                       window.TextBox6.Text = ".85"
                                       window.ExitToolStripMenuItem1.PerformClick()
                                   End Sub
            timer.Start()
            Job_Helper.My.MyProject.Application.Run(New String() {})
            ' Reload rereads the stored values, so the new window shows that the value was saved
            ' and not just held in memory.
            settings.Reload()
            Using form = OpenWindow()
                Assert.Equal(".85", form.TextBox6.Text)
            End Using
        Finally
            ' Reset restores the defaults so that later tests see the usual power factor.
            settings.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersion()
        Using form = OpenWindow()
            Dim caption As String = Nothing
            ' The answer callback records the box's caption, and the returned list holds its
            ' message.
            Dim texts = Click(form.AboutJobHelperToolStripMenuItem, Sub(box)
                                                                         caption = box.Text
                                                                         Press(box, "OK")
                                                                     End Sub)
            Assert.Equal("About Job Helper", caption)
            Assert.Equal({"Job Helper version " & GetType(FormElectric1).Assembly.GetName().Version.ToString()}, texts)
        End Using
    End Sub

    ' Calculator starts the calc.exe that PATH leads to: here one that records that it ran.
    <Fact>
    Public Sub CalculatorStartsCalcExe()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim ran = IO.Path.Combine(folder, "ran")
        Dim path = Environment.GetEnvironmentVariable("PATH")
        IO.Directory.CreateDirectory(folder)
        ' A shell script named calc.exe that creates the ran file; chmod makes it runnable.
        IO.File.WriteAllText(IO.Path.Combine(folder, "calc.exe"), "#!/bin/sh" & vbLf & "touch '" & ran & "'" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "calc.exe")).WaitForExit()
        Try
            Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
            Using form = OpenWindow()
                Assert.Empty(Click(form.Button15))
            End Using
            ' Polls up to 40 times at 250 ms, about ten seconds, for the script to run.
            For waited = 1 To 40
                If IO.File.Exists(ran) Then Exit For
                Threading.Thread.Sleep(250)
            Next
            Assert.True(IO.File.Exists(ran))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
