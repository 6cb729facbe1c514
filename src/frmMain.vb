''' <summary>
''' A form that acts on the text in txtSolution according to which radio option is checked. It can
''' open a file or URL with its associated program, open a folder in Explorer, or run a web or image
''' search. Button1 does the dispatch, and Button4 fills the text box from a file picker so the
''' chosen file can then be opened with Button1. Button3 shows FrmSettings modally and Button2
''' closes this form. The search options pick their engine by comparing the radio button's caption
''' to fixed strings, so any code that sets those captions must use exactly those strings.
''' </summary>
Public Class frmMain

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty box stops here with a prompt, but whitespace-only text is not empty and passes
        ' through.
        If Not txtSolution.Text = "" Then
            ' The options are tested in order, so the first checked one wins.
            If btnOpenFile.Checked = True Then
                Try
                    ' Process.Start with a bare path opens it through the shell's file
                    ' association. A missing file or a file with no association throws and is
                    ' reported as an invalid path.
                    System.Diagnostics.Process.Start(txtSolution.Text)
                Catch ex As Exception
                    MsgBox("Invalid path Provided in the TextBox")
                End Try
            ElseIf btnOpenFolder.Checked = True Then
                Try
                    ' Explorer opens its default folder for a path that isn't there, so check first.
                    If Not System.IO.Directory.Exists(txtSolution.Text) Then Throw New System.IO.DirectoryNotFoundException(txtSolution.Text)
                    ' Explorer is started with the folder path as its argument rather than the
                    ' folder being started directly.
                    System.Diagnostics.Process.Start("explorer.exe", txtSolution.Text)
                Catch ex As Exception
                    MsgBox("No Such Folder Found")
                End Try
            ElseIf btnUrl.Checked = True Then
                Try
                    ' This is the same call as the file branch, but the exception's own message is
                    ' shown.
                    System.Diagnostics.Process.Start(txtSolution.Text)
                Catch ex As Exception
                    MsgBox("Error: " & ex.Message)
                End Try
            ElseIf btnWebSearch.Checked = True Then
                ' The match is exact and case-sensitive. A caption matching none of these strings
                ' falls through every branch, and nothing happens and no message appears.
                If btnWebSearch.Text = "Search Web using Google" Then
                    ' EscapeDataString percent-encodes the text, so "cats & dogs" becomes
                    ' "cats%20%26%20dogs" and spaces or ampersands can't split the query string.
                    System.Diagnostics.Process.Start("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(txtSolution.Text) & "&btnG=Google+Search")
                ElseIf btnWebSearch.Text = "Search Web using Yahoo" Then
                    System.Diagnostics.Process.Start("http://search.yahoo.com/search?p=" & Uri.EscapeDataString(txtSolution.Text) & "&fr=yfp-t-501&toggle=1&cop=mss&ei=UTF-8")
                ElseIf btnWebSearch.Text = "Search Web using ASK" Then
                    System.Diagnostics.Process.Start("http://www.ask.com/web?qsrc=0&o=0&l=dir&q=" & Uri.EscapeDataString(txtSolution.Text))
                ElseIf btnWebSearch.Text = "Search Web using Aol.com" Then
                    System.Diagnostics.Process.Start("http://search.aol.com/aol/search?invocationType=comsearch30&query=" & Uri.EscapeDataString(txtSolution.Text) & "&do=Search")
                ElseIf btnWebSearch.Text = "Search Web using Dog Pile" Then
                    ' Here the text goes into the URL path rather than the query, and the escaping
                    ' turns a slash into %2F so it can't add a path segment.
                    System.Diagnostics.Process.Start("http://www.dogpile.com/dogpile/ws/results/Web/" & Uri.EscapeDataString(txtSolution.Text) & "/1/417/TopNavigation/Relevance/iq=true/zoom=off/_iceUrlFlag=7?_IceUrl=true")
                ElseIf btnWebSearch.Text = "Search Web using Live" Then
                    System.Diagnostics.Process.Start("http://search.live.com/results.aspx?q=" & Uri.EscapeDataString(txtSolution.Text) & "&go=&form=QBLH")
                End If
            ElseIf btnWebSearchImages.Checked = True Then
                ' This mirrors the web-search branch, matching the image-search captions instead.
                If btnWebSearchImages.Text = "Search Images in Web using Google" Then
                    System.Diagnostics.Process.Start("http://images.google.com/images?hl=en&q=" & Uri.EscapeDataString(txtSolution.Text) & "&um=1&ie=UTF-8&sa=N&tab=wi")
                ElseIf btnWebSearchImages.Text = "Search Images in Web using Yahoo" Then
                    System.Diagnostics.Process.Start("http://images.search.yahoo.com/search/images;_ylt=A0oGkkQ.tJxIjdYAIb9XNyoA?ei=UTF-8&p=" & Uri.EscapeDataString(txtSolution.Text) & "&fr2=tab-web&fr=yfp-t-501")
                ElseIf btnWebSearchImages.Text = "Search Images in Web using ASK" Then
                    System.Diagnostics.Process.Start("http://images.ask.com/pictures?qsrc=0&o=0&l=dir&q=" & Uri.EscapeDataString(txtSolution.Text))
                ElseIf btnWebSearchImages.Text = "Search Images in Web using Aol.com" Then
                    System.Diagnostics.Process.Start("http://search.aol.com/aol/image?query=" & Uri.EscapeDataString(txtSolution.Text))
                ElseIf btnWebSearchImages.Text = "Search Images in Web using Dog Pile" Then
                    System.Diagnostics.Process.Start("http://www.dogpile.com/dogpile/ws/results/Images/" & Uri.EscapeDataString(txtSolution.Text) & "/1/417/TopNavigation/Relevance/iq=true/zoom=off/_iceUrlFlag=7?_IceUrl=true")
                ElseIf btnWebSearchImages.Text = "Search Images in Web using Live" Then
                    System.Diagnostics.Process.Start("http://search.live.com/images/results.aspx?q=" & Uri.EscapeDataString(txtSolution.Text) & "&go=&form=QBLH&scope=images")
                End If
            Else
                ' This is reached when a value is present but no option is checked.
                MsgBox("Please select an option.")
            End If
        Else
            MsgBox("Please fill in a Value in the TextBox provied above")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' A new dialog is built on each click, and RestoreDirectory puts the process's current
        ' directory back after it closes.
        Dim newdlg As New OpenFileDialog
        newdlg.Filter = "All Files (*.*)|*.*"
        newdlg.Multiselect = False
        newdlg.RestoreDirectory = True
        ' Cancelling leaves the text box as it was.
        If newdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtSolution.Text = newdlg.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Size = New System.Drawing.Size(420, 310)
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' ShowDialog blocks this form until FrmSettings is closed.
        FrmSettings.ShowDialog()
    End Sub
End Class
