''' <summary>
''' Shows a dialog that lists the recipe patterns defined in the .rpa XML files of the configured
''' pattern directory and lets the user pick one. On Load, ScanForPatterns resets the collection and
''' selection state and has ParseFile turn every .rpa file into clsRecipePattern objects keyed by
''' ID. It then fills the list view with one row per pattern that yields an info object for the
''' current culture. Create or a double-click looks up the row's pattern, sets the selection and
''' hides the form instead of closing it, so the caller can still read SelectedPattern and
''' PatternCollection. SetSettingsClass must be called before the form loads. Expert users can open
''' frmNewPattern, after which the directory is scanned again.
''' </summary>
Public Class frmNewRecipesFile
    Inherits System.Windows.Forms.Form

    Private o_Settings As clsSettings = Nothing
    ''' <summary>
    ''' Keyed by pattern ID. Each scan replaces it with a new instance, so a reference taken earlier
    ''' through PatternCollection keeps the old contents.
    ''' </summary>
    Private glbPatternCollection As New Collection
    Private NewPatternForm As frmNewPattern
    Private sPatternFileName As String = ""
    Private oglbSelectedPattern As clsRecipePattern = Nothing
    ''' <summary>
    ''' Set only by CreatePattern. It is cleared by Cancel, by a failed selection and by every
    ''' rescan.
    ''' </summary>
    Private bPatternSelected As Boolean = False
    Private oGlobalMethods As clsGlobalMethods = Nothing
    ''' <summary>
    ''' Kept only so it can be handed on to frmNewPattern when that dialog is opened.
    ''' </summary>
    Public Function SetGlobalMethodsClass(ByVal oMethods As clsGlobalMethods) As Object
        Me.oGlobalMethods = oMethods
    End Function


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Public ReadOnly Property PatternSelected() As Boolean
        Get
            Return Me.bPatternSelected
        End Get
    End Property
    Public ReadOnly Property SelectedPattern() As clsRecipePattern
        Get
            Return Me.oglbSelectedPattern
        End Get
    End Property
    Public ReadOnly Property PatternCollection() As Collection
        Get
            Return Me.glbPatternCollection
        End Get
    End Property
    ''' <summary>
    ''' Load reads these settings at once, so this call has to come before the form is shown.
    ''' </summary>
    Public Sub SetSettingsClass(ByRef oSettingsClass As clsSettings)
        Me.o_Settings = oSettingsClass
    End Sub

    ''' <summary>
    ''' Unlike a successful pick, Cancel closes the form, and PatternSelected reads False
    ''' afterwards.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.bPatternSelected = False
        Me.Close()
    End Sub
    Private Sub frmNewRecipesFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ScanForPatterns()
    End Sub
    Private Sub ScanForPatterns()
        Dim DirInfo As System.IO.DirectoryInfo
        Dim Files As System.IO.FileInfo()
        Dim File As System.IO.FileInfo
        Dim lvitPattern As ListViewItem
        Dim oPatternInfo As clsRecPatInfo
        Dim oPattern2 As clsRecipePattern

        ' Without settings there is no directory or culture to work with, so nothing is listed.
        If Not (Me.o_Settings Is Nothing) Then
            Me.glbPatternCollection = New Collection
            Me.sPatternFileName = ""
            Me.oglbSelectedPattern = Nothing
            Me.bPatternSelected = False

            ' If the directory is missing, the form closes itself during Load, so the caller sees
            ' PatternSelected as False.
            If Not System.IO.Directory.Exists(Me.o_Settings.RecipePatternDirectory) Then
                MessageBox.Show(GetLangText(e_TextIdentifier.PATTERN_DIRECTORY_DOES_NOT_EXIST, Me.o_Settings.CultureInfo), GetLangText(e_TextIdentifier.PATTERN_DIRECTORY_DOES_NOT_EXIST_HEADER, Me.o_Settings.CultureInfo), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Return
            End If

            DirInfo = New System.IO.DirectoryInfo(Me.o_Settings.RecipePatternDirectory)
            Files = DirInfo.GetFiles
            If Me.o_Settings.ExpertAccessGranted Then
                Me.btnNewPattern.Visible = True
            Else
                Me.btnNewPattern.Visible = False
            End If

            ' BeginUpdate and EndUpdate batch all the row additions into a single repaint.
            Me.lvPatterns.BeginUpdate()
            Me.lvPatterns.Items.Clear()
            For Each File In Files
                ' LCase makes the extension test case-insensitive, so "Mix.RPA" is read as well.
                If LCase(File.Extension) = ".rpa" Then
                    ' The Boolean result is ignored because ParseFile reports its own errors.
                    ' Patterns added before a failure in a file stay in the collection.
                    ParseFile(File.FullName)
                End If
            Next

            For Each oPattern2 In Me.glbPatternCollection
                lvitPattern = New ListViewItem
                oPatternInfo = oPattern2.GetInfoClass(Me.o_Settings.CultureInfo)
                ' A pattern without info for the culture stays in the collection but gets no row.
                If Not (oPatternInfo Is Nothing) Then
                    ' The ID in Tag is the key CreatePattern later uses to find the pattern in the
                    ' collection.
                    lvitPattern.Tag = oPattern2.ID
                    lvitPattern.Text = oPatternInfo.Name
                    lvitPattern.SubItems.Add(oPatternInfo.Description)
                    oPatternInfo = Nothing
                    Me.lvPatterns.Items.Add(lvitPattern)
                End If
            Next
            Me.lvPatterns.EndUpdate()
        Else
            MessageBox.Show("Error")
        End If
    End Sub
    ''' <summary>
    ''' Reads a root element whose children are Pattern elements (ID attribute, Info and Field
    ''' children) and GlobalInfo elements. It adds each finished pattern to the shared collection.
    ''' It returns True on success; on any exception it shows the message and returns False, and the
    ''' rest of that file is skipped.
    ''' </summary>
    Private Function ParseFile(ByVal sFilename As String) As Boolean
        Dim bResult As Boolean
        Dim oDoc As Xml.XmlDocument
        Dim Node As Xml.XmlNode
        Dim oAttrib As Xml.XmlAttribute
        Dim oPattern As clsRecipePattern = Nothing
        Dim oPatternInfo As clsRecPatInfo = Nothing
        Dim oPatterns As Collection = Nothing
        Dim oField As clsField = Nothing
        Dim sName, sPicture, sDescription, sCultureInfo As String
        Dim sAppVersion As String = ""
        Dim Node2, Node3, InnerNode As System.Xml.XmlNode

        sName = ""
        sPicture = ""
        sDescription = ""
        sCultureInfo = ""


        Try
            oDoc = New Xml.XmlDocument
            ' With no resolver, DTDs or external entities referenced by the file are not fetched.
            oDoc.XmlResolver = Nothing
            oDoc.Load(sFilename)
            For Each Node In oDoc.DocumentElement
                ' A pattern object is created for every child node, but only those named Pattern
                ' reach the collection.
                oPattern = New clsRecipePattern
                If Node.Name = "Pattern" Then
                    oAttrib = Node.Attributes("ID")
                    ' A missing attribute makes the indexer return Nothing, so reading Value
                    ' throws and aborts the file through the Catch below. This holds for every
                    ' required attribute read here.
                    oPattern.ID = oAttrib.Value
                    For Each Node2 In Node.ChildNodes
                        If Node2.Name = "Info" Then
                            oPatternInfo = New clsRecPatInfo
                            oAttrib = Node2.Attributes("Name")
                            oPatternInfo.Name = oAttrib.Value
                            oAttrib = Node2.Attributes("Description")
                            oPatternInfo.Description = oAttrib.Value
                            oAttrib = Node2.Attributes("Picture")
                            oPatternInfo.PictureFile = oAttrib.Value
                            oAttrib = Node2.Attributes("CultureInfo")
                            oPatternInfo.CultureInfo = oAttrib.Value
                            ' OriginTagID records the ID of the pattern or field that owns this
                            ' info.
                            oPatternInfo.OriginTagID = oPattern.ID
                            oPattern.AddInfo(oPatternInfo)

                            oPatternInfo = Nothing
                        ElseIf Node2.Name = "Field" Then

                            oField = New clsField
                            oAttrib = Node2.Attributes("ID")
                            oField.ID = oAttrib.Value

                            For Each Node3 In Node2.ChildNodes
                                If Node3.Name = "Info" Then
                                    oPatternInfo = New clsRecPatInfo
                                    oAttrib = Node3.Attributes("Name")
                                    oPatternInfo.Name = oAttrib.Value
                                    oAttrib = Node3.Attributes("Description")
                                    oPatternInfo.Description = oAttrib.Value
                                    oAttrib = Node3.Attributes("Picture")
                                    oPatternInfo.PictureFile = oAttrib.Value
                                    oAttrib = Node3.Attributes("CultureInfo")
                                    oPatternInfo.CultureInfo = oAttrib.Value


                                    ' Only the first child is checked. Its name is matched
                                    ' case-insensitively against "unit", its text becomes the
                                    ' unit, and its Factor attribute becomes the factor.
                                    If Node3.HasChildNodes Then
                                        InnerNode = Node3.FirstChild
                                        'keine Schachtelung, nur Unit mit Faktor
                                        If LCase(InnerNode.Name) = "unit" Then
                                            oPatternInfo.Unit = InnerNode.InnerText
                                            oAttrib = InnerNode.Attributes("Factor")
                                            oPatternInfo.UnitFactor = oAttrib.Value
                                        End If
                                    End If

                                    oPatternInfo.OriginTagID = oField.ID
                                    oField.AddInfo(oPatternInfo)
                                    oPatternInfo = Nothing
                                ElseIf Node3.Name = "Data" Then

                                    ' Data children are matched by exact, case-sensitive name, and
                                    ' any other names are ignored.
                                    For Each InnerNode In Node3.ChildNodes
                                        Select Case InnerNode.Name
                                            Case "Value"
                                                'DefaultValue + Min,Max
                                                oField.Data = InnerNode.InnerText
                                                oAttrib = InnerNode.Attributes("Min")
                                                oField.MinValue = oAttrib.Value
                                                oAttrib = InnerNode.Attributes("Max")
                                                oField.MaxValue = oAttrib.Value
                                            Case "DatatypeAPP"
                                                oField.DatatypeAPP_String = InnerNode.InnerText
                                            Case "DatatypePLC"
                                                oField.DatatypePLC_String = InnerNode.InnerText
                                            Case "Address"
                                                oField.Address = InnerNode.InnerText
                                            Case "TransmitFactor"
                                                oField.TransmitFactor = InnerNode.InnerText
                                        End Select
                                    Next
                                End If
                            Next
                            oPattern.AddField(oField)
                            oField = Nothing
                            oPattern.SourceFilename = sFilename
                        End If

                    Next
                    ' sAppVersion still holds its initial empty value if no GlobalInfo came before
                    ' this pattern.
                    oPattern.SetCreatedWithAppVersion(sAppVersion)

                    ' A duplicate ID, within one file or across files, makes Add throw and ends
                    ' parsing of that file. VB Collection keys are compared case-insensitively, so
                    ' "A1" and "a1" clash.
                    Me.glbPatternCollection.Add(oPattern, oPattern.ID)
                ElseIf Node.Name = "GlobalInfo" Then
                    ' The version applies to the patterns that follow it in the file.
                    sAppVersion = Node.Attributes("CreatedWithAppVersion").Value
                End If
            Next

            bResult = True
        Catch ex As Exception
            bResult = False
            MessageBox.Show(GetLangText(e_TextIdentifier.PATTERN_FILES_LOAD_ERROR, Me.o_Settings.CultureInfo) & vbNewLine & ex.Message, GetLangText(e_TextIdentifier.PATTERN_FILES_LOAD_ERROR_HEADER, Me.o_Settings.CultureInfo), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function
    ''' <summary>
    ''' This form is hidden while the modal editor runs. The rescan afterwards lists any newly saved
    ''' pattern and clears a previous selection.
    ''' </summary>
    Private Sub btnNewPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewPattern.Click
        NewPatternForm = New frmNewPattern

        NewPatternForm.SetSettingsClass(Me.o_Settings)
        NewPatternForm.SetGlobalMethodsClass(Me.oGlobalMethods)
        Me.Hide()
        NewPatternForm.ShowDialog(Me)
        Me.Show()
        ScanForPatterns()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        CreatePattern()
    End Sub
    ''' <summary>
    ''' With no row selected, SelectedItems(0) throws, and the Catch leaves PatternSelected False.
    ''' Hide rather than Close keeps the form object alive, so the caller's ShowDialog returns and
    ''' the selection can still be read.
    ''' </summary>
    Private Sub CreatePattern()
        Try
            oglbSelectedPattern = CType(Me.glbPatternCollection.Item(Me.lvPatterns.SelectedItems(0).Tag), clsRecipePattern)
            Me.bPatternSelected = True
            Me.Hide()
        Catch ex As Exception
            Me.bPatternSelected = False
            MessageBox.Show("Error")
        End Try
    End Sub
    Private Sub lvPatterns_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPatterns.DoubleClick
        ' This guard avoids the error message when the double-click lands on empty space.
        If lvPatterns.SelectedItems.Count > 0 Then
            CreatePattern()
        End If
    End Sub
End Class
