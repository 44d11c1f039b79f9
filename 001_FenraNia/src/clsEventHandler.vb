' Shared notification hub: two Boolean flags raise their change event only when a set alters the
' stored value, and RecipeDeleted lets any caller broadcast a recipe removal to every handler of
' RecipeXYDeleted.
Option Strict On
Option Explicit On
Option Compare Binary

Public Class clsEventHandler
    Public Event RecipeXYDeleted(ByVal sRecipename As String, ByVal sRecipeNumber As String, ByVal sRecipeID As String, ByVal iNodeIndex As Integer)
    Public Event RestartAppChanged(ByVal bRestartApp As Boolean)
    Public Event LicensingFailChanged(ByVal bLicensingFailed As Boolean)
    Private bRestartApp As Boolean = False
    Private bLicensingFailed As Boolean = False

    Public Property LicensingFailed() As Boolean
        Get
            Return bLicensingFailed
        End Get
        Set(ByVal Value As Boolean)
            ' Assigning the value already stored raises nothing, so handlers see only real
            ' transitions, for example False to True once.
            If Value <> bLicensingFailed Then
                bLicensingFailed = Value
                RaiseEvent LicensingFailChanged(Value)
            End If
        End Set
    End Property

    Public Property RestartApp() As Boolean
        Get
            Return bRestartApp
        End Get
        Set(ByVal Value As Boolean)
            If Value <> bRestartApp Then
                bRestartApp = Value
                RaiseEvent RestartAppChanged(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Passes its arguments through unchanged; no record of deleted recipes is kept here.
    ''' </summary>
    Public Sub RecipeDeleted(ByVal sRecipename As String, ByVal sRecipeNumber As String, ByVal sRecipeID As String, ByVal iNodeIndex As Integer)
        RaiseEvent RecipeXYDeleted(sRecipename, sRecipeNumber, sRecipeID, iNodeIndex)
    End Sub

End Class
