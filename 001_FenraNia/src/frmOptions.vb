' An options dialog that copies values from a shared settings object into its controls on load,
' writes them back and persists them on OK or Apply, and creates a COM automation object for the
' configured server on demand. SetSettingsClass and SetEventHandler must be called before the form
' loads or saves. Without a settings object, loading leaves the control defaults and saving
' returns False without persisting anything. Connect records its outcome in b_ServerCreated and
' raises ServerStateChanged whether creation worked or not. A language change that the user agrees
' to restart for is handed on only through the event handler's RestartApp flag.
Partial Public Class frmOptions

    ''' <summary>
    ''' Raised after every Connect attempt, on success and on failure alike, so listeners should
    ''' read ServerCreated and OPCServer to learn the outcome.
    ''' </summary>
    Public Event ServerStateChanged()

    Private b_ServerCreated As Boolean = False
    ''' <summary>
    ''' Late-bound object created from the name held in the settings; it is Nothing until Connect
    ''' succeeds and is reset to Nothing when a later attempt fails.
    ''' </summary>
    Private o_OPCServer As Object = Nothing
    Private frm_lclMainInstance As frmMain = Nothing
    Private o_Settings As clsSettings = Nothing
    ''' <summary>
    ''' Receives the restart request from SaveSettings; if it was never set, a restart the user
    ''' agreed to is dropped without notice.
    ''' </summary>
    Private WithEvents EventHandler As clsEventHandler = Nothing

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Declared without an As clause, so it returns Object and callers work with the server through
    ''' late binding.
    ''' </summary>
    Public ReadOnly Property OPCServer()
        Get
            Return o_OPCServer
        End Get
    End Property

    Public ReadOnly Property ServerCreated() As Boolean
        Get
            Return b_ServerCreated
        End Get
    End Property

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        SaveSettings()
        Me.Close()
    End Sub

    Public Sub SetSettingsClass(ByRef oSettingsClass As clsSettings)
        Me.o_Settings = oSettingsClass
    End Sub

    Public Sub SetEventHandler(ByRef oEventHandler As clsEventHandler)
        Me.EventHandler = oEventHandler
    End Sub

    Public Sub SetMainInstance(ByRef frmMainForm As frmMain)
        frm_lclMainInstance = frmMainForm
    End Sub

    ''' <summary>
    ''' CreateObject throws if the name stored in o_Settings.OPCServer cannot be created. A missing
    ''' settings object throws inside the Try as well. The Catch turns both into a False result and
    ''' also discards any server created by an earlier successful call.
    ''' </summary>
    Public Function Connect()
        Try
            o_OPCServer = CreateObject(o_Settings.OPCServer)
            b_ServerCreated = True
        Catch
            o_OPCServer = Nothing
            b_ServerCreated = False
        End Try
        RaiseEvent ServerStateChanged()
        Return b_ServerCreated
    End Function

    Private Sub GetSettings()
        If Not o_Settings Is Nothing Then
            '------------------------------------------------------------------------------------
            ' Get PLC tab
            '------------------------------------------------------------------------------------
            txt_OPCServer.Text = o_Settings.OPCServer
            '------------------------------------------------------------------------------------
            ' Get directory tab
            '------------------------------------------------------------------------------------
            txtPatternFilesDirectory.Text = o_Settings.RecipePatternDirectory
            txtRecipeFilesDirectory.Text = o_Settings.RecipeFileDirectory
            '------------------------------------------------------------------------------------
            ' Get additional settings tab
            '------------------------------------------------------------------------------------
            'Language selection
            Dim strCultureInfo As String = o_Settings.CultureInfo
            ' A stored culture other than "de" or "en" leaves the combo at "English", the fallback
            ' set in the Load handler.
            If strCultureInfo = "de" Then
                cmb_LanguageSelection.Text = "Deutsch"
            ElseIf strCultureInfo = "en" Then
                cmb_LanguageSelection.Text = "English"
            End If

            'Treeview
            Select Case o_Settings.TreeViewRecipeMode
                ' A tree view mode matching neither case leaves both radio buttons as the designer
                ' set them.
                Case clsSettings.e_TreeViewRecipeMode.ALL_RECIPES
                    rdoTreeView_AllRecipes.Checked = True
                Case clsSettings.e_TreeViewRecipeMode.RECIPES_ONLY_FOR_SELECTED_LANGUAGE
                    rdoTreeView_SelectedLanguageRecipes.Checked = True
            End Select

            chkExpertMode.Checked = o_Settings.ExpertMode
            txt_ExpertMode_Authorization.Text = o_Settings.ExpertModeAuthorization

            'Open project at startup
            Dim bOpenMostRecentProject As Boolean = o_Settings.OpenMostRecentProjectAtStartup

            ' A Boolean is always False or True, so exactly one of the two startup radio buttons
            ' is checked here.
            If bOpenMostRecentProject = False Then
                rdo_OpenNoProjectAtStartup.Checked = True
            ElseIf bOpenMostRecentProject = True Then
                rdo_OpenLastProjectAtStartup.Checked = True
            End If

            chkShowRecipeNumberInBrackets.Checked = o_Settings.ShowRecipeNumberInBrackets

        End If
    End Sub

    ''' <summary>
    ''' Returns the result of o_Settings.SaveSettings, or False when no settings object was
    ''' injected. The restart prompt appears only when the chosen language differs from the stored
    ''' culture. Answering No still stores the new culture, so it applies at the next start. Combo
    ''' text that is neither entry leaves the culture unchanged.
    ''' </summary>
    Private Function SaveSettings() As Boolean
        Dim bOK As Boolean = False
        Dim bRestartNeeded As Boolean = False

        If Not o_Settings Is Nothing Then

            'Language selection
            Select Case cmb_LanguageSelection.Text
                Case "English"
                    If Not o_Settings.CultureInfo = "en" Then
                        If MessageBox.Show("You have changed your language settings." & vbNewLine & _
                                           "The application needs to be restarted to apply these changes." & vbNewLine & _
                                           "Restart application now ?", "Restart needed", _
                                           MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            bRestartNeeded = True
                        End If
                    End If
                    o_Settings.CultureInfo = "en"
                Case "Deutsch"
                    If Not o_Settings.CultureInfo = "de" Then
                        If MessageBox.Show("You have changed your language settings." & vbNewLine & _
                                           "The application needs to be restarted to apply these changes." & vbNewLine & _
                                           "Restart application now ?", "Restart needed", _
                                           MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                            bRestartNeeded = True
                        End If
                    End If

                    o_Settings.CultureInfo = "de"
            End Select

            o_Settings.OPCServer = txt_OPCServer.Text
            o_Settings.RecipeFileDirectory = Me.txtRecipeFilesDirectory.Text
            o_Settings.RecipePatternDirectory = Me.txtPatternFilesDirectory.Text
            o_Settings.ExpertMode = chkExpertMode.Checked
            o_Settings.ExpertModeAuthorization = txt_ExpertMode_Authorization.Text
            o_Settings.ShowRecipeNumberInBrackets = chkShowRecipeNumberInBrackets.Checked

            'Treeview
            Select Case True
                Case rdoTreeView_AllRecipes.Checked
                    o_Settings.TreeViewRecipeMode = clsSettings.e_TreeViewRecipeMode.ALL_RECIPES
                Case rdoTreeView_SelectedLanguageRecipes.Checked
                    o_Settings.TreeViewRecipeMode = clsSettings.e_TreeViewRecipeMode.RECIPES_ONLY_FOR_SELECTED_LANGUAGE
            End Select

            'Open project at startup
            Select Case True
                Case rdo_OpenLastProjectAtStartup.Checked
                    o_Settings.OpenMostRecentProjectAtStartup = True
                Case rdo_OpenNoProjectAtStartup.Checked
                    o_Settings.OpenMostRecentProjectAtStartup = False
            End Select

            bOK = o_Settings.SaveSettings()
            ' ActualizeSettings runs even when SaveSettings reported failure.
            o_Settings.ActualizeSettings()

        End If

        ' The flag is set only after the settings have been saved, and only to True; declining the
        ' prompt never clears an earlier request.
        If bRestartNeeded = True Then
            If Not EventHandler Is Nothing Then
                EventHandler.RestartApp = bRestartNeeded
            End If
        End If
        Return bOK

    End Function

    ''' <summary>
    ''' Apply saves without closing. Like OK, it ignores the Boolean result, so a failed save is not
    ''' shown to the user.
    ''' </summary>
    Private Sub btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apply.Click
        SaveSettings()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------------------------------
        ' Add language list
        '-------------------------------------------------------------------------------------
        Me.cmb_LanguageSelection.Items.Clear()
        ' The list is filled before GetSettings runs so the stored culture can select a matching
        ' entry.
        Me.cmb_LanguageSelection.Items.Add("English")
        Me.cmb_LanguageSelection.Items.Add("Deutsch")
        Me.cmb_LanguageSelection.Text = "English"

        '-------------------------------------------------------------------------------------
        ' Get saved settings
        '-------------------------------------------------------------------------------------
        GetSettings()
    End Sub

    Private Sub btn_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Connect.Click
        ' Connect reads o_Settings.OPCServer, not the text box, so an edited server name is used
        ' only after Apply or OK has stored it.
        Connect()
    End Sub

    Private Sub btnSelectRecipeFilesDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectRecipeFilesDirectory.Click
        ' If the folder dialog is cancelled, the path in the text box stays as it was.
        If Me.fbd_RecipeFiles.ShowDialog() = DialogResult.OK Then
            Me.txtRecipeFilesDirectory.Text = fbd_RecipeFiles.SelectedPath
        End If
    End Sub

    Private Sub btnSelectPatternFilesDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPatternFilesDirectory.Click
        If Me.fbd_PatternFiles.ShowDialog() = DialogResult.OK Then
            Me.txtPatternFilesDirectory.Text = fbd_PatternFiles.SelectedPath
        End If
    End Sub

End Class
