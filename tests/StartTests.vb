''' <summary>
''' Starts the built program under mono and expects it still running after ten seconds, killing it
''' if so. Also shows frmAdvancedSearch to check its button image and that both file and folder
''' options can be checked together.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndKeepsRunning()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AdvancedWindowsRun.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim exited = program.WaitForExit(10000)
            If Not exited Then program.Kill()
            ' An exit within ten seconds counts as a failure at start.
            Assert.False(exited, "the program ended at its start")
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedSearchOpensWithItsImageAndTakesFilesAndFolders()
        Using search As New frmAdvancedSearch()
            search.Show()
            Assert.NotNull(search.Button1.Image)
            search.btnFile.Checked = True
            search.btnFolders.Checked = True
            ' Both stay checked only if the two options do not act as one radio group.
            Assert.True(search.btnFile.Checked AndAlso search.btnFolders.Checked)
        End Using
    End Sub

End Class
