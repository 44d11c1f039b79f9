' Holds a set of recipes in one keyed Visual Basic Collection and reads and writes it as an XML
' recipe file. LoadRecipes parses the Recipe, Base and GlobalInfo elements into clsRecipe,
' clsField and clsRecPatInfo objects, and SaveRecipes writes the same structure back, so element
' and attribute names must match in both methods. Besides recipes keyed by their ID, the
' collection holds two plain string entries under the keys "BasePatternID" and
' "BasePatternOrigin", which is why code that enumerates it checks each entry's type. Most editing
' methods look a recipe up by ID, remove it and add it again under its current ID, which moves it
' to the end of the collection and so to the end of the saved file.
Option Explicit On
Imports System.Xml
Public Class clsRecipeCollection


    ''' <summary>
    ''' Exists only while SaveRecipes runs; it is set to Nothing after closing, both on success and
    ''' in the catch.
    ''' </summary>
    Private glbXMLWriter As XmlTextWriter
    ''' <summary>
    ''' Holds the parsed file only during LoadRecipes and is released once every node has been read.
    ''' </summary>
    Private glbXMLDocument As XmlDocument
    ''' <summary>
    ''' Keys are recipe IDs plus the two base-pattern keys. Collection keys compare without regard
    ''' to case, and adding an existing key throws, which the properties and methods below use to
    ''' detect duplicates.
    ''' </summary>
    Private glbRecipesCollection As Collection
    ''' <summary>
    ''' Supplies AssemblyVersion to SaveRecipes and stays Nothing until SetGlobalMethodsClass is
    ''' called.
    ''' </summary>
    Private oGlobalMethods As clsGlobalMethods
    ''' <summary>
    ''' Set only after a load or save succeeds, so it names the last file read or written without
    ''' error.
    ''' </summary>
    Private sglbFilename As String = ""
    ''' <summary>
    ''' Filled from the GlobalInfo element during LoadRecipes.
    ''' </summary>
    Private vglbCreatedWithAppVersion As System.Version = Nothing
    Public ReadOnly Property CreatedWithAppVersion() As System.Version
        Get
            Return vglbCreatedWithAppVersion
        End Get
    End Property


    'Access to the filename of the file
    Public ReadOnly Property Filename() As String
        Get
            Return sglbFilename
        End Get
    End Property


    ''' <summary>
    ''' Call before SaveRecipes. Without this call the saved GlobalInfo and header comment carry an
    ''' empty version string.
    ''' </summary>
    Public Function SetGlobalMethodsClass(ByVal oMethods As clsGlobalMethods)
        oGlobalMethods = oMethods
    End Function

    Public Property BasePatternID() As String
        Get
            ' Item throws for a missing key, for example after Clear or before a file with a Base
            ' element has been loaded, so the getter falls back to "".
            Try
                Return CType(glbRecipesCollection("BasePatternID"), System.String)
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                ' Add throws when the key already exists, and the catch then replaces the old
                ' value, so the setter works as insert-or-replace. The move to the end of the
                ' collection does not matter for saving, because SaveRecipes reads this key
                ' directly.
                glbRecipesCollection.Add(Value, "BasePatternID")
            Catch ex As Exception
                glbRecipesCollection.Remove("BasePatternID")
                glbRecipesCollection.Add(Value, "BasePatternID")
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Same insert-or-replace pattern as BasePatternID, applied to the origin entry.
    ''' </summary>
    Public Property BasePatternOrigin() As String
        Get
            Try
                Return CType(glbRecipesCollection("BasePatternOrigin"), System.String)
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                glbRecipesCollection.Add(Value, "BasePatternOrigin")
            Catch ex As Exception
                glbRecipesCollection.Remove("BasePatternOrigin")
                glbRecipesCollection.Add(Value, "BasePatternOrigin")
            End Try
        End Set
    End Property

    'public property returning the recipe collection
    Public ReadOnly Property RecipesCollection() As Collection
        Get
            ' Returns the live collection rather than a copy. Callers enumerating it see the
            ' base-pattern strings next to clsRecipe objects, and any change they make alters the
            ' stored set.
            Return glbRecipesCollection
        End Get
    End Property


    ''' <summary>
    ''' Reads the XML file into a new collection and returns True, or shows a localized message box
    ''' and returns False on any error. Each child of the root is handled by name: Recipe elements
    ''' become clsRecipe objects keyed by their ID, Base supplies the two base-pattern entries, and
    ''' GlobalInfo sets the creation version. Any other node, such as an XML comment, is skipped.
    ''' </summary>
    Public Function LoadRecipes(ByVal sFilename As String) As Boolean
        ' Replacing the collection first discards the recipes held before, whether or not the load
        ' succeeds.
        glbRecipesCollection = New Collection
        Dim oRecipe As clsRecipe = Nothing
        Dim oField As clsField = Nothing
        Dim oInfo As clsRecPatInfo = Nothing
        Dim lTempFieldCounter As Long = 0
        Dim sUnit As String = ""
        Dim sUnitFactor As String = ""
        Dim sTempUniqueFieldID As String = ""


        Try
            glbXMLDocument = New XmlDocument
            glbXMLDocument.Load(sFilename)
            ' Enumerating an XmlNode walks its child nodes, so only direct children of the root
            ' element are visited here.
            For Each oNode1 As XmlNode In glbXMLDocument.DocumentElement
                If oNode1.Name = "Recipe" Then
                    oRecipe = New clsRecipe
                    ' A missing attribute makes Attributes return Nothing, and reading Value then
                    ' throws, which ends the whole load through the catch below. Every attribute
                    ' read in this method is required in that way.
                    Dim oTempAttribute As XmlAttribute = oNode1.Attributes("ID")
                    oRecipe.ID = oTempAttribute.Value 'set the recipe ID
                    oTempAttribute = oNode1.Attributes("Number")
                    ' CShort throws for a non-numeric Number or one outside -32768 to 32767, which
                    ' also fails the load.
                    oRecipe.RecipeNumber = CShort(oTempAttribute.Value) 'set the recipe number
                    For Each oNode2 As XmlNode In oNode1.ChildNodes
                        'recipe info handling
                        If oNode2.Name = "Info" Then
                            oInfo = New clsRecPatInfo
                            ' OriginTagID ties the info to the recipe it describes. Field infos
                            ' below use the field ID instead.
                            oInfo.OriginTagID = oRecipe.ID
                            oTempAttribute = oNode2.Attributes("Name")
                            oInfo.Name = oTempAttribute.Value
                            oTempAttribute = oNode2.Attributes("Description")
                            oInfo.Description = oTempAttribute.Value
                            oTempAttribute = oNode2.Attributes("Picture")
                            oInfo.PictureFile = oTempAttribute.Value
                            oTempAttribute = oNode2.Attributes("CultureInfo")
                            oInfo.CultureInfo = oTempAttribute.Value
                            oRecipe.AddInfo(oInfo)
                            oInfo = Nothing
                        ElseIf oNode2.Name = "Field" Then
                            'field handling
                            oField = New clsField
                            oTempAttribute = oNode2.Attributes("ID")
                            oField.ID = oTempAttribute.Value 'set the field ID
                            ' Field children are matched by exact name and unknown names are
                            ' ignored. A repeated Info adds one more info to the field.
                            For Each oNode3 As XmlNode In oNode2.ChildNodes
                                Select Case oNode3.Name
                                    Case "Info"
                                        oInfo = New clsRecPatInfo
                                        oInfo.OriginTagID = oField.ID
                                        oTempAttribute = oNode3.Attributes("Name")
                                        oInfo.Name = oTempAttribute.Value
                                        oTempAttribute = oNode3.Attributes("Description")
                                        oInfo.Description = oTempAttribute.Value
                                        oTempAttribute = oNode3.Attributes("Picture")
                                        oInfo.PictureFile = oTempAttribute.Value
                                        oTempAttribute = oNode3.Attributes("CultureInfo")
                                        oInfo.CultureInfo = oTempAttribute.Value
                                        ' Only the first child of a field Info is examined, and
                                        ' its name is compared in lower case, so "Unit" and "unit"
                                        ' both match. SaveRecipes writes Unit as the only child of
                                        ' each field info, which keeps it in that first position.
                                        If oNode3.HasChildNodes Then
                                            Dim oChildNode As XmlNode = oNode3.FirstChild
                                            If LCase(oChildNode.Name) = "unit" Then
                                                oInfo.Unit = oChildNode.InnerText
                                                ' Once a Unit element is present, its Factor
                                                ' attribute is required.
                                                oTempAttribute = oChildNode.Attributes("Factor")
                                                oInfo.UnitFactor = oTempAttribute.Value
                                            End If
                                        End If

                                        oField.AddInfo(oInfo)
                                        oInfo = Nothing
                                    Case "Data"
                                        ' Within Data, a later element with the same name
                                        ' overwrites the value set by an earlier one. Value needs
                                        ' both Min and Max attributes.
                                        For Each oNode4 As XmlNode In oNode3.ChildNodes
                                            Select Case oNode4.Name
                                                Case "Value"
                                                    oField.Data = oNode4.InnerText
                                                    oTempAttribute = oNode4.Attributes("Min")
                                                    oField.MinValue = oTempAttribute.Value
                                                    oTempAttribute = oNode4.Attributes("Max")
                                                    oField.MaxValue = oTempAttribute.Value
                                                Case "DatatypeAPP"
                                                    oField.DatatypeAPP_String = oNode4.InnerText
                                                Case "DatatypePLC"
                                                    oField.DatatypePLC_String = oNode4.InnerText
                                                Case "Address"
                                                    oField.Address = oNode4.InnerText
                                                Case "TransmitFactor"
                                                    oField.TransmitFactor = oNode4.InnerText
                                            End Select
                                        Next
                                End Select
                            Next
                            oRecipe.AddField(oField)
                            oField = Nothing
                        End If
                    Next
                    ' A duplicate recipe ID, compared without case, makes Add throw and fails the
                    ' load.
                    glbRecipesCollection.Add(oRecipe, oRecipe.ID)
                ElseIf oNode1.Name = "Base" Then
                    ' A second Base element also throws here, because both keys already exist.
                    glbRecipesCollection.Add(oNode1.Attributes("PatternID").Value, "BasePatternID")
                    glbRecipesCollection.Add(oNode1.Attributes("Origin").Value, "BasePatternOrigin")

                ElseIf oNode1.Name = "GlobalInfo" Then
                    'read the global info
                    Dim sVersionInfo() As String = Split(oNode1.Attributes("CreatedWithAppVersion").Value, ".")
                    ' A file saved without the global methods class has an empty version, which
                    ' stays Nothing.
                    If UBound(sVersionInfo) = 3 Then vglbCreatedWithAppVersion = New System.Version(CInt(sVersionInfo(0)), CInt(sVersionInfo(1)), CInt(sVersionInfo(2)), CInt(sVersionInfo(3)))

                End If
            Next
            LoadRecipes = True
            glbXMLDocument = Nothing
            ' The filename is recorded only after every node was read without error.
            sglbFilename = sFilename


        Catch ex As Exception
            LoadRecipes = False
            ' The exception text is appended below the localized message so the cause stays
            ' visible.
            System.Windows.Forms.MessageBox.Show(GetLangText(e_TextIdentifier.RECIPE_FILE_LOAD_ERROR, "") & vbCrLf & ex.Message, GetLangText(e_TextIdentifier.RECIPE_FILE_LOAD_ERROR_HEADER, ""), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Writes the collection to sFilename as indented UTF-8 XML in the structure LoadRecipes reads:
    ''' a GlobalInfo element, then a Base element, then one Recipe element per clsRecipe in
    ''' collection order. Returns True on success. On any exception it closes the writer, shows a
    ''' message box and returns False. The file is created or overwritten as soon as the writer
    ''' opens, so a failure part-way can leave it incomplete.
    ''' </summary>
    Public Function SaveRecipes(ByVal sFilename As String) As Boolean
        Dim bReturn As Boolean = False
        Dim oCurField As clsField = Nothing
        Dim oFields As Collection = Nothing
        Dim oInfo As clsRecPatInfo = Nothing
        Dim oInfos As Collection = Nothing
        Dim oCurObject As Object
        Dim oCurRecipe As clsRecipe = Nothing
        Dim sTempCopyBPFromRecipeID As String = ""
        Dim oAppVersion As System.Version = Nothing
        Dim sAppVersionString As String = ""
        If oGlobalMethods IsNot Nothing Then
            oAppVersion = oGlobalMethods.AssemblyVersion
            sAppVersionString = oAppVersion.Major & "." & oAppVersion.Minor & "." & oAppVersion.Build & "." & oAppVersion.Revision

        End If
        

        Try
            ' An XmlTextWriter built from a file name creates or overwrites that file immediately.
            glbXMLWriter = New XmlTextWriter(sFilename, System.Text.Encoding.UTF8)
            With glbXMLWriter
                .Formatting = Formatting.Indented
                .Indentation = 3
                .WriteStartDocument()
                ' LoadRecipes skips these XML comments, because their nodes are not named Recipe,
                ' Base or GlobalInfo.
                .WriteComment("Recipe File - " & sFilename)
                .WriteComment("created by Recipe Manager " & sAppVersionString & ", Copyright 2005 by Contoso Automation, Germany")

                .WriteStartElement("Recipes")

                'write the global info
                .WriteStartElement("GlobalInfo")
                .WriteAttributeString("CreatedWithAppVersion", sAppVersionString)
                .WriteEndElement()

                'write the recipe pattern base information
                .WriteStartElement("Base")
                ' Item throws when a base-pattern key is absent, for example after Clear, and that
                ' fails the save through the catch. Trim removes surrounding spaces before the
                ' value is written.
                sTempCopyBPFromRecipeID = Trim(CStr(glbRecipesCollection("BasePatternID")))
                .WriteAttributeString("PatternID", sTempCopyBPFromRecipeID)
                sTempCopyBPFromRecipeID = ""
                sTempCopyBPFromRecipeID = Trim(CStr(glbRecipesCollection("BasePatternOrigin")))
                .WriteAttributeString("Origin", sTempCopyBPFromRecipeID)
                sTempCopyBPFromRecipeID = ""
                .WriteEndElement()


                ' The type check skips the two base-pattern strings. Recipes come out in
                ' collection order, so a recipe moved by a remove-and-add edit is written last.
                For Each oCurObject In glbRecipesCollection

                    If TypeOf (oCurObject) Is clsRecipe Then
                        oCurRecipe = CType(oCurObject, clsRecipe)
                        .WriteStartElement("Recipe")
                        .WriteAttributeString("ID", oCurRecipe.ID)
                        .WriteAttributeString("Number", CStr(oCurRecipe.RecipeNumber))
                        oInfos = oCurRecipe.GetAllInfos
                        ' Recipe-level infos are written without a Unit element, matching
                        ' LoadRecipes, which reads units only for field infos.
                        For Each oInfo In oInfos
                            .WriteStartElement("Info")
                            .WriteAttributeString("Name", oInfo.Name)
                            .WriteAttributeString("Description", oInfo.Description)
                            .WriteAttributeString("Picture", oInfo.PictureFile)
                            .WriteAttributeString("CultureInfo", oInfo.CultureInfo)
                            .WriteEndElement() 'Info
                        Next
                        oInfos = Nothing
                        oFields = oCurRecipe.GetAllFields

                        For Each oCurField In oFields
                            .WriteStartElement("Field")
                            .WriteAttributeString("ID", oCurField.ID)

                            oInfos = oCurField.GetAllInfos
                            For Each oInfo In oInfos
                                .WriteStartElement("Info")
                                .WriteAttributeString("Name", oInfo.Name)
                                .WriteAttributeString("Description", oInfo.Description)
                                .WriteAttributeString("Picture", oInfo.PictureFile)
                                .WriteAttributeString("CultureInfo", oInfo.CultureInfo)
                                ' Each field info always gets a Unit child, even when the unit is
                                ' empty. This keeps Unit the first child, which is the only one
                                ' LoadRecipes looks at.
                                .WriteStartElement("Unit")
                                .WriteAttributeString("Factor", oInfo.UnitFactor)
                                .WriteString(oInfo.Unit)
                                .WriteEndElement() 'Unit
                                .WriteEndElement() 'Info
                            Next
                            oInfos = Nothing

                            ' The Data children are written as Value, DatatypeAPP, DatatypePLC,
                            ' Address and TransmitFactor. LoadRecipes matches them by name, so
                            ' their order does not matter for reading.
                            .WriteStartElement("Data")

                            .WriteStartElement("Value")
                            .WriteAttributeString("Min", oCurField.MinValue)
                            .WriteAttributeString("Max", oCurField.MaxValue)
                            .WriteString(oCurField.Data)
                            .WriteEndElement() 'Value

                            .WriteStartElement("DatatypeAPP")
                            .WriteString(oCurField.DatatypeAPP_String)
                            .WriteEndElement() 'DatatypeAPP

                            .WriteStartElement("DatatypePLC")
                            .WriteString(oCurField.DatatypePLC_String)
                            .WriteEndElement() 'DatatypePLC

                            .WriteStartElement("Address")
                            .WriteString(oCurField.Address)
                            .WriteEndElement() 'Address

                            .WriteStartElement("TransmitFactor")
                            .WriteString(oCurField.TransmitFactor)
                            .WriteEndElement() 'TransmitFactor

                            .WriteEndElement() 'Data

                            .WriteEndElement() 'Field
                        Next

                        .WriteEndElement() 'Recipe
                        oCurRecipe = Nothing
                    End If
                Next
                .WriteEndElement() 'Recipes
                .WriteEndDocument()
                .Flush()
                ' Close releases the file. Setting the field to Nothing afterwards keeps the catch
                ' from closing it a second time.
                .Close()
                glbXMLWriter = Nothing

                oCurField = Nothing
                oCurRecipe = Nothing

            End With
            SaveRecipes = True
            ' As in LoadRecipes, the filename is recorded only on success.
            sglbFilename = sFilename
        Catch ex As Exception
            SaveRecipes = False
            ' The writer is closed so that the file is released; an error while closing it is
            ' part of the failure already reported below.
            If Not glbXMLWriter Is Nothing Then
                Try
                    glbXMLWriter.Close()
                Catch
                End Try
                glbXMLWriter = Nothing
            End If

            System.Windows.Forms.MessageBox.Show("An exception has occured while trying to save the recipes file." & vbCrLf & ex.Message, "Critical Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)

        End Try


    End Function


    '//////////////////////////////////////////////////////////////
    '/// Method                  : "GetRecipe"
    '/// Description             : 'retrieves the desired recipe from the collection
    '///	Arguments / Return Value: "sRecipeID" is the TagID of the recipe,
    '///  Last Modifications     : 030815
    '//////////////////////////////////////////////////////////////
    Public Function GetRecipe(ByVal sRecipeID As String) As clsRecipe
        ' Builds a new clsRecipe and assigns it the stored recipe's values, using new clsField and
        ' clsRecPatInfo objects, so setting properties on the returned objects does not change the
        ' entry held in the collection. An unknown ID throws and yields Nothing. So does a
        ' base-pattern key, whose string value cannot be cast to clsRecipe.
        Try

            Dim oTempRecipe As clsRecipe
            Dim oEditRecipe As clsRecipe
            Dim oCurField As clsField
            Dim oTempField As clsField
            Dim oInfos As Collection
            Dim oFields As Collection
            Dim oCurInfo As clsRecPatInfo
            Dim oTempInfo As clsRecPatInfo


            'create a temporary recipe instance
            oEditRecipe = New clsRecipe
            'get the desired recipe into the temporary recipe
            oTempRecipe = CType(glbRecipesCollection.Item(sRecipeID), clsRecipe)

            oEditRecipe.RecipeNumber = oTempRecipe.RecipeNumber
            oEditRecipe.ID = oTempRecipe.ID


            'copy the info
            oInfos = oTempRecipe.GetAllInfos()

            ' Recipe infos are copied without Unit and UnitFactor; only field infos carry those
            ' values in the file.
            For Each oCurInfo In oInfos
                oTempInfo = New clsRecPatInfo
                oTempInfo.CultureInfo = oCurInfo.CultureInfo
                oTempInfo.Description = oCurInfo.Description
                oTempInfo.Name = oCurInfo.Name
                oTempInfo.OriginTagID = oCurInfo.OriginTagID
                oTempInfo.PictureFile = oCurInfo.PictureFile
                oEditRecipe.AddInfo(oTempInfo)
                oTempInfo = Nothing
            Next

            'copy the fields
            oFields = oTempRecipe.GetAllFields()

            For Each oCurField In oFields
                oTempField = New clsField
                oTempField.Address = oCurField.Address
                oTempField.Data = oCurField.Data
                oTempField.MinValue = oCurField.MinValue
                oTempField.MaxValue = oCurField.MaxValue
                oTempField.TransmitFactor = oCurField.TransmitFactor
                oTempField.DatatypeAPP = oCurField.DatatypeAPP
                oTempField.DatatypePLC = oCurField.DatatypePLC
                oTempField.ID = oCurField.ID

                oInfos = oCurField.GetAllInfos()

                ' Field infos copy all seven properties, including Unit and UnitFactor.
                For Each oCurInfo In oInfos
                    oTempInfo = New clsRecPatInfo
                    oTempInfo.CultureInfo = oCurInfo.CultureInfo
                    oTempInfo.Description = oCurInfo.Description
                    oTempInfo.Name = oCurInfo.Name
                    oTempInfo.OriginTagID = oCurInfo.OriginTagID
                    oTempInfo.Unit = oCurInfo.Unit
                    oTempInfo.UnitFactor = oCurInfo.UnitFactor
                    oTempInfo.PictureFile = oCurInfo.PictureFile
                    oTempField.AddInfo(oTempInfo)
                    oTempInfo = Nothing
                Next

                oEditRecipe.AddField(oTempField)
                oTempField = Nothing

            Next


            GetRecipe = oEditRecipe
        Catch
            GetRecipe = Nothing
        End Try
    End Function


    '//////////////////////////////////////////////////////////////
    '/// Method                  : "ChangeRecipeName"
    '/// Description             : 'changes the name of the cultureinfo specified in sCultureInfo of the recipe specified in sRecipeID
    '///	Arguments / Return Value: "sRecipeID" is the TagID of the recipe to be addressed, sCultureInfo / sNewRecipeName specifiy the cultureinfo and value of the new description
    '///  Last Modifications     : 030815
    '//////////////////////////////////////////////////////////////
    Public Function ChangeRecipeName(ByVal sRecipeID As String, ByVal sNewRecipeName As String, ByVal sCultureInfo As String) As Boolean

        ' Renames the info that GetInfoClass returns for sCultureInfo: it sets the Name, then
        ' deletes and re-adds that info on the recipe. The recipe is taken out of the collection
        ' and added back under its unchanged ID, which moves it to the end of the saving order.
        ' Returns False if any step throws.
        Try
            Dim oRecipe As clsRecipe = CType(glbRecipesCollection.Item(sRecipeID), clsRecipe) 'get the desired recipe out of the collection
            glbRecipesCollection.Remove(sRecipeID) 'remove the recipe from the recipe collection

            Dim oCurField As clsField
            Dim oCurInfo As clsRecPatInfo

            oCurInfo = oRecipe.GetInfoClass(sCultureInfo)
            oCurInfo.Name = sNewRecipeName
            oRecipe.DeleteInfo(sCultureInfo)
            oRecipe.AddInfo(oCurInfo)

            glbRecipesCollection.Add(oRecipe, oRecipe.ID)


            oRecipe = Nothing
            oCurField = Nothing
            oCurInfo = Nothing

            Return True 'set return to TRUE
        Catch ex As Exception
            Return False 'seterror return to FALSE
        End Try
    End Function

    ''' <summary>
    ''' Leaves an empty collection, which also drops the base-pattern entries. BasePatternID then
    ''' reads "", and SaveRecipes fails until both entries are set again.
    ''' </summary>
    Public Function Clear()
        glbRecipesCollection = Nothing
        glbRecipesCollection = New Collection
    End Function

    '//////////////////////////////////////////////////////////////
    '/// Method                  : "ChangeRecipeNumber"
    '/// Description             : 'sets the recipe number to a new value
    '///	Arguments / Return Value: "sRecipeID" is the recipe-TagID, the new value is contained in iRecipeNumber
    '///  Last Modifications     : 030815
    '//////////////////////////////////////////////////////////////
    Public Function ChangeRecipeNumber(ByVal sRecipeID As String, ByVal iRecipeNumber As Short) As Boolean
        Dim bCheck As Boolean = True
        Dim oRecipeCheck As Object

        ' Returns False without changes when any recipe already uses the number, and the target
        ' recipe itself counts, so setting its current number returns False. Example: with numbers
        ' 1, 2 and 5, changing recipe 2 to 3 succeeds, but changing it to 5 fails.
        Try
            ' The lookup comes first, so an unknown ID throws and returns False before the scan.
            Dim oRecipe As clsRecipe = CType(glbRecipesCollection.Item(sRecipeID), clsRecipe) 'get the desired recipe out of the collection


            For Each oRecipeCheck In glbRecipesCollection
                If TypeOf oRecipeCheck Is clsRecipe Then
                    Dim oRecToCheck As clsRecipe = CType(oRecipeCheck, clsRecipe)
                    If oRecToCheck.RecipeNumber = iRecipeNumber Then
                        bCheck = False
                    End If

                End If
            Next

            If bCheck Then


                ' Removing the recipe and adding it back under the same ID moves it to the end of
                ' the collection.
                glbRecipesCollection.Remove(sRecipeID) 'remove the recipe from the recipe collection


                oRecipe.RecipeNumber = iRecipeNumber 'add new recipe number

                glbRecipesCollection.Add(oRecipe, oRecipe.ID) 'save the new recipe in the recipe collection

                Return True 'set return to TRUE
            Else
                Return False

            End If
        Catch ex As Exception
            Return False 'seterror return to FALSE
        End Try
    End Function

    '//////////////////////////////////////////////////////////////
    '/// Method                  : "ChangeRecipe"
    '/// Description             : 'gives the recipe a new TagID and replaces its fields
    '///	Arguments / Return Value: "sRecipeID" is the TagID of the recipe, "sNewRecipeID" is the new TagID - if missing, the recipe stays unchanged, "coFields" are the new fields
    '///  Last Modifications     : 030815
    '//////////////////////////////////////////////////////////////
    Public Function ChangeRecipe(ByVal sRecipeID As String, Optional ByVal coFields As Collection = Nothing, Optional ByVal sNewRecipeID As String = "") As Boolean


        ' With a non-empty sNewRecipeID, the recipe is re-keyed under that ID, and when coFields
        ' is given its fields are replaced by the ones in coFields. With an empty sNewRecipeID,
        ' coFields is ignored and the recipe is only re-added under its old ID. Either way it
        ' moves to the end of the collection. Keys compare without case, so a new ID that differs
        ' from another entry only in case counts as taken.
        Try
            Dim oRecipe As clsRecipe = CType(glbRecipesCollection.Item(sRecipeID), clsRecipe) 'get the desired recipe out of the collection
            ' A new ID already used by another entry returns False and leaves the recipe as it was.
            If sNewRecipeID <> "" AndAlso glbRecipesCollection.Contains(sNewRecipeID) AndAlso Not glbRecipesCollection.Item(sNewRecipeID) Is oRecipe Then Return False
            glbRecipesCollection.Remove(sRecipeID) 'remove the recipe from the recipe collection

            Dim oCurField As clsField

            If sNewRecipeID <> "" Then
                ' The ID changes before the Add below, so the collection key and the recipe's ID
                ' stay equal.
                oRecipe.ID = sNewRecipeID
                If Not coFields Is Nothing Then
                    oRecipe.DeleteAllFields()
                    For Each oCurField In coFields
                        oRecipe.AddField(oCurField)
                    Next
                End If
            End If

            
            glbRecipesCollection.Add(oRecipe, oRecipe.ID)


            oRecipe = Nothing
            oCurField = Nothing
            Return True 'set return to TRUE
        Catch ex As Exception
            Return False 'seterror return to FALSE
        End Try

    End Function

    '//////////////////////////////////////////////////////////////
    '/// Method                  : "DeleteRecipe"
    '/// Description             : 'deletes the recipe from the collection
    '///	Arguments / Return Value: "sRecipeID" is the unique identifier
    '///  Last Modifications     : 030815
    '//////////////////////////////////////////////////////////////
    Public Function DeleteRecipe(ByVal sRecipeID As String) As Boolean
        Try
            ' Remove throws for a missing key, which becomes a False result.
            glbRecipesCollection.Remove(sRecipeID) 'remove the recipe from the recipe collection
            Return True 'set return to TRUE
        Catch ex As Exception
            Return False 'seterror return to FALSE
        End Try
    End Function

    '//////////////////////////////////////////////////////////////
    '/// Method                  : "AddRecipe"
    '/// Description             : 'adds the recipe to the current collection
    '///	Arguments / Return Value: "oRecipe" is the recipe to be added
    '///  Last Modifications     : 030815
    '//////////////////////////////////////////////////////////////
    Public Function AddRecipe(ByRef oRecipe As clsRecipe) As Boolean

        ' There is no Try here: an ID already in the collection makes Add throw to the caller
        ' instead of returning False.
        glbRecipesCollection.Add(oRecipe, oRecipe.ID)
        Return True

    End Function

    '//////////////////////////////////////////////////////////////
    '/// Method                  : "NewRecipe"
    '/// Description             : 'creates a new recipe and adds it to the recipe collection
    '///	Arguments / Return Value: "oDupRecipe" is the recipe to duplicate the fields from, "oNewRecipe" returns the new recipe
    '///                           sDefaultRecipeName is the new recipe's default name, "%r" is replaced by the recipe number
    '///  Last Modifications     : 030814
    '//////////////////////////////////////////////////////////////
    Public Function NewRecipe(ByVal oDupRecipe As clsRecipe, ByVal sDefaultRecipeName As String, Optional ByRef oNewRecipe As clsRecipe = Nothing) As Boolean

        ' Creates a recipe with a random unused ID and the lowest free recipe number from 1 up. It
        ' takes the fields of oDupRecipe through SetFieldClass, copies its infos with the name set
        ' from sDefaultRecipeName, adds the recipe to the collection and returns it through
        ' oNewRecipe. Unlike the other editing methods it has no Try, so exceptions reach the
        ' caller.
        Dim lTempUniqueID As Long = 0
        Dim iTempRecipeNumber As Short
        Dim colFields As Collection
        Dim oNewEditRecipe As clsRecipe
        Dim bFree2Leave As Boolean
        Dim sTempUniqueRecipeID As String = ""
        Dim oTempRecipe As clsRecipe

        'create a unique Recipe ID
        Do
            Randomize()
            ' Randomize reseeds from the system timer before each draw. Rnd returns a value in [0,
            ' 1), so the result lies between 1 and 1000000000; for example, Rnd = 0.25 gives
            ' 250000001.
            lTempUniqueID = CInt(Int(1000000000 * Rnd() + 1))
            sTempUniqueRecipeID = CStr(lTempUniqueID)
            oTempRecipe = Nothing
            Try
                ' Item throws for a free key, leaving oTempRecipe Nothing, which ends the loop. An
                ' existing key repeats the draw.
                oTempRecipe = CType(glbRecipesCollection.Item(sTempUniqueRecipeID), clsRecipe)
            Catch
            End Try
        Loop While Not oTempRecipe Is Nothing


        'create a temp recipe
        oNewEditRecipe = New clsRecipe
        colFields = oDupRecipe.GetAllFields

        'mirror the recipe fields
        Dim oTempField As clsField
        For Each oTempField In colFields
            oNewEditRecipe.SetFieldClass(oTempField)
        Next

        'create new recipe number
        iTempRecipeNumber = 1
        ' Each pass scans all recipes. A match raises the candidate by one and restarts the scan,
        ' so the loop ends at the smallest free number. Example: with numbers 1, 2 and 4, the
        ' first pass moves to 2, the second to 3, and the third finds no match, so the new recipe
        ' gets 3.
        Do
            bFree2Leave = True
            Dim oTempEntry As Object
            For Each oTempEntry In glbRecipesCollection
                If TypeOf oTempEntry Is clsRecipe Then
                    oTempRecipe = CType(oTempEntry, clsRecipe)
                    If oTempRecipe.RecipeNumber = iTempRecipeNumber Then
                        ' CShort throws an overflow once the candidate would pass 32767, and
                        ' nothing in this method catches it.
                        iTempRecipeNumber = CShort(iTempRecipeNumber + 1)
                        bFree2Leave = False
                        Exit For
                    End If
                End If
            Next
        Loop Until bFree2Leave = True


        oNewEditRecipe.RecipeNumber = iTempRecipeNumber
        ' Example: "Recipe %r" with number 3 becomes "Recipe 3". Every occurrence of "%r" is
        ' replaced.
        sDefaultRecipeName = sDefaultRecipeName.Replace("%r", CStr(iTempRecipeNumber))

        
        oNewEditRecipe.ID = sTempUniqueRecipeID
        Dim oOldInfos As Collection
        Dim oTempRecPatInfo As clsRecPatInfo
        Dim oNewTempRecPatInfo As clsRecPatInfo
        Dim oTempRecipeCounter As Object

        oOldInfos = oDupRecipe.GetAllInfos
        ' Clears any infos on the new recipe so that only the copies made below remain.
        oNewEditRecipe.DeleteAllInfos()

        For Each oTempRecipeCounter In oOldInfos

            ' Entries that are not clsRecPatInfo are skipped.
            If TypeOf oTempRecipeCounter Is clsRecPatInfo Then
                oTempRecPatInfo = CType(oTempRecipeCounter, clsRecPatInfo)

                oNewTempRecPatInfo = New clsRecPatInfo
                oNewTempRecPatInfo.CultureInfo = oTempRecPatInfo.CultureInfo
                oNewTempRecPatInfo.Description = oTempRecPatInfo.Description
                oNewTempRecPatInfo.PictureFile = oTempRecPatInfo.PictureFile
                oTempRecPatInfo = Nothing
                ' Every copied info gets the same default name whatever its culture, and its
                ' OriginTagID points at the new ID rather than at oDupRecipe.
                oNewTempRecPatInfo.Name = sDefaultRecipeName
                oNewTempRecPatInfo.OriginTagID = sTempUniqueRecipeID

                oNewEditRecipe.AddInfo(oNewTempRecPatInfo)
            End If
        Next

     
        ' The random ID was confirmed free above and nothing has changed the collection since, so
        ' this Add does not collide with an existing key.
        glbRecipesCollection.Add(oNewEditRecipe, oNewEditRecipe.ID)

        oNewRecipe = oNewEditRecipe
        Return True
    End Function

    '//////////////////////////////////////////////////////////////
    '/// Method                  : "New"
    '/// Description             : 'creates a new recipe collection
    '///	Arguments / Return Value: none
    '///  Last Modifications     : 030814
    '//////////////////////////////////////////////////////////////
    Public Sub New()
        ' Starting with an empty collection lets recipes be added and edited before any file is
        ' loaded. The base-pattern entries stay absent until they are set or loaded.
        glbRecipesCollection = New Collection
    End Sub
   

    
End Class
