' Runs a recipe export to an archive file, or an import of an archive into the recipe directory,
' and logs progress in a status text box. Callers first pass a settings object through
' SetSettingsClass. For export they set ExportFileName and RecipeCollection and call StartExport;
' for import they set ImportFileName and call StartImport. Each start creates a new clsExport in a
' WithEvents field, so that instance's progress events reach the handlers at the end of the class.
' The close button stays disabled while the work runs.
Option Strict On
Option Explicit On 

Imports System.IO
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports ICSharpCode.SharpZipLib


Public Class frmExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to this field, and they follow whichever
    ''' instance was assigned most recently.
    ''' </summary>
    Dim WithEvents oExport As clsExport
    Dim sExportFilename As String
    Dim sImportFilename As String

    Dim o_settings As clsSettings
    Dim oglbRecipesColl As clsRecipeCollection
    Public Property RecipeCollection() As clsRecipeCollection
        Set(ByVal Value As clsRecipeCollection)
            Me.oglbRecipesColl = Value
        End Set
        Get
            Return Me.oglbRecipesColl
        End Get
    End Property
    Public Sub SetSettingsClass(ByVal oSettings As clsSettings)
        Me.o_settings = oSettings
    End Sub

    Public Property ImportFileName() As String
        Set(ByVal Value As String)
            Me.sImportFilename = Value
        End Set
        Get
            Return Me.sImportFilename
        End Get
    End Property
    Public Property ExportFileName() As String
        Set(ByVal Value As String)
            Me.sExportFilename = Value
        End Set
        Get
            Return Me.sExportFilename
        End Get
    End Property

    Public Sub New()
        MyBase.New()

        ' An empty string means the name was never set, and both start methods test against it.
        sExportFilename = ""
        sImportFilename = ""
        oExport = Nothing
        Me.o_settings = Nothing
        Me.oglbRecipesColl = Nothing

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

#Region "SUB:       StartExport"
    ''' <summary>
    ''' Returns a Boolean boxed as Object. All three inputs must be set; a missing one skips the
    ''' whole export.
    ''' </summary>
    Public Function StartExport() As Object
        Dim bArrangeSuccess As Boolean

        If Not o_settings Is Nothing And sExportFilename <> "" And _
            Not Me.oglbRecipesColl Is Nothing Then

            bArrangeSuccess = False

            oExport = New clsExport
            oExport.SetSettingsClass(o_settings)
            oExport.RecipeCollection = Me.oglbRecipesColl
            btnClose.Enabled = False

            ' arrange all files
            bArrangeSuccess = oExport.ArrangeFiles("")
            ' export to file
            If bArrangeSuccess Then
                ' Runs only after every file was arranged successfully; a failed arrangement
                ' leaves no export file written here.
                oExport.ExportToFile(sExportFilename, "")
            End If


            btnClose.Enabled = True

            ' Rückgabewert ist Erfolg des arrangieren
            Return bArrangeSuccess
        Else
            ' Reached when settings, file name or collection is missing; nothing is exported.
            txtExportStatus.Text &= "Failed....... > Internal Error"
            Return False
        End If


    End Function
#End Region

#Region "Sub:       StartImport"
    ''' <summary>
    ''' Needs only the settings and a file name, and extracts into the settings'
    ''' RecipeFileDirectory. The outcome is shown in a message box rather than the status text.
    ''' </summary>
    Public Function StartImport() As Object

        If Not o_settings Is Nothing And sImportFilename <> "" Then

            oExport = New clsExport
            oExport.SetSettingsClass(o_settings)

            btnClose.Enabled = False

            If oExport.ImportToPath(sImportFilename, o_settings.RecipeFileDirectory) Then
                System.Windows.Forms.MessageBox.Show("Recipe Archive >" & sImportFilename & "< imported successfully to " & o_settings.RecipeFileDirectory, "Import successful", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Else
                System.Windows.Forms.MessageBox.Show("Recipe Archive >" & sImportFilename & "< could not be imported", "Import failed", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
            End If

            btnClose.Enabled = True

        Else
            ' Without settings or a file name, returns False without showing any message.
            Return False
        End If

    End Function
#End Region

#Region "SUB:       Close"
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

#Region "Export progress"

    ''' <summary>
    ''' Each progress handler appends one CRLF-terminated line, so the log grows in event order. For
    ''' example, a recipe event for "Soup" adds "Arranging Recipe &gt;Soup&lt; ...".
    ''' </summary>
    Private Sub oExport_ArrangeField(ByVal sFieldname As String) Handles oExport.ArrangeField
        txtExportStatus.Text &= "Arranging Field >" & sFieldname & "< ..." & ControlChars.CrLf
    End Sub

    Private Sub oExport_ArrangeInfo(ByVal sInfoname As String) Handles oExport.ArrangeInfo
        txtExportStatus.Text &= "Arranging Info >" & sInfoname & "< ..." & ControlChars.CrLf
    End Sub

    Private Sub oExport_ArrangeRecipe(ByVal sRecipename As String) Handles oExport.ArrangeRecipe
        txtExportStatus.Text &= "Arranging Recipe >" & sRecipename & "< ..." & ControlChars.CrLf
    End Sub

    Private Sub oExport_CopyFile(ByVal sSrcFilename As String, ByVal sDestFilename As String) Handles oExport.CopyFile
        txtExportStatus.Text &= "Copying File >" & sSrcFilename & "< to >" & sDestFilename & "< ..." & ControlChars.CrLf
    End Sub

    Private Sub oExport_SavingRecipesFile(ByVal sFilename As String) Handles oExport.SavingRecipesFile
        txtExportStatus.Text &= "Saving Recipes File >" & sFilename & "< ..." & ControlChars.CrLf
    End Sub


    Private Sub oExport_ZippingFile(ByVal sFilename As String) Handles oExport.ZippingFile
        txtExportStatus.Text &= "Zipping File >" & sFilename & "< ..." & ControlChars.CrLf
    End Sub


    Private Sub oExport_ZipFileCreated(ByVal sZIPFilename As String) Handles oExport.ZipFileCreated
        txtExportStatus.Text &= "Zipfile creation complete >" & sZIPFilename & "< ..." & ControlChars.CrLf
    End Sub


#End Region

End Class
