' Holds one recipe: an ID string, a Short recipe number, a keyed Collection of clsField objects,
' and a keyed Collection of clsRecPatInfo objects per culture. Fields are keyed by their ID. Info
' entries are keyed by the recipe ID, a pipe and the culture, so ID should be set before infos are
' added or read. GetFieldClass, GetInfoClass and GetAllInfos hand out copies, while AddField,
' SetFieldClass and GetAllFields work on the stored objects and Collection directly.
' clsGlobalMethods reports the version of the assembly that contains its own type.
Option Explicit On 


Public Class clsRecipe
    Private iglbRecipeNumber As Short = 0
    Private sRecipeID As String = ""
    Private glbFieldCollection As New Collection
    Private glbRecPatInfoCollection As New Collection
#Region "Properties"
    Public Property ID() As String
        Get
            Return Me.sRecipeID
        End Get
        Set(ByVal Value As String)
            Me.sRecipeID = Value
        End Set
    End Property
    Public Property RecipeNumber() As Short
        Get
            Return Me.iglbRecipeNumber
        End Get
        Set(ByVal Value As Short)
            Me.iglbRecipeNumber = Value
        End Set
    End Property

#End Region

#Region "Functions"

    Public Function DeleteInfo(ByVal sCultureInfo As String) As Boolean
        Dim sKey As String
        ' The key must match the one AddInfo built, e.g. recipe "R1" and culture "en-US" give
        ' "R1|en-US"; a missing key makes Remove throw and the method return False.
        sKey = sRecipeID & "|" & sCultureInfo
        Try
            glbRecPatInfoCollection.Remove(sKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function DeleteField(ByVal iFieldID As Long) As Boolean
        Dim sKey As String
        ' The Long ID becomes its decimal text, e.g. 42 becomes "42". It therefore finds a field
        ' only if that field's ID string equals this text, with keys compared case-insensitively.
        sKey = CStr(iFieldID)
        Try
            glbFieldCollection.Remove(sKey)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function DeleteAllInfos() As Boolean
        Try
            ' Replacing the Collection drops every info entry at once rather than removing them
            ' one by one.
            glbRecPatInfoCollection = New Collection()
            Return True
        Catch
            Return False
        End Try

    End Function
    Public Function DeleteAllFields() As Boolean
        Try
            ' A Collection returned earlier by GetAllFields keeps the old fields, since only this
            ' reference is replaced.
            glbFieldCollection = New Collection
            Return True
        Catch
            Return False
        End Try

    End Function

    Public Function AddInfo(ByVal oRecPatInfo As clsRecPatInfo) As Boolean
        Dim sKey As String
        ' Same key scheme as DeleteInfo; a second info for the same culture makes Add throw, and
        ' the method returns False.
        sKey = sRecipeID & "|" & oRecPatInfo.CultureInfo
        Try
            glbRecPatInfoCollection.Add(oRecPatInfo, sKey)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function AddField(ByVal oField As clsField) As Boolean
        Try
            ' Fields are keyed by their ID string; an ID already present makes Add throw and the
            ' call return False, so use SetFieldClass to replace a field.
            glbFieldCollection.Add(oField, oField.ID)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fills the three ByRef strings from the stored info for the culture; when the key is missing
    ''' it returns False and leaves them unchanged.
    ''' </summary>
    Public Function GetInfo(ByVal sCultureInfo As String, _
                                    ByRef sName As String, _
                                    ByRef sDescription As String, _
                                    ByRef sPictureFile As String) As Boolean
        Dim oFieldInfo As New clsRecPatInfo
        Dim sKey As String
        sKey = sRecipeID & "|" & sCultureInfo
        Try
            oFieldInfo = CType(glbRecPatInfoCollection.Item(sKey), clsRecPatInfo)
        Catch
            Return False
        End Try
        sName = oFieldInfo.Name
        sDescription = oFieldInfo.Description
        sPictureFile = oFieldInfo.PictureFile
        oFieldInfo = Nothing
        Return True
    End Function

    Public Function GetInfoClass(ByVal sCultureInfo As String) As clsRecPatInfo
        Dim sKey As String
        Dim oStoredInfo As clsRecPatInfo = Nothing
        sKey = sRecipeID & "|" & sCultureInfo
        Dim oRecPatInfo As New clsRecPatInfo
        Try
            oStoredInfo = CType(glbRecPatInfoCollection.Item(sKey), clsRecPatInfo)
            ' Copies into a new object, leaving Unit and UnitFactor at their defaults; a missing
            ' key returns Nothing.
            oRecPatInfo.CultureInfo = oStoredInfo.CultureInfo
            oRecPatInfo.Description = oStoredInfo.Description
            oRecPatInfo.Name = oStoredInfo.Name
            oRecPatInfo.OriginTagID = oStoredInfo.OriginTagID
            oRecPatInfo.PictureFile = oStoredInfo.PictureFile
            Return oRecPatInfo

        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds a detached copy of the stored field, including a copy of every info entry. Changes to
    ''' the result do not reach the recipe until it is passed to SetFieldClass. A missing ID or any
    ''' error while copying returns Nothing.
    ''' </summary>
    Public Function GetFieldClass(ByVal sFieldID As String) As clsField
        Dim oStoredField As clsField = Nothing
        Dim oFieldClass As New clsField
        Dim oRecPatInfo As clsRecPatInfo = Nothing
        Dim oRecPatInfoCollection As Collection = Nothing
        ' Typed as Object, so the add call below is resolved at run time; the cast in the
        ' SetAllInfos call turns it back into a Collection.
        Dim oTmpCollection As Object = New Collection
        Try
            oStoredField = CType(glbFieldCollection.Item(sFieldID), clsField)
            oFieldClass.Address = oStoredField.Address
            oFieldClass.Data = oStoredField.Data
            oFieldClass.MinValue = oStoredField.MinValue
            oFieldClass.MaxValue = oStoredField.MaxValue
            oFieldClass.TransmitFactor = oStoredField.TransmitFactor
            ' Copying through the enum properties regenerates the string forms: a stored
            ' DatatypeAPP_String of " int32 " comes back as "Int32".
            oFieldClass.DatatypeAPP = oStoredField.DatatypeAPP
            oFieldClass.DatatypePLC = oStoredField.DatatypePLC
            oFieldClass.ID = oStoredField.ID
            ' GetAllInfos already returns copies; these are copied once more and keyed as
            ' OriginTagID|culture.
            oRecPatInfoCollection = oStoredField.GetAllInfos
            For Each oRecPatInfo In oRecPatInfoCollection
                Dim oTmp As New clsRecPatInfo
                oTmp.CultureInfo = oRecPatInfo.CultureInfo
                oTmp.Description = oRecPatInfo.Description
                oTmp.Name = oRecPatInfo.Name
                oTmp.OriginTagID = oRecPatInfo.OriginTagID
                oTmp.PictureFile = oRecPatInfo.PictureFile
                oTmp.Unit = oRecPatInfo.Unit
                oTmp.UnitFactor = oRecPatInfo.UnitFactor
                oTmpCollection.add(oTmp, oTmp.OriginTagID & "|" & oTmp.CultureInfo)
            Next
            oFieldClass.SetAllInfos(CType(oTmpCollection, Collection))
        Catch
            Return Nothing
        End Try
        Return oFieldClass
    End Function

    Public Function SetFieldClass(ByVal oFieldClass As clsField) As Boolean

        Dim oTagClass As clsField = Nothing
        Try
            ' This is only an existence check; a missing ID throws and leaves oTagClass as
            ' Nothing.
            oTagClass = CType(glbFieldCollection.Item(oFieldClass.ID), clsField)
        Catch
            '--- Reaktion auf Fehler
        End Try
        If Not oTagClass Is Nothing Then
            ' Remove then Add replaces an existing field under the same ID; the passed instance
            ' itself is stored.
            glbFieldCollection.Remove(oFieldClass.ID)
        End If
        glbFieldCollection.Add(oFieldClass, oFieldClass.ID)
        Return True
    End Function

    ''' <summary>
    ''' Returns copies keyed as OriginTagID|culture, without Unit and UnitFactor, so changes to them
    ''' do not reach the recipe.
    ''' </summary>
    Public Function GetAllInfos() As Collection
        Dim oCollection As Collection = New Collection
        For Each oItem As Object In glbRecPatInfoCollection
            If TypeOf oItem Is clsRecPatInfo Then
                Dim oRecipeInfo As clsRecPatInfo = CType(oItem, clsRecPatInfo)
                Dim oTmp As New clsRecPatInfo()
                oTmp.CultureInfo = oRecipeInfo.CultureInfo
                oTmp.Description = oRecipeInfo.Description
                oTmp.Name = oRecipeInfo.Name
                oTmp.OriginTagID = oRecipeInfo.OriginTagID
                oTmp.PictureFile = oRecipeInfo.PictureFile
                oCollection.Add(oTmp, oTmp.OriginTagID & "|" & oTmp.CultureInfo)
            End If
        Next
        Return oCollection
    End Function
    Public Function GetAllFields() As Collection
        ' Returns the stored Collection itself, so adding or removing through it changes this
        ' recipe's fields.
        Return glbFieldCollection
    End Function

#End Region

End Class


Public Class clsGlobalMethods
    Private vAssemblyVersion As System.Version = New System.Version
#Region "Properties"
    ''' <summary>
    ''' Reads the version of the assembly containing this object's runtime type, and stores it in
    ''' vAssemblyVersion on every call.
    ''' </summary>
    Public ReadOnly Property AssemblyVersion() As System.Version
        Get
            Dim oType As Type = Me.GetType
            Dim oAssembly As System.Reflection.Assembly = Reflection.Assembly.GetAssembly(oType)
            Dim oAssemblyName As System.Reflection.AssemblyName = oAssembly.GetName
            Dim oVersion As System.Version = oAssemblyName.Version
            vAssemblyVersion = oVersion
            '--- Property-rückgabewert
            Return vAssemblyVersion
        End Get
    End Property
#End Region


#Region "Freigabe"



    ''' <summary>
    ''' Empty; the constructor calls it, so code added here runs for each new instance.
    ''' </summary>
    Private Sub InitValues()
    End Sub
#End Region

    Public Sub New()
        InitValues()
    End Sub
End Class
