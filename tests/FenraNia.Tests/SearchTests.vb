''' <summary>
''' Tests the search window on the sample project, with wildcard and regular-expression patterns,
''' case sensitivity and the messages for no hits, no further hits and invalid patterns. The window
''' stays open beside the main window, and each hit selects its node in the tree.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' Clicks the Search menu and returns the frmSearch found among the open forms, or Nothing when
    ''' none is open.
    ''' </summary>
    Private Function OpenSearch(ByVal oMain As MainHarness) As frmSearch
        oMain.mnuMain_Search.PerformClick()
        For Each oForm As Form In Application.OpenForms
            If TypeOf oForm Is frmSearch Then Return CType(oForm, frmSearch)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub FindFirstAndNextWalkThroughTheHitsThenSayNoneIsLeft()
        Using oCloser As New MessageCloser
            Dim sProject As String = SampleProject()
            Dim oMain As MainHarness = StartMain(oCloser, sProject)
            Dim oSearch As frmSearch = OpenSearch(oMain)
            ' "Mix*" matches Mixer and Mixer fast but not Mill.
            oSearch.txt_SearchPattern.Text = "Mix*"
            oSearch.btn_FindFirst.PerformClick()
            Assert.Equal("Mixer (1)", oMain.SelectedText())
            oSearch.btn_FindNext.PerformClick()
            Assert.Equal("Mixer fast (3)", oMain.SelectedText())
            ' A third Find Next has no hit left and says so.
            oSearch.btn_FindNext.PerformClick()
            Pump()
            Assert.Contains("No more hits.", oCloser.Messages)

            ' Without the numbers in brackets the names alone are shown and found.
            CType(oMain.Field("_o_Settings"), clsSettings).ShowRecipeNumberInBrackets = False
            ' The tree is rebuilt from the file so that the nodes show names alone.
            oMain.CallPrivate("LoadRecipesFile", sProject)
            oSearch.btn_FindFirst.PerformClick()
            ' Without the numbers, the hits come in the order Mixer fast, then Mixer.
            Assert.Equal("Mixer fast", oMain.SelectedText())
            oSearch.btn_FindNext.PerformClick()
            Assert.Equal("Mixer", oMain.SelectedText())
            oSearch.Close()
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub RegularExpressionsAndCaseAreHonouredAndAnInvalidOneIsReported()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            Dim oSearch As frmSearch = OpenSearch(oMain)
            oSearch.rdo_RegularExpression.Checked = True
            oSearch.chk_CaseSensitive.Checked = True
            ' The anchored pattern still finds "Mill (2)", so it is matched against the name
            ' alone. In lower case, it finds nothing while case counts.
            oSearch.txt_SearchPattern.Text = "^mi.l$"
            oSearch.btn_FindFirst.PerformClick()
            Pump()
            Assert.Contains("No recipe matches your search pattern.", oCloser.Messages)
            oSearch.chk_CaseSensitive.Checked = False
            oSearch.btn_FindFirst.PerformClick()
            Assert.Equal("Mill (2)", oMain.SelectedText())
            ' An unbalanced group is not a valid regular expression.
            oSearch.txt_SearchPattern.Text = "(("
            oSearch.btn_FindFirst.PerformClick()
            Pump()
            Assert.Contains(oCloser.Messages, Function(s) s.StartsWith("Your search pattern does not match a regular expression."))
            oSearch.Close()
            oMain.Dispose()
        End Using
    End Sub

End Class
