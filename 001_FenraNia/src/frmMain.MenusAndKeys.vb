' Event handlers on the main form link its menus, context menus, toolbar, splitters and the recipe
' data text box to the recipe tree, the recipe listview and the shared o_RecipeCollection and
' o_Settings objects. Tree nodes carry a "recipe|culture" Tag and listview items a "field|min|max"
' Tag, and handlers split these on "|" to find the objects they edit. Edits are written back by
' fetching an object, changing it, deleting the stored copy and adding the changed one, from the
' innermost object outward, and then calling SetFileChangedInfo(True). Key filtering is split
' across two events: KeyDown decides and stores the result in bInterceptKey, and the KeyPress that
' follows reads that flag to swallow the character.
Imports System.Collections.ArrayList
Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip

Imports Aspose.License

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	Enum e_SearchMethod
		WildcardPattern
		RegularExpression
	End Enum

	' Current Field Variable

	' Gets set to prevent keystroke from the listview

#Region " Userdefined Class enums "

	''' <summary>
	''' Its two members share their names with the "Local" and "Online" root nodes, which the tree
	''' context menu treats as non-recipe nodes.
	''' </summary>
	Public Enum UpdateRecipeTreeMode
		Local
		Online
	End Enum

	''' <summary>
	''' Gives an IComparer that orders values without regard to letter case, so "abc" and "ABC"
	''' compare as 0.
	''' </summary>
	Public Class myCaseInsensitiveComparer
		Implements IComparer

		Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
		 Implements IComparer.Compare

			' A new CaseInsensitiveComparer is built on every call, so each comparison uses the
			' thread culture current at that moment.
			Return New CaseInsensitiveComparer().Compare(x, y)

		End Function

	End Class

#End Region

#Region " Tree Context "

	''' <summary>
	''' Shows or hides menu items 0 to 4 together: they are hidden when nothing is selected, or when
	''' a root node ("Local", "Online") or a blank node is selected, and shown otherwise. The menu
	''' must hold at least five items, or the loop fails on a missing index.
	''' </summary>
	Private Sub menu_TreeContext_Popup(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles menu_TreeContext.Popup

		' Last menu index of tree contextmenu
		Dim iLastMenuItem As Short = 4

		Dim i As Short

		If tree_Recipes.SelectedNode Is Nothing Then
			For i = 0 To iLastMenuItem
				menu_TreeContext.MenuItems(i).Visible = False
			Next
		ElseIf tree_Recipes.SelectedNode.Text = "Local" Or tree_Recipes.SelectedNode.Text = "Online" _
		Or Trim(tree_Recipes.SelectedNode.Text) = "" Then
			For i = 0 To iLastMenuItem
				menu_TreeContext.MenuItems(i).Visible = False
			Next
		Else
			For i = 0 To iLastMenuItem
				menu_TreeContext.MenuItems(i).Visible = True
			Next
		End If

	End Sub

	''' <summary>
	''' Switches the selected node's label to the recipe number and opens it for editing.
	''' bRecipeNumberEdit is set before BeginEdit, so the flag is already raised when the edit
	''' begins.
	''' </summary>
	Private Sub mnuTreeContext_ChangeRecipeNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuTreeContext_ChangeRecipeNumber.Click

		tree_Recipes.LabelEdit = True

		Dim aTaginfo As String()
		Dim oRecipe As clsRecipe = Nothing

		' The first Tag part is the recipe name. The tree Popup handler hides this item when no
		' recipe node is selected, so SelectedNode is expected to be set here.
		aTaginfo = Split(tree_Recipes.SelectedNode.Tag, "|")
		oRecipe = o_RecipeCollection.GetRecipe(aTaginfo(0))

		tree_Recipes.SelectedNode.Text = CStr(oRecipe.RecipeNumber)
		bRecipeNumberEdit = True

		tree_Recipes.SelectedNode.BeginEdit()

	End Sub

#End Region

#Region " Menu "

	Private Sub mnuMain_OPCItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_OPCItems.Click

		Dim o_Form As New frmOPCItems
		o_Form.Show()

	End Sub

	Private Sub mnuMain_DirectAccess_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_DirectAccess.Click

		Dim o_Form As New frmDirectAccess
		o_Form.Show()

	End Sub

	''' <summary>
	''' Exports the recipes to the selected file.
	''' </summary>
	Private Sub mnuMain_ExportProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_ExportProject.Click

		' The export form is never shown. It is only set up with the file name, settings and
		' collection, runs StartExport and is closed once that call returns.
		If sfd_ExportRecipes.ShowDialog() = Windows.Forms.DialogResult.OK Then

			Dim o_Form As New frmExport

			o_Form.ExportFileName = sfd_ExportRecipes.FileName
			o_Form.SetSettingsClass(o_Settings)
			o_Form.RecipeCollection = o_RecipeCollection
			o_Form.StartExport()
			o_Form.Close()

		End If

	End Sub

#End Region

	Private Sub tree_Recipes_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles tree_Recipes.Click

		Dim oTmpNode As TreeNode
		' A right click does not select a node by itself. Selecting the node under the pointer
		' here lets the context menu's Popup handler see the node that was clicked.
		If Control.MouseButtons = MouseButtons.Right Then

			' MousePosition is in screen coordinates and is converted to tree coordinates. Over
			' empty space GetNodeAt returns Nothing, which clears the selection, so Popup then
			' hides the menu items.
			oTmpNode = tree_Recipes.GetNodeAt(tree_Recipes.PointToClient(Control.MousePosition))
			tree_Recipes.SelectedNode = oTmpNode

		End If

	End Sub

	''' <summary>
	''' Attaches the chosen image file to the selected field's info for the current settings
	''' culture, then writes the changed info, field and recipe back into their containers.
	''' </summary>
	Private Sub MenuItem38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem38.Click

		If ofd_DescriptiveImage.ShowDialog = Windows.Forms.DialogResult.OK Then

			' Variable declaration
			Dim aTaginfo As String()
			Dim sRecipeName As String
			Dim sFieldName As String
			Dim sCultureName As String

			Dim oField As clsField
			Dim oInfo As clsRecPatInfo
			Dim oRecipe As clsRecipe

			sFieldName = ""

			If Not tree_Recipes.SelectedNode Is Nothing Then
				'Get pattern profile number from the node tags
				aTaginfo = Split(tree_Recipes.SelectedNode.Tag, "|")
				sRecipeName = aTaginfo(0)
				sCultureName = aTaginfo(1)
				oRecipe = o_RecipeCollection.GetRecipe(sRecipeName)
			End If

			' Recipe Data ListView content changed.
			If Not oRecipe Is Nothing And lv_RecipeData.SelectedItems.Count > 0 Then

				' The listview item Tag begins with the field name. Later parts hold the min and
				' max values read in the key filter.
				aTaginfo = Split(lv_RecipeData.SelectedItems(0).Tag, "|")
				sFieldName = aTaginfo(0)

				oField = oRecipe.GetFieldClass(sFieldName)
				oInfo = oField.GetInfoClass(o_Settings.CultureInfo)
				oInfo.PictureFile = ofd_DescriptiveImage.FileName
				' Replacing the culture entry means deleting it and then adding it again. The same
				' delete-then-add step is used for the field in the recipe and for the recipe in
				' the collection.
				oField.DeleteInfo(oInfo.CultureInfo)
				oField.AddInfo(oInfo)
				pic_RecipeGfx.Image = oInfo.Picture

				oRecipe.DeleteField(CLng(oField.ID))
				oRecipe.AddField(oField)

				SetFileChangedInfo(True)

				' Recipe Data changed.
				o_RecipeCollection.DeleteRecipe(sRecipeName)
				o_RecipeCollection.AddRecipe(oRecipe)

			End If

			oField = Nothing
			oInfo = Nothing
			oRecipe = Nothing

		End If

	End Sub

#Region " Listview Context "

	''' <summary>
	''' iChangeRecipeNumber is 0, so only the first menu item is toggled. It is shown only while a
	''' listview row is selected.
	''' </summary>
	Private Sub menu_ListViewContext_Popup(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles menu_ListViewContext.Popup

		' Function/Menu index of listview contextmenu
		Const iChangeRecipeNumber As Int16 = 0

		Dim i As Short

		If lv_RecipeData.SelectedItems.Count < 1 Then
			For i = 0 To iChangeRecipeNumber
				menu_ListViewContext.MenuItems(i).Visible = False
			Next
		Else
			For i = 0 To iChangeRecipeNumber
				menu_ListViewContext.MenuItems(i).Visible = True
			Next
		End If

	End Sub

#End Region

#Region " Other Functions / Subs "

	Private Sub mnuMain_SaveAsProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_SaveAsProject.Click

		' ActualProjectFilename is updated before saving, so later plain saves and the print
		' preview (which reads it in PrintDocument) use the new file name.
		sfd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory

		If sfd_RecipesFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

			o_Settings.ActualProjectFilename = sfd_RecipesFile.FileName
			SaveRecipesFile(sfd_RecipesFile.FileName)

		End If


	End Sub

	Private Sub mnuMain_SaveProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_SaveProject.Click

		SaveRecipesFileClick()

	End Sub

	Private Sub o_Settings_SettingsChanged(ByVal setting As clsSettings.e_SettingsChanged) Handles o_Settings.SettingsChanged

		' Only All and RecipesDirectory touch this form, and both update the open and save
		' dialogs. The CultureInfo and PatternDirectory cases do nothing here.
		Select Case setting
			Case clsSettings.e_SettingsChanged.All

				ofd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory
				sfd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory

			Case clsSettings.e_SettingsChanged.CultureInfo

			Case clsSettings.e_SettingsChanged.PatternDirectory

			Case clsSettings.e_SettingsChanged.RecipesDirectory

				ofd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory
				sfd_RecipesFile.InitialDirectory = o_Settings.RecipeFileDirectory

		End Select
	End Sub

	Private Sub EventHandler_LicensingFailChanged(ByVal bLicensingFailed As Boolean) Handles EventHandler.LicensingFailChanged

		' On a licensing failure a localized error box is shown and the main form is closed. A
		' False value leaves everything as it is.
		If bLicensingFailed Then

			MessageBox.Show(GetLangText(e_TextIdentifier.LICENSING_ERROR, o_Settings.CultureInfo), _
			 GetLangText(e_TextIdentifier.LICENSING_ERROR_HEADER, o_Settings.CultureInfo), Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)

			Me.Close()

		End If

	End Sub


	Private Sub mnuMain_ImportProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMain_ImportProject.Click

		If ofd_ImportRecipes.ShowDialog = Windows.Forms.DialogResult.OK Then

			' The import form is shown without blocking before StartImport runs. Once StartImport
			' returns, the toolbar buttons and menus below are enabled.
			Dim o_Form As New frmExport

			' Set the filename with which the importing starts.
			o_Form.ImportFileName = ofd_ImportRecipes.FileName

			' Set the Settings
			o_Form.SetSettingsClass(o_Settings)

			' Show and Start the importing dialog.
			o_Form.Show()
			o_Form.StartImport()

			' After an import these toolbar buttons and menus, which need a loaded project, are
			' enabled.
			tbbtn_Save.Enabled = True
			tbbtn_Search.Enabled = True
			tbbtn_Print.Enabled = True

			tbbtn_OneNewRecipe.Enabled = True
			tbbtn_MultipleNewRecipes.Enabled = True
			tbbtn_DeleteSelectedRecipe.Enabled = True
			tbbtn_DeleteMultipleRecipes.Enabled = True

			mnuMain_Search.Enabled = True

			mnuMain_SaveProject.Enabled = True
			mnuMain_SaveAsProject.Enabled = True
			mnuMain_PrintProject.Enabled = True
			mnuMain_CloseProject.Enabled = True
			mnuMain_ExportProject.Enabled = True

		End If

	End Sub

	''' <summary>
	''' Shows the print preview of the project.
	''' </summary>
	Private Sub mnuMain_PrintProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_PrintProject.Click

		PrintDocument()

	End Sub

	''' <summary>
	''' Saves the project first, then hands the settings, file name and recipe collection to the
	''' print form. The preview is painted before the form opens modally.
	''' </summary>
	Public Sub PrintDocument()

		Dim o_Form As New frmPrint

		SaveRecipesFileClick()

		o_Form.SetSettingsClass(o_Settings)
		o_Form.ProjectFilename = o_Settings.ActualProjectFilename
		o_Form.RecipesCollection = o_RecipeCollection
		o_Form.PaintDocument(frmPrint.e_PaintMode.Preview)
		o_Form.ShowDialog(Me)

	End Sub

	''' <summary>
	''' Writes the description box into the current culture's info of the selected recipe. The whole
	''' body sits in a Try with an empty Catch, so any failure, such as a missing Tag part, leaves
	''' the recipe unchanged and shows no message.
	''' </summary>
	Private Sub txtRecipeDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecipeDescription.TextChanged

		Try

			' Variable declaration
			Dim aTaginfo As String()
			Dim sRecipeName As String
			Dim sFieldName As String
			Dim sCultureName As String

			Dim oInfo As clsRecPatInfo
			Dim oRecipe As clsRecipe

			'Get pattern profile number from the node tags
			aTaginfo = Split(tree_Recipes.SelectedNode.Tag, "|")
			sRecipeName = aTaginfo(0)
			sCultureName = aTaginfo(1)
			sFieldName = ""

			If Not tree_Recipes.SelectedNode Is Nothing Then

				' Only change the title if something really changes in the code.
				If sPreviousRecipeDescrText <> txtRecipeDescription.Text Then

					sPreviousRecipeDescrText = txtRecipeDescription.Text

					oRecipe = o_RecipeCollection.GetRecipe(sRecipeName)
					oInfo = oRecipe.GetInfoClass(o_Settings.CultureInfo)
					oInfo.Description = txtRecipeDescription.Text
					oRecipe.DeleteInfo(o_Settings.CultureInfo)
					oRecipe.AddInfo(oInfo)

					o_RecipeCollection.DeleteRecipe(sRecipeName)
					o_RecipeCollection.AddRecipe(oRecipe)

					' Recipe data Changed
					SetFileChangedInfo(True)

				End If

			End If

		Catch
		End Try

	End Sub

#End Region

	''' <summary>
	''' Decides whether the key about to be typed would break the field's type or limits. The
	''' decision is stored in bInterceptKey for the KeyPress handler. Back, Delete, End, Home and
	''' Clear are let through in every branch.
	''' </summary>
	Private Sub txt_RecipeDataField_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_RecipeDataField.KeyDown

		Dim sDataMinValue As String
		Dim sDataMaxValue As String

		Dim iRecipeDataMinValue As Long
		Dim iRecipeDataMaxValue As Long

		Dim aItemInfo() As String

		Dim iMaxNumberLength As Short = 0

		' The flag is reset on each key, so a block on one key never carries over to the next.
		bInterceptKey = False

		If e.KeyCode <> Keys.Enter Then

			If Not oActEditField Is Nothing Then

				sDataMinValue = ""
				sDataMaxValue = ""

				iRecipeDataMinValue = 0
				iRecipeDataMaxValue = 0

				' iMaxNumberLength counts the characters left once typing replaces the selection:
				' text "12" with nothing selected gives 2, and "12" with "2" selected gives 1.
				' When the whole text is selected it stays 0.
				If txt_RecipeDataField.SelectionLength <> txt_RecipeDataField.TextLength Then
					iMaxNumberLength = txt_RecipeDataField.TextLength - txt_RecipeDataField.SelectionLength
				End If

				Try

					' The Tag holds field|min|max. If parsing fails, a message is shown and both
					' limits stay 0.
					aItemInfo = Split(lv_RecipeData.SelectedItems(0).Tag, "|")

					sDataMinValue = aItemInfo(1)
					sDataMaxValue = aItemInfo(2)

					iRecipeDataMinValue = CLng(sDataMinValue)
					iRecipeDataMaxValue = CLng(sDataMaxValue)

				Catch
					MessageBox.Show("Error, Min/Max-Value could not be retrieved.")
				End Try

				Try

					Select Case oActEditField.DatatypeAPP

						Case clsField.e_DatatypeAPP.eBoolean
							' A boolean field takes a single 0 or 1 key, and only while no other
							' character would remain.
							If iMaxNumberLength < 1 Then

								' The empty Then branch is the allowed case. Only keys outside it
								' reach the intercept test.
								If e.KeyCode = Keys.NumPad0 Or e.KeyCode = Keys.NumPad1 _
								Or e.KeyCode = Keys.D0 Or e.KeyCode = Keys.D1 Then
								ElseIf e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							Else
								If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							End If

						Case clsField.e_DatatypeAPP.eByte

							' Hex digit keys A to F and decimal digits are accepted while at most
							' one character remains, which keeps the text to two characters.
							If iMaxNumberLength < 2 Then

								If e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9 _
								Or e.KeyCode >= Keys.A And e.KeyCode <= Keys.F _
								Or e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9 Then
								ElseIf e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							Else
								If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							End If

						' A digit is accepted only if the text it would produce stays within the
						' max. With max 150 and "12" and the caret at the end, "5" gives 125 and
						' passes, but with "20" a "0" gives 200 and is blocked.
						Case clsField.e_DatatypeAPP.eInt16, clsField.e_DatatypeAPP.eInt32, clsField.e_DatatypeAPP.eInt64

							If e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9 _
							Or e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9 Then
								Dim sOutputString As String = ""
								Dim iDigits As Long = 0

								' The D0 to D9 key codes lie below Keys.A and the NumPad0 to
								' NumPad9 codes lie above Keys.Z, so the digit is the key code
								' minus the base of its group.
								Select Case e.KeyCode
									Case Is < Keys.A
										iDigits = e.KeyCode - Keys.D0

									Case Is > Keys.Z
										iDigits = e.KeyCode - Keys.NumPad0
								End Select

								sOutputString = txt_RecipeDataField.Text
								' Builds the text the key would produce: the selection is removed
								' and the digit is put at the caret.
								sOutputString = sOutputString.Remove(txt_RecipeDataField.SelectionStart, txt_RecipeDataField.SelectionLength)
								sOutputString = sOutputString.Insert(txt_RecipeDataField.SelectionStart, CStr(iDigits))
								iDigits = CLng(sOutputString)

								If iDigits > iRecipeDataMaxValue Then
									If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
									And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
										bInterceptKey = True
									End If
								End If

							Else
								If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							End If

							' Also blocks any further digit once the current value already reaches
							' the maximum, unless the key replaces a selection. Empty or non-numeric
							' text makes CLng throw, and the empty Catch keeps the decision made
							' above.
							If txt_RecipeDataField.SelectionLength = 0 And CLng(txt_RecipeDataField.Text) >= iRecipeDataMaxValue Then

								If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							End If

						Case clsField.e_DatatypeAPP.eDouble

							' For doubles the max value is used as a length limit on the remaining
							' characters. With max 8, seven remaining characters still accept a
							' digit or decimal separator key, but eight block it.
							If iMaxNumberLength < iRecipeDataMaxValue Then

								If (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9) _
								Or (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) _
								Or e.KeyCode = Keys.Oemcomma _
								Or e.KeyCode = Keys.Decimal _
								Or e.KeyCode = Keys.Separator Then
								ElseIf e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							Else
								If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If

							End If

						Case clsField.e_DatatypeAPP.eString
							' For strings the max value is the length limit. With max 10 and ten
							' characters that are not selected, only the editing keys pass.
							If iMaxNumberLength >= iRecipeDataMaxValue Then
								If e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Delete _
								And e.KeyCode <> Keys.End And e.KeyCode <> Keys.Home And e.KeyCode <> Keys.Clear Then
									bInterceptKey = True
								End If
							End If
					End Select

				Catch
				End Try

			End If

		End If

	End Sub

	''' <summary>
	''' KeyDown runs before KeyPress for the same key, so the flag set there is current here.
	''' Marking the event handled keeps the character out of the text box.
	''' </summary>
	Private Sub txt_RecipeDataField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_RecipeDataField.KeyPress

		If bInterceptKey = True Then
			e.Handled = True
		End If

	End Sub


	''' <summary>
	''' Opens the description image in a larger modal window. A double click with no image passes
	''' Nothing.
	''' </summary>
	Private Sub pic_RecipeGfx_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_RecipeGfx.DoubleClick

		Dim frm_BigDescrImage As New frmBigDescriptiveImage

		frm_BigDescrImage.DescriptiveImage = pic_RecipeGfx.Image
		frm_BigDescrImage.ShowDialog(Me)

	End Sub

#Region " Help "

	Private Sub mnuMain_HelpContent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMain_HelpContent.Click

		Dim myHelpNavigator As Windows.Forms.HelpNavigator
		myHelpNavigator = HelpNavigator.Topic

		Dim HelpPath As String = ""
		Dim sActCulture As String = o_Settings.CultureInfo

		' The help file is picked by culture code and opened only if the settings report that
		' language's help as installed. Any culture other than "en" or "de" does nothing.
		Select Case sActCulture

			Case "en"
				If o_Settings(clsSettings.e_HelpfileLanguage.English) Then
					HelpPath = "hlp/RMENHLP.chm"
					Help.ShowHelp(Me, HelpPath, myHelpNavigator)
				Else
					MessageBox.Show("The help files are not installed." & vbCrLf & _
					 "Please reinstall the application to use the help." _
					, "Not available", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
				End If

			Case "de"
				If o_Settings(clsSettings.e_HelpfileLanguage.German) Then
					HelpPath = "hlp/RMDEHLP.chm"
					Help.ShowHelp(Me, HelpPath, myHelpNavigator)
				Else
					MessageBox.Show("Die Hilfedateien wurden nicht installiert." & vbCrLf & _
					 "Bitte installieren Sie die Anwendung neu um die Hilfe zu verwenden." _
					, "Nicht vorhanden", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)

				End If

		End Select

	End Sub

	Private Sub mnuMain_HelpIndex_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
	Handles mnuMain_HelpIndex.Click

		Dim HelpPath As String = ""
		Dim sActCulture As String = o_Settings.CultureInfo

		' Same culture choice and installed check as the contents handler, but opens the help
		' index instead of a topic.
		Select Case sActCulture

			Case "en"
				If o_Settings(clsSettings.e_HelpfileLanguage.English) Then
					HelpPath = "hlp/RMENHLP.chm"
					Help.ShowHelpIndex(Me, HelpPath)
				Else
					MessageBox.Show("The help files are not installed." & vbCrLf & _
					 "Please reinstall the application to use the help." _
					, "Not available", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
				End If

			Case "de"
				If o_Settings(clsSettings.e_HelpfileLanguage.German) Then
					HelpPath = "hlp/RMDEHLP.chm"
					Help.ShowHelpIndex(Me, HelpPath)
				Else
					MessageBox.Show("Die Hilfedateien wurden nicht installiert." & vbCrLf & _
					 "Bitte installieren Sie die Anwendung neu um die Hilfe zu verwenden." _
					, "Nicht vorhanden", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)

				End If

		End Select

	End Sub

#End Region

	Private Sub split_Main_Vertical_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles split_Main_Vertical.SplitterMoved

		' Stores the splitter position in the settings: X for the vertical splitter and Y for the
		' horizontal one below.
		o_Settings.Splitter_Main_Vertical = e.X

	End Sub

	Private Sub Split_Right_Horizontal_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) _
	Handles Split_Right_Horizontal.SplitterMoved

		o_Settings.Splitter_Right_Horizontal = e.Y

	End Sub

	Private Sub ToolBar_Recipes_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar_Recipes.ButtonClick

		Dim tag As Object = e.Button.Tag

		' Buttons are told apart by their Tag string, and a button whose Tag matches no case does
		' nothing.
		Select Case tag

			Case "ONE_NEW_RECIPE"
				CreateNewRecipe("NEW_RECIPE", 0)

			Case "MULTIPLE_NEW_RECIPES"
				Dim frm As New frmMultipleNewRecipes
				' GetNodeCount(True) counts every node below the first root node, so the existing
				' count covers only recipes under Nodes(0).
				frm.ExistingRecipesCount = tree_Recipes.Nodes(0).GetNodeCount(True)
				frm.SettingsClass = o_Settings
				frm.MainInstance = Me
				frm.ShowDialog(Me)

			Case "DELETE_SELECTED_RECIPE"
				DeleteSelectedRecipe()

			Case "DELETE_MULTIPLE_RECIPES"
				Dim frm As New frmDeleteMultipleRecipes
				frm.SettingsClass = o_Settings
				frm.MainInstance = Me
				frm.EventModule = EventHandler
				frm.RecipeCount = tree_Recipes.Nodes(0).GetNodeCount(True)
				frm.ShowDialog(Me)

		End Select

	End Sub

	''' ----------------------------------------------------------------
	''' Search for project
	''' ----------------------------------------------------------------
	Private Sub mnuMain_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain_Search.Click
		' The search itself is done by SearchProjectClick.
		SearchProjectClick()
	End Sub

End Class
