Public Class NewProjectTests

    <Fact>
    Public Sub AnExpertWritesANewPatternAndANewProjectIsMadeFromIt()
        Dim sPatternDir As String = IO.Path.GetDirectoryName(SampleProject())
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory", sPatternDir)
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode", "True")
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertModeAuthorization", "expert")
        Dim iPatterns As Integer = 0
        Try
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser)
                WithModal(Sub() oMain.mnuMain_NewProject.PerformClick(),
                    Sub(oDialog)
                        Dim oNew As frmNewRecipesFile = CType(oDialog, frmNewRecipesFile)
                        WithModal(Sub() oNew.btnNewPattern.PerformClick(),
                            Sub(oPatternDialog)
                                Dim oPattern As frmNewPattern = CType(oPatternDialog, frmNewPattern)
                                oPattern.txtPatternName.Text = "Oven"
                                oPattern.txtPatternDescription.Text = "Oven recipes"
                                WithModal(Sub() oPattern.btnCreatePattern.PerformClick(),
                                    Sub(oFieldsDialog)
                                        Dim oFields As frmNPAddFields = CType(oFieldsDialog, frmNPAddFields)
                                        For Each sField As String In New String() {"Heat", "Time"}
                                            oFields.txtFieldname.Text = sField
                                            oFields.txtFieldDefaultValue.Text = "30"
                                            oFields.txtFieldMinimumValue.Text = "0"
                                            oFields.txtFieldMaximumValue.Text = "300"
                                            oFields.cmbFieldDatatypeApp.Text = "Int16"
                                            oFields.cmbFieldDatatypePLC.Text = "INT"
                                            oFields.txtFieldAddress.Text = "DB2." & sField
                                            oFields.btnAddField.PerformClick()
                                        Next
                                        oFields.lvFields.Items(0).Selected = True
                                        GetType(frmNPAddFields).GetMethod("lvFields_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oFields, New Object() {oFields.lvFields, EventArgs.Empty})
                                        oFields.txtFieldDefaultValue.Text = "180"
                                        oFields.btnChangeField.PerformClick()
                                        oFields.btnCreatePattern.PerformClick()
                                    End Sub)
                            End Sub)
                        iPatterns = oNew.lvPatterns.Items.Count
                        oNew.lvPatterns.Items(0).Selected = True
                        oNew.btnCreate.PerformClick()
                    End Sub)
                Assert.Equal(1, iPatterns)
                Assert.Contains("<DatatypePLC>INT</DatatypePLC>", IO.File.ReadAllText(IO.Path.Combine(sPatternDir, "Oven.rpa")))
                Assert.Equal("Oven (1)", oMain.tree_Recipes.Nodes(0).Nodes(0).Text)
                oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(0)
                Assert.Equal("Heat|180, Time|30", String.Join(", ", oMain.lv_RecipeData.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text)))
                oMain.Dispose()
            End Using
        Finally
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory")
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode")
        End Try
    End Sub

    <Fact>
    Public Sub AMissingPatternFolderIsReported()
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
