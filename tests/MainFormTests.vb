''' <summary>
''' Checks frmMain's Button1 for each option. An Opener records what the program launches, MessageOf
''' reads the message box that a failure shows, and Answer replies to the browse dialog. Each test
''' makes its own form with ShownMain. Opener makes its temporary folder the current directory until
''' it is disposed, so both share one Using block. A radio button in GroupBox1 picks the action, and
''' txtSolution holds the input, before the click.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Each row gives the option, the name the program is expected to launch, the typed text and
    ''' the expected arguments. A folder is passed to explorer.exe, while a file or address is
    ''' launched by its own name with no arguments, which records as an empty string.
    ''' </summary>
    <Theory>
    <InlineData("btnOpenFile", "tool.sh", "tool.sh", "")>
    <InlineData("btnOpenFolder", "explorer.exe", "/tmp", "/tmp")>
    <InlineData("btnUrl", "http://example.com/page", "http://example.com/page", "")>
    Public Sub OptionOpensTheResource(optionName As String, opened As String, resource As String, arguments As String)
        Using opener As New Opener(), form = ShownMain()
            ' The recorder must exist before the click, because the launch looks the name up in
            ' the Opener's folder first.
            opener.Place(opened)
            form.txtSolution.Text = resource
            ' Controls(optionName) finds the radio button by control name; a name missing from
            ' GroupBox1 gives Nothing and the test fails here.
            CType(form.GroupBox1.Controls(optionName), RadioButton).Checked = True
            form.Button1.PerformClick()
            Assert.Equal(arguments, opener.Opened())
        End Using
    End Sub

    ''' <summary>
    ''' Every expected address carries "cats &amp; dogs" with the space as %20 and the ampersand as
    ''' %26, so the engine's template and the escaped query must match exactly.
    ''' </summary>
    <Theory>
    <InlineData("Google", "Web", "http://www.google.com/search?hl=en&q=cats%20%26%20dogs&btnG=Google+Search")>
    <InlineData("Yahoo", "Web", "http://search.yahoo.com/search?p=cats%20%26%20dogs&fr=yfp-t-501&toggle=1&cop=mss&ei=UTF-8")>
    <InlineData("ASK", "Web", "http://www.ask.com/web?qsrc=0&o=0&l=dir&q=cats%20%26%20dogs")>
    <InlineData("Aol.com", "Web", "http://search.aol.com/aol/search?invocationType=comsearch30&query=cats%20%26%20dogs&do=Search")>
    <InlineData("Dog Pile", "Web", "http://www.dogpile.com/dogpile/ws/results/Web/cats%20%26%20dogs/1/417/TopNavigation/Relevance/iq=true/zoom=off/_iceUrlFlag=7?_IceUrl=true")>
    <InlineData("Live", "Web", "http://search.live.com/results.aspx?q=cats%20%26%20dogs&go=&form=QBLH")>
    <InlineData("Google", "Images", "http://images.google.com/images?hl=en&q=cats%20%26%20dogs&um=1&ie=UTF-8&sa=N&tab=wi")>
    <InlineData("Yahoo", "Images", "http://images.search.yahoo.com/search/images;_ylt=A0oGkkQ.tJxIjdYAIb9XNyoA?ei=UTF-8&p=cats%20%26%20dogs&fr2=tab-web&fr=yfp-t-501")>
    <InlineData("ASK", "Images", "http://images.ask.com/pictures?qsrc=0&o=0&l=dir&q=cats%20%26%20dogs")>
    <InlineData("Aol.com", "Images", "http://search.aol.com/aol/image?query=cats%20%26%20dogs")>
    <InlineData("Dog Pile", "Images", "http://www.dogpile.com/dogpile/ws/results/Images/cats%20%26%20dogs/1/417/TopNavigation/Relevance/iq=true/zoom=off/_iceUrlFlag=7?_IceUrl=true")>
    <InlineData("Live", "Images", "http://search.live.com/images/results.aspx?q=cats%20%26%20dogs&go=&form=QBLH&scope=images")>
    Public Sub SearchOpensTheChosenEnginesAddress(engine As String, kind As String, address As String)
        ' Both settings are written before the form is created, in the wording the settings dialog
        ' stores for an engine.
        Settings.Default.imagessearchmain = "Search Web using " & engine
        Settings.Default.websearchmain = "Search Images in Web using " & engine
        Using opener As New Opener(), form = ShownMain()
            ' Place makes a folder for each segment of the address, so the whole URL becomes a
            ' script path inside the Opener folder.
            opener.Place(address)
            form.txtSolution.Text = "cats & dogs"
            ' Any kind other than "Web" picks the image search button.
            Dim search = If(kind = "Web", form.btnWebSearch, form.btnWebSearchImages)
            search.Checked = True
            form.Button1.PerformClick()
            ' Opened waits up to ten seconds for the record and throws if no script ran, so a
            ' wrong address fails the test.
            Assert.Equal("", opener.Opened())
        End Using
    End Sub

    <Theory>
    <InlineData("", "btnOpenFile", "Please fill in a Value in the TextBox provied above")>
    <InlineData("/no/such/file", "btnOpenFile", "Invalid path Provided in the TextBox")>
    <InlineData("http://nothing.opens/this", "btnUrl", "Error: ")>
    <InlineData("/no/such/folder", "btnOpenFolder", "No Such Folder Found")>
    Public Sub FailuresAreToldInAMessage(resource As String, optionName As String, message As String)
        Using opener As New Opener(), form = ShownMain()
            opener.Place("explorer.exe")
            form.txtSolution.Text = resource
            CType(form.GroupBox1.Controls(optionName), RadioButton).Checked = True
            ' StartsWith is needed because the address failure only begins with "Error: " and the
            ' rest of its text depends on the error.
            Assert.StartsWith(message, MessageOf(form.Button1))
        End Using
    End Sub

    ''' <summary>
    ''' An engine name that matches none shows no message box, so MessageOf's timer never finds one
    ''' and it returns Nothing.
    ''' </summary>
    <Fact>
    Public Sub SearchWithNoMatchingEngineOpensNothingAndSaysNothing()
        Using form = ShownMain()
            form.txtSolution.Text = "cats"
            form.btnWebSearch.Text = "Search Web using Nobody"
            form.btnWebSearch.Checked = True
            Assert.Null(MessageOf(form.Button1))
        End Using
    End Sub

    ''' <summary>
    ''' GetTempFileName creates a real, empty file for the dialog to choose; it is deleted once the
    ''' form is gone.
    ''' </summary>
    <Fact>
    Public Sub BrowseFillsTheBoxOnOkAndLeavesItOnCancel()
        Dim chosen = Path.GetTempFileName()
        Using form = ShownMain()
            form.txtSolution.Text = "typed"
            Answer(AddressOf form.Button4.PerformClick, "DialogForm", Sub(dialog) ButtonOf(dialog, "Cancel").PerformClick())
            Assert.Equal("typed", form.txtSolution.Text)
            Answer(AddressOf form.Button4.PerformClick, "DialogForm",
                Sub(dialog)
                    ' The dialog's active control is taken to be its file name box.
                    dialog.ActiveControl.Text = chosen
                    ButtonOf(dialog, "Open").PerformClick()
                End Sub)
            Assert.Equal(chosen, form.txtSolution.Text)
        End Using
        File.Delete(chosen)
    End Sub

    <Fact>
    Public Sub CancelClosesTheWindow()
        Dim form = ShownMain()
        form.Button2.PerformClick()
        ' Closing a form shown without ShowDialog disposes it, which is why no Using is needed
        ' here.
        Assert.True(form.IsDisposed)
    End Sub

    Private Shared Function ButtonOf(dialog As Form, text As String) As Button
        ' Single throws when no button, or more than one, has the text, so a changed dialog fails
        ' loudly.
        Return dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

End Class
