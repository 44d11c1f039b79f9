Option Strict On
Option Explicit On 
Imports System.ComponentModel

''' <summary>
''' One set of texts for a pattern or field in one language. Every value, including the unit factor,
''' is held as a string.
''' </summary>
<Serializable()> _
Public Class clsRecPatInfo


    Private sCultureInfo As String = ""
    Private sOriginTagID As String = ""
    Private sName As String = ""
    Private sDescription As String = ""
    Private sPictureFile As String = ""
    Private sUnit As String = ""
    Private sUnitFactor As String = ""

    Public Property UnitFactor() As String
        Get
            'Get the unit factor
            Return sUnitFactor
        End Get
        Set(ByVal value As String)
            'Set the unit factor
            sUnitFactor = value
        End Set
    End Property


    Public Property Unit() As String
        Get
            'Get the unit
            Return sUnit
        End Get
        Set(ByVal value As String)
            'Set the unit
            sUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Each read loads a new Image from disk, and the file stays locked until that image is
    ''' disposed. A blank or missing path gives Nothing instead of an error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> _
    Public ReadOnly Property Picture() As System.Drawing.Image
        Get
            If Trim(sPictureFile) <> "" Then
                If IO.File.Exists(sPictureFile) Then
                    'return the picture
                    Return Image.FromFile(sPictureFile)
                Else
                    Return Nothing
                End If
            Else
                'return nothing
                Return Nothing
            End If
        End Get
    End Property

    Public Property PictureFile() As String
        Get
            'Get path and name of the picture file
            Return sPictureFile
        End Get
        Set(ByVal value As String)
            'Set path and name of the picture file
            If value <> "" Then
                ' A path that already exists is stored exactly as given, even if it is relative.
                If IO.File.Exists(value) = False Then
                    'To full pathfilename
                    Try
                        ' A relative path resolves against the current working directory. An
                        ' invalid path throws here and is swallowed.
                        Dim sFullPath As String = IO.Path.GetFullPath(value)
                        If IO.File.Exists(sFullPath) Then
                            sPictureFile = sFullPath
                        Else
                            'try to append the recipedir
                            Dim sRecipeFull As String = modGlobalVars.sMODRecipeDir & "\" & value
                            ' Example: "logo.png" becomes the recipe directory plus "\logo.png".
                            ' If neither candidate exists, the previous value is kept unchanged.
                            If IO.File.Exists(sRecipeFull) Then
                                sPictureFile = sRecipeFull
                            End If
                        End If
                    Catch
                    End Try
                Else
                    sPictureFile = value
                End If
            Else
                ' An empty string always clears the path.
                sPictureFile = value
            End If
        End Set
    End Property

    Public Property Description() As String
        Get
            'Get the description
            Return sDescription
        End Get
        Set(ByVal value As String)
            'Set the description
            sDescription = value
        End Set
    End Property

    Public Property Name() As String
        Get
            'Get the name
            Return sName
        End Get
        Set(ByVal value As String)
            'Set the name
            sName = value
        End Set
    End Property

    Public Property OriginTagID() As String
        Get
            'Get the origin tag ID
            Return sOriginTagID
        End Get
        Set(ByVal value As String)
            'Set the origin tag ID
            sOriginTagID = value
        End Set
    End Property

    Public Property CultureInfo() As String
        Get
            'Get the culture info
            Return sCultureInfo
        End Get
        Set(ByVal value As String)
            'Set the culture info
            sCultureInfo = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()


    End Sub
End Class
