''' <summary>
''' An about dialog that shows the program version, license edition, license holder and expiry date.
''' Callers hand in the settings and helper objects through the two setter functions before the form
''' loads. Load then fills the labels from them, skipping any group whose object was not supplied.
''' </summary>
Public Class frmInfo

    Private oGlobalMethods As clsGlobalMethods = Nothing
    Private oGlobalSettings As clsSettings = Nothing

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Call this before the form is shown, because Load reads the stored object only once.
    ''' </summary>
    Public Function SetGlobalSettingsClass(ByVal oSettings As clsSettings)

        oGlobalSettings = oSettings

    End Function

    Public Function SetGlobalMethodsClass(ByVal oMethods As clsGlobalMethods)

        oGlobalMethods = oMethods

    End Function

    Private Sub frmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not (oGlobalMethods Is Nothing) Then

            Dim sAssemblyInfo As String = ""
            Dim oVersion As System.Version = oGlobalMethods.AssemblyVersion
            sAssemblyInfo = oVersion.Major & "." & oVersion.Minor & "." & oVersion.Build & "." & oVersion.Revision
            lbl_RecipeManager_Title.Text = "Recipe Manager - V: " & sAssemblyInfo

        End If

        If Not (oGlobalSettings Is Nothing) Then

            lblEdition.Text = oGlobalSettings.LicenseName & " - " & oGlobalSettings.EditionName
            lbl_LicensedTo.Text = oGlobalSettings.LicOwnerName & " - " & oGlobalSettings.LicCompanyName
            ' A Date compared with Nothing tests for the default Date value, which here means no
            ' expiry date was set.
            If oGlobalSettings.ExpiryDate = Nothing Then
                lblExpiry.Text = "No Expiry"
            Else
                ' The parts are not zero-padded, so day 5 of month 3 is shown as "5.3." followed
                ' by the year.
                lblExpiry.Text = oGlobalSettings.ExpiryDate.Day & "." & oGlobalSettings.ExpiryDate.Month & "." & oGlobalSettings.ExpiryDate.Year
            End If

        End If

    End Sub

End Class
