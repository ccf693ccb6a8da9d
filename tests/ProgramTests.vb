Public Class ProgramTests

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = OpenWindow()
        Click(form.ExitToolStripMenuItem1)
        Assert.True(form.IsDisposed)
    End Sub

    ' The program as started: the power factor typed on AC Amperes is saved when Exit ends it, and
    ' the next window shows it.
    <Fact>
    Public Sub PowerFactorIsKeptAfterExit()
        Dim settings = Job_Helper.My.MySettings.Default
        Try
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       Dim window = Application.OpenForms.OfType(Of FormElectric1)().Single()
                                       window.TabHP.SelectedTab = window.TabACamps
                                       window.TextBox6.Text = ".85"
                                       window.ExitToolStripMenuItem1.PerformClick()
                                   End Sub
            timer.Start()
            Job_Helper.My.MyProject.Application.Run(New String() {})
            settings.Reload()
            Using form = OpenWindow()
                Assert.Equal(".85", form.TextBox6.Text)
            End Using
        Finally
            settings.Reset()
        End Try
    End Sub
End Class
