Imports ICSharpCode.SharpZipLib.Zip

Public Class ExportTests

    <Fact>
    Public Sub AProjectIsExportedToAZipAndImportedAgain()
        Dim sProject As String = SampleProject()
        Dim sZip As String = IO.Path.Combine(IO.Path.GetDirectoryName(sProject), "sample.zip")
        Dim sImportDir As String = IO.Path.Combine(IO.Path.GetDirectoryName(sProject), "imported")
        IO.Directory.CreateDirectory(sImportDir)
        ' Points the recipe file directory at a new empty folder so the imported project lands
        ' there, where it is read back below.
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipeFileDirectory", sImportDir)
        Try
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser, sProject)
                WithFileDialog(oMain.sfd_ExportRecipes, sZip, Sub() oMain.mnuMain_ExportProject.PerformClick())
                Using oZip As New ZipFile(sZip)
                    ' The archive holds the project file, sample.rfl, as its first entry.
                    Assert.Equal("sample.rfl", oZip(0).Name)
                End Using

                WithFileDialog(oMain.ofd_ImportRecipes, sZip, Sub() oMain.mnuMain_ImportProject.PerformClick())
                Pump()
                Assert.Contains(oCloser.Messages, Function(s) s.Contains("imported successfully"))
                Dim oImported As New clsRecipeCollection
                ' Loads the imported copy into a fresh collection, apart from the window, and
                ' checks that recipe R2 still carries the name Mill.
                Assert.True(oImported.LoadRecipes(IO.Path.Combine(sImportDir, "sample.rfl")))
                Assert.Equal("Mill", oImported.GetRecipe("R2").GetInfoClass("en").Name)
                oMain.Dispose()
            End Using
        Finally
            ' Removes the directory setting so that it does not carry over into other tests.
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipeFileDirectory")
        End Try
    End Sub

End Class
