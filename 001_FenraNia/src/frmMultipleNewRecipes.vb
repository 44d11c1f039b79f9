''' <summary>
''' Runs a two-step wizard that bulk-creates recipes through the main form. The load handler caps
''' how many recipes may be requested by the existing count, and clicking forward on step one hands
''' each generated name to frmMain.CreateNewRecipe. That click also logs each name and advances a
''' progress bar. Callers must set SettingsClass, MainInstance and ExistingRecipesCount before
''' showing the form, because the load handler and the forward click read them.
''' </summary>
Public Class frmMultipleNewRecipes
    Inherits System.Windows.Forms.Form

    Private iExistingRecipesCount As Short = 0
    ''' <summary>
    ''' Starts at 1; the forward click acts only on step 1 and moves to 2, where a further click
    ''' does nothing.
    ''' </summary>
    Private iWizardStep As Short = 1

#Region "Property Routine: Provide Reference to MainInstance of frmMain and setup other stuff"
    Private oMainInstance As frmMain = Nothing
    ''' <summary>
    ''' Read by the forward click without a null check, so it must be assigned before the wizard
    ''' runs.
    ''' </summary>
    Private oSettings As clsSettings = Nothing


    Public Property SettingsClass() As clsSettings
        Get
            SettingsClass = oSettings
        End Get
        Set(ByVal value As clsSettings)
            oSettings = value
        End Set
    End Property


    Public Property MainInstance() As frmMain
        Get
            MainInstance = oMainInstance
        End Get
        Set(ByVal Value As frmMain)
            oMainInstance = Value
        End Set
    End Property

    Public Property ExistingRecipesCount() As Short
        Get
            ExistingRecipesCount = iExistingRecipesCount
        End Get
        Set(ByVal Value As Short)
            iExistingRecipesCount = Value
        End Set
    End Property

#End Region


    Private Sub btnShowConstantsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowConstantsMenu.Click
        Dim oMenuOrigin As Point = Nothing

        oMenuOrigin = New Point
        oMenuOrigin.Y = 0
        ' Opens the placeholder menu at the button's top-right corner, beside it rather than over
        ' it.
        oMenuOrigin.X = Me.btnShowConstantsMenu.Width

        Me.contextMnu_NamingConstants.Show(Me.btnShowConstantsMenu, oMenuOrigin)

    End Sub

    Private Sub dummy()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub mnu_RecipeNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_RecipeNumber.Click
        ' Inserts the %r placeholder, which the forward loop replaces with the returned recipe ID.
        Me.txtNamingConvention.Text &= "%r"
    End Sub


    Private Sub mnu_ConsecutiveNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_ConsecutiveNumber.Click
        ' Inserts the %c placeholder, which the forward loop replaces with the 1-based loop
        ' counter.
        Me.txtNamingConvention.Text &= "%c"
    End Sub

    Private Sub frmMultipleNewRecipes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' SHOW FIRST PANEL ONLY
        Me.Panel2.Visible = False
        Me.Panel1.Visible = True

        If iExistingRecipesCount < 200 Then
            Me.numRecipesToCreate.Minimum = 1
            ' The limit is 200 recipes in total, so with 150 existing the spinner allows 1 to 50.
            Me.numRecipesToCreate.Maximum = CType(200 - iExistingRecipesCount, Decimal)
            Me.numRecipesToCreate.Enabled = True
        Else
            Me.numRecipesToCreate.Minimum = 0
            ' At or above the limit the spinner is fixed at 0, so the forward loop runs no
            ' iterations.
            Me.numRecipesToCreate.Maximum = 0

            Me.numRecipesToCreate.Enabled = False
        End If

    End Sub


    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click

        '' ARE WE ON STEP 1 ??
        If iWizardStep = 1 Then

            ' SHOW GUI ITEM #2
            Me.Panel2.Visible = True
            Me.Panel1.Visible = False

            ' GO TO NEXT STEP
            iWizardStep += 1


            ' HIDE NEXT BUTTON
            Me.btnForward.Visible = False
            ' Cancel takes the hidden forward button's place and stays disabled until creation
            ' ends.
            Me.btnCancel.Left = Me.btnForward.Left
            Me.btnCancel.Enabled = False

            ' HANDLE PROGRESS BAR BOUNDARIES
            Me.prgBarRecipeAdd.Minimum = 0
            ' One bar step per recipe, matching the counter assigned inside the loop.
            Me.prgBarRecipeAdd.Maximum = CType(Me.numRecipesToCreate.Value, Int32)

            ' Only "de" and "en" are handled; any other culture leaves the caption unchanged and
            ' writes no header.
            Select Case oSettings.CultureInfo

                Case "de"
                    Me.btnCancel.Text = "Schließen"

                    Me.txtProgress.AppendText("Benamungsregel: " & Me.txtNamingConvention.Text & vbNewLine)
                    Me.txtProgress.AppendText("********************************" & vbNewLine)

                Case "en"
                    Me.btnCancel.Text = "Close"

                    Me.txtProgress.AppendText("Naming Convention: " & Me.txtNamingConvention.Text & vbNewLine)
                    Me.txtProgress.AppendText("********************************" & vbNewLine)

            End Select


            Dim sNewRecipeName As String = ""
            Dim iNewRecipeID As Short = -1


            ' With a spinner value of 3 and a convention of "R%c", the loop creates R1, R2 and R3.
            For cntr As Short = 1 To CType(Me.numRecipesToCreate.Value, Int16)

                ' Reset each pass, so %r is replaced only if the value is above -1 after the call.
                iNewRecipeID = -1

                ' Without a main form, no recipe is created and nothing is logged, but the loop
                ' still runs.
                If Not Me.oMainInstance Is Nothing Then
                    ' BUILD NEW RECIPE NAME
                    sNewRecipeName = Me.txtNamingConvention.Text.Replace("%c", cntr.ToString)

                    ' A blank convention creates each recipe under the fixed name NEW_RECIPE.
                    If Trim(sNewRecipeName) = "" Then
                        Me.oMainInstance.CreateNewRecipe("NEW_RECIPE", 0)
                    Else
                        Me.oMainInstance.CreateNewRecipe(sNewRecipeName, iNewRecipeID)
                    End If

                    If iNewRecipeID > -1 Then
                        sNewRecipeName = sNewRecipeName.Replace("%r", CStr(iNewRecipeID))
                    End If

                    ' Gives blank names a numbered label for the log, such as NEW_RECIPE (2).
                    If Trim(sNewRecipeName) = "" Then
                        sNewRecipeName = "NEW_RECIPE (" & cntr & ")"
                    End If

                    Select Case oSettings.CultureInfo

                        Case "de"
                            Me.txtProgress.AppendText("Erstelle <" & sNewRecipeName & "> ..." & vbNewLine)

                        Case "en"
                            Me.txtProgress.AppendText("Creating <" & sNewRecipeName & "> ..." & vbNewLine)

                    End Select


                    ' SCROLL TO END OF TEXTBOX
                    Me.txtProgress.SelectionStart = Math.Max(0, Me.txtProgress.TextLength - 1)
                    ' Moves the caret near the end of the text so the newest log line stays
                    ' visible.
                    Me.txtProgress.ScrollToCaret()

                    ' SET PROGRESSION
                    Me.prgBarRecipeAdd.Value = cntr

                End If

                Me.Update()
                ' Keeps the form repainting and responsive while this loop runs on the UI thread.
                Application.DoEvents()
            Next


            Select Case oSettings.CultureInfo

                Case "de"
                    Me.txtProgress.AppendText("Fertig !")

                Case "en"
                    Me.txtProgress.AppendText("Done !")
            End Select

            Me.txtProgress.SelectionStart = Math.Max(0, Me.txtProgress.TextLength - 1)
            Me.txtProgress.ScrollToCaret()
            ' Re-enabled only after every recipe is processed, so the form cannot close mid-run.
            Me.btnCancel.Enabled = True

        ElseIf iWizardStep = 2 Then


        End If

    End Sub
End Class
