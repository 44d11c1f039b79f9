' Keeps the recipe tree of the main form in step with the recipe collection. It builds the tree
' under a "Local" or "Online" root, adds copied recipes, renames and renumbers recipe nodes, and
' writes an edited field value back into a recipe. Each recipe node's Tag holds "recipe
' key|culture". ChangeData, CreateNewRecipe and tree_Recipes_AfterLabelEdit split that Tag on "|"
' to find the recipe in o_RecipeCollection, and tree_Recipes_AfterSelect passes the whole Tag to
' ShowRecipeData. When ShowRecipeNumberInBrackets is set, a node's text is the name for the
' configured culture followed by " (number)". The rename menu strips that bracket and clears
' bRecipeNumberEdit before editing starts, and tree_Recipes_AfterLabelEdit reads the flag to treat
' the label as a name or a number and puts the bracket back.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer Code "
#Region " Windows Form-Designer Variables "
    'Diese Variablen werden vom Windows Form-Designer benötigt.
#End Region

#End Region

#Region " Attributes "
#End Region

#Region " Methods "
    ''' <summary>Rebuilds the recipe treeview</summary>
    ''' <param name="coRecipes">Collection of recipes</param>
    ''' <param name="Mode">Online- or Localmode</param>
    Private Function BuildRecipeTree(ByVal coRecipes As Collection, ByVal Mode As UpdateRecipeTreeMode) As Boolean
        Dim sRecipeName As String
        Dim o_Info As clsRecPatInfo
        Dim o_Instance As Object, o_Recipe As clsRecipe
        Dim sPatternName As String = ""

        'Cursor während dem Aufbau auf die Sanduhr setzen
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' These root texts are also written out as literals in tree_Recipes_AfterSelect, where
        ' they mark a node as a root rather than a recipe, so both places must agree.
        Const sLOCAL_RECIPES As String = "Local"
        Const sONLINE_RECIPES As String = "Online"

        ' Redrawing stays off until EndUpdate at the end, so the tree is not repainted for every
        ' cleared or added node.
        tree_Recipes.BeginUpdate()

        Select Case Mode
            Case UpdateRecipeTreeMode.Local
                ' With one root, the node is reused if it matches; otherwise the missing root is
                ' added, the local one before the online one, since the other handlers take the
                ' first root for the local recipes. With more than two roots, nothing is added or
                ' cleared.
                If tree_Recipes.GetNodeCount(False) = 1 Then
                    If tree_Recipes.Nodes.Item(0) IsNot Nothing Then
                        If tree_Recipes.Nodes.Item(0).Text = sLOCAL_RECIPES Then
                            tree_Recipes.Nodes.Item(0).Nodes.Clear()
                        Else
                            Dim tn_Local As New TreeNode(sLOCAL_RECIPES)
                            tn_Local.ImageIndex = 0
                            tn_Local.SelectedImageIndex = 0
                            tree_Recipes.Nodes.Insert(0, tn_Local)
                        End If
                    End If
                ElseIf tree_Recipes.GetNodeCount(False) = 2 Then
                    If tree_Recipes.Nodes.Item(0) IsNot Nothing AndAlso tree_Recipes.Nodes.Item(0).Text = sLOCAL_RECIPES Then
                        tree_Recipes.Nodes.Item(0).Nodes.Clear()
                    ElseIf tree_Recipes.Nodes.Item(1) IsNot Nothing AndAlso tree_Recipes.Nodes.Item(1).Text = sLOCAL_RECIPES Then
                        tree_Recipes.Nodes.Item(1).Nodes.Clear()
                    End If
                ElseIf tree_Recipes.GetNodeCount(False) < 1 Then
                    Dim tn_Local As New TreeNode(sLOCAL_RECIPES)
                    tn_Local.ImageIndex = 0
                    tn_Local.SelectedImageIndex = 0
                    tree_Recipes.Nodes.Add(tn_Local)
                End If
            ' With one root that is not the online one, the online root is appended after it, so
            ' an existing local root keeps index 0. With two roots, only a root whose text matches
            ' is cleared. With none, the online root is added.
            Case UpdateRecipeTreeMode.Online
                If tree_Recipes.GetNodeCount(False) = 1 Then
                    If tree_Recipes.Nodes.Item(0) IsNot Nothing Then
                        If tree_Recipes.Nodes.Item(0).Text = sONLINE_RECIPES Then
                            tree_Recipes.Nodes.Item(0).Nodes.Clear()
                        Else
                            Dim tn_Online As New TreeNode(sONLINE_RECIPES)
                            tn_Online.ImageIndex = 1
                            tn_Online.SelectedImageIndex = 1
                            tree_Recipes.Nodes.Add(tn_Online)
                        End If
                    End If
                ElseIf tree_Recipes.GetNodeCount(False) = 2 Then
                    If tree_Recipes.Nodes.Item(0) IsNot Nothing AndAlso tree_Recipes.Nodes.Item(0).Text = sONLINE_RECIPES Then
                        tree_Recipes.Nodes.Item(0).Nodes.Clear()
                    ElseIf tree_Recipes.Nodes.Item(1) IsNot Nothing AndAlso tree_Recipes.Nodes.Item(1).Text = sONLINE_RECIPES Then
                        tree_Recipes.Nodes.Item(1).Nodes.Clear()
                    End If
                ElseIf tree_Recipes.GetNodeCount(False) < 1 Then
                    Dim tn_Local As New TreeNode(sONLINE_RECIPES)
                    tn_Local.ImageIndex = 1
                    tn_Local.SelectedImageIndex = 1
                    tree_Recipes.Nodes.Add(tn_Local)
                End If
        End Select
        ' Keeps the selected node highlighted while the focus is in another control, such as the
        ' value text box.
        tree_Recipes.HideSelection = False

        sRecipeName = ""
        ' The root is looked up once by its text; every recipe of this call goes under it.
        Dim oModeRoot As TreeNode = GetRootNode(If(Mode = UpdateRecipeTreeMode.Local, sLOCAL_RECIPES, sONLINE_RECIPES))
        ' The collection may mix types: a clsRecipe becomes a node, a String is kept in
        ' sPatternName, and anything else is skipped.
        For Each o_Instance In coRecipes
            If TypeOf o_Instance Is clsRecipe Then
                'Eintragen des Rezeptnamens
                o_Recipe = CType(o_Instance, clsRecipe)
                ' The displayed name comes from the info for the culture in the settings, so a
                ' culture change needs a rebuild.
                o_Info = o_Recipe.GetInfoClass(o_Settings.CultureInfo)
                sRecipeName = o_Info.Name
                ' For example, a recipe named "Bread" with number 12 is shown as "Bread (12)".
                If CBool(o_Settings.ShowRecipeNumberInBrackets) Then
                    sRecipeName &= " (" & o_Recipe.RecipeNumber & ")"
                End If
                Dim New_Node As New TreeNode(sRecipeName)
                ' The first part of the Tag is the key that ChangeData and
                ' tree_Recipes_AfterLabelEdit pass to GetRecipe; the culture follows after the
                ' "|".
                New_Node.Tag = o_Info.OriginTagID & "|" & o_Info.CultureInfo
                ' Recipes use images 2 and 3 for unselected and selected, and the roots use 0 and
                ' 1.
                New_Node.ImageIndex = 2
                New_Node.SelectedImageIndex = 3
                ' Recipes go under the root node of the mode.
                oModeRoot.Nodes.Add(New_Node)
                New_Node = Nothing
            ElseIf TypeOf o_Instance Is String Then
                sPatternName = CStr(o_Instance)
            End If
        Next
        ' Aktivieren der normalen Pfeilfunktionalität für die Maus.
        ' Anzeige der Pfeilfunktionalität.
        Cursor.Current = System.Windows.Forms.Cursors.Default

        ' Sorting once after all nodes are added means the order in coRecipes does not show in the
        ' tree.
        SortTreeView(tree_Recipes)

        tree_Recipes.EndUpdate()
    End Function

    ''' <summary>Will be executed when a new recipes file should be created</summary>
    Private Sub NewRecipesFileClick()
        Dim frmDialog = New frmNewRecipesFile()
        Dim o_Pattern As clsRecipePattern

        ' The dialog receives the form's settings and global-methods objects before it is shown
        ' modally.
        frmDialog.SetSettingsClass(o_Settings)
        frmDialog.SetGlobalMethodsClass(o_GlobalMethods)
        frmDialog.ShowDialog(Me)
        ' The dialog ends by hiding itself, after which Mono leaves this form disabled.
        Me.Enabled = True
        'Soll-Index einlesen
        If frmDialog.PatternSelected Then
            o_Pattern = frmDialog.SelectedPattern
            'Datensätze mit den Defaultwerten anlegen
            CreateNewRecipesFile(o_Pattern)
            ' The buttons are switched to the loaded-project state only after the new file has
            ' been created from the pattern.
            SetButtons_RecipeProjectLoaded()
        End If

        ' PatternSelected and SelectedPattern are read while the hidden dialog still exists; it is
        ' closed only afterwards.
        frmDialog.Close()
        frmDialog = Nothing
    End Sub

    ''' <summary>Modifies the selected field values in the memory</summary>
    Private Sub ChangeData()
        Dim asTagInfo() As String
        Dim sRecipeID As String
        Dim sFieldID As String
        Dim sMinVal As String
        Dim sMaxVal As String
        Dim o_Recipe As clsRecipe = Nothing
        Dim o_Field As clsField

        ' This needs a selected recipe node whose Tag has at least one "|", as BuildRecipeTree and
        ' CreateNewRecipe set it.
        asTagInfo = Split(CStr(tree_Recipes.SelectedNode.Tag), "|")
        sRecipeID = asTagInfo(0)
        Dim sCultureInfo As String = asTagInfo(1)

        sFieldID = ""
        'Find the recipe ID
        If tree_Recipes.SelectedNode IsNot Nothing Then
            o_Recipe = o_RecipeCollection.GetRecipe(sRecipeID)
        End If

        ' Nothing changes unless a row of the field list is selected.
        If lv_RecipeData.SelectedItems.Count > 0 Then
            'Find the fieldID
            sMinVal = ""
            sMaxVal = ""
            ' A list row's Tag is "fieldID|min|max". For example, "F3|0|100" gives the limits "0"
            ' and "100".
            Dim asTempFieldData() As String = Split(CStr(lv_RecipeData.SelectedItems(0).Tag), "|")
            ' If the Tag has fewer parts, a message is shown but the code goes on, and any limit
            ' that was not read stays "".
            Try
                sMinVal = asTempFieldData(1)
                sMaxVal = asTempFieldData(2)
            Catch
                MessageBox.Show("Error, Min/Max-Value could not be retrieved.")
            End Try

            'Adapt the field variable
            Select Case oActEditField.DatatypeAPP
                Case clsField.e_DatatypeAPP.eBoolean
                    ' Only the exact text "1" or "0" is accepted; "true" or " 1" is refused.
                    If txt_RecipeDataField.Text <> "1" And txt_RecipeDataField.Text <> "0" Then
                        MessageBox.Show("The value you entered is out of bounds." & ControlChars.CrLf & "Please correct this.", "Out of bounds", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' After a refusal the whole text is selected for retyping, and Return
                        ' leaves both the list row and the recipe unchanged.
                        txt_RecipeDataField.SelectionStart = 0
                        txt_RecipeDataField.SelectionLength = txt_RecipeDataField.TextLength
                        txt_RecipeDataField.Focus()
                        Return
                    End If
                Case clsField.e_DatatypeAPP.eByte
                    ' Kein Check, da byte nur von 0-255 geht und als hex oder dec ausgewertet werden kann
                Case clsField.e_DatatypeAPP.eDouble
                    Try
                        ' Blank or other text that is no number is refused here, before CDbl would
                        ' throw on it. A field without limits then takes any number unchecked.
                        If Not IsNumeric(txt_RecipeDataField.Text) Then   'Triggert dauernd, wenn feld ""
                            MessageBox.Show("The value you entered is out of bounds." & ControlChars.CrLf & "Please correct this.", "Out of bounds", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txt_RecipeDataField.SelectionStart = 0
                            txt_RecipeDataField.SelectionLength = txt_RecipeDataField.TextLength
                            txt_RecipeDataField.Focus()
                            Return
                        End If
                        ' Both limits are inclusive: with limits 0 and 100, "100" passes and
                        ' "100.5" is refused.
                        If CDbl(txt_RecipeDataField.Text) < CDbl(sMinVal) Or CDbl(txt_RecipeDataField.Text) > CDbl(sMaxVal) Then
                            MessageBox.Show("The value you entered is out of bounds." & ControlChars.CrLf & "Please correct this.", "Out of bounds", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txt_RecipeDataField.SelectionStart = 0
                            txt_RecipeDataField.SelectionLength = txt_RecipeDataField.TextLength
                            txt_RecipeDataField.Focus()
                            Return
                        Else
                            Dim dNewValue As Double = 0
                            ' Round-tripping through Double rewrites the text in normal form, for
                            ' example "05.50" becomes "5.5", and that form is what gets stored.
                            dNewValue = CDbl(txt_RecipeDataField.Text)
                            txt_RecipeDataField.Text = CStr(dNewValue)
                        End If
                    Catch
                    End Try
                Case clsField.e_DatatypeAPP.eInt16, clsField.e_DatatypeAPP.eInt32, clsField.e_DatatypeAPP.eInt64
                    Try
                        If Not IsNumeric(txt_RecipeDataField.Text) Then   'Triggert dauernd, wenn feld ""
                            MessageBox.Show("The value you entered is out of bounds." & ControlChars.CrLf & "Please correct this.", "Out of bounds", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txt_RecipeDataField.SelectionStart = 0
                            txt_RecipeDataField.SelectionLength = txt_RecipeDataField.TextLength
                            txt_RecipeDataField.Focus()
                            Return
                        End If
                        ' CLng parses the text as a number and rounds half to even before
                        ' comparing, so with limits 0 and 10 the text "10.4" becomes 10 and is
                        ' accepted.
                        If CLng(txt_RecipeDataField.Text) < CLng(sMinVal) Or CLng(txt_RecipeDataField.Text) > CLng(sMaxVal) Then
                            MessageBox.Show("The value you entered is out of bounds." & ControlChars.CrLf & "Please correct this.", "Out of bounds", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txt_RecipeDataField.SelectionStart = 0
                            txt_RecipeDataField.SelectionLength = txt_RecipeDataField.TextLength
                            txt_RecipeDataField.Focus()
                            Return
                        Else
                            Dim iNewValue As Long = 0
                            ' The stored text is rounded to a whole number: "7.6" becomes "8", and
                            ' "2.5" becomes "2" because CLng rounds half to even.
                            iNewValue = CLng(CDbl(txt_RecipeDataField.Text))
                            txt_RecipeDataField.Text = CStr(iNewValue)
                        End If
                    Catch
                    End Try
                ' Text fields take any entry, including an empty one, without a check.
                Case clsField.e_DatatypeAPP.eString
            End Select
            ' The value goes into list column 1 first and is then read back from it, so the list
            ' and the recipe hold the same text.
            lv_RecipeData.SelectedItems(0).SubItems(1).Text = txt_RecipeDataField.Text

            asTagInfo = Split(CStr(lv_RecipeData.SelectedItems(0).Tag), "|")
            sFieldID = asTagInfo(0)
            ' The field is found by the ID in the first part of the row's Tag, in the recipe
            ' looked up from the tree node.
            o_Field = o_Recipe.GetFieldClass(sFieldID)
            o_Field.Data = lv_RecipeData.SelectedItems(0).SubItems(1).Text
            o_Recipe.SetFieldClass(o_Field)
            ' The changed recipe replaces the collection's entry: it is deleted by its ID and then
            ' added again.
            o_RecipeCollection.DeleteRecipe(sRecipeID)
            o_RecipeCollection.AddRecipe(o_Recipe)
            ' The file is marked as changed only after a value has passed the checks above.
            SetFileChangedInfo(True)
        End If
        o_Field = Nothing
        o_Recipe = Nothing
    End Sub
#End Region

#Region " Eventhandlers "
    Private Sub tree_Recipes_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tree_Recipes.AfterSelect
        'Daten anzeigen, falls die Datei nicht zum bearbeiten gesperrt ist
        If tree_Recipes.SelectedNode IsNot Nothing Then
            ' Roots are recognised by their text, and a node with empty text is treated like a
            ' root.
            If tree_Recipes.SelectedNode.Text <> "" And tree_Recipes.SelectedNode.Text <> "Local" And tree_Recipes.SelectedNode.Text <> "Online" Then
                txtRecipeDescription.Enabled = True
                ' The whole Tag, key and culture, is passed on, not just the key.
                ShowRecipeData(o_RecipeCollection.RecipesCollection, CStr(tree_Recipes.SelectedNode.Tag))
            Else
                txtRecipeDescription.Clear()
                lv_RecipeData.Items.Clear()
                txtRecipeDescription.Enabled = False
            End If
        End If
        ' Both edit controls are turned off on every selection change, even when no node is
        ' selected.
        txt_RecipeDataField.Enabled = False
        btnApplyData.Enabled = False
    End Sub

    Private Sub mnuTreeContext_NewRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTreeContext_NewRecipe.Click
        CreateNewRecipe()
    End Sub

    ''' <summary>
    ''' iRecipeNumber is ByRef and returns the new recipe's number to the caller. The menu handler
    ''' uses the default arguments.
    ''' </summary>
    Public Sub CreateNewRecipe(Optional ByVal sNewItemname As String = "NEW_RECIPE", Optional ByRef iRecipeNumber As Short = 0)
        Dim iRecipeCounter As Short = 0
        Dim bNameAvailable As Boolean
        Dim o_RecipeInstance As Object
        Dim Src_Recipe As clsRecipe = Nothing
        Dim New_Recipe As clsRecipe = Nothing
        Dim New_Node As TreeNode
        Dim sTempArray() As String

        'Zuerst gucken, ob's von der Namesliste schon ein Objekt im Speicher hat
        bNameAvailable = False
        While Not bNameAvailable
            Try
                o_RecipeInstance = o_RecipeCollection.RecipesCollection(sNewItemname & CStr(iRecipeCounter))
                iRecipeCounter = iRecipeCounter + 1
                bNameAvailable = False

            Catch ex As Exception
                bNameAvailable = True
            End Try
        End While
        'So, nun kann man versuchen einen Namen aus der Namensliste zu holen
        ' Without a recipe under the root there is none to copy, and no recipe is made.
        If tree_Recipes.Nodes(0).Nodes.Count > 0 Then
            'kann noch nicht aus der Liste geholt werden, muss also neu erstellt werden
            sTempArray = Split(tree_Recipes.Nodes(0).Nodes(0).Tag.ToString(), "|")
            ' The first recipe under the first root is the template, found by the key in its Tag.
            Src_Recipe = CType(o_RecipeCollection.RecipesCollection(sTempArray(0)), clsRecipe)

            ' From here on, New_Recipe is used as the recipe that NewRecipe built from the
            ' template under the given name.
            o_RecipeCollection.NewRecipe(Src_Recipe, sNewItemname, New_Recipe)
        Else
            Exit Sub
        End If

        'Iteminformationen auslesen
        New_Node = New TreeNode
        Dim o_InfoClass As clsRecPatInfo = New_Recipe.GetInfoClass(o_Settings.CultureInfo)

        ' The Tag has the same "key|culture" form as in BuildRecipeTree, so the other handlers can
        ' split it the same way.
        New_Node.Tag = New_Recipe.ID & "|" & o_Settings.CultureInfo
        New_Node.ImageIndex = 2
        New_Node.SelectedImageIndex = 3

        ' The number is handed back before the node is shown, so the caller gets it whatever the
        ' display setting.
        iRecipeNumber = New_Recipe.RecipeNumber
        tree_Recipes.BeginUpdate()

        ' In both branches the node goes under the first root; only its text differs.
        If CBool(o_Settings.ShowRecipeNumberInBrackets) = True Then
            New_Node.Text = o_InfoClass.Name & " (" & CStr(New_Recipe.RecipeNumber) & ")"
            tree_Recipes.Nodes.Item(0).Nodes.Add(New_Node)
        Else
            New_Node.Text = o_InfoClass.Name
            tree_Recipes.Nodes.Item(0).Nodes.Add(New_Node)
        End If
        SortTreeView(tree_Recipes)
        tree_Recipes.EndUpdate()
        New_Node = Nothing
    End Sub

    Private Sub mnuTreeContext_ChangeRecipeName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTreeContext_ChangeRecipeName.Click
        tree_Recipes.LabelEdit = True
        If CBool(o_Settings.ShowRecipeNumberInBrackets) = True Then
            Dim asTempArray() As String
            ' For example, "Bread (12)" splits into "Bread " and "12)", and the trimmed first
            ' part, "Bread", is what the user edits.
            asTempArray = Split(tree_Recipes.SelectedNode.Text, "(")
            If UBound(asTempArray) >= 0 Then
                tree_Recipes.SelectedNode.Text = Trim(asTempArray(0))
            End If
        End If
        ' This tells tree_Recipes_AfterLabelEdit to treat the edited label as a name.
        bRecipeNumberEdit = False
        tree_Recipes.SelectedNode.BeginEdit() 'Starten des Editors
    End Sub

    Private Sub tree_Recipes_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles tree_Recipes.AfterLabelEdit
        Dim o_Recipe As clsRecipe
        Dim sRecipeID As String = ""
        Dim bNoWindowChange As Boolean = True
        Dim asTagInfo() As String
        Dim sRecipeName As String

        sRecipeName = ""
        ' Root nodes, whose Tag is never set here, split into one part and are skipped by the
        ' check below.
        asTagInfo = Split(CStr(tree_Recipes.SelectedNode.Tag), "|")
        If UBound(asTagInfo) > 0 Then
            o_Recipe = o_RecipeCollection.GetRecipe(asTagInfo(0))
            ' Editing is switched off again, so a node can only be edited after a menu enables it.
            tree_Recipes.LabelEdit = False

            If bRecipeNumberEdit = False Then
                If o_Recipe IsNot Nothing Then
                    ' Pressing Esc gives a Nothing label, and the stored name is shown again.
                    If e.Label Is Nothing Then 'Wurde kein neuer Text eingegeben (Esc)
                        'Alten Namen einfach wieder auf das Label schreiben, dann ist's wieder poschd
                        Dim o_RecipeInfoClass As clsRecPatInfo = o_Recipe.GetInfoClass(o_Settings.CultureInfo)
                        sRecipeName = o_RecipeInfoClass.Name
                        ' With CancelEdit set, the TreeView does not overwrite the text assigned
                        ' on the next line with e.Label.
                        e.CancelEdit = True
                        e.Node.Text = sRecipeName & If(CBool(o_Settings.ShowRecipeNumberInBrackets), " (" & o_Recipe.RecipeNumber & ")", "")
                        Exit Sub
                    ElseIf e.Label = "" Then
                        'Kein leerr Feldname zulassen
                        Dim sCI As String = o_Settings.CultureInfo
                        ' Only "de" and "en" get a message; with any other culture the empty name
                        ' is still refused, but silently.
                        If sCI = "de" Then
                            MessageBox.Show("Sie müssen einen Namen eingeben der dem Rezeptnamen zugewiesen werden kann." & ControlChars.CrLf & _
                              "Leer Namen sind nicht erlaubt.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ElseIf sCI = "en" Then
                            MessageBox.Show("You have to enter a name that could be assigned to the recipe name." & ControlChars.CrLf & _
                              "Empty names are not allowed", "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                        Dim o_RecipeInfoClass As clsRecPatInfo = o_Recipe.GetInfoClass(o_Settings.CultureInfo)
                        sRecipeName = o_RecipeInfoClass.Name
                        e.CancelEdit = True
                        e.Node.Text = sRecipeName & If(CBool(o_Settings.ShowRecipeNumberInBrackets), " (" & o_Recipe.RecipeNumber & ")", "")
                        Exit Sub
                    Else
                        ' The new name is stored only for the current culture.
                        o_RecipeCollection.ChangeRecipeName(o_Recipe.ID, e.Label, o_Settings.CultureInfo)
                    End If
                End If
                ' The user typed the name without its bracket, so the number is added back: "Rye"
                ' with number 12 becomes "Rye (12)". Without brackets the edit stands as typed.
                If CBool(o_Settings.ShowRecipeNumberInBrackets) = True Then
                    sRecipeName = e.Label
                    e.CancelEdit = True
                    e.Node.Text = sRecipeName & " (" & o_Recipe.RecipeNumber & ")"
                End If
                ' A successful name edit always leads to the sort at the end.
                bNoWindowChange = True
                SetFileChangedInfo(True)
            Else    'Nummer wurde veränderst
                If o_Recipe IsNot Nothing Then
                    'Zunächst nach eigenen Fehlern suchen, da dieser dann nicht abgefangen würde
                    bNoWindowChange = False 'Flag um zu guggen, ob's geklappt hat 
                    If e.Label Is Nothing Then 'Wurde kein neuer Text eingegeben (Esc)
                        'Alten Namen einfach wieder auf das Label schreiben, dann ist's wieder poschd
                        Dim o_RecipeInfoClass As clsRecPatInfo = o_Recipe.GetInfoClass(o_Settings.CultureInfo)
                        sRecipeName = o_RecipeInfoClass.Name
                        e.CancelEdit = True
                        e.Node.Text = sRecipeName & If(CBool(o_Settings.ShowRecipeNumberInBrackets), " (" & o_Recipe.RecipeNumber & ")", "")
                        Exit Sub
                    ElseIf e.Label = "" Then
                        'Kein leerer Wert zulassen
                        Dim sCI As String = o_Settings.CultureInfo
                        If sCI = "de" Then
                            MessageBox.Show("Sie müssen einen Wert eingeben der der Rezeptnummer zugewiesen werden kann.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ElseIf sCI = "en" Then
                            MessageBox.Show("You have to enter a value that could be assigned to the recipe number.", "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                        Dim o_RecipeInfoClass As clsRecPatInfo = o_Recipe.GetInfoClass(o_Settings.CultureInfo)
                        sRecipeName = o_RecipeInfoClass.Name
                        e.CancelEdit = True
                        e.Node.Text = sRecipeName & If(CBool(o_Settings.ShowRecipeNumberInBrackets), " (" & o_Recipe.RecipeNumber & ")", "")
                        Exit Sub
                    Else
                        Try
                            ' CShort throws for text that is not a number or lies outside -32768
                            ' to 32767, such as "12a" or "40000", and control goes to the Catch.
                            bNoWindowChange = o_RecipeCollection.ChangeRecipeNumber(o_Recipe.ID, CShort(e.Label))
                            ' Only a number that could be read can be one already in use.
                            If bNoWindowChange = False Then
                                MessageBox.Show(GetLangText(e_TextIdentifier.RECIPENUMBER_ALREADY_ASSIGNED, o_Settings.CultureInfo), _
                                                GetLangText(e_TextIdentifier.RECIPENUMBER_ALREADY_ASSIGNED_HEADER, o_Settings.CultureInfo), _
                                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Else
                                SetFileChangedInfo(True)
                            End If
                        Catch
                            ' Here the number stays as it was and bNoWindowChange is still False.
                            MessageBox.Show(GetLangText(e_TextIdentifier.CHARACTER_ENTERED, o_Settings.CultureInfo), _
                                GetLangText(e_TextIdentifier.CHARACTER_ENTERED_HEADER, o_Settings.CultureInfo), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End Try
                    End If
                    If CBool(o_Settings.ShowRecipeNumberInBrackets) = True Then
                        Dim o_RecipeInfoClass As clsRecPatInfo = o_Recipe.GetInfoClass(o_Settings.CultureInfo)
                        sRecipeName = o_RecipeInfoClass.Name
                        e.CancelEdit = True
                        If bNoWindowChange Then
                            ' This shows the number as stored, so "007" appears as "(7)".
                            e.Node.Text = sRecipeName & " (" & CShort(e.Label) & ")"
                        Else
                            ' After a failed change, the node shows the recipe's RecipeNumber
                            ' instead of the text that was typed.
                            e.Node.Text = sRecipeName & " (" & o_Recipe.RecipeNumber & ")"
                        End If
                    Else
                        ' The label showed the number for editing; the name alone comes back.
                        e.CancelEdit = True
                        e.Node.Text = o_Recipe.GetInfoClass(o_Settings.CultureInfo).Name
                    End If
                End If
            End If
        End If
        ' The tree is re-sorted after a name edit and after a successful number change; Esc and
        ' empty input leave earlier, before this point.
        If bNoWindowChange Then
            SortTreeView(tree_Recipes)
        End If
        o_Recipe = Nothing
    End Sub
#End Region
End Class
