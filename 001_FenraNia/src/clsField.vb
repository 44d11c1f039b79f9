' Holds one field's settings as strings (data, limits, transmit factor, address, ID), along with
' an application-side datatype and a PLC-side datatype. It also keeps a keyed Collection of
' clsRecPatInfo objects, one per culture. Each datatype is stored twice, as an enum and as a
' string, and setting either form keeps the other in step. Info entries are added, read, replaced
' and removed by string keys built as an ID, a pipe and a culture string. AddInfo, GetInfoClass
' and DeleteInfo take that ID from this field's ID property, so ID should be set before those
' calls. GetAllInfos and GetInfoClass hand out copies, while SetInfoClass and SetAllInfos store
' the caller's objects directly.
Option Strict On
Public Class clsField
    Private sData As String = ""
    Private sMinValue As String = ""
    Private sMaxValue As String = ""
    Private sTransmitFactor As String = ""

#Region "APP-Datatypes"
    ''' <summary>
    ''' Text forms of the two datatypes; the enum setters and the string setters below each write
    ''' both the enum field and its matching string field.
    ''' </summary>
    Private sDatatypeAPP As String = ""
    Private sDatatypePLC As String = ""
    Public Enum e_DatatypeAPP
        eBoolean = 0
        eByte = 1
        eInt16 = 2
        eInt32 = 3
        eInt64 = 4
        eDouble = 5
        eString = 6
    End Enum
    Public Enum e_DatatypePLC
        eBOOL = 0
        eBYTE = 1
        eWORD = 2
        eDWORD = 3
        eINT = 4
    End Enum
    Private eDatatypeAPP As e_DatatypeAPP
    Private eDatatypePLC As e_DatatypePLC
#End Region


    Private sAddress As String = ""
    Private sFieldID As String = ""
    ''' <summary>
    ''' Info entries keyed as "ID|culture"; Collection keys are compared case-insensitively, and
    ''' adding a key that already exists raises an error.
    ''' </summary>
    Private glbInfoCollection As New Collection


#Region "Properties"
    Public Property MinValue() As String
        Get
            Return sMinValue
        End Get
        Set(ByVal Value As String)
            sMinValue = Value
        End Set
    End Property
    Public Property MaxValue() As String
        Get
            Return sMaxValue
        End Get
        Set(ByVal Value As String)
            sMaxValue = Value
        End Set
    End Property
    Public Property TransmitFactor() As String
        Get
            Return sTransmitFactor
        End Get
        Set(ByVal Value As String)
            sTransmitFactor = Value
        End Set
    End Property

    Public Property ID() As String
        Get
            Return sFieldID
        End Get
        Set(ByVal Value As String)
            sFieldID = Value
        End Set
    End Property

    Public Property Data() As String
        Get
            Return sData
        End Get
        Set(ByVal Value As String)
            sData = Value
        End Set
    End Property

    Public Property DatatypeAPP() As e_DatatypeAPP
        Get
            Return eDatatypeAPP
        End Get
        Set(ByVal Value As e_DatatypeAPP)
            ' Setting the enum also rewrites the string form, e.g. eInt64 gives "Int64"; a number
            ' outside the enum matches no case and leaves the previous string in place.
            eDatatypeAPP = Value
            Select Case Value
                Case e_DatatypeAPP.eBoolean
                    sDatatypeAPP = "Boolean"
                Case e_DatatypeAPP.eByte
                    sDatatypeAPP = "Byte"
                Case e_DatatypeAPP.eInt16
                    sDatatypeAPP = "Int16"
                Case e_DatatypeAPP.eInt32
                    sDatatypeAPP = "Int32"
                Case e_DatatypeAPP.eInt64
                    sDatatypeAPP = "Int64"
                Case e_DatatypeAPP.eDouble
                    sDatatypeAPP = "Double"
                Case e_DatatypeAPP.eString
                    sDatatypeAPP = "String"
            End Select
        End Set
    End Property
    Public Property DatatypePLC() As e_DatatypePLC
        Get
            Return eDatatypePLC
        End Get
        Set(ByVal Value As e_DatatypePLC)
            eDatatypePLC = Value
            Select Case Value
                Case e_DatatypePLC.eBOOL
                    sDatatypePLC = "BOOL"
                Case e_DatatypePLC.eBYTE
                    sDatatypePLC = "BYTE"
                Case e_DatatypePLC.eWORD
                    sDatatypePLC = "WORD"
                Case e_DatatypePLC.eDWORD
                    sDatatypePLC = "DWORD"
                Case e_DatatypePLC.eINT
                    sDatatypePLC = "INT"
            End Select
        End Set
    End Property

    Public Property DatatypeAPP_String() As String
        Get
            Return sDatatypeAPP
        End Get
        Set(ByVal Value As String)
            ' The raw text is stored as given, but only its trimmed upper-case form is matched: "
            ' int32 " sets eInt32 while DatatypeAPP_String still returns " int32 ". Text matching
            ' no case leaves the enum at its previous value, which is eBoolean (0) on a new
            ' object.
            sDatatypeAPP = Value
            Dim strProzessWert As String = Trim(UCase(Value))
            Select Case strProzessWert
                Case "BOOLEAN"
                    eDatatypeAPP = e_DatatypeAPP.eBoolean
                Case "BYTE"
                    eDatatypeAPP = e_DatatypeAPP.eByte
                Case "INT16"
                    eDatatypeAPP = e_DatatypeAPP.eInt16
                Case "INT32"
                    eDatatypeAPP = e_DatatypeAPP.eInt32
                Case "INT64"
                    eDatatypeAPP = e_DatatypeAPP.eInt64
                Case "DOUBLE"
                    eDatatypeAPP = e_DatatypeAPP.eDouble
                Case "STRING"
                    eDatatypeAPP = e_DatatypeAPP.eString
            End Select
        End Set
    End Property
    Public Property DatatypePLC_String() As String
        Get
            Return sDatatypePLC
        End Get
        Set(ByVal Value As String)
            ' Same scheme as DatatypeAPP_String: "dword" sets eDWORD, and unknown text keeps the
            ' old enum, which starts as eBOOL (0).
            sDatatypePLC = Value
            Dim strProzessWert As String = Trim(UCase(Value))
            Select Case strProzessWert
                Case "BOOL"
                    eDatatypePLC = e_DatatypePLC.eBOOL
                Case "BYTE"
                    eDatatypePLC = e_DatatypePLC.eBYTE
                Case "WORD"
                    eDatatypePLC = e_DatatypePLC.eWORD
                Case "DWORD"
                    eDatatypePLC = e_DatatypePLC.eDWORD
                Case "INT"
                    eDatatypePLC = e_DatatypePLC.eINT
            End Select
        End Set
    End Property

    Public Property Address() As String
        Get
            Return sAddress
        End Get
        Set(ByVal Value As String)
            sAddress = Value
        End Set
    End Property

#End Region

#Region "Functions"
    Public Function AddInfo(ByVal oRecPatInfo As clsRecPatInfo) As Boolean
        Dim strKey As String
        ' The key is this field's ID plus the culture, e.g. ID "7" and culture "de-DE" give
        ' "7|de-DE". A second info for the same culture makes Add throw, so the method returns
        ' False and the first entry stays.
        strKey = (sFieldID) & "|" & oRecPatInfo.CultureInfo
        Try
            glbInfoCollection.Add(oRecPatInfo, strKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a fresh Collection of copies, so callers can change the returned objects without
    ''' touching this field; entries that are not clsRecPatInfo are skipped.
    ''' </summary>
    Public Function GetAllInfos() As Collection
        Dim oCollection As Collection = New Collection
        For Each oItem As Object In glbInfoCollection
            If TypeOf oItem Is clsRecPatInfo Then
                Dim oRecipeInfo As clsRecPatInfo = CType(oItem, clsRecPatInfo)
                Dim oTmp As New clsRecPatInfo()
                oTmp.CultureInfo = oRecipeInfo.CultureInfo
                oTmp.Description = oRecipeInfo.Description
                oTmp.Name = oRecipeInfo.Name
                oTmp.OriginTagID = oRecipeInfo.OriginTagID
                oTmp.PictureFile = oRecipeInfo.PictureFile
                oTmp.Unit = oRecipeInfo.Unit
                oTmp.UnitFactor = oRecipeInfo.UnitFactor
                ' Each copy is keyed by its OriginTagID rather than this field's ID, the same key
                ' form SetInfoClass uses. Two items with equal OriginTagID and culture make Add
                ' throw out of this method.
                oCollection.Add(oTmp, oTmp.OriginTagID & "|" & oTmp.CultureInfo)
            End If
        Next
        Return oCollection
    End Function

    Public Function SetAllInfos(ByVal coInfos As Collection) As Boolean
        ' The passed Collection itself becomes the store, so later changes made through either
        ' reference show up in the other.
        glbInfoCollection = coInfos
        Return True
    End Function

    Public Function GetInfoClass(ByVal sCultureInfo As String) As clsRecPatInfo
        Dim strKey As String
        Dim oFieldInfo As clsRecPatInfo = Nothing
        ' Looks up by this field's ID and the culture; a missing key makes Item throw, which the
        ' Catch turns into Nothing.
        strKey = sFieldID & "|" & sCultureInfo
        Dim oRecPatInfo As New clsRecPatInfo
        Try
            oFieldInfo = CType(glbInfoCollection.Item(strKey), clsRecPatInfo)
            ' Returns a new object with the stored values copied, so edits to the result must go
            ' through SetInfoClass to be written back.
            oRecPatInfo.CultureInfo = oFieldInfo.CultureInfo
            oRecPatInfo.Description = oFieldInfo.Description
            oRecPatInfo.Name = oFieldInfo.Name
            oRecPatInfo.OriginTagID = oFieldInfo.OriginTagID
            oRecPatInfo.PictureFile = oFieldInfo.PictureFile
            oRecPatInfo.Unit = oFieldInfo.Unit
            oRecPatInfo.UnitFactor = oFieldInfo.UnitFactor
            '--- geholte Tag-Info zurückgeben
            Return oRecPatInfo

        Catch
            Return Nothing
        End Try
    End Function

    Public Function DeleteInfo(ByVal sCultureInfo As String) As Boolean
        Dim strKey As String
        ' Removes the entry for this field's ID and the given culture; Remove throws on a missing
        ' key, which is reported here as False.
        strKey = (sFieldID) & "|" & sCultureInfo
        Try
            glbInfoCollection.Remove(strKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function SetInfoClass(ByRef oFieldInfo As clsRecPatInfo) As Boolean

        Dim oInfo As clsRecPatInfo = Nothing
        Try
            ' This lookup only tests whether the key already exists; a missing key throws and
            ' leaves oInfo as Nothing.
            oInfo = CType(glbInfoCollection.Item(oFieldInfo.OriginTagID & "|" & oFieldInfo.CultureInfo), clsRecPatInfo)
        Catch ex As Exception
            '--- Reaktion auf Fehler
        End Try
        If Not oInfo Is Nothing Then
            ' Removing before adding turns the Add into a replace, since Collection.Add rejects an
            ' existing key. The caller's object itself is stored, so its later changes affect this
            ' field.
            glbInfoCollection.Remove(oFieldInfo.OriginTagID & "|" & oFieldInfo.CultureInfo)
        End If
        glbInfoCollection.Add(oFieldInfo, oFieldInfo.OriginTagID & "|" & oFieldInfo.CultureInfo)
        oInfo = Nothing
        Return True
    End Function
#End Region

End Class
