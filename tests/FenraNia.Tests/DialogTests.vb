''' <summary>
''' Opens the OPC items and direct access windows, the About box and both help entries from the main
''' menu. It checks that the About title carries the assembly version and that each help entry
''' reports that the help files are missing.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub OpcItemsDirectAccessAndAboutOpenAndHelpSaysItIsNotInstalled()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser)
            oMain.mnuMain_OPCItems.PerformClick()
            oMain.mnuMain_DirectAccess.PerformClick()
            Dim oOpened As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is frmOPCItems OrElse TypeOf f Is frmDirectAccess).ToList()
            Assert.Equal(2, oOpened.Count)
            oOpened.ForEach(Sub(f) f.Close())

            Dim sTitle As String = ""
            WithModal(Sub() oMain.mnuMain_AppInfo.PerformClick(), Sub(oDialog) sTitle = CType(oDialog, frmInfo).lbl_RecipeManager_Title.Text)
            Assert.Equal("Recipe Manager - V: " & GetType(frmMain).Assembly.GetName().Version.ToString(), sTitle)

            oMain.mnuMain_HelpContent.PerformClick()
            oMain.mnuMain_HelpIndex.PerformClick()
            ' Processes pending messages so both help messages are shown and recorded before they
            ' are counted.
            Pump()
            Assert.Equal(2, oCloser.Messages.Where(Function(s) s.StartsWith("The help files are not installed.")).Count())
            oMain.Dispose()
        End Using
    End Sub

End Class
