Imports System.Drawing.Printing

''' <summary>
''' Print preview of a project: the file name, then each recipe with its number, name,
''' description and fields. Its print button prints the same document.
''' </summary>
Public Class frmPrint
    Inherits System.Windows.Forms.PrintPreviewDialog

    Public Enum e_PaintMode
        Preview
    End Enum

    ''' <summary>
    ''' Supplies the CultureInfo that PaintDocument uses to choose recipe and field texts, so
    ''' SetSettingsClass must be called before PaintDocument.
    ''' </summary>
    Private oSettings As clsSettings = Nothing
    Private sProjectFilename As String = ""
    Private oRecipesCollection As clsRecipeCollection = Nothing
    Private WithEvents oDocument As New PrintDocument
    ''' <summary>
    ''' Holds the laid-out lines as strings, 1-based like every VB Collection. PaintDocument
    ''' rebuilds it and oDocument_PrintPage reads it page by page.
    ''' </summary>
    Private coLines As New Collection
    ''' <summary>
    ''' The 1-based index of the next line to draw. It lives outside the PrintPage handler so that
    ''' each new page resumes where the previous one stopped.
    ''' </summary>
    Private iNextLine As Integer = 1
    Private oFont As New Font("Arial", 10)

    Public Sub New()
        MyBase.New()
        Me.ClientSize = New Size(900, 900)
        ' A zoom of 1.0 shows the page at its actual size instead of fitting it to the window.
        Me.PrintPreviewControl.Zoom = 1.0
    End Sub

    Public Property ProjectFilename() As String
        Get
            Return sProjectFilename
        End Get
        Set(ByVal Value As String)
            sProjectFilename = Value
        End Set
    End Property

    Public Property RecipesCollection() As clsRecipeCollection
        Get
            Return oRecipesCollection
        End Get
        Set(ByVal Value As clsRecipeCollection)
            oRecipesCollection = Value
        End Set
    End Property

    ''' <summary>
    ''' Call this before PaintDocument, which reads oSettings.CultureInfo for every recipe and
    ''' field.
    ''' </summary>
    Public Function SetSettingsClass(ByVal olclSettings As clsSettings) As Object
        oSettings = olclSettings
    End Function

    ''' <summary>
    ''' Lays the project out as lines of text and hands the document to the preview.
    ''' </summary>
    Public Sub PaintDocument(ByVal ePaintMode As e_PaintMode)
        Dim oInfo As clsRecPatInfo
        Dim oFieldInfo As clsRecPatInfo

        ' Starting a fresh collection on each call keeps a repeated PaintDocument from appending
        ' the project a second time.
        coLines = New Collection
        coLines.Add(sProjectFilename)
        coLines.Add("")
        ' Items that are not clsRecipe are skipped, so only recipes reach the printout.
        For Each oInstance As Object In oRecipesCollection.RecipesCollection
            If TypeOf oInstance Is clsRecipe Then
                Dim oRecipe As clsRecipe = CType(oInstance, clsRecipe)
                oInfo = oRecipe.GetInfoClass(oSettings.CultureInfo)
                ' When no info exists for the culture, an empty clsRecPatInfo stands in so that
                ' the recipe line is still written.
                If oInfo Is Nothing Then oInfo = New clsRecPatInfo
                coLines.Add(oRecipe.RecipeNumber & "   " & oInfo.Name)
                ' The description line is only added when it holds more than blanks.
                If Trim(oInfo.Description) <> "" Then coLines.Add("    " & oInfo.Description)
                For Each oField As clsField In oRecipe.GetAllFields
                    oFieldInfo = oField.GetInfoClass(oSettings.CultureInfo)
                    If oFieldInfo Is Nothing Then oFieldInfo = New clsRecPatInfo
                    ' Field lines are indented eight spaces, for example "        Name:  Data
                    ' Unit".
                    coLines.Add("        " & oFieldInfo.Name & ":  " & oField.Data & " " & oFieldInfo.Unit)
                Next
                coLines.Add("")
            End If
        Next

        oDocument.DocumentName = sProjectFilename
        ' Handing over the document lets the preview render it and lets the dialog's print button
        ' print the same lines. Each run raises BeginPrint again.
        Me.Document = oDocument
    End Sub

    Private Sub oDocument_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles oDocument.BeginPrint
        ' Each preview or print run walks the lines again. Without this reset, a second run would
        ' start past the last line and produce an empty page.
        iNextLine = 1
    End Sub

    ''' <summary>
    ''' Draws as many lines as fit on the page; the rest run onto further pages.
    ''' </summary>
    Private Sub oDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles oDocument.PrintPage
        Dim fY As Single = e.MarginBounds.Top
        Dim fLineHeight As Single = oFont.GetHeight(e.Graphics)

        ' A line is only drawn if its full height fits above the bottom margin. For example, with
        ' a top margin of 100, a bottom margin of 1000 and a line height of 16, lines go at y =
        ' 100, 116, … 984, which gives 56 lines per page.
        Do While iNextLine <= coLines.Count AndAlso fY + fLineHeight <= e.MarginBounds.Bottom
            e.Graphics.DrawString(CStr(coLines(iNextLine)), oFont, Brushes.Black, e.MarginBounds.Left, fY)
            fY += fLineHeight
            iNextLine += 1
        Loop
        ' While lines remain, the framework calls PrintPage again for a new page, and drawing
        ' continues from iNextLine.
        e.HasMorePages = iNextLine <= coLines.Count
    End Sub

End Class
