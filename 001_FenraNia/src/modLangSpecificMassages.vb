''' <summary>
''' Message texts in German ("de") and English (any other culture).
''' </summary>
Public Module modLangSpecificMassages

    ''' <summary>
    ''' The culture used when a caller passes an empty culture to GetLangText. Only "de" selects
    ''' German.
    ''' </summary>
    Public sMODULEglbCultureInfo As String = ""

    ''' <summary>
    ''' Most messages come in pairs: a text and a matching _HEADER entry, meant for a message box's
    ''' body and caption. Entries numbered _1, _2 and so on are fragments of one sentence.
    ''' </summary>
    Public Enum e_TextIdentifier
        CHARACTER_ENTERED
        CHARACTER_ENTERED_HEADER
        LICENSING_ERROR
        LICENSING_ERROR_HEADER
        LICENSE_EXPIRED
        LICENSE_EXPIRED_HEADER
        PATTERN_DIRECTORY_DOES_NOT_EXIST
        PATTERN_DIRECTORY_DOES_NOT_EXIST_HEADER
        PATTERN_FILES_LOAD_ERROR
        PATTERN_FILES_LOAD_ERROR_HEADER
        ''' <summary>
        ''' The four fragments are placed around values in numeric order. For example, "Do you
        ''' really want to delete " &amp; 5 &amp; " recipes from number " &amp; 10 &amp; " to number
        ''' " &amp; 14 &amp; "?" reads as one question.
        ''' </summary>
        REALLY_DELETE_MULTIPLE_RECIPES_1
        REALLY_DELETE_MULTIPLE_RECIPES_2
        REALLY_DELETE_MULTIPLE_RECIPES_3
        REALLY_DELETE_MULTIPLE_RECIPES_4
        REALLY_DELETE_MULTIPLE_RECIPES_HEADER
        ''' <summary>
        ''' The two fragments put the recipe name between single quotes: "Do you really want to
        ''' delete the recipe '" &amp; name &amp; "'?".
        ''' </summary>
        REALLY_DELETE_RECIPE_1
        REALLY_DELETE_RECIPE_2
        REALLY_DELETE_RECIPE_HEADER
        RECIPEFILE_NOT_SAVED
        RECIPEFILE_NOT_SAVED_HEADER
        ''' <summary>
        ''' These fragments wrap the project file name in single quotes the same way as the delete
        ''' prompt.
        ''' </summary>
        RECIPEFILE_COULD_NOT_BE_OPENED_1
        RECIPEFILE_COULD_NOT_BE_OPENED_2
        RECIPEFILE_COULD_NOT_BE_OPENED_HEADER
        RECIPENUMBER_ALREADY_ASSIGNED
        RECIPENUMBER_ALREADY_ASSIGNED_HEADER
        RECIPE_DELETE_NOT_ALLOWED
        RECIPE_DELETE_NOT_ALLOWED_HEADER
        RECIPE_FILE_LOAD_ERROR
        RECIPE_FILE_LOAD_ERROR_HEADER
        TOO_MANY_RECIPES_TO_DELETE
        TOO_MANY_RECIPES_TO_DELETE_HEADER
    End Enum

    ''' <summary>
    ''' An empty culture falls back to sMODULEglbCultureInfo.
    ''' </summary>
    Public Function GetLangText(ByVal eText As e_TextIdentifier, ByVal sCultureInfo As String) As String
        ' The parameter is replaced locally, so an empty argument takes the module culture without
        ' changing it.
        If sCultureInfo = "" Then sCultureInfo = sMODULEglbCultureInfo
        ' The comparison is exact and case-sensitive. Values such as "DE" or "de-DE" therefore get
        ' the English texts.
        Dim bGerman As Boolean = (sCultureInfo = "de")

        Select Case eText
            Case e_TextIdentifier.CHARACTER_ENTERED
                ' If(...) with three arguments evaluates only the chosen branch and returns one of
                ' two literals.
                Return If(bGerman, "Bitte geben Sie nur Ziffern ein.", "Please enter digits only.")
            Case e_TextIdentifier.CHARACTER_ENTERED_HEADER
                Return If(bGerman, "Ungültige Eingabe", "Invalid input")
            Case e_TextIdentifier.LICENSING_ERROR
                Return If(bGerman, "Die Lizenz ist ungültig. Das Programm wird beendet.", "The licence is not valid. The program will close.")
            Case e_TextIdentifier.LICENSING_ERROR_HEADER
                Return If(bGerman, "Lizenzfehler", "Licensing error")
            Case e_TextIdentifier.LICENSE_EXPIRED
                Return If(bGerman, "Keine gültige Lizenz gefunden oder die Lizenz ist abgelaufen. Das Programm wird beendet.", "No valid licence was found or the licence has expired. The program will close.")
            Case e_TextIdentifier.LICENSE_EXPIRED_HEADER
                Return If(bGerman, "Lizenz abgelaufen", "Licence expired")
            Case e_TextIdentifier.PATTERN_DIRECTORY_DOES_NOT_EXIST
                Return If(bGerman, "Das Verzeichnis der Rezeptvorlagen existiert nicht. Bitte prüfen Sie die Optionen.", "The recipe pattern directory does not exist. Please check the options.")
            Case e_TextIdentifier.PATTERN_DIRECTORY_DOES_NOT_EXIST_HEADER
                Return If(bGerman, "Verzeichnis fehlt", "Directory missing")
            Case e_TextIdentifier.PATTERN_FILES_LOAD_ERROR
                Return If(bGerman, "Die Rezeptvorlagen konnten nicht geladen werden.", "The recipe patterns could not be loaded.")
            Case e_TextIdentifier.PATTERN_FILES_LOAD_ERROR_HEADER
                Return If(bGerman, "Fehler beim Laden", "Load error")
            ' The German and English fragments split the sentence at different points because
            ' German puts the verb "löschen" at the end. The English fourth fragment is only the
            ' question mark.
            Case e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_1
                Return If(bGerman, "Wollen Sie wirklich ", "Do you really want to delete ")
            Case e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_2
                Return If(bGerman, " Rezepte von Nummer ", " recipes from number ")
            Case e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_3
                Return If(bGerman, " bis Nummer ", " to number ")
            Case e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_4
                Return If(bGerman, " löschen?", "?")
            Case e_TextIdentifier.REALLY_DELETE_MULTIPLE_RECIPES_HEADER
                Return If(bGerman, "Rezepte löschen", "Delete recipes")
            Case e_TextIdentifier.REALLY_DELETE_RECIPE_1
                Return If(bGerman, "Wollen Sie das Rezept '", "Do you really want to delete the recipe '")
            Case e_TextIdentifier.REALLY_DELETE_RECIPE_2
                ' As with the multiple-delete prompt, the German verb comes after the name and the
                ' English closing is just "'?".
                Return If(bGerman, "' wirklich löschen?", "'?")
            Case e_TextIdentifier.REALLY_DELETE_RECIPE_HEADER
                Return If(bGerman, "Rezept löschen", "Delete recipe")
            Case e_TextIdentifier.RECIPEFILE_NOT_SAVED
                Return If(bGerman, "Das Projekt wurde geändert. Wollen Sie es speichern?", "The project has changed. Do you want to save it?")
            Case e_TextIdentifier.RECIPEFILE_NOT_SAVED_HEADER
                Return If(bGerman, "Projekt nicht gespeichert", "Project not saved")
            Case e_TextIdentifier.RECIPEFILE_COULD_NOT_BE_OPENED_1
                Return If(bGerman, "Die Projektdatei '", "The project file '")
            Case e_TextIdentifier.RECIPEFILE_COULD_NOT_BE_OPENED_2
                Return If(bGerman, "' konnte nicht geöffnet werden.", "' could not be opened.")
            Case e_TextIdentifier.RECIPEFILE_COULD_NOT_BE_OPENED_HEADER
                Return If(bGerman, "Datei nicht gefunden", "File not found")
            Case e_TextIdentifier.RECIPENUMBER_ALREADY_ASSIGNED
                Return If(bGerman, "Diese Rezeptnummer ist schon vergeben.", "This recipe number is already assigned.")
            Case e_TextIdentifier.RECIPENUMBER_ALREADY_ASSIGNED_HEADER
                Return If(bGerman, "Rezeptnummer vergeben", "Recipe number in use")
            Case e_TextIdentifier.RECIPE_DELETE_NOT_ALLOWED
                Return If(bGerman, "Das letzte Rezept eines Projekts kann nicht gelöscht werden.", "The last recipe of a project cannot be deleted.")
            Case e_TextIdentifier.RECIPE_DELETE_NOT_ALLOWED_HEADER
                Return If(bGerman, "Löschen nicht möglich", "Delete not possible")
            Case e_TextIdentifier.RECIPE_FILE_LOAD_ERROR
                Return If(bGerman, "Die Projektdatei konnte nicht geladen werden.", "The project file could not be loaded.")
            ' This caption is the same as the one for PATTERN_FILES_LOAD_ERROR_HEADER. Two
            ' identifiers can carry the same text.
            Case e_TextIdentifier.RECIPE_FILE_LOAD_ERROR_HEADER
                Return If(bGerman, "Fehler beim Laden", "Load error")
            Case e_TextIdentifier.TOO_MANY_RECIPES_TO_DELETE
                Return If(bGerman, "Es können nicht alle Rezepte eines Projekts gelöscht werden. Mindestens ein Rezept muss bleiben.", "All recipes of a project cannot be deleted. At least one recipe must remain.")
            Case e_TextIdentifier.TOO_MANY_RECIPES_TO_DELETE_HEADER
                Return If(bGerman, "Zu viele Rezepte", "Too many recipes")
        End Select
        ' Reached only for an identifier with no Case branch. The caller then gets an empty string
        ' instead of an exception.
        Return ""
    End Function

End Module
