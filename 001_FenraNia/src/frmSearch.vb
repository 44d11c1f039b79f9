''' <summary>
''' Non-modal search window: finds the first recipe whose name matches a wildcard pattern or a
''' regular expression, then walks through the other hits.
''' </summary>
Public Class frmSearch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form that runs the search and selects the recipes. It must be set before either find
    ''' button is used.
    ''' </summary>
    Private oMainInstance As frmMain = Nothing
    ''' <summary>
    ''' Only CultureInfo is read from it, to pick the German ("de") or English message texts.
    ''' </summary>
    Private oSettings As clsSettings = Nothing
    ''' <summary>
    ''' Handle of the running search in frmMain, -1 while there is none.
    ''' </summary>
    Private iSearchHandle As Long = -1

    Friend WithEvents lbl_SearchPattern As New Label
    Friend WithEvents txt_SearchPattern As New TextBox
    Friend WithEvents rdo_Wildcard As New RadioButton
    Friend WithEvents rdo_RegularExpression As New RadioButton
    Friend WithEvents chk_CaseSensitive As New CheckBox
    Friend WithEvents btn_FindFirst As New Button
    Friend WithEvents btn_FindNext As New Button
    Friend WithEvents btn_Close As New Button

    Public Property MainInstance() As frmMain
        Get
            Return oMainInstance
        End Get
        Set(ByVal Value As frmMain)
            oMainInstance = Value
        End Set
    End Property

    Public Property SettingsClass() As clsSettings
        Get
            Return oSettings
        End Get
        Set(ByVal Value As clsSettings)
            oSettings = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        Me.Text = "Search recipes"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(370, 150)
        lbl_SearchPattern.SetBounds(10, 14, 100, 20)
        lbl_SearchPattern.Text = "Search pattern:"
        txt_SearchPattern.SetBounds(115, 10, 245, 20)
        rdo_Wildcard.SetBounds(10, 42, 120, 20)
        rdo_Wildcard.Text = "Wildcard (*, ?)"
        ' Wildcard matching is preselected, so Find first uses it unless the regex option is
        ' chosen.
        rdo_Wildcard.Checked = True
        rdo_RegularExpression.SetBounds(135, 42, 140, 20)
        rdo_RegularExpression.Text = "Regular expression"
        chk_CaseSensitive.SetBounds(10, 70, 200, 20)
        chk_CaseSensitive.Text = "Case sensitive"
        btn_FindFirst.SetBounds(10, 110, 110, 26)
        btn_FindFirst.Text = "Find first"
        btn_FindNext.SetBounds(130, 110, 110, 26)
        btn_FindNext.Text = "Find next"
        btn_Close.SetBounds(250, 110, 110, 26)
        btn_Close.Text = "Close"
        ' Enter starts Find first and Escape closes the window.
        Me.AcceptButton = btn_FindFirst
        Me.CancelButton = btn_Close
        Me.Controls.AddRange(New Control() {lbl_SearchPattern, txt_SearchPattern, rdo_Wildcard, _
            rdo_RegularExpression, chk_CaseSensitive, btn_FindFirst, btn_FindNext, btn_Close})
    End Sub

    Private Sub btn_FindFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_FindFirst.Click
        Dim eSearchMethod As frmMain.e_SearchMethod = frmMain.e_SearchMethod.WildcardPattern

        ' The pattern is checked before it is passed on. Building a Regex throws on an invalid
        ' pattern, so the error is shown and the sub exits. The search is not started and
        ' iSearchHandle keeps its old value.
        If rdo_RegularExpression.Checked Then
            eSearchMethod = frmMain.e_SearchMethod.RegularExpression
            Try
                ' The instance is not used afterwards. Only its construction matters, as a syntax
                ' check.
                Dim oRegexInstance As New System.Text.RegularExpressions.Regex(txt_SearchPattern.Text)
            Catch ex As Exception
                ' Only an exact "de" gives German. Any other culture gets English.
                Select Case oSettings.CultureInfo
                    Case "de"
                        MessageBox.Show("Ihre Suchvorlage entspricht keinem Regulären Ausruck." + vbNewLine + "Bitte korrigieren Sie Ihre Suche.", "Nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case Else
                        MessageBox.Show("Your search pattern does not match a regular expression." + vbNewLine + "Please correct your pattern.", "Not allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Select
                Exit Sub
            End Try
        End If

        ' Each Find first replaces the previous handle. A result of -1 means there was no hit, and
        ' Find next then reports that there are no more hits.
        iSearchHandle = oMainInstance.SelectFirstRecipeAtSearchPattern(txt_SearchPattern.Text, eSearchMethod, chk_CaseSensitive.Checked)
        If iSearchHandle = -1 Then
            Select Case oSettings.CultureInfo
                Case "de"
                    MessageBox.Show("Kein Rezept entspricht Ihrer Suchvorlage.", "Suchen", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case Else
                    MessageBox.Show("No recipe matches your search pattern.", "Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        End If
    End Sub

    Private Sub btn_FindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_FindNext.Click
        ' After the last hit frmMain drops the handle, so it is not used again.
        If iSearchHandle = -1 OrElse Not oMainInstance.SelectNextRecipe(iSearchHandle) Then
            ' OrElse skips SelectNextRecipe when there is no handle. After a failed step the
            ' handle is cleared, so later clicks don't pass the dropped handle back to frmMain.
            iSearchHandle = -1
            Select Case oSettings.CultureInfo
                Case "de"
                    MessageBox.Show("Keine weiteren Treffer.", "Suchen", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case Else
                    MessageBox.Show("No more hits.", "Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        End If
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        ' The handle is not released here. Closing only ends the dialog.
        Me.Close()
    End Sub

End Class
