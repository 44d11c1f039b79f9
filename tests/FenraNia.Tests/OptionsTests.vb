''' <summary>
''' Sets every option in the Options dialog and closes the window. It then reads the stored settings
''' back through a new clsSettings, so the check covers both the save on OK and LoadSettings. The
''' Finally deletes the whole GlobalSettings section, which removes everything the dialog wrote.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub OptionsAreSavedAndReadAgain()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser)
            WithModal(Sub() oMain.mnuMain_ShowSettings.PerformClick(),
                      Sub(oDialog)
                          Dim oOptions As frmOptions = CType(oDialog, frmOptions)
                          oOptions.txt_OPCServer.Text = "Other.Server"
                          oOptions.txtRecipeFilesDirectory.Text = "/data/recipes"
                          oOptions.txtPatternFilesDirectory.Text = "/data/patterns"
                          oOptions.rdoTreeView_AllRecipes.Checked = True
                          oOptions.chkExpertMode.Checked = True
                          oOptions.txt_ExpertMode_Authorization.Text = "expert"
                          ' Choosing to open no project at startup has to come back as
                          ' OpenMostRecentProjectAtStartup False.
                          oOptions.rdo_OpenNoProjectAtStartup.Checked = True
                          oOptions.chkShowRecipeNumberInBrackets.Checked = False
                          oOptions.btn_OK.PerformClick()
                      End Sub)
            oMain.Dispose()
        End Using
        Try
            Dim oSettings As New clsSettings
            oSettings.LoadSettings()
            Assert.Equal("Other.Server", oSettings.OPCServer)
            Assert.Equal("/data/recipes", oSettings.RecipeFileDirectory)
            Assert.Equal("/data/patterns", oSettings.RecipePatternDirectory)
            ' TreeViewRecipeMode is cast to the enum so that both sides are compared as enum
            ' values.
            Assert.Equal(clsSettings.e_TreeViewRecipeMode.ALL_RECIPES, CType(oSettings.TreeViewRecipeMode, clsSettings.e_TreeViewRecipeMode))
            ' Expert mode with the authorization text expert loads back as granted access.
            Assert.True(oSettings.ExpertAccessGranted)
            Assert.False(oSettings.OpenMostRecentProjectAtStartup)
            Assert.False(oSettings.ShowRecipeNumberInBrackets)
        Finally
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings")
        End Try
    End Sub

End Class
