Public Class frmSplash

#Region "Properties, public"

    Dim iTimerFactor As Integer = 15    ' number of timer ticks the splash screen stays open
    Dim iActTimerState As Integer = 0   ' current timer tick count

#End Region

#Region "Constructor(s) and Destructor"

#End Region

#Region "Properties, private"

#End Region

#Region "Events handler"

#End Region

#Region "Methods"

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oGlobalMethods As New clsGlobalMethods

        Dim oSettings As clsSettings

        Dim sVersion As String = ""

        ' Init the Program settings object
        oSettings = New clsSettings

        Dim oAssVersion As Version = oGlobalMethods.AssemblyVersion

        ' Init the Progress bar
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ' Three load steps plus iTimerFactor ticks, so with 15 ticks the maximum is 3 + 15 = 18.
        ProgressBar1.Maximum = iTimerFactor + 3

        ' Load general settings
        oSettings.LoadSettings()

        Me.ProgressBar1.Value += 1

        ' Init the licensing
        oSettings.InitLicensing()

        Me.ProgressBar1.Value += 1

        ' fill the version label with the version
        sVersion = CStr(oAssVersion.Major) & "." & CStr(oAssVersion.Minor) & "." & _
                    CStr(oAssVersion.Build) & "." & CStr(oAssVersion.Revision)
        Me.lblRecipeManager_Version.Text = "Version: " & sVersion

        ' fill the license info
        Me.lblEdition.Text = oSettings.LicenseName & " - " & oSettings.EditionName
        Me.lbl_LicensedTo.Text = oSettings.LicOwnerName & " - " & oSettings.LicCompanyName


        Me.ProgressBar1.Value += 1

        ' Started last, so the closing count begins only after settings and labels are filled.
        Me.tim_Splash.Start()

    End Sub

#End Region

    Private Sub tim_Splash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Splash.Tick

        ' The form closes on the tick after the count reaches iTimerFactor, so 16 ticks for a
        ' factor of 15. The ticks go on from the three load steps, so the bar ends full.
        If iActTimerState >= iTimerFactor Then
            Me.Close()
        Else
            iActTimerState = iActTimerState + 1
            Me.ProgressBar1.Value = iActTimerState + 3

        End If


    End Sub

End Class
