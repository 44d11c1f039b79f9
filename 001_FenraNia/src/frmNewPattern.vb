Option Strict On
Option Explicit On 

Imports System.Windows.Forms

''' <summary>
''' Collects name, description, language and picture for a new recipe pattern and hands it to
''' frmNPAddFields.
''' </summary>
Public Class frmNewPattern

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private o_Settings As clsSettings = Nothing
    Private IDCollection As New Collection

    Private oGlobalMethods As clsGlobalMethods = Nothing
    Public Function SetGlobalMethodsClass(ByVal oMethods As clsGlobalMethods) As Object
        oGlobalMethods = oMethods


    End Function


    Public Sub SetSettingsClass(ByRef oSettingsClass As clsSettings)
        Me.o_Settings = oSettingsClass
    End Sub


    Private Function CreateNewPattern() As Object

    End Function



    Private Sub frmNewPattern_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Get the current culture info from the settings class and 
        ' set the combobox appropriately.
        Dim s_CultureInfo As String
        ' SetSettingsClass must be called before the form is shown, or this line throws a
        ' NullReferenceException.
        s_CultureInfo = o_Settings.CultureInfo

        Select Case s_CultureInfo
            Case "de"
                ' These display strings must match the Case labels in btnCreatePattern_Click, or
                ' the choice falls through to English.
                Me.cmbPatternLanguage.Text = "Deutsch"

            Case "en"
                Me.cmbPatternLanguage.Text = "English"


        End Select

    End Sub

    Private Sub lvPatternView_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    Private Sub btnCreatePattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreatePattern.Click
        If Me.txtPatternName.Text <> "" Then
            ' at least a pattern name is contained so result in the pattern object 
            ' getting filled with name, description and make sure the source 
            ' filename is set.

            ' First we check whether we have to transfer details to another 
            ' form, in which case this form will remain open, or whether we 
            ' just return to the main form, closing this one.

            Dim frmForm As New frmNPAddFields()

            Dim oPattern As New clsRecipePattern
            Dim oInfo As New clsRecPatInfo
            Dim oReversedInfo As New clsRecPatInfo

            ' Get a unique pattern ID number sorted out.
            Dim l_PatternID As Long = 0
            Dim s_PatternID As String = ""
            Dim s_PatternIDcheck As String = ""
            Do
                ' Reseeds from the system timer on every pass.
                Randomize()
                ' Rnd returns a value in [0, 1), so this yields 1 to 1000000000, which fits in an
                ' Integer. For example, Rnd = 0.25 gives Int(250000000 + 1) = 250000001.
                l_PatternID = CInt(Int((1000000000 * Rnd()) + 1))
                s_PatternID = CStr(l_PatternID)
                Try
                    ' Collection.Item throws when the key is absent. The empty Catch turns that
                    ' into an empty check string, which ends the loop.
                    s_PatternIDcheck = Trim(CStr((IDCollection.Item(s_PatternID))))
                Catch
                End Try
            Loop Until s_PatternIDcheck = ""

            ' Then we check up on which language it is in, in order to 
            ' create the reversal information needed to add the second 
            ' language info (see below).
            Select Case Me.cmbPatternLanguage.Text
                Case "Deutsch" ' German/Deutsch
                    oPattern.DefaultCulture = "de"
                    oInfo.CultureInfo = "de"
                    oReversedInfo.CultureInfo = "en"
                    ' The second-language entry holds the source text, prefixed with its language,
                    ' until it is translated.
                    oReversedInfo.Description = "(GERMAN) > " & Me.txtPatternDescription.Text
                    oReversedInfo.Name = "(GERMAN) > " & Me.txtPatternName.Text

                Case "English" ' English
                    oPattern.DefaultCulture = "en"
                    oInfo.CultureInfo = "en"
                    oReversedInfo.CultureInfo = "de"
                    oReversedInfo.Description = "(ENGLISH) > " & Me.txtPatternDescription.Text
                    oReversedInfo.Name = "(ENGLISH) > " & Me.txtPatternName.Text

                ' Reached when the combo box text is neither item, for example when the settings
                ' culture was neither "de" nor "en".
                Case Else ' English
                    oPattern.DefaultCulture = "en"
                    oInfo.CultureInfo = "en"
                    oReversedInfo.CultureInfo = "de"
                    oReversedInfo.Description = "(ENGLISH) > " & Me.txtPatternDescription.Text
                    oReversedInfo.Name = "(ENGLISH) > " & Me.txtPatternName.Text
            End Select

            ' Next we fill the information into the pattern object
            oPattern.ID = s_PatternID

            oInfo.OriginTagID = s_PatternID
            oReversedInfo.OriginTagID = s_PatternID

            oInfo.Description = Me.txtPatternDescription.Text
            oInfo.Name = Me.txtPatternName.Text
            ' Tag stays Nothing when no picture was chosen, so PictureFile is Nothing then.
            oInfo.PictureFile = CType(Me.picPattern.Tag, String)

            oPattern.AddInfo(oInfo)
            oPattern.AddInfo(oReversedInfo)

            ' now we set the source filename correctly
            oPattern.SourceFilename = Me.o_Settings.RecipePatternDirectory & "\" & Trim(Me.txtPatternName.Text) & ".rpa"


            ' Finally, we set the object to nothing in order to discard of it, 
            oInfo = Nothing
            oReversedInfo = Nothing

            ' and pass the new pattern object to the add fields 
            ' form and show it again as show-dialog.
            ' After passing the pattern and settings object, we 
            ' set the pattern object to nothing in order to release 
            ' that resource here, too.

            frmForm.NewPatternObject = oPattern

            ' Sets the local settings object...
            frmForm.SetSettingsClass(Me.o_Settings)
            ' Sets the common methods object...
            frmForm.SetGlobalMethodsClass(oGlobalMethods)
            oPattern = Nothing

            ' Then we hide this form and show the add fields 
            ' form as show-dialog.
            Me.Hide()
            ' Blocks until the add-fields dialog closes. This hidden form is its owner and closes
            ' only afterwards.
            frmForm.ShowDialog(Me)
            frmForm.Dispose()

            ' Finally, we can close this (parent) form.
            Me.Close()

        Else
            ' display error message indicating no name was given.
            MessageBox.Show("You must give the pattern a name to create it...", "Insufficient Input", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub btnPatternPictureSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPatternPictureSelect.Click
        ' Select the picture for the pattern, if any's desired.

        If Me.ofd_Pictures.ShowDialog() = DialogResult.OK Then
            ' The picture chosen before is released, and with it its file.
            If Not Me.picPattern.Image Is Nothing Then Me.picPattern.Image.Dispose()
            Me.picPattern.Image = System.Drawing.Image.FromFile(Me.ofd_Pictures.FileName)
            ' The path is kept in Tag because the loaded Image does not carry its file name. It is
            ' read back when the pattern is created.
            Me.picPattern.Tag = Me.ofd_Pictures.FileName

        End If

    End Sub


End Class
