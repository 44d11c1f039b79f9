''' <summary>
''' Drives the Connect toolbar button of the main window through MainHarness and checks how the
''' recipe tree follows the OPC server setting. The first test rewrites the stored server name
''' through the Options dialog, so it saves that setting beforehand and puts it back in its Finally
''' block. The second test starts with no most-recent project, so connecting builds the Online root
''' first and a later project load has to place its Local root ahead of it.
''' </summary>
Public Class ConnectTests

    Private Sub ClickConnect(ByVal oMain As MainHarness)
        ' Calls the private toolbar handler directly, with the Connect button in the event args,
        ' the way a real click on that button would reach it.
        oMain.CallPrivate("ToolBar1_ButtonClick", oMain.ToolBar1, New ToolBarButtonClickEventArgs(oMain.tbbtn_Connect))
    End Sub

    <Fact>
    Public Sub ConnectCreatesTheNamedServerAndAnUnknownNameDisconnects()
        ' Keeps the stored server name so the Finally block can restore it, whatever the asserts
        ' below do.
        Dim sSaved As String = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "OPCServer", "S7200.OPCServer")
        Try
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "OPCServer", "S7200.OPCServer")
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
                Dim oOptions As frmOptions = CType(oMain.Field("_OptionsForm"), frmOptions)
                ClickConnect(oMain)
                Assert.True(oOptions.ServerCreated)
                Assert.IsType(Of S7200OPCServer)(oOptions.OPCServer)
                ' With a project loaded, its Local root is node 0, so the Online root shows up as
                ' node 1.
                Assert.Equal("Online", oMain.tree_Recipes.Nodes(1).Text)

                WithModal(Sub() oMain.mnuMain_ShowSettings.PerformClick(),
                          Sub(oDialog)
                              CType(oDialog, frmOptions).txt_OPCServer.Text = "Nobody.Server"
                              CType(oDialog, frmOptions).btn_OK.PerformClick()
                          End Sub)
                ' Connecting again with a ProgId that names no server leaves the window
                ' disconnected, with an empty tree and an empty data list.
                ClickConnect(oMain)
                Assert.False(oOptions.ServerCreated)
                Assert.Equal(0, oMain.tree_Recipes.Nodes.Count)
                Assert.Equal(0, oMain.lv_RecipeData.Items.Count)
                Assert.Equal("disconected", oMain.StatusBar.Text)

                ' Connected again, the tree holds only the empty online root: a new recipe has
                ' none to copy and is not made.
                CType(oMain.Field("_o_Settings"), clsSettings).OPCServer = "S7200.OPCServer"
                ClickConnect(oMain)
                oMain.CallPrivate("ToolBar_Recipes_ButtonClick", oMain.ToolBar_Recipes, New ToolBarButtonClickEventArgs(oMain.tbbtn_OneNewRecipe))
                Assert.Equal(0, oMain.tree_Recipes.Nodes(0).Nodes.Count)
                oMain.Dispose()
            End Using
        Finally
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "OPCServer", sSaved)
        End Try
    End Sub

    <Fact>
    Public Sub AProjectLoadedAfterConnectingGoesUnderTheLocalRoot()
        ' An empty most-recent project means no project is open before connecting, so Online is
        ' the only root at first.
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MostRecentProject", "")
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser)
            ClickConnect(oMain)
            Assert.Equal("Online", oMain.tree_Recipes.Nodes(0).Text)
            oMain.CallPrivate("LoadRecipesFile", SampleProject())
            Assert.Equal("Local", oMain.tree_Recipes.Nodes(0).Text)
            Assert.Equal("Mixer (1), Mill (2), Mixer fast (3)", oMain.RecipeNames())
            ' The Online root, now pushed to index 1, stays empty.
            Assert.Equal(0, oMain.tree_Recipes.Nodes(1).Nodes.Count)
            oMain.Dispose()
        End Using
    End Sub

End Class
