''' <summary>
''' Tests on the recipes of the sample project: how a recipe's fields and description are shown and
''' edited, how value bounds and the key filter work, and how recipes are renamed, renumbered,
''' created, deleted and given a field image. The tests raise mouse and keyboard events by calling
''' the private handlers through CallPrivate with event arguments they build. They read private
''' state through Field, and answer dialogs with WithModal and WithFileDialog. Each test starts from
''' a fresh copy of the project, so numbers such as the value 100 or the Max of 500 come from the
''' sample file.
''' </summary>
Public Class RecipeTests

    ''' <summary>
    ''' Selects the recipe at iRecipe and its field at iField, as a click in the tree and the list does.
    ''' </summary>
    Private Sub SelectField(ByVal oMain As MainHarness, ByVal iRecipe As Integer, ByVal iField As Integer)
        ' Nodes(0) is the project root, so iRecipe indexes the recipes under it in tree order.
        oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(iRecipe)
        oMain.lv_RecipeData.Items(iField).Selected = True
        ' Calling the click handler fills the field's edit box from the selected list item.
        oMain.CallPrivate("lv_RecipeData_Click", oMain.lv_RecipeData, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The menu item is a non-public property of frmMain, so it is found by name through
    ''' reflection. Clicking it starts the edit, and AfterLabelEdit is then called with sLabel for
    ''' the selected node, as ending the edit would.
    ''' </summary>
    Private Sub EditLabel(ByVal oMain As MainHarness, ByVal sMenu As String, ByVal sLabel As String)
        CType(GetType(frmMain).GetProperty(sMenu, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(oMain, Nothing), MenuItem).PerformClick()
        oMain.CallPrivate("tree_Recipes_AfterLabelEdit", oMain.tree_Recipes, New NodeLabelEditEventArgs(oMain.tree_Recipes.SelectedNode, sLabel))
    End Sub

    <Fact>
    Public Sub ARecipeShowsItsDataAndAFieldValueAndTheDescriptionCanBeEdited()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            SelectField(oMain, 1, 0)
            ' Item text is the field name padded before its unit. SubItems(1) holds the value and
            ' SubItems(2) the allowed range.
            Assert.Equal("Speed    [rpm]", oMain.lv_RecipeData.Items(0).Text)
            Assert.Equal("From '0' to '500'", oMain.lv_RecipeData.Items(0).SubItems(2).Text)
            Assert.Equal("Milling wood", oMain.txtRecipeDescription.Text)
            Assert.Equal("110", oMain.txt_RecipeDataField.Text)

            oMain.txt_RecipeDataField.Text = "250"
            oMain.btnApplyData.PerformClick()
            oMain.txtRecipeDescription.Text = "Milling oak"
            ' Selecting another recipe and then this one again reloads the list and description,
            ' which proves the edits were stored and not only shown.
            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(0)
            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(1)
            Assert.Equal("250", oMain.lv_RecipeData.Items(0).SubItems(1).Text)
            Assert.Equal("Milling oak", oMain.txtRecipeDescription.Text)
            Assert.EndsWith("*", oMain.Text)
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub FieldValuesOutOfBoundsAreRefusedAndTheKeyFilterStopsWhatCannotFit()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            SelectField(oMain, 0, 0)
            ' 501 is one above the field's Max of 500, which the sample file gives it.
            oMain.txt_RecipeDataField.Text = "501"
            ' Enter in KeyUp applies the value just as the Apply button does.
            oMain.CallPrivate("txt_RecipeDataField_KeyUp", oMain.txt_RecipeDataField, New KeyEventArgs(Keys.Enter))
            Pump()
            Assert.Contains(oCloser.Messages, Function(s) s.StartsWith("The value you entered is out of bounds."))
            Assert.Equal("100", oMain.lv_RecipeData.Items(0).SubItems(1).Text)
            ' Text that is not a number is not applied, so the value stays 100.
            oMain.txt_RecipeDataField.Text = "abc"
            oMain.btnApplyData.PerformClick()
            Assert.Equal("100", oMain.lv_RecipeData.Items(0).SubItems(1).Text)

            ' Puts the caret at the end with nothing selected, so the key would be appended. It
            ' then runs KeyDown and returns bInterceptKey, which is True when the key would be
            ' stopped.
            Dim Intercepts = Function(oKey As Keys, sText As String) As Boolean
                                 oMain.txt_RecipeDataField.Text = sText
                                 oMain.txt_RecipeDataField.SelectionStart = sText.Length
                                 oMain.txt_RecipeDataField.SelectionLength = 0
                                 oMain.CallPrivate("txt_RecipeDataField_KeyDown", oMain.txt_RecipeDataField, New KeyEventArgs(oKey))
                                 Return CBool(oMain.Field("bInterceptKey"))
                             End Function
            ' "4" plus 5 gives 45, within 0 to 500. "50" plus 5 gives 505, which is over Max, so
            ' it is stopped.
            Assert.False(Intercepts(Keys.D5, "4"))
            Assert.True(Intercepts(Keys.D5, "50"))
            Assert.True(Intercepts(Keys.A, "4"))
            ' A letter is stopped, but Back is let through because it only shortens the text.
            Assert.False(Intercepts(Keys.Back, "4"))
            oMain.Dispose()
        End Using

        ' Limits beyond the Int16 range.
        Dim sProject As String = SampleProject()
        ' Raises Max to 100000, which is above the Int16 maximum of 32767.
        IO.File.WriteAllText(sProject, IO.File.ReadAllText(sProject).Replace("Max=""500"">100<", "Max=""100000"">100<"))
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, sProject)
            SelectField(oMain, 0, 0)
            oMain.txt_RecipeDataField.Text = "99999"
            ' 5 is the length of "99999", so the caret is at the end and pressing 9 would give
            ' 999999, over Max.
            oMain.txt_RecipeDataField.SelectionStart = 5
            oMain.CallPrivate("txt_RecipeDataField_KeyDown", oMain.txt_RecipeDataField, New KeyEventArgs(Keys.D9))
            Assert.True(CBool(oMain.Field("bInterceptKey")))
            ' The bound above Int16 is still read, so no min/max error message appears.
            Assert.DoesNotContain("Error, Min/Max-Value could not be retrieved.", oCloser.Messages)
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub RecipesAreRenamedAndRenumberedButNotToAnEmptyNameOrANumberInUse()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(1)
            ' An empty name is refused with a message and the name stays as it was.
            EditLabel(oMain, "mnuTreeContext_ChangeRecipeName", "")
            Assert.Contains(oCloser.Messages, Function(s) s.StartsWith("You have to enter a name"))
            EditLabel(oMain, "mnuTreeContext_ChangeRecipeName", "Saw")
            ' Renaming changes only the name. The recipe keeps its number 2 and its place.
            Assert.Equal("Mixer (1), Saw (2), Mixer fast (3)", oMain.RecipeNames())

            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(1)
            ' 3 already belongs to Mixer fast, so this number is refused.
            EditLabel(oMain, "mnuTreeContext_ChangeRecipeNumber", "3")
            Pump()
            Assert.Contains(GetLangText(modLangSpecificMassages.e_TextIdentifier.RECIPENUMBER_ALREADY_ASSIGNED, "en"), oCloser.Messages)
            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(1)
            EditLabel(oMain, "mnuTreeContext_ChangeRecipeNumber", "7")
            ' The tree is ordered by number, so the renumbered recipe moves after 3.
            Assert.Equal("Mixer (1), Mixer fast (3), Saw (7)", oMain.RecipeNames())
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub NewRecipesTakeTheNextFreeNumbersAndTheNamingConvention()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            ' A single new recipe gets 4, the number after the highest in use, and the default
            ' name.
            oMain.CallPrivate("ToolBar_Recipes_ButtonClick", oMain.ToolBar_Recipes, New ToolBarButtonClickEventArgs(oMain.tbbtn_OneNewRecipe))
            Assert.Contains("Mixer fast (3), NEW_RECIPE (4)", oMain.RecipeNames())
            ' The dialog makes 2 recipes. Each menu item adds a placeholder to the naming text:
            ' one for the new recipe's number (5 and 6) and one for a count from 1. This gives
            ' "Batch 5-1" and "Batch 6-2".
            WithModal(Sub() oMain.CallPrivate("ToolBar_Recipes_ButtonClick", oMain.ToolBar_Recipes, New ToolBarButtonClickEventArgs(oMain.tbbtn_MultipleNewRecipes)),
                      Sub(oDialog)
                          Dim oForm As frmMultipleNewRecipes = CType(oDialog, frmMultipleNewRecipes)
                          oForm.numRecipesToCreate.Value = 2
                          oForm.txtNamingConvention.Text = "Batch "
                          oForm.mnu_RecipeNumber.PerformClick()
                          oForm.txtNamingConvention.Text &= "-"
                          oForm.mnu_ConsecutiveNumber.PerformClick()
                          oForm.btnForward.PerformClick()
                      End Sub)
            Assert.EndsWith("NEW_RECIPE (4), Batch 5-1 (5), Batch 6-2 (6)", oMain.RecipeNames())
            oMain.Dispose()
        End Using

        ' A language without progress texts leaves the progress box empty.
        Dim sProject As String = SampleProject()
        IO.File.WriteAllText(sProject, IO.File.ReadAllText(sProject).Replace("CultureInfo=""en""", "CultureInfo=""fr"""))
        Using oCloser As New MessageCloser
            ' Started without a file, so the language setting can be changed before
            ' LoadRecipesFile loads the French copy.
            Dim oMain As MainHarness = StartMain(oCloser)
            CType(oMain.Field("_o_Settings"), clsSettings).CultureInfo = "fr"
            oMain.CallPrivate("LoadRecipesFile", sProject)
            WithModal(Sub() oMain.CallPrivate("ToolBar_Recipes_ButtonClick", oMain.ToolBar_Recipes, New ToolBarButtonClickEventArgs(oMain.tbbtn_MultipleNewRecipes)),
                      Sub(oDialog) CType(oDialog, frmMultipleNewRecipes).btnForward.PerformClick())
            Assert.EndsWith("Mixer fast (3), NEW_RECIPE (4)", oMain.RecipeNames())
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ARecipeIsDeletedButNeverTheLastOne()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            ' Yes confirms each deletion question.
            oCloser.Answer = DialogResult.Yes
            ' Index 1 deletes Mill, then index 0 deletes Mixer. The last index 0 tries Mixer fast,
            ' which is then the only recipe, so it is refused.
            For Each iRecipe As Integer In New Integer() {1, 0, 0}
                oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(iRecipe)
                oMain.CallPrivate("ToolBar_Recipes_ButtonClick", oMain.ToolBar_Recipes, New ToolBarButtonClickEventArgs(oMain.tbbtn_DeleteSelectedRecipe))
                Pump()
            Next
            Assert.Equal("Mixer fast (3)", oMain.RecipeNames())
            Assert.Contains(GetLangText(modLangSpecificMassages.e_TextIdentifier.RECIPE_DELETE_NOT_ALLOWED, "en"), oCloser.Messages)
            ' Checks the collection as well as the tree. It is cast to Object first and then
            ' filtered, so that only clsRecipe entries are counted.
            Assert.Equal(1, CType(oMain.Field("o_RecipeCollection"), clsRecipeCollection).RecipesCollection.Cast(Of Object)().OfType(Of clsRecipe)().Count())
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub AFieldGetsADescriptiveImageShownBigOnDoubleClick()
        Dim sImage As String = IO.Path.Combine(IO.Path.GetDirectoryName(SampleProject()), "speed.png")
        ' A 40 by 20 PNG, so the width can be traced through the picture box and the large view.
        Using oBitmap As New Bitmap(40, 20)
            oBitmap.Save(sImage, Imaging.ImageFormat.Png)
        End Using
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            SelectField(oMain, 0, 0)
            WithFileDialog(oMain.ofd_DescriptiveImage, sImage, Sub() oMain.MenuItem38.PerformClick())
            Assert.Equal(40, oMain.pic_RecipeGfx.Image.Width)
            ' The full path is stored on the field's "en" info, not only shown.
            Dim oRecipe As clsRecipe = oMain.Field("o_RecipeCollection").GetRecipe("R1")
            Assert.Equal(sImage, oRecipe.GetFieldClass("1").GetInfoClass("en").PictureFile)

            Dim iBigWidth As Integer = 0
            ' The width is read inside the dialog, before WithModal closes it.
            WithModal(Sub() oMain.CallPrivate("pic_RecipeGfx_DoubleClick", oMain.pic_RecipeGfx, EventArgs.Empty),
                      Sub(oDialog) iBigWidth = CType(oDialog, frmBigDescriptiveImage).DescriptiveImage.Width)
            Assert.Equal(40, iBigWidth)

            ' The list's menu offers the image only for a selected field, and with no recipe
            ' selected the chosen image changes nothing.
            oMain.CallPrivate("menu_ListViewContext_Popup", oMain.menu_ListViewContext, EventArgs.Empty)
            ' With a field selected, the list's menu offers the image item.
            Assert.True(oMain.MenuItem38.Visible)
            oMain.tree_Recipes.SelectedNode = Nothing
            WithFileDialog(oMain.ofd_DescriptiveImage, sImage, Sub() oMain.MenuItem38.PerformClick())
            ' Deselecting the field hides the image item, while New Recipe stays available.
            oMain.lv_RecipeData.Items(0).Selected = False
            oMain.CallPrivate("menu_ListViewContext_Popup", oMain.menu_ListViewContext, EventArgs.Empty)
            Assert.False(oMain.MenuItem38.Visible)
            Assert.True(oMain.mnuTreeContext_NewRecipe.Visible)
            oMain.Dispose()
        End Using
    End Sub

End Class
