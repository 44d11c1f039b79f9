' Drives the main recipe window. On load it restores the window geometry and list column widths
' from o_Settings, checks the license, and opens either a project given at startup or the most
' recent one. On closing it offers to save and writes the geometry back. A project lives in
' o_RecipeCollection: CreateNewRecipesFile builds it from a recipe pattern, LoadRecipesFile fills
' it from disk and SaveRecipesFile writes it out. The only unsaved-changes flag is a trailing "*"
' on the window title, which SetFileChangedInfo keeps and the closing handler reads. The two
' SetButtons routines switch menu and toolbar items as a project opens or closes, and
' ShowRecipeData fills the data list for one selected recipe.
Imports System.Windows.Forms
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports FenraNia.modLangSpecificMassages
Imports FenraNia.modLangSpecificMassages.e_TextIdentifier
Imports System.ComponentModel


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Private Member "
#End Region

#Region " Controls "
#End Region

#Region " Private Methods "
    ''' <summary>
    ''' Replaces glbTestTagCollection with the Tag of each direct child of the first tree root, in
    ''' tree order. Nodes(0) is read unconditionally, so the tree needs at least one root node.
    ''' </summary>
    Private Sub FillTestTagCollection()

        glbTestTagCollection = New Collection

        Dim trTreeNode As TreeNode
        For Each trTreeNode In tree_Recipes.Nodes(0).Nodes
            glbTestTagCollection.Add(trTreeNode.Tag)
        Next

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MyBase.Top = o_Settings.MainFormPosY
        MyBase.Left = o_Settings.MainFormPosX
        MyBase.Width = o_Settings.MainFormWidth
        MyBase.Height = o_Settings.MainFormHeight

        ' The designer image is kept as DefaultPicture before any recipe picture replaces it, so
        ' ShowRecipeData can fall back to it for recipes without a picture.
        o_Settings.DefaultPicture = pic_RecipeGfx.Image

        OptionsForm.SetSettingsClass(o_Settings)
        OptionsForm.SetEventHandler(EventHandler)

        Dim iCount As Short
        ' Widths are restored by column index, so LVColumnSize must hold an entry for every
        ' column; the closing handler writes them back in the same order.
        For iCount = 0 To lv_RecipeData.Columns.Count - 1
            lv_RecipeData.Columns(iCount).Width = o_Settings.LVColumnSize(iCount)
        Next

        OptionsForm.SetMainInstance(Me)

        StatusBar.Text = "disconected"

        ' The tree and list stay disabled until a project is loaded or created; LoadRecipesFile
        ' and CreateNewRecipesFile enable them again.
        tree_Recipes.Enabled = False
        lv_RecipeData.Enabled = False

        DisableDataEditBoxes()

        'Check License
        If Not o_Settings.CheckLicense() Then
            MessageBox.Show(GetLangText(LICENSE_EXPIRED, o_Settings.CultureInfo), GetLangText(LICENSE_EXPIRED_HEADER, o_Settings.CultureInfo), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        End If

        'check if application is started with recipe file as parameter
        If sInitRecipeFile <> "" Then

            If System.IO.File.Exists(sInitRecipeFile) Then
                ' The extension is the text after the last dot, compared in upper case, so
                ' "C:\data\Bake.rfl" gives "RFL" and loads, while a name without a dot is compared
                ' as a whole.
                Dim sPath As String() = Split(Trim(sInitRecipeFile), ".")
                ' Pattern files (.rpa) are refused with a message in the chosen culture, and the
                ' form stays without a project.
                If UCase(sPath(UBound(sPath))) = "RPA" Then
                    'show error message and reset new button
                    Select Case o_Settings.CultureInfo
                        Case "de"
                            MessageBox.Show("Eine Rezeptvorlage kann momentan nicht direkt geöffnet werden." & ControlChars.CrLf & _
                                            "Verwenden Sie stattdessen den 'Neu'-Button um ein neues Rezeptprojekt auf Basis einer Vorlage zu erstellen.", _
                                            "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Case "en"
                            MessageBox.Show("A recipe pattern cannot be opened directly at the moment." & ControlChars.CrLf & _
                                            "Please use the 'New' Button instead to create a new recipes project on basis of a recipe pattern.", _
                                            "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Case Else
                            MessageBox.Show("A recipe pattern cannot be opened directly at the moment." & ControlChars.CrLf & _
                                            "Please use the 'New' Button instead to create a new recipes project on basis of a recipe pattern.", _
                                            "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Select
                    SetButtons_NoRecipeProjectLoaded()
                ElseIf UCase(sPath(UBound(sPath))) = "RFL" Then
                    'load recipe file
                    LoadRecipesFile(sInitRecipeFile)
                    'set actual project filename
                    o_Settings.ActualProjectFilename = sInitRecipeFile
                    ' The loaded file becomes the save target, so the next save writes back to it
                    ' without asking for a name.
                    SetButtons_RecipeProjectLoaded()
                Else
                    'show error message
                    Select Case o_Settings.CultureInfo
                        Case "de"
                            MessageBox.Show("Datei kann nicht geöffnet werden." & ControlChars.CrLf & _
                                            "Nicht unterstützter Dateityp.", _
                                            "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Case "en"
                            MessageBox.Show("File cannot be opened." & ControlChars.CrLf & _
                                            "This is an unsupported file type.", _
                                            "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Case Else
                            MessageBox.Show("File cannot be opened." & ControlChars.CrLf & _
                                            "This is an unsupported file type.", _
                                            "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Select
                    SetButtons_NoRecipeProjectLoaded()
                End If

            Else
                'show error message
                MessageBox.Show(GetLangText(RECIPEFILE_COULD_NOT_BE_OPENED_1, o_Settings.CultureInfo) & _
                sInitRecipeFile & _
                GetLangText(RECIPEFILE_COULD_NOT_BE_OPENED_2, o_Settings.CultureInfo), _
                GetLangText(RECIPEFILE_COULD_NOT_BE_OPENED_HEADER, o_Settings.CultureInfo), _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
                'Set New button enabled state
                SetButtons_NoRecipeProjectLoaded()
            End If

        Else
            'check setting for open most recent project
            If o_Settings.OpenMostRecentProjectAtStartup Then
                ' The most recent project opens only if the setting is on and the file still
                ' exists; otherwise the form starts without a project.
                If o_Settings.MostRecentProject <> "" And System.IO.File.Exists(o_Settings.MostRecentProject) Then
                    'load project
                    LoadRecipesFile(o_Settings.MostRecentProject)
                    'set actual project filename
                    o_Settings.ActualProjectFilename = o_Settings.MostRecentProject
                    SetButtons_RecipeProjectLoaded()
                Else
                    'No action
                    SetButtons_NoRecipeProjectLoaded()
                End If
            Else
                'No action
                SetButtons_NoRecipeProjectLoaded()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The two button-state routines must list the same controls.
    ''' </summary>
    Private Function SetButtons_NoRecipeProjectLoaded()

        ' The project-dependent menu items, toolbar buttons and the description box are disabled,
        ' so none of them can act on o_RecipeCollection before a project exists.
        mnuMain_ExportProject.Enabled = False
        mnuMain_PrintProject.Enabled = False
        mnuMain_SaveAsProject.Enabled = False
        mnuMain_SaveProject.Enabled = False
        mnuMain_Search.Enabled = False
        mnuMain_CloseProject.Enabled = False
        txtRecipeDescription.Enabled = False

        tbbtn_Save.Enabled = False
        tbbtn_Search.Enabled = False
        tbbtn_Print.Enabled = False

        tbbtn_OneNewRecipe.Enabled = False
        tbbtn_MultipleNewRecipes.Enabled = False
        tbbtn_DeleteSelectedRecipe.Enabled = False
        tbbtn_DeleteMultipleRecipes.Enabled = False

    End Function

    ''' <summary>
    ''' Mirror of SetButtons_NoRecipeProjectLoaded that enables the same controls once a project is
    ''' open. The recipe value editor is not touched here; EnableDataEditBoxes and
    ''' DisableDataEditBoxes handle it.
    ''' </summary>
    Private Function SetButtons_RecipeProjectLoaded()

        mnuMain_ExportProject.Enabled = True
        mnuMain_PrintProject.Enabled = True
        mnuMain_SaveAsProject.Enabled = True
        mnuMain_SaveProject.Enabled = True
        mnuMain_Search.Enabled = True
        mnuMain_CloseProject.Enabled = True
        txtRecipeDescription.Enabled = True

        tbbtn_Save.Enabled = True
        tbbtn_Search.Enabled = True
        tbbtn_Print.Enabled = True

        tbbtn_OneNewRecipe.Enabled = True
        tbbtn_MultipleNewRecipes.Enabled = True
        tbbtn_DeleteSelectedRecipe.Enabled = True
        tbbtn_DeleteMultipleRecipes.Enabled = True

    End Function

    ''' <summary>
    ''' Passes the options form's connect result straight through to callers.
    ''' </summary>
    Public Function Connect() As Boolean
        Return OptionsForm.Connect()
    End Function

    ''' <summary>
    ''' Runs before the form closes. It may offer to save, and cancelling keeps the form open;
    ''' otherwise it stores column widths and window geometry and saves the settings.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        'Check whether project changed and ask if it should be saved
        If (Me.Text().Chars(Me.Text.Length() - 1) = "*") Then
            Select Case MessageBox.Show(GetLangText(RECIPEFILE_NOT_SAVED, o_Settings.CultureInfo), _
                                        GetLangText(RECIPEFILE_NOT_SAVED_HEADER, o_Settings.CultureInfo), _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                ' Only Yes saves. No, or any other answer, closes without saving. Cancelling the
                ' save dialog, or a failed save, cancels the close, so the changes stay.
                Case DialogResult.Yes
                    'Check if file has been saved until now
                    If o_Settings.ActualProjectFilename = "" Then
                        ' start with save dialogue
                        If sfd_RecipesFile.ShowDialog(Me) = DialogResult.OK Then
                            ' Setting e.Cancel and leaving the handler also skips storing the
                            ' layout below, so geometry is only written when the close goes ahead.
                            If Not SaveRecipesFile(sfd_RecipesFile.FileName) Then e.Cancel = True : Exit Sub
                        Else
                            e.Cancel = True
                            Exit Sub
                        End If
                    Else
                        'save under filename in Settings
                        If Not SaveRecipesFile(o_Settings.ActualProjectFilename) Then e.Cancel = True : Exit Sub
                    End If
                    ' A successful SaveRecipesFile has already removed the star, so this call
                    ' leaves the title as it is.
                    SetFileChangedInfo(False)
            End Select
        End If

        Dim iLVCounter As Short

        For iLVCounter = 0 To lv_RecipeData.Columns.Count - 1
            o_Settings.LVColumnSize(iLVCounter) = lv_RecipeData.Columns(iLVCounter).Width
        Next

        o_Settings.MainFormHeight = MyBase.Height
        o_Settings.MainFormWidth = MyBase.Width
        o_Settings.MainFormPosX = MyBase.Left
        o_Settings.MainFormPosY = MyBase.Top
        ' SaveSettings persists the widths and geometry for the next start, along with
        ' MostRecentProject as set by the last load or successful save.
        o_Settings.SaveSettings()

    End Sub

    Private Sub mnuMain_QuitApplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_QuitApplication.Click
        Me.Close()
    End Sub

    Private Sub mnuMain_ShowSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_ShowSettings.Click
        OptionsForm.ShowDialog(Me)
    End Sub

    Private Sub OptionsForm_ServerStateChanged() Handles OptionsForm.ServerStateChanged
        ' Only the loss of the server is shown in the status bar; nothing here changes it when a
        ' server is created.
        If Not OptionsForm.ServerCreated Then
            StatusBar.Text = "disconected"
        End If
    End Sub

    Private Sub SearchProjectClick()

        ' Each call opens a new modeless search window that receives this form and the settings,
        ' so several search windows can be open at once.
        Dim frmSearchForm As New frmSearch


        frmSearchForm.MainInstance = Me
        frmSearchForm.SettingsClass = o_Settings
        frmSearchForm.Show()

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Dim oNothing As New Collection

        ' Dispatches on the button's Tag string; a Tag that matches no case does nothing.
        Select Case e.Button.Tag

            Case "NEW"
                'Create new Recipe file
                NewRecipesFileClick()
            Case "LOAD"
                'Load Existing Recipe file
                LoadRecipesFileClick()
            Case "SAVE"
                'Save All Recipes in file
                SaveRecipesFileClick()
            Case "SEARCH"
                'Search input value in the project
                SearchProjectClick()
            Case "PRINT"
                'Builds up the printable Document and runs the print option
                PrintDocument()
            Case "CONNECT"
                'Connect server
                OptionsForm.Connect()
                ' After a connect attempt that leaves no server, the list and the whole tree are
                ' emptied. With a server, BuildRecipeTree gets an empty collection in Online mode.
                If Not OptionsForm.ServerCreated Then
                    lv_RecipeData.Clear()
                    tree_Recipes.Nodes.Clear()
                Else
                    BuildRecipeTree(oNothing, UpdateRecipeTreeMode.Online)
                End If

        End Select

    End Sub

    ''' <summary>
    ''' The save target is the current project file, or a name from the save dialog when the project
    ''' has none yet; a cancelled dialog ends with nothing saved.
    ''' </summary>
    Private Sub SaveRecipesFileClick()
        Dim sRecipeFile As String = ""
        Dim sSplitedFilename As String()

        'Check if file has been saved until now
        If o_Settings.ActualProjectFilename = "" Then
            ' start with save dialogue
            sfd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory
            If sfd_RecipesFile.ShowDialog <> DialogResult.OK Then
                Exit Sub
            Else
                ' The chosen name is stored before saving, so it stays the project file even if
                ' the save that follows returns False.
                sRecipeFile = sfd_RecipesFile.FileName
                'set actual project filename
                o_Settings.ActualProjectFilename = sRecipeFile
            End If
        Else
            'save under filename in Settings
            sRecipeFile = o_Settings.ActualProjectFilename
        End If

        If Not SaveRecipesFile(sRecipeFile) Then Exit Sub
        'set form title to new filename
        sSplitedFilename = Split(sRecipeFile, "\")
        ' The title uses the text after the last backslash, so "C:\data\bake.rfl" shows "RenreLor
        ' Recipe Manager - bake.rfl"; replacing the whole title also drops any star.
        Me.Text = "RenreLor Recipe Manager - " & sSplitedFilename(UBound(sSplitedFilename))
        SetFileChangedInfo(False)

    End Sub

    ''' <summary>
    ''' Marks or unmarks unsaved changes by adding or removing one trailing "*" on the title.
    ''' Repeated calls with the same value leave the title as it is, so the star never doubles.
    ''' </summary>
    Private Sub SetFileChangedInfo(ByVal bFileChanged As Boolean)
        If bFileChanged = True Then
            If Me.Text().Chars(Me.Text.Length() - 1) <> "*" Then
                Me.Text = Me.Text & "*"
            End If
        Else
            If Me.Text().Chars(Me.Text.Length() - 1) = "*" Then
                Me.Text = Me.Text.Remove(Me.Text.Length - 1, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a new, unsaved project from a recipe pattern. The collection gets a single recipe,
    ''' number 1, with the pattern's ID, and each info and field of the pattern is copied into new
    ''' clsRecPatInfo and clsField objects, so the recipe does not share those objects with the
    ''' pattern. The title becomes sHeader plus " - Unbenannt", the project filename is cleared so
    ''' the next save asks for a name, and the star marks the project as changed.
    ''' </summary>
    Private Function CreateNewRecipesFile(ByVal oRecPattern As clsRecipePattern) As Boolean

        'Data defined
        Dim oNewRecipe As New clsRecipe
        Dim oFieldsColl As New Collection
        Dim lFieldCount As Long = 0
        Dim oTempField As clsField = Nothing
        Dim oInfoClass As clsRecPatInfo
        Dim oInfoClassColl As Collection
        Dim oNewField As clsField
        Dim oNewInfoClass As clsRecPatInfo

        'Add 1st recipe with default field data
        o_RecipeCollection = New clsRecipeCollection
        o_RecipeCollection.SetGlobalMethodsClass(o_GlobalMethods)
        ' The pattern ID and source file are set on the collection, so the project keeps a
        ' reference to the pattern it was built from.
        o_RecipeCollection.BasePatternID = oRecPattern.ID
        o_RecipeCollection.BasePatternOrigin = oRecPattern.SourceFilename
        oNewRecipe.ID = oRecPattern.ID
        oNewRecipe.RecipeNumber = 1

        oInfoClassColl = oRecPattern.GetAllInfos
        For Each oInfoClass In oInfoClassColl
            oNewInfoClass = New clsRecPatInfo
            oNewInfoClass.CultureInfo = oInfoClass.CultureInfo
            oNewInfoClass.Description = oInfoClass.Description
            oNewInfoClass.Name = oInfoClass.Name
            oNewInfoClass.OriginTagID = oInfoClass.OriginTagID
            oNewInfoClass.PictureFile = oInfoClass.PictureFile
            oNewRecipe.AddInfo(oNewInfoClass)
            oNewInfoClass = Nothing
        Next
        oInfoClass = Nothing

        oFieldsColl = oRecPattern.GetAllFields

        For Each oTempField In oFieldsColl
            oNewField = New clsField
            oNewField.ID = oTempField.ID
            oNewField.Data = oTempField.Data
            oNewField.DatatypeAPP = oTempField.DatatypeAPP
            oNewField.DatatypePLC = oTempField.DatatypePLC
            oNewField.Address = oTempField.Address
            oNewField.MinValue = oTempField.MinValue
            oNewField.MaxValue = oTempField.MaxValue
            oNewField.TransmitFactor = oTempField.TransmitFactor
            ' Field infos also copy Unit and UnitFactor, which the recipe-level infos above do
            ' not; ShowRecipeData shows that unit next to the field name.
            oInfoClassColl = oTempField.GetAllInfos
            For Each oInfoClass In oInfoClassColl
                oNewInfoClass = New clsRecPatInfo
                oNewInfoClass.CultureInfo = oInfoClass.CultureInfo
                oNewInfoClass.Description = oInfoClass.Description
                oNewInfoClass.Name = oInfoClass.Name
                oNewInfoClass.OriginTagID = oInfoClass.OriginTagID
                oNewInfoClass.PictureFile = oInfoClass.PictureFile
                oNewInfoClass.Unit = oInfoClass.Unit
                oNewInfoClass.UnitFactor = oInfoClass.UnitFactor
                oNewField.SetInfoClass(oNewInfoClass)
                oNewInfoClass = Nothing
            Next
            oInfoClass = Nothing
            oNewRecipe.SetFieldClass(oNewField)
            oNewField = Nothing
        Next

        'Enable GUI controls
        o_RecipeCollection.AddRecipe(oNewRecipe)
        tree_Recipes.Enabled = True
        lv_RecipeData.Enabled = True
        txt_RecipeDataField.Enabled = True
        'Fill Treeview
        BuildRecipeTree(o_RecipeCollection.RecipesCollection, UpdateRecipeTreeMode.Local)
        lv_RecipeData.Items.Clear()
        'Expand root node
        tree_Recipes.Nodes(0).Expand()
        'Set selected Node in tree
        tree_Recipes.SelectedNode = tree_Recipes.Nodes(0)
        'Add a file name
        Me.Text = sHeader & " - Unbenannt"
        'Speicherfilename löschen
        o_Settings.ActualProjectFilename = ""
        'Set File changed
        SetFileChangedInfo(True)
        tree_Recipes.Focus()

    End Function

    ''' <summary>
    ''' Writes the project through o_RecipeCollection. Only on success does it record the file as
    ''' MostRecentProject and clear the changed star. Callers use a False result to cancel closing
    ''' or to skip the title update.
    ''' </summary>
    Private Function SaveRecipesFile(ByVal sFilename As String) As Boolean

        ' A failed save, which SaveRecipes reports, leaves the project marked as changed.
        If Not o_RecipeCollection.SaveRecipes(sFilename) Then Return False

        o_Settings.MostRecentProject = sFilename
        SetFileChangedInfo(False)
        Return True
    End Function

    ''' <summary>
    ''' Replaces o_RecipeCollection before checking that the file exists, so a missing file leaves
    ''' an empty collection and returns False with the tree untouched.
    ''' </summary>
    Private Function LoadRecipesFile(ByVal sFilename As String) As Boolean

        Dim sPath() As String
        Dim oNothing As New Collection

        LoadRecipesFile = False

        'Create Recipe Container
        o_RecipeCollection = New clsRecipeCollection
        o_RecipeCollection.SetGlobalMethodsClass(o_GlobalMethods)

        'Check if File exists
        If System.IO.File.Exists(sFilename) Then
            'Load Recipes
            o_RecipeCollection.LoadRecipes(sFilename)

            o_Settings.MostRecentProject = sFilename

            'Set Window's Title
            sPath = Split(sFilename, "\")
            Me.Text = "RenreLor Recipe Manager - " & sPath(UBound(sPath))
            'Fill Treeview
            BuildRecipeTree(o_RecipeCollection.RecipesCollection, UpdateRecipeTreeMode.Local)
            ' The tree is built twice: first from the loaded recipes in Local mode, then with an
            ' empty collection in Online mode, as the CONNECT toolbar case also does.
            BuildRecipeTree(oNothing, UpdateRecipeTreeMode.Online)
            'Enable GUI controls
            tree_Recipes.Enabled = True
            lv_RecipeData.Enabled = True
            EnableDataEditBoxes()
            'Expand root node
            tree_Recipes.Nodes(0).Expand()
            'Set selected Node in tree
            tree_Recipes.SelectedNode = tree_Recipes.Nodes(0)

            LoadRecipesFile = True
        Else
            LoadRecipesFile = False
        End If

        ' These two lines run on both branches, so after a load the data text box and apply button
        ' end up disabled, while lblData stays as EnableDataEditBoxes left it.
        txt_RecipeDataField.Enabled = False
        btnApplyData.Enabled = False

    End Function

    ''' <summary>
    ''' Enables the value editor's text box, apply button and label together; DisableDataEditBoxes
    ''' below is its exact counterpart.
    ''' </summary>
    Private Sub EnableDataEditBoxes()
        txt_RecipeDataField.Enabled = True
        btnApplyData.Enabled = True
        lblData.Enabled = True
    End Sub

    Private Sub DisableDataEditBoxes()
        txt_RecipeDataField.Enabled = False
        btnApplyData.Enabled = False
        lblData.Enabled = False
    End Sub

    ''' <summary>
    ''' Fills the data list for one recipe, found in coRecipes by the key before the "|" in
    ''' sCulturizedRecipeID. The part after the "|" selects the culture for field names and units,
    ''' while the picture and description come from the info for o_Settings.CultureInfo. For "3|en"
    ''' the recipe key is "3" and field names use "en". Returns True when the list is filled; an
    ''' exception inside the Try, such as a key missing from coRecipes, shows its message and
    ''' returns False.
    ''' </summary>
    Private Function ShowRecipeData(ByVal coRecipes As Collection, ByVal sCulturizedRecipeID As String) As Boolean

        Dim oFields As Collection
        Dim sSplitRecipeTag() As String
        Dim sCultureInfo As String
        Dim sRecipeTag As String
        Dim oField As clsField
        Dim oInfoClass As clsRecPatInfo
        Dim oNewLVItem As ListViewItem
        Dim oRecipe As clsRecipe

        ShowRecipeData = False

        sSplitRecipeTag = Split(sCulturizedRecipeID, "|")
        sRecipeTag = sSplitRecipeTag(0)
        sCultureInfo = sSplitRecipeTag(1)

        Try

            lv_RecipeData.View = View.Details
            lv_RecipeData.FullRowSelect = True
            lv_RecipeData.GridLines = True
            lv_RecipeData.Items.Clear()

            oRecipe = coRecipes(sRecipeTag)
            oInfoClass = oRecipe.GetInfoClass(o_Settings.CultureInfo)
            If oInfoClass.Picture IsNot Nothing Then
                pic_RecipeGfx.Image = oInfoClass.Picture
            Else
                pic_RecipeGfx.Image = o_Settings.DefaultPicture
            End If

            sPreviousRecipeDescrText = oInfoClass.Description
            txtRecipeDescription.Text = oInfoClass.Description

            'Sortierblock
            Dim oComparer As New myCaseInsensitiveComparer

            Dim sTempArray(-1) As String
            Dim iIndex As Short = -1

            oFields = oRecipe.GetAllFields
            For Each oField In oFields
                ' The array starts empty, so a recipe without fields shows an empty list, and each
                ' field adds one slot, so three fields give bounds 0 to 2.
                ReDim Preserve sTempArray(iIndex + 1)
                iIndex += 1
                oInfoClass = oField.GetInfoClass(sCultureInfo)
                ' Each field becomes one pipe-joined row with the address first, so sorting whole
                ' rows orders the list by address text, then by name for equal addresses. The
                ' split below reads the eleven parts back by position.
                sTempArray(iIndex) = oField.Address & "|" & oInfoClass.Name & "|" & oField.Data & "|" & _
                        oField.DatatypeAPP_String & "|" & oField.DatatypePLC_String & "|" & _
                        oField.ID & "|" & oField.MinValue & "|" & oField.MaxValue & "|" & oField.TransmitFactor & _
                        "|" & oInfoClass.Unit & "|" & oInfoClass.UnitFactor
            Next
            Array.Sort(sTempArray, oComparer)

            For iIndex = 0 To UBound(sTempArray)
                Dim sSplitData() As String

                sSplitData = Split(sTempArray(iIndex), "|")
                'set data values
                Dim sAddress As String = sSplitData(0)
                Dim sDataname As String = sSplitData(1)
                Dim sData As String = sSplitData(2)
                Dim sDataType As String = sSplitData(3)
                Dim sDataTypePLC As String = sSplitData(4)
                Dim sID As String = sSplitData(5)
                Dim sMinData As String = sSplitData(6)
                Dim sMaxData As String = sSplitData(7)
                Dim sTransFactor As String = sSplitData(8)
                Dim sDataUnit As String = sSplitData(9)
                Dim sUnitFactor As String = sSplitData(10)
                'check if unit is set
                If Trim(sDataUnit) <> "" Then
                    ' A unit "bar" becomes "    [bar]", giving a first column such as "Pressure
                    ' [bar]"; an empty or blank unit adds nothing.
                    sDataUnit = "    [" & sDataUnit & "]"
                End If
                'set chars for string type
                Dim sCharsNumber As String = ""
                ' Only PLC type STRING adds " chars" to the range text, so the column reads like
                ' "From '0' to '20' chars".
                Select Case UCase(sDataTypePLC)
                    Case "STRING"
                        sCharsNumber = " chars"
                    Case "INT16", "INT32", "INT64", "DOUBLE", "BOOLEAN"
                        'No action
                    Case "BYTE"
                End Select

                oNewLVItem = New ListViewItem(sDataname & sDataUnit)
                ' The item's Tag keeps ID, min, max and unit factor joined by "|", for code that
                ' later reads the selected item.
                oNewLVItem.Tag = sID & "|" & sMinData & "|" & sMaxData & "|" & sUnitFactor
                oNewLVItem.SubItems.Add(sData)
                ' Only "de" gets German range text; every other culture gets English.
                If o_Settings.CultureInfo = "de" Then
                    oNewLVItem.SubItems.Add("Von '" & sMinData & "' bis '" & sMaxData & "'" & sCharsNumber)
                Else
                    oNewLVItem.SubItems.Add("From '" & sMinData & "' to '" & sMaxData & "'" & sCharsNumber)
                End If
                lv_RecipeData.Items.Add(oNewLVItem)

                oNewLVItem = Nothing
            Next
            ' The value box is cleared so no value from the previously shown recipe remains.
            txt_RecipeDataField.Clear()
            ShowRecipeData = True

        Catch Exp As Exception
            ShowRecipeData = False
            MessageBox.Show("Error" & ControlChars.CrLf & Exp.Message)
        End Try

    End Function

#End Region

End Class
