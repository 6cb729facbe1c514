''' <summary>
''' Checks that FrmSettings reads the saved engine from Settings.Default.lblWebSearch and, on
''' Button1, writes the chosen engine back into the label and all three settings. The Apply test
''' opens the dialog through frmMain's Button3 and answers it with Answer, closing it so the click
''' returns before the asserts run.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub LoadPreselectsTheSavedEngine()
        Settings.Default.lblWebSearch = "Dog Pile"
        Using dialog As New FrmSettings()
            dialog.Show()
            Assert.Equal("Dog Pile", dialog.lstSearches.SelectedItem)
        End Using
    End Sub

    <Fact>
    Public Sub ApplySetsTheLabelAndAllThreeSettings()
        Settings.Default.lblWebSearch = "Google"
        Dim label As String = Nothing
        Using form = ShownMain()
            Answer(AddressOf form.Button3.PerformClick, "FrmSettings",
                Sub(window)
                    Dim dialog = CType(window, FrmSettings)
                    ' ASK differs from the Google set beforehand, so each assert proves a write.
                    dialog.lstSearches.SelectedItem = "ASK"
                    dialog.Button1.PerformClick()
                    label = dialog.lblCurrentWebSearch.Text
                    dialog.Close()
                End Sub)
        End Using
        Assert.Equal("ASK", label)
        Assert.Equal("ASK", Settings.Default.lblWebSearch)
        Assert.Equal("Search Images in Web using ASK", Settings.Default.websearchmain)
        Assert.Equal("Search Web using ASK", Settings.Default.imagessearchmain)
    End Sub

End Class
