Option Strict On
Option Explicit On

Public Class frmDeleteMultipleRecipes

#Region "Own Declarations"
    ''' <summary>
    ''' Wizard page: 1 is the option page, 2 is the progress page.
    ''' </summary>
    Private iWizardStep As Short = 1
    Private oMainInstance As frmMain = Nothing
    Private oSettings As clsSettings = Nothing
    Public Enum e_DeleteMethod As Integer
        Consecutively
        SearchPattern
        FieldDependent
    End Enum
    ''' <summary>
    ''' Kept in step with the radio buttons by ChangeDeleteMethod.
    ''' </summary>
    Private eglbDeleteMethod As e_DeleteMethod = e_DeleteMethod.Consecutively
    Private iRecipeCount As Short = 0
    Private WithEvents oGlbEventModule As clsEventHandler = Nothing
#End Region

#Region "Public Properties"

    ''' <summary>
    ''' Event module used to inform main form about some events via events and notification system
    ''' </summary>
    ''' <value>clsEventHandler object bound with the form</value>
    ''' <remarks> 
    ''' The event module is the central class for events. Using this class, Forms can subscribe 
    ''' for events of opther forms (Notification system) and also fire events by this class 
    ''' (notification class). Furthermore, the event class facilitates the events for the forms 
    ''' understand for what purpose the event was fired because some conditions and data 
    ''' is passed with the event based on the purpose of the event.
    ''' </remarks>
    Public WriteOnly Property EventModule() As clsEventHandler
        Set(ByVal value As clsEventHandler)
            ' Assigning the WithEvents field is what hooks up oGlbEventModule_RecipeXYDeleted. It
            ' must be set before a search-pattern deletion, or neither the log lines nor the
            ' progress steps for the deleted recipes will appear.
            oGlbEventModule = value
        End Set
    End Property

    ''' <summary>
    ''' The number of recipes in the project. It limits the range boxes and is used to refuse
    ''' deleting all of them.
    ''' </summary>
    Public Property RecipeCount() As Short
        Get
            Return iRecipeCount
        End Get
        Set(ByVal Value As Short)
            iRecipeCount = Value
            ' Setting the count immediately re-limits both number boxes to 1..count, so it has to
            ' be assigned before the user picks a range.
            ArrangeConsecutiveNumBoxes()
        End Set
    End Property

    ''' <summary>
    ''' instance of a class to access project settings
    ''' </summary>
    ''' <value>clsSettings class</value>
    Public Property SettingsClass() As clsSettings
        Get
            Return oSettings
        End Get
        Set(ByVal Value As clsSettings)
            oSettings = Value
        End Set
    End Property

    ''' <summary>
    ''' Public Property to get the actual main form via reference
    ''' </summary>
    ''' <value>reference to main form</value>
    ''' <remarks>to access some general data stored in main form</remarks> 
    Public Property MainInstance() As frmMain
        Get
            Return oMainInstance
        End Get
        Set(ByVal Value As frmMain)
            oMainInstance = Value
        End Set
    End Property
#End Region

#Region "Sub Programms"
    ''' <summary>
    ''' works out Minimum, Maximum and Value of recipe
    ''' </summary>
    Private Sub ArrangeConsecutiveNumBoxes()
        num_DeleteConsecutivelyFrom.Minimum = 1
        ' NumericUpDown clamps Value into the new Minimum..Maximum range when the limits change,
        ' so shrinking the recipe count also pulls down values already entered.
        num_DeleteConsecutivelyFrom.Maximum = iRecipeCount
        num_DeleteConsecutivelyTo.Minimum = 1
        num_DeleteConsecutivelyTo.Maximum = iRecipeCount
        ' Assigning Value raises ValueChanged, which calls this method again. The recursion stops
        ' because From and To are then equal and neither condition holds.
        If num_DeleteConsecutivelyFrom.Value > num_DeleteConsecutivelyTo.Value Then
            num_DeleteConsecutivelyTo.Value = num_DeleteConsecutivelyFrom.Value
        End If
        If num_DeleteConsecutivelyTo.Value < num_DeleteConsecutivelyFrom.Value Then
            num_DeleteConsecutivelyFrom.Value = num_DeleteConsecutivelyTo.Value
        End If
    End Sub

    ''' <summary>
    ''' All three radio handlers funnel into ChangeDeleteMethod so that group visibility and the
    ''' method stay in one place.
    ''' </summary>
    Private Sub rdo_DeleteConsecutively_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_DeleteConsecutively.CheckedChanged
        ' Change the delete Method
        ChangeDeleteMethod()
    End Sub

    Private Sub rdo_DeleteSearchPattern_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_DeleteSearchPattern.CheckedChanged
        ' Change the delete Method
        ChangeDeleteMethod()
    End Sub

    Private Sub rdo_DeleteFieldValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_DeleteFieldValue.CheckedChanged
        ' Change the delete Method
        ChangeDeleteMethod()
    End Sub

    ''' <summary>
    ''' Select Case True takes the first checked radio button. CheckedChanged fires for both the
    ''' button being unchecked and the one being checked, and each call reads the current state, so
    ''' both calls reach the same result.
    ''' </summary>
    Private Sub ChangeDeleteMethod()
        ' Exactly one option group is shown at a time, and eglbDeleteMethod decides which branch
        ' btnForward_Click runs.
        Select Case True
            Case rdo_DeleteConsecutively.Checked
                grp_DeleteConsecutively.Visible = True
                grp_DeleteWithSearchPattern.Visible = False
                grp_DeleteDependingOnFieldValue.Visible = False
                ' The Designer checks rdo_DeleteConsecutively, which matches the initial value of
                ' eglbDeleteMethod, so the first page starts out consistent.
                eglbDeleteMethod = e_DeleteMethod.Consecutively
            Case rdo_DeleteSearchPattern.Checked
                grp_DeleteConsecutively.Visible = False
                grp_DeleteWithSearchPattern.Visible = True
                grp_DeleteDependingOnFieldValue.Visible = False
                eglbDeleteMethod = e_DeleteMethod.SearchPattern
            Case rdo_DeleteFieldValue.Checked
                grp_DeleteConsecutively.Visible = False
                grp_DeleteWithSearchPattern.Visible = False
                grp_DeleteDependingOnFieldValue.Visible = True
                eglbDeleteMethod = e_DeleteMethod.FieldDependent
        End Select
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Page 1 validates the chosen method, asks for confirmation where the code requires it,
    ''' switches to the progress page and deletes the recipes synchronously on the UI thread.
    ''' </summary>
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        Dim i As Short
        Dim oRegexInstance As System.Text.RegularExpressions.Regex
        Select Case iWizardStep
            Case 1
                ' Page 1 of Wizard
                ' Throw event that the chosen recipes should be deleted
                Select Case eglbDeleteMethod
                    Case e_DeleteMethod.Consecutively
                        ' Check if not all recipes of project would be deleted
                        If num_DeleteConsecutivelyTo.Value - num_DeleteConsecutivelyFrom.Value + 1 = iRecipeCount Then
                            MessageBox.Show(GetLangText(e_TextIdentifier.TOO_MANY_RECIPES_TO_DELETE, oSettings.CultureInfo), GetLangText(e_TextIdentifier.TOO_MANY_RECIPES_TO_DELETE_HEADER, oSettings.CultureInfo), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If
                        ' check if really want to delete
                        If MessageBox.Show(GetLangText(e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_1, oSettings.CultureInfo) & (num_DeleteConsecutivelyTo.Value - num_DeleteConsecutivelyFrom.Value + 1) & GetLangText(e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_2, oSettings.CultureInfo) & num_DeleteConsecutivelyFrom.Value & GetLangText(e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_3, oSettings.CultureInfo) & num_DeleteConsecutivelyTo.Value & GetLangText(e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_4, oSettings.CultureInfo), GetLangText(e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_HEADER, oSettings.CultureInfo), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then Exit Sub
                        ' go to Page 2 of Wizard
                        Panel2.Visible = True
                        Panel1.Visible = False
                        ' The step moves to 2. Case 2 does nothing, and the Forward button is
                        ' hidden from here on, so this page cannot be submitted twice.
                        iWizardStep = CShort(iWizardStep + 1)
                        ' Disable Forward button
                        btnForward.Visible = False
                        ' remove width of forward button from Back button
                        btnCancel.Left = btnForward.Left
                        ' Disable Back Button to prevent closing the form during storage
                        btnCancel.Enabled = False
                        ' reset ProgressBar
                        prgBarRecipeDelete.Value = 0
                        prgBarRecipeDelete.Minimum = 0
                        ' The bar's Maximum equals the inclusive range size, and each loop pass
                        ' adds one. With From 3 and To 7, Maximum is 5 and the bar is full after
                        ' the fifth deletion.
                        prgBarRecipeDelete.Maximum = CInt(num_DeleteConsecutivelyTo.Value - num_DeleteConsecutivelyFrom.Value + 1)
                        ' Give User Information through which section the Form is running
                        Select Case oSettings.CultureInfo
                            ' Only "de" and "en" are handled. Any other culture value leaves the
                            ' button text and the log unchanged.
                            Case "de"
                                ' Change text of Button "Close"
                                btnCancel.Text = "Schließen"
                                txtProgress.AppendText("Löschbedingungen: " + vbNewLine)
                                txtProgress.AppendText("********************************" + vbNewLine)
                            Case "en"
                                btnCancel.Text = "Close"
                                txtProgress.AppendText("Delete conditions: " + vbNewLine)
                                txtProgress.AppendText("********************************" + vbNewLine)
                        End Select
                        ' Both bounds fit in Short because the boxes are capped at iRecipeCount,
                        ' which is itself a Short. Recipes are deleted in ascending number order.
                        For i = CShort(num_DeleteConsecutivelyFrom.Value) To CShort(num_DeleteConsecutivelyTo.Value)
                            Select Case oSettings.CultureInfo
                                Case "de"
                                    txtProgress.AppendText("Lösche Rezept Nummer " + i.ToString + vbNewLine)
                                Case "en"
                                    txtProgress.AppendText("Deleting recipe number " + i.ToString + vbNewLine)
                            End Select
                            ' Scroll down to actual position
                            txtProgress.SelectionStart = Math.Max(0, txtProgress.TextLength - 1)
                            txtProgress.ScrollToCaret()
                            ' Delete Recipe
                            oMainInstance.DeleteRecipeByRecipeNumber(i)
                            ' Increase ProgressBar
                            prgBarRecipeDelete.Value += 1
                        Next i
                        ' Enable Back Button to enable again closing
                        btnCancel.Enabled = True
                    Case e_DeleteMethod.FieldDependent
                        ' Each listed row is a pair {field name, value} that a recipe must hold
                        Dim coFieldValues As New Collection
                        For Each oItem As ListViewItem In lv_FieldSearch.Items
                            coFieldValues.Add(New String() {oItem.Text, oItem.SubItems(1).Text})
                        Next
                        ' reset ProgressBar
                        prgBarRecipeDelete.Value = 0
                        prgBarRecipeDelete.Minimum = 0
                        prgBarRecipeDelete.Maximum = oMainInstance.GetRecipesWithFieldValuesCount(coFieldValues)
                        ' Check if any recipe holds the field values
                        If prgBarRecipeDelete.Maximum = 0 Then
                            Select Case oSettings.CultureInfo
                                Case "de"
                                    MessageBox.Show("Kein Rezept des Projekts enthält diese Feldwerte.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                Case "en"
                                    MessageBox.Show("No recipe in the project holds these field values.", "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End Select
                            Exit Sub
                        End If
                        ' Check if all recipes would be deleted
                        If prgBarRecipeDelete.Maximum >= iRecipeCount Then
                            ' Not all recipes should be deleted --> abort and tell user
                            Select Case oSettings.CultureInfo
                                Case "de"
                                    MessageBox.Show("Ihre Feldwerte würden alle Rezepte des Projekts löschen." & vbNewLine & "Dies ist nicht möglich da mindestens ein Rezept im Projekt verbleiben muss.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                Case "en"
                                    MessageBox.Show("Your field values would delete all recipes in the project." & vbNewLine & "This is not possible because at least one recipe have to remain in the project.", "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End Select
                            Exit Sub
                        End If

                        Dim sConditions As String = ""
                        For Each sFieldValue As String() In coFieldValues
                            sConditions &= vbNewLine + sFieldValue(0) + " = " + sFieldValue(1)
                        Next
                        ShowProgressPage("Löschen, Feldwerte:" + sConditions, "Deleting, Field values:" + sConditions)

                        ' Delete the Recipes holding the field values
                        oMainInstance.DeleteMultipleRecipesWithFieldValues(coFieldValues)
                        ShowDone()
                    Case e_DeleteMethod.SearchPattern
                        Select Case True
                            ' The regular-expression option is validated first. The wildcard
                            ' option further below is not.
                            Case rdo_SearchPattern_RegularExpression.Checked
                                ' Check if search pattern is a valid regular expression
                                Try
                                    ' Building the Regex throws on invalid syntax, so the pattern
                                    ' is checked here before any count or deletion takes place.
                                    oRegexInstance = New System.Text.RegularExpressions.Regex(CStr(Me.txt_SearchPattern.Text), System.Text.RegularExpressions.RegexOptions.CultureInvariant)
                                Catch ex As Exception
                                    ' If an exception is thrown, then the pattern does not specify a valid regular expression
                                    Select Case oSettings.CultureInfo
                                        Case "de"
                                            MessageBox.Show("Ihre Suchvorlage entspricht keinem Regulären Ausruck." + vbNewLine + "Bitte korrigieren Sie Ihre Suche.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Case "en"
                                            MessageBox.Show("Your search pattern does not match a regular expression." + vbNewLine + "Please correct your pattern.", "Not allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    End Select
                                    Exit Sub
                                End Try

                                ' reset ProgressBar
                                prgBarRecipeDelete.Value = 0
                                prgBarRecipeDelete.Minimum = 0
                                ' The number of matching recipes serves both as the bar's Maximum
                                ' and as the value the following check tests.
                                prgBarRecipeDelete.Maximum = oMainInstance.GetRecipesWithSearchPatternCount(txt_SearchPattern.Text, frmMain.e_SearchMethod.RegularExpression, chkSearchPattern_CaseSensitive.Checked)
                                ' Check if all recipes would be deleted
                                If prgBarRecipeDelete.Maximum >= iRecipeCount Then
                                    ' Not all recipes should be deleted --> abort and tell user
                                    Select Case oSettings.CultureInfo
                                        Case "de"
                                            MessageBox.Show("Ihre Suchvorlage würde alle Rezepte des Projekts löschen." & vbNewLine & "Dies ist nicht möglich da mindestens ein Rezept im Projekt verbleiben muss.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                        Case "en"
                                            MessageBox.Show("Your search pattern would delete all recipes in the project." & vbNewLine & "This is not possible because at least one recipe have to remain in the project.", "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                    End Select
                                    Exit Sub
                                End If

                                ShowProgressPage("Löschen, Regular Expression: " + txt_SearchPattern.Text, "Deleting, Regular Expression: " + txt_SearchPattern.Text + ")")

                                ' Delete the Recipes with search pattern
                                oMainInstance.DeleteMultipleRecipesWithSearchPattern(CStr(Me.txt_SearchPattern.Text), frmMain.e_SearchMethod.RegularExpression, chkSearchPattern_CaseSensitive.Checked)
                                ShowDone()
                            Case rdo_SearchPattern_Wildcard.Checked
                                ' reset ProgressBar
                                prgBarRecipeDelete.Value = 0
                                prgBarRecipeDelete.Minimum = 0
                                ' The wildcard branch counts matches the same way the
                                ' regular-expression branch does, but it has no syntax check
                                ' beforehand.
                                prgBarRecipeDelete.Maximum = oMainInstance.GetRecipesWithSearchPatternCount(txt_SearchPattern.Text, frmMain.e_SearchMethod.WildcardPattern, chkSearchPattern_CaseSensitive.Checked)
                                ' Check if all recipes would be deleted
                                If prgBarRecipeDelete.Maximum >= iRecipeCount Then
                                    ' Not all recipes should be deleted --> abort and tell user
                                    Select Case oSettings.CultureInfo
                                        Case "de"
                                            MessageBox.Show("Ihre Suchvorlage würde alle Rezepte des Projekts löschen." & vbNewLine & "Dies ist nicht möglich da mindestens ein Rezept im Projekt verbleiben muss.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                        Case "en"
                                            MessageBox.Show("Your search pattern would delete all recipes in the project." & vbNewLine & "This is not possible because at least one recipe have to remain in the project.", "Not possible", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                    End Select
                                    Exit Sub
                                End If

                                ShowProgressPage("Löschen, Wildcard-Muster: " + txt_SearchPattern.Text, "Deleting, Wildcard Pattern: " + txt_SearchPattern.Text + ")")

                                ' Delete recipes with search pattern
                                oMainInstance.DeleteMultipleRecipesWithSearchPattern(CStr(Me.txt_SearchPattern.Text), frmMain.e_SearchMethod.WildcardPattern, chkSearchPattern_CaseSensitive.Checked)
                                ShowDone()

                        End Select
                End Select
            Case 2

        End Select
    End Sub

    ''' <summary>
    ''' Goes to page 2 of the wizard and writes the delete conditions, in the settings' language.
    ''' </summary>
    Private Sub ShowProgressPage(ByVal sConditions_de As String, ByVal sConditions_en As String)
        ' go to Page 2 of Wizard
        Panel2.Visible = True
        Panel1.Visible = False
        iWizardStep = CShort(iWizardStep + 1)

        ' Disable Forward button
        btnForward.Visible = False
        ' remove width of forward button from Back button
        btnCancel.Left = btnForward.Left
        ' Disable Back Button to prevent closing the form during storage
        btnCancel.Enabled = False
        ' Give User Information through which section the Form is running
        Select Case oSettings.CultureInfo
            Case "de"
                ' Change text of Button "Close"
                btnCancel.Text = "Schließen"
                txtProgress.AppendText(sConditions_de + vbNewLine)
                txtProgress.AppendText("*****************************************" + vbNewLine)
            Case "en"
                btnCancel.Text = "Close"
                txtProgress.AppendText(sConditions_en + vbNewLine)
                txtProgress.AppendText("*****************************************" + vbNewLine)
        End Select
        ' Scroll down to actual position
        txtProgress.SelectionStart = Math.Max(0, txtProgress.TextLength - 1)
        txtProgress.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Ends the progress page once the recipes are deleted.
    ''' </summary>
    Private Sub ShowDone()
        Select Case oSettings.CultureInfo
            Case "de"
                txtProgress.AppendText("Fertig !")
            Case "en"
                txtProgress.AppendText("Done !")
        End Select
        ' Scroll down to actual position
        txtProgress.SelectionStart = Math.Max(0, txtProgress.TextLength - 1)
        txtProgress.ScrollToCaret()
        ' Enable Back Button to enable again closing
        btnCancel.Enabled = True
    End Sub

    ''' <summary>
    ''' The form always opens on the option page, whatever the Designer resources set for the
    ''' panels' visibility.
    ''' </summary>
    Private Sub frmDeleteMultipleRecipes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Panel2.Visible = False
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' Keeps From no greater than To whenever either box changes.
    ''' </summary>
    Private Sub num_DeleteConsecutivelyFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_DeleteConsecutivelyFrom.ValueChanged
        ' Make sure that the numeric boxes used for consecutively deleting are within the proper limits
        ArrangeConsecutiveNumBoxes()
    End Sub

    Private Sub num_DeleteConsecutivelyTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_DeleteConsecutivelyTo.ValueChanged
        ' Make sure that the numeric boxes used for consecutively deleting are within the proper limits
        ArrangeConsecutiveNumBoxes()
    End Sub
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Adds the field name and value as a row of the field value list.
    ''' </summary>
    Private Sub btn_AddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddField.Click
        Dim oItem As New ListViewItem(txt_Fieldname.Text)
        oItem.SubItems.Add(txt_FieldValue.Text)
        lv_FieldSearch.Items.Add(oItem)
    End Sub

    ''' <summary>
    ''' Puts the field name and value into the selected row.
    ''' </summary>
    Private Sub btn_ModifyField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ModifyField.Click
        If lv_FieldSearch.SelectedItems.Count > 0 Then
            lv_FieldSearch.SelectedItems(0).Text = txt_Fieldname.Text
            lv_FieldSearch.SelectedItems(0).SubItems(1).Text = txt_FieldValue.Text
        End If
    End Sub

    Private Sub btn_DeleteField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DeleteField.Click
        If lv_FieldSearch.SelectedItems.Count > 0 Then
            lv_FieldSearch.SelectedItems(0).Remove()
        End If
    End Sub

    ''' <summary>
    ''' Progress for the search-pattern deletions comes only from this handler, which runs once per
    ''' RecipeXYDeleted event and adds one step to the bar. The Try keeps an extra event from
    ''' raising once the bar is already at its Maximum.
    ''' </summary>
    Private Sub oGlbEventModule_RecipeXYDeleted(ByVal sRecipename As String, ByVal sRecipeNumber As String, ByVal sRecipeID As String, ByVal iNodeIndex As Integer) Handles oGlbEventModule.RecipeXYDeleted
        Select Case oSettings.CultureInfo
            Case "de"
                txtProgress.AppendText("Lösche: " + sRecipename & "(" & sRecipeNumber & ")" + vbNewLine)
            Case "en"
                txtProgress.AppendText("Deleting: " + sRecipename & "(" & sRecipeNumber & ")" + vbNewLine)
        End Select
        ' Scroll down to actual position
        txtProgress.SelectionStart = Math.Max(0, txtProgress.TextLength - 1)
        txtProgress.ScrollToCaret()
        Try
            ' Increase ProgressBar
            prgBarRecipeDelete.Value += 1
        Catch
            ' Progress bar can not be set to a value exceeding it's maximum. 
            ' This should not happen, but if happens ignore the error
        End Try
    End Sub
#End Region

End Class
