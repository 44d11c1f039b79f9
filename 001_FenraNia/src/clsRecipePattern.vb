' Holds one recipe pattern: its ID, source filename, default culture and the app version it was
' created with, plus two keyed VB Collections, one of fields keyed by field ID and one of
' per-culture info records keyed by "patternID|culture". The constructor creates both collections,
' and the DeleteAll methods replace them with new empty ones. GetFieldClass, GetInfoClass and
' GetAllInfos build new objects from the stored ones, so edits to their results only take effect
' when written back through SetFieldClass or AddInfo. GetAllFields hands out the stored collection
' itself.
Option Explicit On 
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Xml.Serialization

<Serializable()> _
Public Class clsRecipePattern


    Private sPatternID As String = ""
    Private sSourceFileName As String = ""
    Private sDefaultCulture As String = ""
    'Each field belongs to a pattern
    <XmlIgnore()> Private glbFieldCollection As Collection = Nothing

    'Recipe pattern info
    <XmlIgnore()> Private glbRecPatInfoCollection As Collection = Nothing
    Private vglbCreatedWithAppVersion As Version = Nothing
    <XmlIgnore()> _
    Public ReadOnly Property CreatedWithAppVersion() As Version
        Get
            Return vglbCreatedWithAppVersion
        End Get
    End Property

    Public Sub SetCreatedWithAppVersion(ByVal sVersionString As String)
        'Parse the Version to our Version property 
        Try
            Dim arr() As String = Split(sVersionString, ".")
            vglbCreatedWithAppVersion = New Version(CInt(arr(0)), _
                                                   CInt(arr(1)), _
                                                   CInt(arr(2)), _
                                                   CInt(arr(3)))
        Catch

        End Try

    End Sub
    Public Property DefaultCulture() As String
        Get
            'Get the default culture
            Return sDefaultCulture
        End Get
        Set(ByVal value As String)
            'Set the default culture
            sDefaultCulture = value
        End Set
    End Property
    Public Property SourceFilename() As String
        Get
            'Get filename without path
            Return sSourceFileName
        End Get
        Set(ByVal value As String)
            'Set filename without path
            sSourceFileName = value
        End Set
    End Property

    Public Property ID() As String
        Get
            Return sPatternID
        End Get
        Set(ByVal value As String)
            sPatternID = value
        End Set
    End Property

    Public Function DeleteField(ByVal iFieldID As Long) As Boolean
        ' Field keys are strings, so the number becomes its text, e.g. 7 becomes "7"; an unknown
        ' key makes Remove throw, which returns False.
        Dim sKey As String = CStr(iFieldID)
        Try

            glbFieldCollection.Remove(sKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function DeleteAllFields() As Boolean
        Try

            glbFieldCollection = New Collection
            Return True
        Catch
            Return False
        End Try
    End Function
    Public Function AddField(ByVal oField As clsField) As Boolean
        Try

            ' A field whose ID is already a key makes Add throw, so the call returns False and the
            ' stored field stays.
            glbFieldCollection.Add(oField, oField.ID)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetAllFields() As Collection
        Return glbFieldCollection
       
    End Function


    Public Function GetFieldClass(ByVal sFieldID As String) As clsField
        Dim oStoredField As clsField = Nothing
        Dim oInfo As clsRecPatInfo = Nothing
        Dim colInfo As Collection = Nothing

        'Get class from collection
        Dim oReturn As New clsField
        Dim oRetCollInfo As Object = New Collection
        Try
            ' An unknown ID throws here and the whole call returns Nothing.
            oStoredField = CType(glbFieldCollection.Item(sFieldID), clsField)
            oReturn.Address = oStoredField.Address
            oReturn.Data = oStoredField.Data
            oReturn.DatatypeAPP = oStoredField.DatatypeAPP
            oReturn.DatatypePLC = oStoredField.DatatypePLC
            oReturn.ID = oStoredField.ID
            colInfo = oStoredField.GetAllInfos
            'build new RecPatInfo class
            For Each oInfo In colInfo
                Dim oRecPatInfo As New clsRecPatInfo
                oRecPatInfo.CultureInfo = oInfo.CultureInfo
                oRecPatInfo.Description = oInfo.Description
                oRecPatInfo.Name = oInfo.Name
                oRecPatInfo.OriginTagID = oInfo.OriginTagID
                ' Assigning through the PictureFile setter re-resolves the path, so a stored path
                ' whose file can no longer be found by that setter leaves the copy's PictureFile
                ' empty.
                oRecPatInfo.PictureFile = oInfo.PictureFile
                ' The copies are keyed by OriginTagID and culture; two infos with the same pair
                ' make Add throw, and the whole call then returns Nothing.
                oRetCollInfo.add(oRecPatInfo, oRecPatInfo.OriginTagID & "|" & oRecPatInfo.CultureInfo)
            Next

            oReturn.SetAllInfos(oRetCollInfo)


        Catch
            Return Nothing
        End Try

        Return oReturn
    End Function

    Public Function SetFieldClass(ByVal oFieldClass As clsField) As Boolean
        Dim oStoredField As clsField = Nothing
        Try
            ' A missing ID throws here; the error is swallowed and the field is simply added below
            ' as new.
            oStoredField = CType(glbFieldCollection.Item(oFieldClass.ID), clsField)
        Catch
        End Try


        If oStoredField Is Nothing = False Then
            glbFieldCollection.Remove(oFieldClass.ID)
        End If

        ' Works as replace-or-insert: an existing entry with the same ID was removed above, so
        ' this Add does not hit a duplicate key.
        glbFieldCollection.Add(oFieldClass, oFieldClass.ID)
        Return True
    End Function

    Public Function AddInfo(ByVal oRecPatInfo As clsRecPatInfo) As Boolean
        Dim sKey As String
        ' The key uses the pattern ID at the time of the call, so changing ID afterwards makes
        ' GetInfoClass and DeleteInfo miss infos added earlier. A second info for the same culture
        ' returns False.
        sKey = sPatternID & "|" & oRecPatInfo.CultureInfo
        Try

            glbRecPatInfoCollection.Add(oRecPatInfo, sKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
       
    End Function

    Public Function GetInfoClass(ByVal sCultureInfo As String) As clsRecPatInfo
        Dim oStoredInfo As clsRecPatInfo = Nothing
        Dim sKey As String
        sKey = sPatternID & "|" & sCultureInfo

        Dim oReturn As New clsRecPatInfo
        Try
            ' An unknown culture throws here and the call returns Nothing.
            oStoredInfo = CType(glbRecPatInfoCollection.Item(sKey), clsRecPatInfo)
            oReturn.CultureInfo = oStoredInfo.CultureInfo
            oReturn.Description = oStoredInfo.Description
            oReturn.Name = oStoredInfo.Name
            oReturn.OriginTagID = oStoredInfo.OriginTagID
            oReturn.PictureFile = oStoredInfo.PictureFile
            Return oReturn
        Catch
            Return Nothing
        End Try
       
    End Function

    Public Function GetAllInfos() As Collection
        Dim ReturnCollection As New Collection
        Dim oStoredInfo As clsRecPatInfo = Nothing
        Dim oObject As Object
        Dim oReturn As clsRecPatInfo
        ' Entries that are not clsRecPatInfo are skipped.
        For Each oObject In glbRecPatInfoCollection
            If TypeOf oObject Is clsRecPatInfo Then
                oStoredInfo = CType(oObject, clsRecPatInfo)
                oReturn = New clsRecPatInfo
                oReturn.CultureInfo = oStoredInfo.CultureInfo
                oReturn.Description = oStoredInfo.Description
                oReturn.Name = oStoredInfo.Name
                oReturn.OriginTagID = oStoredInfo.OriginTagID
                oReturn.PictureFile = oStoredInfo.PictureFile
                ' The returned collection is keyed by OriginTagID and culture, not by the
                ' pattern-ID key used for storage.
                ReturnCollection.Add(oReturn, oReturn.OriginTagID & "|" & oReturn.CultureInfo)
            End If
        Next
        Return ReturnCollection
    End Function

    Public Function DeleteAllInfos() As Boolean

        Try

            glbRecPatInfoCollection = New Collection
            Return True
        Catch
            Return False
        End Try
       
    End Function

    Public Function DeleteInfo(ByVal sCultureInfo As String) As Boolean
        Dim sKey As String
        sKey = sPatternID & "|" & sCultureInfo
        Try

            ' Removing a culture that was never added throws and returns False.
            glbRecPatInfoCollection.Remove(sKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        ' Every field and info method depends on these collections existing, so they are created
        ' here rather than left as Nothing.
        glbFieldCollection = New Collection
        glbRecPatInfoCollection = New Collection
    End Sub


End Class
