''' <summary>
''' Directories kept in step with clsSettings, for classes that have no settings instance.
''' </summary>
Module modGlobalVars

    Public sMODRecipeDir As String = ""
    Public sMODRecipePatternDir As String = ""

End Module
