' Manages the recipe tree of the main form: it re-sorts the recipes under the first root node,
' deletes recipes one at a time, by number or in bulk, searches them by name or by field values,
' and opens and closes project files. Recipe nodes carry a Tag of the form "key|culture", where
' the first part is the key into o_RecipeCollection. When o_Settings.ShowRecipeNumberInBrackets is
' set, a node's text may end in the recipe number in brackets, and most methods parse either or
' both of these. Searches return a Collection of "index|tag" strings, each keyed by itself, which
' the delete, count and stepwise-selection methods consume. Stepwise selection keeps the remaining
' results in the coSearchResults field under a random numeric handle, so
' SelectFirstRecipeAtSearchPattern must run before SelectNextRecipe can use that handle.
Imports System.Text.RegularExpressions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the children of the first root node in sorted order. Each node's text, tag and
    ''' image indexes are packed into one "|-|"-joined string, the strings are sorted with
    ''' oComparer, the nodes are cleared and then recreated from the sorted strings. Only
    ''' BeginUpdate, EndUpdate and Sorted go through oTreeView; all node work goes through
    ''' tree_Recipes. The previous selection is found again by its Tag.
    ''' </summary>
    Private Function SortTreeView(ByRef oTreeView As System.Windows.Forms.TreeView)
        Dim i As Int16
        Dim sCompareValue As String
        Dim oPrevSelected As System.Windows.Forms.TreeNode
        Dim oComparer As New myCaseInsensitiveComparer
        Dim sPrevSelectedTag As String
        Dim oNewTreeNode As TreeNode
        Dim sSplit As String()
        ' Starts with two slots, but because i starts at -1 the first pass of the loop resizes it
        ' to one slot, and it then grows to one slot per child node.
        Dim sSortArray(1) As String

        sCompareValue = ""
        sPrevSelectedTag = ""
        i = -1
        oPrevSelected = Nothing

        oTreeView.BeginUpdate()

        ' The selection is remembered by Tag because the node objects themselves are discarded and
        ' recreated below.
        If tree_Recipes.SelectedNode Is Nothing = False Then
            sPrevSelectedTag = CStr(tree_Recipes.SelectedNode.Tag)
        End If

        ' Sorting is turned off so the control keeps the nodes in the order of sSortArray while
        ' they are re-added.
        oTreeView.Sorted = False

        Try
            For Each oNewTreeNode In tree_Recipes.Nodes(0).Nodes
                ReDim Preserve sSortArray(i + 1)
                i += 1

                If o_Settings.ShowRecipeNumberInBrackets = True Then
                    ' With numbers shown, a text like "Bread (42)" splits at "(" into "Bread " and
                    ' "42)"; the name is then trimmed and the closing bracket removed.
                    sSplit = Microsoft.VisualBasic.Strings.Split(oNewTreeNode.Text, "(")
                    sSplit(0) = Trim(sSplit(0))
                    sSplit(1) = sSplit(1).Remove(sSplit(1).Length - 1, 1)

                    ' Left-padding to ten digits makes string order match numeric order:
                    ' "0000000007" sorts before "0000000042", while "7" would sort after "42".
                    ' Putting the number first makes the sort go by number rather than by name.
                    sSplit(1) = sSplit(1).PadLeft(10, "0")
                    sCompareValue = sSplit(1) & "|-|" & sSplit(0) & "|-|" & oNewTreeNode.Tag & "|-|" & oNewTreeNode.ImageIndex & "|-|" & oNewTreeNode.SelectedImageIndex
                Else
                    ' Without numbers, the record has four parts and the sort goes by name.
                    sCompareValue = Trim(oNewTreeNode.Text) & "|-|" & oNewTreeNode.Tag & "|-|" & oNewTreeNode.ImageIndex & "|-|" & oNewTreeNode.SelectedImageIndex
                End If

                sSortArray(i) = sCompareValue
            Next

            'Sort the SortArray
            Array.Sort(sSortArray, oComparer)
            'End sorting

            'Delete all TreeNodes below the first root node
            tree_Recipes.Nodes(0).Nodes.Clear()

            Dim iImageIndex As Long = 0
            ' The part count tells which layout a record has: four parts come from the name-first
            ' layout, five from the number-first layout.
            For i = 0 To UBound(sSortArray)
                sSplit = Split(sSortArray(i), "|-|")

                If UBound(sSplit) = 3 Then
                    oNewTreeNode = New System.Windows.Forms.TreeNode

                    oNewTreeNode.Text = sSplit(0)
                    oNewTreeNode.Tag = sSplit(1)

                    ' A negative index is not assigned, so the new node keeps its default image.
                    iImageIndex = CInt(sSplit(2))
                    If iImageIndex >= 0 Then oNewTreeNode.ImageIndex = iImageIndex

                    iImageIndex = CInt(sSplit(3))
                    If iImageIndex >= 0 Then oNewTreeNode.SelectedImageIndex = iImageIndex

                    tree_Recipes.Nodes(0).Nodes.Add(oNewTreeNode)
                ElseIf UBound(sSplit) = 4 Then
                    oNewTreeNode = New System.Windows.Forms.TreeNode

                    ' CInt drops the padding, so "0000000042" together with "Bread" turns back
                    ' into the text "Bread (42)".
                    iImageIndex = CInt(sSplit(0))
                    oNewTreeNode.Text = sSplit(1) & " (" & CStr(iImageIndex) & ")"
                    oNewTreeNode.Tag = sSplit(2)

                    iImageIndex = CInt(sSplit(3))
                    If iImageIndex >= 0 Then
                        oNewTreeNode.ImageIndex = iImageIndex
                    Else
                        oNewTreeNode.ImageIndex = -1
                    End If
                    iImageIndex = CInt(sSplit(4))
                    If iImageIndex >= 0 Then
                        oNewTreeNode.SelectedImageIndex = iImageIndex
                    Else
                        oNewTreeNode.SelectedImageIndex = -1
                    End If

                    tree_Recipes.Nodes(0).Nodes.Add(oNewTreeNode)
                End If

                ' Matching on the Tag restores the earlier selection; an empty remembered tag
                ' never matches, so no node is chosen when none was selected before.
                If oNewTreeNode Is Nothing = False Then
                    If oNewTreeNode.Tag = sPrevSelectedTag And sPrevSelectedTag <> "" Then oPrevSelected = oNewTreeNode
                End If
                ' Reset so that, when a record fits neither layout, the check above cannot see a
                ' node left over from an earlier iteration.
                oNewTreeNode = Nothing
            Next

            If oPrevSelected Is Nothing = False Then
                tree_Recipes.SelectedNode = oPrevSelected
            End If

        Catch ex As Exception
            ' On any failure the user is told, and the tree stays in whatever state it had
            ' reached, which may be emptied by the Clear above or only partly rebuilt.
            MessageBox.Show("Internal Error, Sorting failed", "Critical Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' EndUpdate runs after the Try block, so the control resumes drawing even when sorting
        ' failed.
        oTreeView.EndUpdate()
        tree_Recipes.Focus()
    End Function

    Private Sub mnuTreeContext_DeleteRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTreeContext_DeleteRecipe.Click
        DeleteSelectedRecipe()
    End Sub

    ''' <summary>
    ''' Deletes the selected recipe after a Yes/No confirmation. The node's Tag must have at least
    ''' two "|"-separated parts, and its first part is the key passed to
    ''' o_RecipeCollection.DeleteRecipe.
    ''' </summary>
    Private Sub DeleteSelectedRecipe()
        ' The selected node must have a parent; a count of one means it is the last recipe under
        ' that parent, and the warning is shown instead of deleting it.
        If tree_Recipes.SelectedNode.Parent.GetNodeCount(False) > 1 Then
            If MessageBox.Show(GetLangText(e_TextIdentifier.REALLY_DELETE_RECIPE_1, o_Settings.CultureInfo) & tree_Recipes.SelectedNode.Text & GetLangText(e_TextIdentifier.REALLY_DELETE_RECIPE_2, o_Settings.CultureInfo), GetLangText(e_TextIdentifier.REALLY_DELETE_RECIPE_HEADER, o_Settings.CultureInfo), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim sSplit() As String = Split(CStr(tree_Recipes.SelectedNode.Tag), "|")
                If UBound(sSplit) > 0 Then
                    ' The node goes only with its recipe.
                    If o_RecipeCollection.DeleteRecipe(sSplit(0)) Then tree_Recipes.SelectedNode.Remove()
                End If
            End If
        Else
            MessageBox.Show(GetLangText(e_TextIdentifier.RECIPE_DELETE_NOT_ALLOWED, o_Settings.CultureInfo), GetLangText(e_TextIdentifier.RECIPE_DELETE_NOT_ALLOWED_HEADER, o_Settings.CultureInfo), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Searches the top-level nodes in order for an exact text match and returns the first match,
    ''' or Nothing when no root node has that text.
    ''' </summary>
    Private Function GetRootNode(ByVal sNodename As String) As TreeNode
        Dim oResult As System.Windows.Forms.TreeNode = Nothing
        Dim i As Int16 = 0

        ' The loop runs from 0 to count minus one; with no root nodes, i is -1 and the loop body
        ' never runs.
        i = CShort(tree_Recipes.GetNodeCount(False))
        i -= 1

        For i16Node As Short = 0 To i
            If tree_Recipes.Nodes(i16Node).Text = sNodename Then
                oResult = tree_Recipes.Nodes(i16Node)
                Exit For
            End If
        Next

        GetRootNode = oResult
    End Function


    ''' <summary>
    ''' Finds the child of the "Local" root whose recipe number equals iRecipeNumber, deletes that
    ''' recipe from o_RecipeCollection and removes its node only if the deletion succeeded. Does
    ''' nothing when there is no "Local" root; any failure is reported in a message box that
    ''' includes the exception text.
    ''' </summary>
    Public Sub DeleteRecipeByRecipeNumber(ByVal iRecipeNumber As Short)
        Dim oRootNode As System.Windows.Forms.TreeNode = Nothing
        oRootNode = GetRootNode("Local")
        If oRootNode Is Nothing = True Then Exit Sub


        Dim sSplit() As String
        Dim oNode As System.Windows.Forms.TreeNode
        Dim sNode As String = ""
        Dim i16NodeNum As Short = 0
        Dim bRet As Boolean

        Try
            If oRootNode Is Nothing = False Then
                For Each oNode In oRootNode.Nodes
                    sNode = oNode.Text
                    ' Dropping the last character removes the closing bracket: "Bread (42)"
                    ' becomes "Bread (42", which splits at "(" into "Bread " and "42".
                    sNode = sNode.Remove(sNode.Length - 1, 1)
                    sSplit = Microsoft.VisualBasic.Strings.Split(sNode, "(")
                    ' Without the number in brackets it is the recipe's own.
                    sNode = If(UBound(sSplit) > 0, Trim(sSplit(1)), CStr(o_RecipeCollection.GetRecipe(Split(oNode.Tag, "|")(0)).RecipeNumber))
                    ' A number that does not fit a Short throws on this assignment, which lands in
                    ' the Catch below.
                    i16NodeNum = CInt(sNode)

                    If i16NodeNum = iRecipeNumber Then
                        'The correct node is found
                        sNode = oNode.Tag
                        sSplit = Microsoft.VisualBasic.Strings.Split(sNode, "|")

                        bRet = o_RecipeCollection.DeleteRecipe(sSplit(0))

                        If bRet = True Then
                            ' The node is removed by its index under the first root node, so this
                            ' expects "Local" to be that first root.
                            tree_Recipes.Nodes(0).Nodes(oNode.Index).Remove()
                        End If
                        ' Numbers are unique, and the loop must not go on over the changed nodes.
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception
            MessageBox.Show("Error while trying to delete recipe number " & CStr(iRecipeNumber) & vbNewLine & ex.Message, "Critical Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Searching"
    ''' <summary>
    ''' Runs a name search, selects the node of the first result and stores the remaining results in
    ''' coSearchResults under a new handle, which it returns for SelectNextRecipe. Returns -1 when
    ''' nothing matches or when setting the selection throws; in both cases nothing is stored.
    ''' </summary>
    Public Function SelectFirstRecipeAtSearchPattern(ByVal sSearchPattern As String, ByVal eSearchMode As e_SearchMethod, Optional ByVal bCaseSensitive As Boolean = True) As Long
        Dim coSearchResult As Collection
        Dim iSearchHandle As Long = 0
        Dim sHandle As String = ""
        Dim oSearchresults As Collection = Nothing
        Dim sItem As String
        Dim sSplit() As String

        coSearchResult = SearchRecipesWithSearchPattern(sSearchPattern, eSearchMode, bCaseSensitive)

        ' Draws random handles from 1 to 999999999 until one is not yet a key in coSearchResults;
        ' a missing key makes Collection.Item throw, which marks that handle as free.
        Do
            Randomize()
            iSearchHandle = CInt(Int((999999999.0F * Rnd()) + 1.0F))
            sHandle = CStr(iSearchHandle)
            oSearchresults = Nothing

            Try
                'Try if an value excists
                oSearchresults = coSearchResults.Item(sHandle)

            Catch ex As Exception
                'Nothing, we will take this handle for our search
            End Try
        Loop While (oSearchresults Is Nothing = False)

        ' The handle was only drawn, not stored, so returning here leaves coSearchResults
        ' unchanged.
        If coSearchResult.Count = 0 Then
            Return -1
        End If

        For Each sItem In coSearchResult
            sSplit = Split(sItem, "|")

            Dim sRecNum As String = sSplit(0)

            ' The first part of a result is the node index recorded at search time, looked up
            ' under the first root node, so the tree must not be re-sorted or changed between the
            ' search and the selection calls.
            Dim oNode As TreeNode = tree_Recipes.Nodes(0).Nodes(CInt(sRecNum))

            Try
                tree_Recipes.SelectedNode = oNode
                ' Leaving after the first result keeps sItem pointing at the entry that was just
                ' selected.
                Exit For
            Catch ex As Exception
                SelectFirstRecipeAtSearchPattern = -1
                Exit Function
            End Try
        Next

        ' Each entry was added with itself as its key, so removing by the string value removes
        ' exactly the selected entry.
        coSearchResult.Remove(sItem)

        'Store the collection
        coSearchResults.Add(coSearchResult, sHandle)

        SelectFirstRecipeAtSearchPattern = iSearchHandle
    End Function

    ''' <summary>
    ''' Selects the next stored result for iSearchHandle and drops it from the stored collection.
    ''' Returns True while results remained; once the collection is empty, it removes the handle and
    ''' returns False. For example, with three matches SelectFirstRecipeAtSearchPattern selects the
    ''' first, the next two calls here select the second and third and return True, and a fourth
    ''' call returns False. An unknown handle makes the lookup in coSearchResults throw.
    ''' </summary>
    Public Function SelectNextRecipe(ByVal iSearchHandle As Long) As Boolean
        Dim coSearchResult As Collection
        Dim sItem As String
        Dim sSplit() As String

        coSearchResult = coSearchResults(CStr(iSearchHandle))

        For Each sItem In coSearchResult
            sSplit = Split(sItem, "|")

            Dim sRecNum As String = sSplit(0)

            Dim oNode As TreeNode = tree_Recipes.Nodes(0).Nodes(CInt(sRecNum))

            Try
                tree_Recipes.SelectedNode = oNode
                Exit For
            Catch ex As Exception
                Return False
            End Try
        Next

        ' sItem stays Nothing only when the loop found no entry, that is, when the stored
        ' collection was already empty.
        If sItem Is Nothing = False Then
            coSearchResult.Remove(sItem)

            ' Re-storing the shortened collection under the same key keeps the handle valid for
            ' the next call.
            coSearchResults.Remove(CStr(iSearchHandle))
            coSearchResults.Add(coSearchResult, CStr(iSearchHandle))
            Return True
        Else
            'No more results, delete the collection
            coSearchResults.Remove(CStr(iSearchHandle))
            Return False
        End If
    End Function

    ''' <summary>
    ''' Deletes every recipe whose name matches the pattern, using the same matching rules as the
    ''' search and count functions.
    ''' </summary>
    Public Sub DeleteMultipleRecipesWithSearchPattern(ByVal sSearchPattern As String, ByVal eSearchMode As e_SearchMethod, Optional ByVal bCaseSensitive As Boolean = True)
        DeleteSearchResults(SearchRecipesWithSearchPattern(sSearchPattern, eSearchMode, bCaseSensitive))
    End Sub

    ''' <summary>
    ''' Deletes every recipe that satisfies all field-name/value pairs; an empty coFieldValues
    ''' matches, and so deletes, every recipe under the "Local" root.
    ''' </summary>
    Public Sub DeleteMultipleRecipesWithFieldValues(ByVal coFieldValues As Collection)
        DeleteSearchResults(SearchRecipesWithFieldValues(coFieldValues))
    End Sub

    ''' <summary>
    ''' Deletes the recipes of search results whose entries have the form "index|tag".
    ''' </summary>
    Private Sub DeleteSearchResults(ByVal coSearchResults As Collection)
        ' This parameter hides the field of the same name, so searches stored under handles are not
        ' touched.
        Dim sSplit() As String, sSecondSplit() As String
        Dim oNode As TreeNode
        Dim sItem As String = ""
        Dim s_RecNum As String = "", s_RecTag As String = "", s_RecipeNum As String = ""
        Dim s_RecipeName As String = "", s_RecipeNumber As String = ""

        For Each sItem In coSearchResults
            ' The node tag itself contains "|", so an entry splits into the node index, the recipe
            ' key and the next part of the tag.
            sSplit = Split(sItem, "|")

            s_RecNum = sSplit(0)
            s_RecTag = sSplit(1)
            s_RecipeNum = sSplit(2)

            oNode = tree_Recipes.Nodes(0).Nodes(CInt(s_RecNum))

            ' Name and number are read from the node text the same way as in
            ' DeleteRecipeByRecipeNumber; when the text has no brackets, the recipe's own number
            ' is used instead.
            s_RecipeName = oNode.Text.Remove(oNode.Text.Length - 1, 1)
            sSecondSplit = Microsoft.VisualBasic.Strings.Split(s_RecipeName, "(")

            If UBound(sSecondSplit) > 0 Then
                s_RecipeName = Trim(sSecondSplit(0))
                s_RecipeNumber = Trim(sSecondSplit(1))
            Else
                ' Without the number in brackets the text is the whole name.
                s_RecipeName = oNode.Text
                s_RecipeNumber = CStr(o_RecipeCollection.GetRecipe(s_RecTag).RecipeNumber)
            End If

            ' EventHandler.RecipeDeleted is called with the name, number, key and node index while
            ' the recipe still exists in o_RecipeCollection.
            EventHandler.RecipeDeleted(s_RecipeName, s_RecipeNumber, s_RecTag, CInt(s_RecNum))

            o_RecipeCollection.DeleteRecipe(s_RecTag)

            ' Nodes are marked instead of removed, so the indexes of later entries still point at
            ' the right nodes; DeleteTaggedNodes removes the marked nodes after the loop.
            tree_Recipes.Nodes(0).Nodes(CInt(s_RecNum)).Tag = "DELETE"
        Next

        DeleteTaggedNodes()
    End Sub

    ''' <summary>
    ''' Removes every child of the first root node whose Tag is "DELETE". After one removal it calls
    ''' itself and stops, because removing a node shifts the positions of the nodes after it while
    ''' the loop is running. Each call scans from the start again, so the recursion is as deep as
    ''' the number of marked nodes.
    ''' </summary>
    Private Sub DeleteTaggedNodes()
        For Each oNode As TreeNode In tree_Recipes.Nodes(0).Nodes
            Try
                ' An exception while checking one node is ignored, and the scan goes on with the
                ' next node.
                If oNode.Tag = "DELETE" Then
                    tree_Recipes.Nodes(0).Nodes(oNode.Index).Remove()
                    oNode = Nothing

                    DeleteTaggedNodes()
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Counts the matches by running the full search; nothing is stored or selected.
    ''' </summary>
    Public Function GetRecipesWithSearchPatternCount(ByVal sSearchPattern As String, ByVal eSearchMode As e_SearchMethod, Optional ByVal bCaseSensitive As Boolean = True) As Integer
        Dim coSearchResults As Collection
        coSearchResults = SearchRecipesWithSearchPattern(sSearchPattern, eSearchMode, bCaseSensitive)

        GetRecipesWithSearchPatternCount = coSearchResults.Count
    End Function

    Public Function GetRecipesWithFieldValuesCount(ByVal coFieldValues As Collection) As Integer
        GetRecipesWithFieldValuesCount = SearchRecipesWithFieldValues(coFieldValues).Count
    End Function

    ''' <summary>
    ''' Each entry of coFieldValues is a pair {field name, value}. A recipe matches when, for every
    ''' pair, one of its fields has that name in the node's culture and holds that value.
    ''' </summary>
    Private Function SearchRecipesWithFieldValues(ByVal coFieldValues As Collection) As Collection
        Dim oRootNode As System.Windows.Forms.TreeNode
        Dim oResults As New Collection()

        oRootNode = GetRootNode("Local")
        If oRootNode Is Nothing = False Then
            For Each oNode As TreeNode In oRootNode.Nodes
                Dim sSplit() As String = Split(oNode.Tag, "|")
                Dim oRecipe As clsRecipe = o_RecipeCollection.GetRecipe(sSplit(0))
                Dim bMatch As Boolean = True

                ' bFound becomes True once any field satisfies the pair, and bMatch stays True
                ' only if every pair was found. With no pairs, bMatch stays True and every recipe
                ' matches.
                For Each sFieldValue As String() In coFieldValues
                    Dim bFound As Boolean = False
                    For Each oField As clsField In oRecipe.GetAllFields
                        ' The field name is looked up in the culture from the second part of the
                        ' node tag; a field with no info for that culture cannot match.
                        Dim oInfo As clsRecPatInfo = oField.GetInfoClass(sSplit(1))
                        If oInfo IsNot Nothing AndAlso oInfo.Name = sFieldValue(0) AndAlso oField.Data = sFieldValue(1) Then
                            bFound = True
                        End If
                    Next
                    bMatch = bMatch And bFound
                Next

                If bMatch = True Then
                    ' Same entries as the search-pattern search: "index|tag".
                    Dim sNode As String = CStr(oNode.Index) & "|" & oNode.Tag
                    ' The index prefix makes every entry distinct among the siblings, so using the
                    ' entry as its own key never collides.
                    oResults.Add(sNode, sNode)
                End If
            Next
        End If

        SearchRecipesWithFieldValues = oResults
    End Function

    ''' <summary>
    ''' Matches each recipe name under the "Local" root against sSearchPattern and returns the
    ''' matches as "index|tag" entries keyed by themselves. RegularExpression mode uses
    ''' Regex.IsMatch, which matches anywhere in the name, so "rea" finds "Bread". WildcardPattern
    ''' mode applies Like to the whole name, so "Br*" finds "Bread" but "rea" does not. Any other
    ''' mode finds nothing.
    ''' </summary>
    Private Function SearchRecipesWithSearchPattern(ByVal sSearchPattern As String, ByVal eSearchMode As e_SearchMethod, Optional ByVal bCaseSensitive As Boolean = True) As Collection
        Dim oRootNode As System.Windows.Forms.TreeNode
        Dim bMatch As Boolean = False
        Dim oResults As New Collection()

        Dim oRegEx As Regex

        ' The Regex is built once, before the loop; an invalid pattern throws here, before any
        ' node is examined.
        If eSearchMode = e_SearchMethod.RegularExpression Then
            If bCaseSensitive = True Then
                oRegEx = New Regex(sSearchPattern)
            Else
                oRegEx = New Regex(sSearchPattern, RegexOptions.IgnoreCase)
            End If
        End If

        oRootNode = GetRootNode("Local")
        If oRootNode Is Nothing = False Then
            Dim sSplit() As String
            Dim sNode As String = ""
            Dim sTempString As String

            For Each oNode As TreeNode In oRootNode.Nodes
                ' With numbers shown, only the name before " (" is tested, so a pattern cannot
                ' match the recipe number.
                If o_Settings.ShowRecipeNumberInBrackets = True Then
                    sNode = oNode.Text.Remove(oNode.Text.Length - 1, 1)
                    sSplit = Microsoft.VisualBasic.Strings.Split(sNode, "(")
                    sNode = Trim(sSplit(0))
                Else
                    sNode = oNode.Text
                End If

                If eSearchMode = e_SearchMethod.RegularExpression Then
                    bMatch = oRegEx.IsMatch(sNode)
                ElseIf eSearchMode = e_SearchMethod.WildcardPattern Then
                    sTempString = ""
                    ' Lowering both sides makes the Like comparison ignore case; the lowered
                    ' pattern is then kept for the later nodes.
                    If bCaseSensitive = False Then
                        sTempString = LCase(sNode)
                        sSearchPattern = LCase(sSearchPattern)
                    Else
                        sTempString = sNode
                    End If

                    bMatch = sTempString Like sSearchPattern
                Else
                    bMatch = False
                End If

                If bMatch = True Then
                    sNode = CStr(oNode.Index) & "|" & oNode.Tag
                    oResults.Add(sNode, sNode)
                End If

            Next
        End If

        SearchRecipesWithSearchPattern = oResults
    End Function
#End Region

#Region "Project handling"
    Private Sub mnuMain_NewProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_NewProject.Click
        NewRecipesFileClick()
    End Sub

    ''' <summary>
    ''' Lets the user pick one file, starting in the configured recipe directory, loads it and
    ''' records it as the current project. The title shows only the part of the path after the last
    ''' "\", so "dir\sub\name.ext" shows as "name.ext".
    ''' </summary>
    Private Sub LoadRecipesFileClick()
        ofd_RecipesFile.Multiselect = False
        ofd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory
        If ofd_RecipesFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadRecipesFile(ofd_RecipesFile.FileName)
            'set actual project filename
            o_Settings.ActualProjectFilename = ofd_RecipesFile.FileName
            Dim sSplit() As String = Split(ofd_RecipesFile.FileName, "\")
            Me.Text = "RenreLor Recipe Manager - " & sSplit(UBound(sSplit))

            ' The project is marked unchanged and the buttons are switched to the loaded-project
            ' state only after the load and the title update.
            SetFileChangedInfo(False)
            SetButtons_RecipeProjectLoaded()
        End If
    End Sub

    Private Sub mnuMain_LoadProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_LoadProject.Click
        LoadRecipesFileClick()
    End Sub

    ''' <summary>
    ''' A title ending in "*" means unsaved changes, and the user may save first; any answer other
    ''' than Yes skips saving and closes the project directly.
    ''' </summary>
    Private Sub mnuMain_CloseProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_CloseProject.Click
        If Me.Text.Chars(Me.Text.Length - 1) = "*" Then
            Select Case MessageBox.Show(GetLangText(e_TextIdentifier.RECIPEFILE_NOT_SAVED, o_Settings.CultureInfo), GetLangText(e_TextIdentifier.RECIPEFILE_NOT_SAVED_HEADER, o_Settings.CultureInfo), MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                Case DialogResult.Yes
                    'Save file
                Case DialogResult.No
                    GoTo NextCase
                Case Else
                    GoTo NextCase
            End Select

            ' Without a project file name the user picks one; cancelling that dialog, or a failed
            ' save, keeps the project open.
            If o_Settings.ActualProjectFilename = "" Then
                If sfd_RecipesFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If Not SaveRecipesFile(sfd_RecipesFile.FileName) Then Exit Sub
                Else
                    Exit Sub
                End If
            Else
                If Not SaveRecipesFile(o_Settings.ActualProjectFilename) Then Exit Sub
            End If
            SetFileChangedInfo(False)
        End If
' Everything below resets the form to its no-project state: the views and the recipe collection
' are cleared, editing is disabled, the project file name is emptied and the title returns to
' sHeader.
NextCase:
        tree_Recipes.Nodes.Clear()
        lv_RecipeData.Items.Clear()

        txt_RecipeDataField.Clear()
        txtRecipeDescription.Clear()

        o_RecipeCollection.Clear()

        tree_Recipes.Enabled = False
        lv_RecipeData.Enabled = False
        txtRecipeDescription.Enabled = False
        DisableDataEditBoxes()

        o_Settings.ActualProjectFilename = ""

        SetButtons_NoRecipeProjectLoaded()
        Me.Text = sHeader
    End Sub


#End Region

    ''' <summary>
    ''' Shows the info form modally after handing it the shared methods and settings objects.
    ''' </summary>
    Private Sub mnuMain_AppInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_AppInfo.Click
        Dim oAboutFrm As New frmInfo()

        oAboutFrm.SetGlobalMethodsClass(o_GlobalMethods)
        oAboutFrm.SetGlobalSettingsClass(o_Settings)

        oAboutFrm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Shows the clicked data row's value for editing, along with the field's picture. Needs a
    ''' selected list item and a selected tree node. The first part of the list item's tag is the
    ''' field name and the first part of the tree node's tag is the recipe key. The picture is the
    ''' one the field's info holds for the current culture, or the default picture when it has none.
    ''' </summary>
    Private Sub lv_RecipeData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_RecipeData.Click
        Dim sTag() As String
        Dim oField As clsField

        Dim pi As clsRecPatInfo
        Dim sDataField As String = ""
        Dim sBitNumber As String = ""

        Dim oRecipe As clsRecipe

        Dim sRecipeNumber As String = ""
        Dim sRecipeName As String = ""

        Me.Cursor = Cursors.WaitCursor

        txt_RecipeDataField.Text = lv_RecipeData.SelectedItems(0).SubItems(1).Text
        sTag = Split(CStr(lv_RecipeData.SelectedItems(0).Tag), "|")
        sDataField = sTag(0)

        sRecipeName = CStr(tree_Recipes.SelectedNode.Tag)

        ' An empty node tag disables editing; a tag with only one part leaves oField as Nothing,
        ' so editing is enabled but oActEditField is set to Nothing.
        If sRecipeName <> "" Then
            sTag = Split(sRecipeName, "|")
            If UBound(sTag) > 0 Then
                sRecipeName = sTag(0)
                oRecipe = o_RecipeCollection.GetRecipe(sRecipeName)
                oField = oRecipe.GetFieldClass(sDataField)
                pi = oField.GetInfoClass(o_Settings.CultureInfo)
                If pi.Picture Is Nothing = False Then
                    pic_RecipeGfx.Image = pi.Picture
                Else
                    pic_RecipeGfx.Image = o_Settings.DefaultPicture
                End If
            End If
            txt_RecipeDataField.Enabled = True
            btnApplyData.Enabled = True

            txt_RecipeDataField.Focus()
            ' Selecting all the text lets the user type over the old value at once.
            txt_RecipeDataField.SelectionStart = 0
            txt_RecipeDataField.SelectionLength = (txt_RecipeDataField.Text).Length

            ' The field is kept in oActEditField for the edit handlers that follow.
            oActEditField = oField
        Else
            txt_RecipeDataField.Enabled = False
            btnApplyData.Enabled = False
        End If
        Me.Cursor = Cursors.Default
        oRecipe = Nothing
        oField = Nothing
        pi = Nothing
    End Sub

    ''' <summary>
    ''' Every key release reads parts 1 and 2 of the selected list item's tag, so even for keys
    ''' other than Enter an item must be selected and its tag must have at least three "|"-separated
    ''' parts.
    ''' </summary>
    Private Sub txt_RecipeDataField_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_RecipeDataField.KeyUp
        Dim i64Data As Int64
        Dim i64BitLength As Int64

        Dim sTagInfo() As String
        Dim sDataField As String
        Dim sBitNumber As String

        sTagInfo = Split(CStr(lv_RecipeData.SelectedItems(0).Tag), "|")
        sDataField = Trim(sTagInfo(1))
        sBitNumber = Trim(sTagInfo(2))
        i64Data = 0
        i64BitLength = 0

        If e.KeyCode = Keys.Enter Then
            If sDataField <> "" And sBitNumber <> "" Then
                Try
                    If oActEditField Is Nothing = False Then
                    End If
                Catch ex As Exception
                End Try
            End If

            ' Enter applies the value through ChangeData, the same way as the Apply button.
            ChangeData()
        End If
    End Sub

    Private Sub btnApplyData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyData.Click
        ChangeData()
    End Sub

    ''' <summary>
    ''' When a restart is requested, starts the configured restart program, hidden, from the
    ''' configured directory, and then closes this form.
    ''' </summary>
    Private Sub EventHandler_RestartAppChanged(ByVal bRestartApp As Boolean) Handles EventHandler.RestartAppChanged
        If bRestartApp = True Then
            Dim oNewProcess As New Process()
            Dim sDebugInfo As String = ""

            oNewProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            oNewProcess.StartInfo.WorkingDirectory = o_Settings.RestartDir
            oNewProcess.StartInfo.FileName = o_Settings.RestartEXE
            sDebugInfo = Me.Handle.ToString
            ' This window's handle is passed as a number in the form "/ID:<handle>".
            oNewProcess.StartInfo.Arguments = "/ID:" & sDebugInfo
            oNewProcess.Start()

            ' The options dialog is still open and has disabled this form, and Mono ignores Close
            ' on a disabled form.
            Me.Enabled = True
            Me.Close()
        End If
    End Sub
End Class
