''' <summary>
''' Tests that open, save, save as, close and quit a project through the main window. Each test
''' makes its own copy of the sample project with SampleProject and starts the window with StartMain
''' inside a MessageCloser, which answers and records every message box. The tests then click menu
''' items or answer file dialogs with WithFileDialog, and check the recipe tree, the window title
''' and the saved file. Tests that write program settings delete them in Finally, so that later
''' starts do not pick them up.
''' </summary>
Public Class ProjectTests

    <Fact>
    Public Sub AProjectGivenAtStartIsLoaded()
        ' A project saved without a version loads as well.
        Dim sNoVersion As String = SampleProject()
        ' Empties the version attribute in the second copy only, so the loop below loads one
        ' unchanged file and one file with an empty version.
        IO.File.WriteAllText(sNoVersion, IO.File.ReadAllText(sNoVersion).Replace("CreatedWithAppVersion=""1.0.0.0""", "CreatedWithAppVersion="""""))
        For Each sProject As String In New String() {SampleProject(), sNoVersion}
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser, sProject)
                ' RecipeNames joins the texts of the recipe nodes under the first tree node, so
                ' this also checks their order and the numbers in brackets.
                Assert.Equal("Mixer (1), Mill (2), Mixer fast (3)", oMain.RecipeNames())
                Assert.EndsWith("sample.rfl", oMain.Text)
                Assert.True(oMain.mnuMain_SaveProject.Enabled)
                oMain.Dispose()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub PatternsOtherTypesAndMissingFilesAreRefusedAtStart()
        Dim sDir As String = IO.Path.GetDirectoryName(SampleProject())
        Dim sPattern As String = IO.Path.Combine(sDir, "p.rpa")
        Dim sText As String = IO.Path.Combine(sDir, "notes.txt")
        IO.File.WriteAllText(sPattern, "<RecipePattern />")
        IO.File.WriteAllText(sText, "")
        ' Maps each path to the start of the message its refusal must show. missing.rfl is never
        ' written, so it takes the missing-file path.
        Dim oRefusals As New Dictionary(Of String, String) From {
            {sPattern, "A recipe pattern cannot be opened directly"},
            {sText, "File cannot be opened."},
            {IO.Path.Combine(sDir, "missing.rfl"), "The project file '"}}
        For Each oRefusal As KeyValuePair(Of String, String) In oRefusals
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser, oRefusal.Key)
                ' Index 1 is checked because the licence message from Load is recorded first.
                Assert.StartsWith(oRefusal.Value, oCloser.Messages(1))
                ' A refused file leaves no root node at all, not an empty project.
                Assert.Equal(0, oMain.tree_Recipes.Nodes.Count)
                Assert.False(oMain.mnuMain_SaveProject.Enabled)
                oMain.Dispose()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub TheMostRecentProjectOpensAtStartWhenSetSo()
        Dim sProject As String = SampleProject()
        ' The window reads this path at start, so it has to be written before StartMain.
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MostRecentProject", sProject)
        Try
            ' The same saved path is tried with the open-at-start setting on and then off.
            For Each bOpen As Boolean In New Boolean() {True, False}
                SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "OpenMostRecentProjectAtStartup", CStr(bOpen))
                Using oCloser As New MessageCloser
                    Dim oMain As MainHarness = StartMain(oCloser)
                    ' With the setting on, the project loads and gives two top-level nodes; with
                    ' it off the tree stays empty.
                    Assert.Equal(If(bOpen, 2, 0), oMain.tree_Recipes.Nodes.Count)
                    oMain.Dispose()
                End Using
            Next
        Finally
            ' Removed even when an assertion fails, so that later tests do not open this project
            ' at start.
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "MostRecentProject")
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "OpenMostRecentProjectAtStartup")
        End Try
    End Sub

    <Fact>
    Public Sub LoadSaveSaveAsAndCloseAProject()
        Dim sProject As String = SampleProject()
        Dim sCopy As String = IO.Path.Combine(IO.Path.GetDirectoryName(sProject), "copy.rfl")
        Using oCloser As New MessageCloser
            ' Started without a file, so the project comes in through the Load menu and its file
            ' dialog.
            Dim oMain As MainHarness = StartMain(oCloser)
            WithFileDialog(oMain.ofd_RecipesFile, sProject, Sub() oMain.mnuMain_LoadProject.PerformClick())
            Assert.Equal(3, oMain.tree_Recipes.Nodes(0).Nodes.Count)

            ' The description belongs to the selected recipe, so the second recipe is selected
            ' before the text changes.
            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(1)
            oMain.txtRecipeDescription.Text = "Milling oak"
            ' A trailing asterisk in the title marks unsaved changes, and a successful save
            ' removes it.
            Assert.EndsWith("*", oMain.Text)
            oMain.mnuMain_SaveProject.PerformClick()
            Assert.False(oMain.Text.EndsWith("*"))
            Assert.Contains("Description=""Milling oak""", IO.File.ReadAllText(sProject))

            ' After Save As, the project's path is sCopy, which the failing save below depends on.
            WithFileDialog(oMain.sfd_RecipesFile, sCopy, Sub() oMain.mnuMain_SaveAsProject.PerformClick())
            Assert.Contains("Description=""Milling oak""", IO.File.ReadAllText(sCopy))

            ' A save that fails leaves the project marked as changed.
            IO.File.Delete(sCopy)
            ' A folder with the file's name makes writing sCopy fail.
            IO.Directory.CreateDirectory(sCopy)
            oMain.txtRecipeDescription.Text = "Milling ash"
            oMain.mnuMain_SaveProject.PerformClick()
            Assert.Contains(oCloser.Messages, Function(s) s.StartsWith("An exception has occured while trying to save the recipes file."))
            Assert.EndsWith("*", oMain.Text)

            ' Closing empties the tree, resets the title to the plain program name and disables
            ' Save.
            oMain.mnuMain_CloseProject.PerformClick()
            Assert.Equal(0, oMain.tree_Recipes.Nodes.Count)
            Assert.Equal("RenreLor Recipe Manager", oMain.Text)
            Assert.False(oMain.mnuMain_SaveProject.Enabled)
            oMain.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub QuittingAsksToSaveAChangedProjectAndKeepsTheWindowSettings()
        Dim sProject As String = SampleProject()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, sProject)
            oMain.tree_Recipes.SelectedNode = oMain.tree_Recipes.Nodes(0).Nodes(0)
            oMain.txtRecipeDescription.Text = "Mixing iron"
            ' The width and column size are changed so that the settings written on quit can be
            ' checked.
            oMain.Width = 777
            oMain.lv_RecipeData.Columns(1).Width = 123
            ' Yes answers the question about the unsaved project, so quitting saves it first.
            oCloser.Answer = DialogResult.Yes
            oMain.mnuMain_QuitApplication.PerformClick()
            ' Gives the message loop time to show and answer the question and finish quitting.
            Pump()
            ' GetLangText with "en" gives the expected text, so the test does not copy the
            ' wording.
            Assert.Contains(GetLangText(modLangSpecificMassages.e_TextIdentifier.RECIPEFILE_NOT_SAVED, "en"), oCloser.Messages)
            Assert.Contains("Description=""Mixing iron""", IO.File.ReadAllText(sProject))
            ' Settings come back as strings, hence "777" and "123".
            Assert.Equal("777", GetSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormWidth", ""))
            Assert.Equal("123", GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_1", ""))
            oMain.Dispose()
        End Using
    End Sub

End Class
