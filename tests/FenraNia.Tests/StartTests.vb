''' <summary>
''' Tests start-up: the splash screen closes by itself and shows the assembly version. The main
''' window is built with its toolbar, tree, list and menus even though the licence check refuses.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheSplashScreenShowsTheVersionAndClosesByItself()
        Dim oSplash As New frmSplash
        Dim dStart As Date = Now
        oSplash.ShowDialog()
        ' ShowDialog returns only when the splash closes itself, so this bounds how long it stays.
        Assert.True(Now - dStart < TimeSpan.FromSeconds(10))
        Assert.Equal("Version: " & GetType(frmMain).Assembly.GetName().Version.ToString(), oSplash.lblRecipeManager_Version.Text)
        oSplash.Dispose()
    End Sub

    <Fact>
    Public Sub MainWindowIsBuiltFromItsResourcesAndTheLicenceIsRefused()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser)
            Assert.Contains(GetLangText(modLangSpecificMassages.e_TextIdentifier.LICENSE_EXPIRED, "en"), oCloser.Messages)
            Assert.True(oMain.ToolBar1.Visible)
            ' Nine buttons, counted from the toolbar's resources.
            Assert.Equal(9, oMain.ToolBar1.Buttons.Count)
            Assert.True(oMain.tree_Recipes.Visible)
            Assert.True(oMain.tree_Recipes.Width > 100)
            Assert.True(oMain.lv_RecipeData.Columns(0).Width > 0)
            Assert.Equal("&File", oMain.MenuItem1.Text)
            oMain.Dispose()
        End Using
    End Sub

End Class
