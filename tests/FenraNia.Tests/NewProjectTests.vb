''' <summary>
''' Walks the new-project dialogs in expert mode: New pattern, the pattern's field list, then
''' creating a project from the chosen pattern. ExpertSettings stores the pattern folder and the
''' expert settings before StartMain runs, and each test deletes the folder and expert mode settings
''' in its Finally. The tests check the written pattern file, the recipe made from it with its field
''' ranges, a failed pattern save that keeps the fields dialog open, and the message for a pattern
''' folder that does not exist.
''' </summary>
Public Class NewProjectTests

    ''' <summary>
    ''' Opens New project, and in it New pattern named sName, whose fields dialog oInFields fills.
    ''' oInNew then acts on the project dialog once the pattern dialogs are closed.
    ''' </summary>
    Private Sub NewPattern(ByVal oMain As MainHarness, ByVal sName As String, ByVal oInFields As Action(Of frmNPAddFields), ByVal oInNew As Action(Of frmNewRecipesFile))
        ' The WithModal calls nest one inside another: the project dialog opens the pattern
        ' dialog, which opens the fields dialog.
        WithModal(Sub() oMain.mnuMain_NewProject.PerformClick(),
            Sub(oDialog)
                Dim oNew As frmNewRecipesFile = CType(oDialog, frmNewRecipesFile)
                WithModal(Sub() oNew.btnNewPattern.PerformClick(),
                    Sub(oPatternDialog)
                        Dim oPattern As frmNewPattern = CType(oPatternDialog, frmNewPattern)
                        oPattern.txtPatternName.Text = sName
                        oPattern.txtPatternDescription.Text = "Oven recipes"
                        WithModal(Sub() oPattern.btnCreatePattern.PerformClick(), Sub(oFieldsDialog) oInFields(CType(oFieldsDialog, frmNPAddFields)))
                    End Sub)
                oInNew(oNew)
            End Sub)
    End Sub

    ''' <summary>
    ''' Every field gets default 30, minimum 0, Int16 in the program, INT in the PLC and an address
    ''' built from its name, such as DB2.Heat. Only the maximum varies.
    ''' </summary>
    Private Sub AddField(ByVal oFields As frmNPAddFields, ByVal sField As String, ByVal sMax As String)
        oFields.txtFieldname.Text = sField
        oFields.txtFieldDefaultValue.Text = "30"
        oFields.txtFieldMinimumValue.Text = "0"
        oFields.txtFieldMaximumValue.Text = sMax
        oFields.cmbFieldDatatypeApp.Text = "Int16"
        oFields.cmbFieldDatatypePLC.Text = "INT"
        oFields.txtFieldAddress.Text = "DB2." & sField
        oFields.btnAddField.PerformClick()
    End Sub

    Private Sub ExpertSettings(ByVal sPatternDir As String)
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory", sPatternDir)
        ' Expert mode together with the authorization text expert gives expert access, as the
        ' options test confirms on reload.
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode", "True")
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertModeAuthorization", "expert")
    End Sub

    <Fact>
    Public Sub AnExpertWritesANewPatternAndANewProjectIsMadeFromIt()
        Dim sPatternDir As String = IO.Path.GetDirectoryName(SampleProject())
        ExpertSettings(sPatternDir)
        Dim oPatterns As Collection = Nothing
        Try
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser)
                NewPattern(oMain, "Oven",
                    Sub(oFields)
                        AddField(oFields, "Heat", "300")
                        AddField(oFields, "Time", "60")
                        oFields.lvFields.Items(0).Selected = True
                        ' Calls the private click handler by reflection so the selected row, Heat,
                        ' is the one that Change field edits. Its default then becomes 180.
                        GetType(frmNPAddFields).GetMethod("lvFields_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oFields, New Object() {oFields.lvFields, EventArgs.Empty})
                        oFields.txtFieldDefaultValue.Text = "180"
                        oFields.btnChangeField.PerformClick()
                        oFields.btnCreatePattern.PerformClick()
                    End Sub,
                    Sub(oNew)
                        ' Reads the private pattern list that the project dialog holds, to check
                        ' the pattern just written.
                        oPatterns = CType(GetType(frmNewRecipesFile).GetField("glbPatternCollection", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(oNew), Collection)
                        oNew.lvPatterns.Items(0).Selected = True
                        oNew.btnCreate.PerformClick()
                    End Sub)
                Assert.Equal(1, oPatterns.Count)
                ' The pattern records the version of the assembly that created it.
                Assert.Equal(GetType(frmMain).Assembly.GetName().Version, CType(oPatterns(1), clsRecipePattern).CreatedWithAppVersion)
                ' The pattern file takes the pattern's name with the .rpa extension and keeps the
                ' PLC data type as entered.
                Assert.Contains("<DatatypePLC>INT</DatatypePLC>", IO.File.ReadAllText(IO.Path.Combine(sPatternDir, "Oven.rpa")))
                Assert.Equal("Oven (1)", oMain.tree_Recipes.Nodes(0).Nodes(0).Text)
                Assert.True(oMain.Enabled)
                oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(0)
                ' Each data row reads as name|value|range. Heat shows its changed default of 180,
                ' Time its default of 30, and each range is built from the field's minimum and
                ' maximum.
                Assert.Equal("Heat|180|From '0' to '300', Time|30|From '0' to '60'", String.Join(", ", oMain.lv_RecipeData.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text & "|" & i.SubItems(2).Text)))

                ' Cancelling the file name of the unnamed project keeps it and its changes.
                oCloser.Answer = DialogResult.Yes
                WithFileDialog(oMain.sfd_RecipesFile, Nothing, Sub() oMain.mnuMain_SaveAsProject.PerformClick())
                ' The trailing * in the title marks unsaved changes, which are still there.
                Assert.EndsWith("*", oMain.Text)
                ' Close is answered Yes to saving, and the cancelled save dialog leaves the
                ' project open.
                WithFileDialog(oMain.sfd_RecipesFile, Nothing, Sub() oMain.mnuMain_CloseProject.PerformClick())
                Assert.Equal("Oven (1)", oMain.RecipeNames())
                ' Quitting ends the same way, so the window stays visible with its changes.
                WithFileDialog(oMain.sfd_RecipesFile, Nothing, Sub() oMain.mnuMain_QuitApplication.PerformClick())
                Assert.True(oMain.Visible)
                Assert.EndsWith("*", oMain.Text)
                oMain.Dispose()
            End Using
        Finally
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory")
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode")
        End Try
    End Sub

    <Fact>
    Public Sub APatternThatCannotBeWrittenKeepsItsFields()
        ExpertSettings(IO.Path.GetDirectoryName(SampleProject()))
        Dim bOpen As Boolean = False
        Try
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser)
                ' The slash in the name points the pattern file into a folder that does not exist,
                ' so writing the pattern fails.
                NewPattern(oMain, "Oven 1/2",
                    Sub(oFields)
                        AddField(oFields, "Heat", "300")
                        oFields.btnCreatePattern.PerformClick()
                        ' Read inside the fields lambda while that dialog is still up: after the
                        ' failed save it stays open and keeps its one field.
                        bOpen = oFields.Visible AndAlso oFields.lvFields.Items.Count = 1
                    End Sub,
                    Sub(oNew) oNew.Close())
                Assert.True(bOpen)
                Assert.Contains(oCloser.Messages, Function(s) s.StartsWith("An exception has occured while trying to save the recipe pattern."))
                oMain.Dispose()
            End Using
        Finally
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory")
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode")
        End Try
    End Sub

    <Fact>
    Public Sub AMissingPatternFolderIsReported()
        ' A pattern folder that does not exist; New project has to report it and open no dialog.
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory", "/nowhere/patterns")
        Try
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser)
                oMain.mnuMain_NewProject.PerformClick()
                Assert.Contains(GetLangText(modLangSpecificMassages.e_TextIdentifier.PATTERN_DIRECTORY_DOES_NOT_EXIST, "en"), oCloser.Messages)
                Assert.Empty(Application.OpenForms.OfType(Of frmNewRecipesFile)())
                oMain.Dispose()
            End Using
        Finally
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory")
        End Try
    End Sub

End Class
