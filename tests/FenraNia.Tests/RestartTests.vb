''' <summary>
''' Tests the restart that follows a language change, and the separate MelvaRio.exe restarter, which
''' is run under mono from the test folder. Each test writes a shell script as the program to start
''' and points the InstallDir and AppEXE settings at it. When the script runs, it writes its
''' arguments to a file named "started", so a test can see whether, when and with what arguments it
''' ran. WaitForFile polls for that file, and RunRestarter captures the restarter's output.
''' </summary>
Public Class RestartTests

    ''' <summary>
    ''' A folder with a script sName that writes its arguments to the file "started" beside it.
    ''' </summary>
    Private Function ScriptFolder(ByVal sName As String) As String
        ' A random folder for each call, so a "started" file from an earlier run can never be
        ' found.
        Dim sDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(sDir)
        ' echo "$@" writes the arguments on one line, so an empty line means the script ran
        ' without arguments.
        IO.File.WriteAllText(IO.Path.Combine(sDir, sName), "#!/bin/sh" & vbLf & "echo ""$@"" > """ & IO.Path.Combine(sDir, "started") & """" & vbLf)
        ' The script must be executable to be started, and the wait makes sure chmod is done
        ' before it is used.
        Process.Start("chmod", "+x " & IO.Path.Combine(sDir, sName)).WaitForExit()
        Return sDir
    End Function

    Private Function WaitForFile(ByVal sFile As String) As Boolean
        ' Polls every 100 ms for up to 15 seconds. It returns whether the file exists at the end,
        ' so a timeout gives False.
        Dim dEnd As Date = Now.AddSeconds(15)
        Do Until IO.File.Exists(sFile) OrElse Now > dEnd
            Threading.Thread.Sleep(100)
        Loop
        Return IO.File.Exists(sFile)
    End Function

    Private Function RunRestarter(ByVal sArguments As String) As String
        Dim oInfo As New ProcessStartInfo("mono", "MelvaRio.exe " & sArguments)
        oInfo.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        oInfo.UseShellExecute = False
        oInfo.RedirectStandardOutput = True
        oInfo.RedirectStandardInput = True
        Dim oProcess As Process = Process.Start(oInfo)
        ' Closing input means any read by the restarter gets end of input instead of waiting.
        oProcess.StandardInput.Close()
        ' The output is read to its end before WaitForExit, so a full output pipe cannot block the
        ' restarter.
        Dim sOutput As String = oProcess.StandardOutput.ReadToEnd()
        oProcess.WaitForExit()
        Return sOutput
    End Function

    <Fact>
    Public Sub ALanguageChangeRunsTheRestarterWhichStartsTheProgramAgain()
        Dim sAppDir As String = ScriptFolder("app.sh")
        ' Starting from "en" makes choosing Deutsch a real change.
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "CultureInfo", "en")
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "InstallDir", sAppDir)
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "AppEXE", IO.Path.Combine(sAppDir, "app.sh"))
        ' The restarter lies beside the program; under the test runner that is the test folder.
        Dim sProgramDir As String = AppDomain.CurrentDomain.BaseDirectory
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartDir", sProgramDir)
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartEXE", IO.Path.Combine(sProgramDir, "MelvaRio.exe"))
        Try
            Using oCloser As New MessageCloser
                Dim oMain As MainHarness = StartMain(oCloser)
                ' Yes answers the message boxes that follow the change, so the restart goes ahead.
                oCloser.Answer = DialogResult.Yes
                WithModal(Sub() oMain.mnuMain_ShowSettings.PerformClick(),
                          Sub(oDialog)
                              CType(oDialog, frmOptions).cmb_LanguageSelection.Text = "Deutsch"
                              CType(oDialog, frmOptions).btn_OK.PerformClick()
                          End Sub)
                ' The window hides itself and hands over to the restarter, which starts the
                ' script.
                Assert.False(oMain.Visible)
                Assert.Equal("de", GetSetting("RenreLor Recipe Manager", "GlobalSettings", "CultureInfo", ""))
                Assert.True(WaitForFile(IO.Path.Combine(sAppDir, "started")))
                ' The program is started again without arguments.
                Assert.Equal("", IO.File.ReadAllText(IO.Path.Combine(sAppDir, "started")).Trim())
                oMain.Dispose()
            End Using
        Finally
            ' Language and restart settings are put back even when an assertion fails.
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "CultureInfo", "en")
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartDir")
            DeleteSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartEXE")
        End Try
    End Sub

    <Fact>
    Public Sub TheRestarterStartsTheProgramOnlyOnceTheWindowIsGone()
        Dim sAppDir As String = ScriptFolder("app.sh")
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "InstallDir", sAppDir)
        SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "AppEXE", IO.Path.Combine(sAppDir, "app.sh"))
        ' A plain window whose handle is passed as /ID:, so the restarter waits for it.
        Dim oWindow As New Form
        oWindow.Show()
        Pump()
        Dim oInfo As New ProcessStartInfo("mono", "MelvaRio.exe /ID:" & oWindow.Handle.ToString())
        oInfo.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        oInfo.UseShellExecute = False
        Dim oProcess As Process = Process.Start(oInfo)
        Try
            ' For three seconds the window still exists, so the script must not have started.
            Threading.Thread.Sleep(3000)
            Assert.False(IO.File.Exists(IO.Path.Combine(sAppDir, "started")))
            oWindow.Close()
            Pump()
            Assert.True(WaitForFile(IO.Path.Combine(sAppDir, "started")))
        Finally
            ' Waits up to five seconds for the restarter to end, and kills it otherwise so it does
            ' not outlive the test.
            If Not oProcess.WaitForExit(5000) Then oProcess.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub TheRestarterRefusesADirectStartAndABadHandle()
        Assert.Equal("You cannot start this program directly.", RunRestarter("").Trim())
        ' A handle that is not a number gives the error text and a request to restart by hand.
        Assert.StartsWith("An error occured while trying to restart the application" & Environment.NewLine & "Please restart it manually.", RunRestarter("/ID:abc"))
    End Sub

End Class
