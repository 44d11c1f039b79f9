' A form for building a recipe pattern field by field and then writing the whole pattern to an XML
' file. The caller hands in a pattern through NewPatternObject, and can also supply a settings
' object and a global-methods object. Each add puts a row in lvFields and a clsField with its
' clsRecPatInfo entries into that pattern. Clicking a row copies it back into the editor controls.
' A change deletes the old field and adds the edited one again under a new tag. The create button
' saves the pattern to its SourceFilename and closes the form only when the save succeeds.
Imports FenraNia.clsGlobalMethods

Public Class frmNPAddFields

#Region " Windows FormsDesigner Konstantendefinitionen "
    ''' <summary>
    ''' Column positions in an lvFields row, in the same order AddField adds the subitems.
    ''' </summary>
    Private Const CFIELDNAME As Short = 0 ' NOTE: INDEX IN COLLECTION and LISTVIEW STARTS WITH 0
    Private Const CDEFVAL As Short = 1
    Private Const CMINVAL As Short = 2
    Private Const CMAXVAL As Short = 3
    Private Const CUNIT As Short = 4
    Private Const CUNITFACTOR As Short = 5
    Private Const CTYPEAPP As Short = 6
    Private Const CTYPESPS As Short = 7
    Private Const CTRANSMITFACTOR As Short = 8
    Private Const CADDRESS As Short = 9
    Private Const CPICTURE As Short = 10
    Private Const CDESCRIPTION As Short = 11
#End Region

#Region "Windows Fields and global variables"

    ''' <summary>
    ''' Looked up by key in AddField to test whether a generated field tag is already taken.
    ''' </summary>
    Private IDCollection As New Collection
    ''' <summary>
    ''' The pattern being edited, supplied by the caller; SavePattern sets it to Nothing once the
    ''' Pattern element has been written.
    ''' </summary>
    Private oNewPattern As clsRecipePattern
    Private bEditMode As Boolean = False
    Private o_settings As clsSettings
    ''' <summary>
    ''' Only holds a writer while SavePattern runs; it is set back to Nothing after a successful
    ''' save.
    ''' </summary>
    Private glbXMLWriter As System.Xml.XmlTextWriter
    ''' <summary>
    ''' Optional; when it is Nothing, SavePattern writes an empty application version string.
    ''' </summary>
    Private oGlobalMethods As clsGlobalMethods = Nothing

#End Region

    ''' <summary>
    ''' Supplies the object that SavePattern asks for the assembly version.
    ''' </summary>
    Public Function SetGlobalMethodsClass(ByVal oMethods As clsGlobalMethods)
        oGlobalMethods = oMethods
    End Function
    Public Sub SetSettingsClass(ByVal oSettings As clsSettings)
        o_settings = oSettings
    End Sub
    ''' <summary>
    ''' The caller must set this before any field is added or saved, because AddField and
    ''' SavePattern both work on it.
    ''' </summary>
    Public Property NewPatternObject() As clsRecipePattern
        Get
            NewPatternObject = oNewPattern
        End Get
        Set(ByVal Value As clsRecipePattern)
            oNewPattern = Value
        End Set
    End Property
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "Windows Form Event Handlers"
    Private Sub btnFieldPictureSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ofd_Pictures.ShowDialog(Me) = DialogResult.OK Then
            Dim aNewPicture As System.Drawing.Image
            aNewPicture = System.Drawing.Bitmap.FromFile(ofd_Pictures.FileName)
            picField.Tag = ofd_Pictures.FileName
        End If

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnCreatePattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreatePattern.Click
        ' A failed save keeps the form open with its fields.
        If SavePattern() Then
            oNewPattern = Nothing
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the pattern to oNewPattern.SourceFilename and returns True only when the whole
    ''' document was written. Any exception inside the Try is shown in a message box and gives
    ''' False. SourceFilename is read before the Try, so the pattern must already be set when this
    ''' is called.
    ''' </summary>
    Private Function SavePattern() As Boolean

        Dim bOK As Boolean = False
        Dim col As Collection = Nothing
        Dim infs As Collection = Nothing
        Dim newPat As String = ""
        Dim newInf As clsRecPatInfo = Nothing
        Dim newFld As clsField = Nothing

        Dim oVersion As Version = Nothing
        Dim sAppVersionString As String = ""

        Dim strFileName As String = oNewPattern.SourceFilename


        If (Not oGlobalMethods Is Nothing) Then

            oVersion = oGlobalMethods.AssemblyVersion
            sAppVersionString = oVersion.Major & "." _
                & oVersion.Minor & "." _
                & oVersion.Build & "." _
                & oVersion.Revision
        End If


        Try
            ' Opening the writer on a path creates the file or overwrites an existing file,
            ' encoded as UTF-8.
            glbXMLWriter = New Xml.XmlTextWriter(strFileName, System.Text.Encoding.UTF8)

            With glbXMLWriter

                .Formatting = Xml.Formatting.Indented
                .Indentation = 3
                .WriteStartDocument()
                .WriteComment("Recipe Pattern - " & strFileName)
                .WriteComment("created by Recipe Manager " & sAppVersionString & ", Copyright 2005 by Example Controls, Germany")

                ' Layout: RecipePattern holds GlobalInfo and Pattern. Pattern holds its Info
                ' entries and then its Field elements. Each Field holds its Info elements (each
                ' with a Unit child) and one Data element.
                .WriteStartElement("RecipePattern") 'Create Root Node

                .WriteStartElement("GlobalInfo")
                .WriteAttributeString("CreatedWithAppVersion", sAppVersionString)
                .WriteEndElement()

                .WriteStartElement("Pattern")
                .WriteAttributeString("ID", oNewPattern.ID)
                infs = oNewPattern.GetAllInfos
                For Each newInf In infs
                    .WriteStartElement("Info")
                    .WriteAttributeString("Name", newInf.Name)
                    .WriteAttributeString("Description", newInf.Description)
                    .WriteAttributeString("Picture", newInf.PictureFile)
                    .WriteAttributeString("CultureInfo", newInf.CultureInfo)

                    .WriteEndElement()
                Next
                infs = Nothing


                col = oNewPattern.GetAllFields
                For Each newFld In col
                    .WriteStartElement("Field")
                    .WriteAttributeString("ID", newFld.ID)

                    infs = newFld.GetAllInfos
                    For Each newInf In infs
                        .WriteStartElement("Info")
                        .WriteAttributeString("Name", newInf.Name)
                        .WriteAttributeString("Description", newInf.Description)
                        .WriteAttributeString("Picture", newInf.PictureFile)
                        .WriteAttributeString("CultureInfo", newInf.CultureInfo)


                        ' Unit is nested inside each Info, carrying the unit text with its factor
                        ' as an attribute, so every language entry stores its own unit.
                        .WriteStartElement("Unit")
                        .WriteAttributeString("Factor", newInf.UnitFactor)
                        .WriteString(newInf.Unit)
                        ' Close the Unit tag
                        .WriteEndElement()

                        ' Close the info tag.
                        .WriteEndElement()
                    Next
                    infs = Nothing

                    ' Data groups Value (with Min and Max attributes and the default value as
                    ' text), both datatypes, Address and TransmitFactor.
                    .WriteStartElement("Data")
                    .WriteStartElement("Value")
                    .WriteAttributeString("Min", newFld.MinValue)
                    .WriteAttributeString("Max", newFld.MaxValue)
                    .WriteString(newFld.Data)
                    .WriteEndElement()
                    .WriteStartElement("DatatypeAPP")
                    .WriteString(newFld.DatatypeAPP_String)
                    .WriteEndElement()
                    .WriteStartElement("DatatypePLC")
                    .WriteString(newFld.DatatypePLC_String)
                    .WriteEndElement()
                    .WriteStartElement("Address")
                    .WriteString(newFld.Address)
                    .WriteEndElement()

                    .WriteStartElement("TransmitFactor")
                    .WriteString(newFld.TransmitFactor)
                    .WriteEndElement()

                    ' This closes Data; the following WriteEndElement closes Field.
                    .WriteEndElement()

                    .WriteEndElement()
                Next
                ' Close the Pattern tag
                .WriteEndElement()
                ' The pattern is dropped here, after it is written but before the document is
                ' closed. If saving fails before this point, the pattern stays set and the save
                ' can be tried again.
                oNewPattern = Nothing
                ' Close the RecipePattern tag
                .WriteEndElement()
                ' Close the document tag.
                .WriteEndDocument()
                ' Flush and Close push the buffered XML into the file and release it.
                .Flush()
                .Close()

            End With

            glbXMLWriter = Nothing
            newFld = Nothing
            newInf = Nothing
            bOK = True
        Catch ex As Exception
            bOK = False
            MessageBox.Show("An exception has occured while trying to save the recipe pattern." & vbCrLf & ex.Message, "Critical Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        SavePattern = bOK

    End Function

    ''' <summary>
    ''' Shows the chosen image and keeps its path in picField.Tag; AddField stores that path as the
    ''' field's picture.
    ''' </summary>
    Private Sub btnFieldPictureSelect_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFieldPictureSelect.Click
        If ofd_Pictures.ShowDialog = DialogResult.OK Then

            ' The picture shown before is released, and with it its file.
            If Not picField.Image Is Nothing Then picField.Image.Dispose()
            picField.Image = System.Drawing.Bitmap.FromFile(ofd_Pictures.FileName)
            ' The path in Tag, not the Image, is what ends up in the row and in PictureFile.
            picField.Tag = ofd_Pictures.FileName
        End If
    End Sub

    Private Sub btnAddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddField.Click
        ' All four of name, address, PLC datatype and default value must be non-empty; min, max,
        ' unit, factors, picture and description may be left blank.
        If txtFieldname.Text <> "" And txtFieldAddress.Text <> "" And cmbFieldDatatypePLC.Text <> "" And txtFieldDefaultValue.Text <> "" Then
            ' BeginUpdate and EndUpdate hold off redrawing the list while the row is inserted.
            lvFields.BeginUpdate()
            AddField()
            lvFields.EndUpdate()
        Else
            System.Windows.Forms.MessageBox.Show("You have not filled all necessary field settings." & vbCrLf & "You musst fill out Name, DefaultValue, Datatype and Address before you can add this field.", "Field settings", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
        End If


    End Sub

    ''' <summary>
    ''' Builds the list row and the pattern field from the current editor contents, under a newly
    ''' generated tag.
    ''' </summary>
    Private Sub AddField()
        Dim iNo As Long = 0
        Dim newField As clsField
        Dim newInfo As clsRecPatInfo
        Dim sFieldTag As String = ""
        Dim sCulture As String = ""
        Dim sTest As String = ""

        newField = New clsField
        newInfo = New clsRecPatInfo

        If Not oNewPattern Is Nothing Then
            'generate unique ID / TagID
            Do

                ' Randomize reseeds from the timer. Rnd lies in [0,1), so the tag falls in 1 to
                ' 1000000000; for example, Rnd = 0.25 gives 250000001.
                Randomize()
                iNo = CInt(Int(1000000000 * Rnd() + 1))
                sFieldTag = CStr(iNo)

                Try
                    ' A key missing from the collection makes Item throw, so sTest stays "" and
                    ' the loop ends with that tag.
                    sTest = Trim(IDCollection.Item(sFieldTag))
                Catch
                End Try

            Loop Until sTest = ""

            ' The pattern's default culture decides the culture of the main info and whether a
            ' second-language copy is added below.
            sCulture = oNewPattern.DefaultCulture

            ' Row layout is name, then subitems default, min, max, unit, unit factor, APP type,
            ' PLC type, address, transmit factor, picture, description. lvFields_Click reads
            ' the positions by number, so both places must change together.
            Dim item As New ListViewItem(txtFieldname.Text)
            ' The tag is "fieldID|culture", for example "250000001|de". btnChangeField splits it
            ' on "|" to find the field to delete.
            item.Tag = sFieldTag & "|" & sCulture
            item.SubItems.Add(txtFieldDefaultValue.Text)
            item.SubItems.Add(txtFieldMinimumValue.Text)
            item.SubItems.Add(txtFieldMaximumValue.Text)
            item.SubItems.Add(txtFieldUnits.Text)
            item.SubItems.Add(txtFieldUnitFactor.Text)
            item.SubItems.Add(cmbFieldDatatypeApp.Text)
            item.SubItems.Add(cmbFieldDatatypePLC.Text)
            item.SubItems.Add(txtFieldAddress.Text)
            item.SubItems.Add(txtFieldTransmitFactor.Text)
            ' The picture column is filled only while an image is displayed; otherwise it is
            ' empty.
            If picField.Image Is Nothing Then
                item.SubItems.Add("")
            Else
                item.SubItems.Add(picField.Tag)
            End If
            item.SubItems.Add(txtFieldDescription.Text)


            lvFields.Items.Add(item)
            item = Nothing

            'Add item to pattern

            newField.ID = sFieldTag
            newField.Address = txtFieldAddress.Text
            newField.Data = txtFieldDefaultValue.Text
            newField.DatatypeAPP_String = cmbFieldDatatypeApp.Text
            newField.DatatypePLC_String = cmbFieldDatatypePLC.Text
            newField.MinValue = txtFieldMinimumValue.Text
            newField.MaxValue = txtFieldMaximumValue.Text
            newField.TransmitFactor = txtFieldTransmitFactor.Text

            newInfo.CultureInfo = sCulture
            newInfo.Description = txtFieldDescription.Text
            newInfo.Name = txtFieldname.Text
            newInfo.OriginTagID = sFieldTag
            newInfo.Unit = txtFieldUnits.Text
            newInfo.UnitFactor = txtFieldUnitFactor.Text
            newInfo.PictureFile = picField.Tag

            ' This info, in the pattern's culture, carries the values exactly as typed.
            newField.SetInfoClass(newInfo)
            newInfo = Nothing

            ' For "de" or "en" a placeholder info is added in the other language. For example, a
            ' "de" field named "Speed" also gets an "en" info named "(GERMAN) > Speed". Any other
            ' culture gets only the one info.
            Select Case sCulture
                Case "de"
                    newInfo = New clsRecPatInfo
                    newInfo.CultureInfo = "en"
                    newInfo.Description = "(GERMAN) > " & txtFieldDescription.Text
                    newInfo.Name = "(GERMAN) > " & txtFieldname.Text
                    newInfo.OriginTagID = sFieldTag
                    newInfo.Unit = txtFieldUnits.Text
                    newInfo.UnitFactor = txtFieldUnitFactor.Text
                    newInfo.PictureFile = picField.Tag

                    newField.SetInfoClass(newInfo)

                Case "en"
                    newInfo = New clsRecPatInfo
                    newInfo.CultureInfo = "de"
                    newInfo.Description = "(ENGLISH) > " & txtFieldDescription.Text
                    newInfo.Name = "(ENGLISH) > " & txtFieldname.Text
                    newInfo.OriginTagID = sFieldTag
                    newInfo.Unit = txtFieldUnits.Text
                    newInfo.UnitFactor = txtFieldUnitFactor.Text
                    newInfo.PictureFile = picField.Tag

                    newField.SetInfoClass(newInfo)

            End Select

            ' The field goes into the pattern only after its row is already in the list, so both
            ' hold the same tag.
            oNewPattern.AddField(newField)
            newField = Nothing
        Else
            ' With no pattern set, nothing is added and the form closes.
            System.Windows.Forms.MessageBox.Show("Internal Error", "Critical Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End If

    End Sub

    Private Sub lvFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvFields.Click

        Me.Cursor = Cursors.WaitCursor
        ' Needs a selected row; MultiSelect is off, so index 0 is the only one. Every column is
        ' copied back into the editor.
        txtFieldname.Text = lvFields.SelectedItems.Item(0).Text
        txtFieldDefaultValue.Text = lvFields.SelectedItems.Item(0).SubItems(1).Text
        txtFieldMinimumValue.Text = lvFields.SelectedItems.Item(0).SubItems(2).Text
        txtFieldMaximumValue.Text = lvFields.SelectedItems.Item(0).SubItems(3).Text
        txtFieldUnits.Text = lvFields.SelectedItems.Item(0).SubItems(4).Text
        txtFieldUnitFactor.Text = lvFields.SelectedItems.Item(0).SubItems(5).Text
        cmbFieldDatatypeApp.Text = lvFields.SelectedItems.Item(0).SubItems(6).Text
        cmbFieldDatatypePLC.Text = lvFields.SelectedItems.Item(0).SubItems(7).Text
        txtFieldAddress.Text = lvFields.SelectedItems.Item(0).SubItems(8).Text
        txtFieldTransmitFactor.Text = lvFields.SelectedItems.Item(0).SubItems(9).Text
        ' Tag takes the stored path even when the file is gone; in that case the previously shown
        ' image stays in picField.
        picField.Tag = lvFields.SelectedItems.Item(0).SubItems(10).Text
        If Trim(lvFields.SelectedItems.Item(0).SubItems(10).Text) <> "" Then
            If IO.File.Exists(lvFields.SelectedItems.Item(0).SubItems(10).Text) Then
                If Not picField.Image Is Nothing Then picField.Image.Dispose()
                picField.Image = System.Drawing.Bitmap.FromFile(lvFields.SelectedItems.Item(0).SubItems(10).Text)
            End If
        End If
        txtFieldDescription.Text = lvFields.SelectedItems.Item(0).SubItems(11).Text
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Acts only when exactly one row is selected and the required inputs are filled.
    ''' </summary>
    Private Sub btnChangeField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeField.Click
        Dim sTag As String
        Dim saTag As String()

        If lvFields.SelectedItems.Count = 1 Then
            If txtFieldname.Text <> "" And txtFieldAddress.Text <> "" And cmbFieldDatatypePLC.Text <> "" And txtFieldDefaultValue.Text <> "" Then
                sTag = lvFields.SelectedItems.Item(0).Tag
                saTag = Split(sTag, "|")
                ' A tag without a "|" part leaves the row and the field untouched.
                If UBound(saTag) > 0 Then
                    ' The first part of the tag is the field ID that AddField generated.
                    oNewPattern.DeleteField(CLng(saTag(0)))
                    lvFields.BeginUpdate()
                    lvFields.SelectedItems.Item(0).Remove()
                    ' AddField reads the edited controls and assigns a fresh random tag, so the
                    ' changed field gets a new ID and its row moves to the end of the list.
                    AddField()
                    lvFields.EndUpdate()
                End If
            Else
                System.Windows.Forms.MessageBox.Show("You have not filled all necessary field settings." & vbCrLf & "You musst fill out Name, DefaultValue, Datatype and Address before you can add this field.", "Field settings", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
            End If
        End If

    End Sub
#End Region



End Class
