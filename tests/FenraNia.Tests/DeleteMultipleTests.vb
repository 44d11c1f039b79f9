''' <summary>
''' Exercises the dialog that deletes several recipes at once, in each of its modes: by field
''' values, by a range of recipe numbers, and by a name pattern, either plain or as a regular
''' expression. The sample project holds Mixer (1), Mill (2) and Mixer fast (3). The tree is read
''' after each pass, so later passes in a test see what earlier ones removed. The checks also cover
''' the guards that refuse a deletion matching nothing or every recipe, and the message each guard
''' shows.
''' </summary>
Public Class DeleteMultipleTests

    ''' <summary>
    ''' Opens the delete-multiple dialog from the recipe toolbar, lets oInDialog fill it and press
    ''' Forward, and returns the recipes left in the tree.
    ''' </summary>
    Private Function DeleteMultiple(ByVal oMain As MainHarness, ByVal oInDialog As Action(Of frmDeleteMultipleRecipes)) As String
        ' The first lambda opens the dialog through the private recipe toolbar handler, and the
        ' second lambda receives the dialog that it opens.
        WithModal(Sub() oMain.CallPrivate("ToolBar_Recipes_ButtonClick", oMain.ToolBar_Recipes, New ToolBarButtonClickEventArgs(oMain.tbbtn_DeleteMultipleRecipes)),
                  Sub(oDialog)
                      oInDialog(CType(oDialog, frmDeleteMultipleRecipes))
                      CType(oDialog, frmDeleteMultipleRecipes).btnForward.PerformClick()
                      ' Processes pending messages after Forward so that the tree read below
                      ' reflects the deletion.
                      Pump()
                  End Sub)
        Return oMain.RecipeNames()
    End Function

    <Fact>
    Public Sub FieldValuesHeldByTwoRecipesDeleteExactlyThoseAndUnheldOnesDeleteNone()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            ' Fills one name and value pair into the dialog and adds it as a row of the field
            ' search list.
            Dim AddRow = Sub(oDialog As frmDeleteMultipleRecipes, sName As String, sValue As String)
                             oDialog.txt_Fieldname.Text = sName
                             oDialog.txt_FieldValue.Text = sValue
                             oDialog.btn_AddField.PerformClick()
                         End Sub
            ' Temperature 20 together with Speed 999 matches no recipe, because the message shows
            ' that none holds both values, so the tree stays whole.
            Assert.Equal("Mixer (1), Mill (2), Mixer fast (3)", DeleteMultiple(oMain, Sub(d)
                                                                                      d.rdo_DeleteFieldValue.Checked = True
                                                                                      AddRow(d, "Temperature", "20")
                                                                                      AddRow(d, "Speed", "999")
                                                                                  End Sub))
            Assert.Contains("No recipe in the project holds these field values.", oCloser.Messages)
            ' The rows start as Speed 999 and Temperature 20. Row 0 is modified to the name
            ' Temperature and row 1 is deleted, which shows that Modify and Delete act on the
            ' selected row. With Mixer and Mill removed and Mixer fast kept, the remaining
            ' Temperature row matches exactly two recipes.
            Assert.Equal("Mixer fast (3)", DeleteMultiple(oMain, Sub(d)
                                                                     d.rdo_DeleteFieldValue.Checked = True
                                                                     AddRow(d, "Speed", "999")
                                                                     AddRow(d, "Temperature", "20")
                                                                     d.lv_FieldSearch.Items(0).Selected = True
                                                                     d.txt_Fieldname.Text = "Temperature"
                                                                     d.btn_ModifyField.PerformClick()
                                                                     d.lv_FieldSearch.Items(1).Selected = True
                                                                     d.btn_DeleteField.PerformClick()
                                                                 End Sub))
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ARangeOfNumbersIsDeletedButNeverAllRecipes()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            ' Sets the reply that MessageCloser gives to question boxes to Yes, so that
            ' confirmations go ahead.
            oCloser.Answer = DialogResult.Yes
            ' Only the To bound is set, and with From left as it is the range spans all three
            ' recipes, so the deletion is refused with the too-many message.
            Assert.Equal("Mixer (1), Mill (2), Mixer fast (3)", DeleteMultiple(oMain, Sub(d)
                                                                                      d.num_DeleteConsecutivelyTo.Value = 3
                                                                                  End Sub))
            Assert.Contains(GetLangText(modLangSpecificMassages.e_TextIdentifier.TOO_MANY_RECIPES_TO_DELETE, "en"), oCloser.Messages)
            ' From 2 to 3 takes Mill and Mixer fast, which leaves Mixer (1).
            Assert.Equal("Mixer (1)", DeleteMultiple(oMain, Sub(d)
                                                                d.num_DeleteConsecutivelyTo.Value = 3
                                                                d.num_DeleteConsecutivelyFrom.Value = 2
                                                            End Sub))
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutNumbersInBracketsRangesAndPatternsAreDeleted()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser)
            ' Set before the project loads so the tree shows bare names, and number ranges must
            ' then still find their recipes without the bracketed numbers.
            CType(oMain.Field("_o_Settings"), clsSettings).ShowRecipeNumberInBrackets = False
            oMain.CallPrivate("LoadRecipesFile", SampleProject())
            oCloser.Answer = DialogResult.Yes
            ' The range 2 to 2 removes only recipe 2, Mill.
            Assert.Equal("Mixer fast, Mixer", DeleteMultiple(oMain, Sub(d)
                                                                        d.num_DeleteConsecutivelyTo.Value = 2
                                                                        d.num_DeleteConsecutivelyFrom.Value = 2
                                                                    End Sub))
            ' A plain pattern of Mixer removes the recipe named Mixer but keeps Mixer fast, so a
            ' pattern without wildcards has to match the whole name.
            Assert.Equal("Mixer fast", DeleteMultiple(oMain, Sub(d)
                                                                 d.rdo_DeleteSearchPattern.Checked = True
                                                                 d.txt_SearchPattern.Text = "Mixer"
                                                             End Sub))
            ' Neither pass may end in a deletion error message.
            Assert.DoesNotContain(oCloser.Messages, Function(s) s.StartsWith("Error while trying to delete"))
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub SearchPatternDeletesItsHitsButNeverTheLastRecipe()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            ' The wildcard * matches all three names, and the unanchored regular expression M also
            ' occurs in every name, so both passes are refused and the tree keeps every recipe.
            Assert.Equal("Mixer (1), Mill (2), Mixer fast (3)", DeleteMultiple(oMain, Sub(d)
                                                                                      d.rdo_DeleteSearchPattern.Checked = True
                                                                                      d.txt_SearchPattern.Text = "*"
                                                                                  End Sub))
            Assert.Equal("Mixer (1), Mill (2), Mixer fast (3)", DeleteMultiple(oMain, Sub(d)
                                                                                      d.rdo_DeleteSearchPattern.Checked = True
                                                                                      d.rdo_SearchPattern_RegularExpression.Checked = True
                                                                                      d.txt_SearchPattern.Text = "M"
                                                                                  End Sub))
            ' Each of the two refused passes raised the delete-all warning once.
            Assert.Equal(2, oCloser.Messages.Where(Function(s) s.StartsWith("Your search pattern would delete all recipes")).Count())
            ' ^Mi.l$ matches only Mill, so only recipe 2 is deleted.
            Assert.Equal("Mixer (1), Mixer fast (3)", DeleteMultiple(oMain, Sub(d)
                                                                            d.rdo_DeleteSearchPattern.Checked = True
                                                                            d.rdo_SearchPattern_RegularExpression.Checked = True
                                                                            d.txt_SearchPattern.Text = "^Mi.l$"
                                                                        End Sub))
            oMain.Dispose()
        End Using
    End Sub

End Class
