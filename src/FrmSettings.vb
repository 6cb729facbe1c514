Public Class FrmSettings

    Private Sub FrmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Preselects the list entry whose text matches the label's current text.
        lstSearches.SelectedItem = lblCurrentWebSearch.Text

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An item must be selected here, because calling ToString on a Nothing SelectedItem
        ' throws.
        lblCurrentWebSearch.Text = lstSearches.SelectedItem.ToString

        My.Settings.websearchmain = "Search Images in Web using " & lstSearches.SelectedItem.ToString

        My.Settings.imagessearchmain = "Search Web using " & lstSearches.SelectedItem.ToString

        ' Without Save, both new setting strings would last only for the current run.
        My.Settings.Save()

    End Sub

End Class
