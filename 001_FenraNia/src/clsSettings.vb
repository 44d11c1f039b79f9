Imports System.IO
Imports System.Windows.Forms
Imports System.Globalization
Imports Aspose.License
Imports System.Reflection

''' <summary>
''' Holds the application's user settings and license state in private fields exposed through
''' properties, and moves them between those fields and per-user registry storage through the Visual
''' Basic GetSetting and SaveSetting functions. LoadSettings fills the persisted fields from the
''' registry with defaults, copies the two recipe directories into the variables sMODRecipeDir and
''' sMODRecipePatternDir, probes for the help files, recomputes expert access through
''' ActualizeSettings and raises SettingsChanged with All; SaveSettings writes the same keys back.
''' The two directory setters keep those variables in step and raise their own SettingsChanged
''' values. InitLicensing loads a license file from under InstallDir and caches its custom fields,
''' after which CheckLicense and CheckEdition decide on the license name and edition, so InstallDir
''' should be set, normally by LoadSettings, before licensing is initialized.
''' </summary>
Public Class clsSettings

    'Winhelpfilename containing path information
    Private Const HELPFILE_PATH_GERMAN = "hlp/RMDEHLP.chm"
    ''' <summary>
    ''' Both help file paths are relative; LoadSettings resolves them with Path.GetFullPath, which
    ''' uses the process's current working directory rather than InstallDir, so the files are found
    ''' only when the working directory contains the hlp folder.
    ''' </summary>
    Private Const HELPFILE_PATH_ENGLISH = "hlp/RMENHLP.chm"


#Region "variables to save the applicationsettings"

    ''' <summary>
    ''' Persisted as a Short under the TreeViewRecipeMode key; the members map to 0 and 1 in
    ''' declaration order, so LoadSettings's default "0" selects RECIPES_ONLY_FOR_SELECTED_LANGUAGE.
    ''' </summary>
    Public Enum e_TreeViewRecipeMode
        RECIPES_ONLY_FOR_SELECTED_LANGUAGE
        ALL_RECIPES
    End Enum

    ''' <summary>
    ''' Raised with RecipesDirectory or PatternDirectory by the matching property setters and with
    ''' All at the end of a successful LoadSettings; handlers run synchronously inside those calls.
    ''' </summary>
    Public Event SettingsChanged(ByVal setting As e_SettingsChanged)
    Public Enum e_SettingsChanged
        All
        CultureInfo
        PatternDirectory
        RecipesDirectory
    End Enum

    ''' <summary>
    ''' Index type for the default HelpfilesInstalled property.
    ''' </summary>
    Public Enum e_HelpfileLanguage
        German
        English
    End Enum

    Private oEventHandler As clsEventHandler


    'General settings
    Private sCultureInfo As String = ""
    ''' <summary>
    ''' LoadSettings falls back to "S7200.OPCServer" when the registry holds no value for this key.
    ''' </summary>
    Private sOPCServer As String = ""
    ''' <summary>
    ''' Main form size and position; LoadSettings defaults them to 400 wide and 500 high at 100,100
    ''' when the registry has no value.
    ''' </summary>
    Private iMainHeight As Integer = 0
    Private iMainWidth As Integer = 0
    Private iMainPosX As Integer = 0
    Private iMainPosY As Integer = 0
    Private sRecipeFileDirectory As String = ""
    Private sRecipePatternDirectory As String = ""
    Private bExpertMode As Boolean = False
    Private sExpertModeAuthorization As String = ""
    ''' <summary>
    ''' Holds an e_TreeViewRecipeMode value as a Short so it can be written with CStr and read back
    ''' with CShort.
    ''' </summary>
    Private iTreeViewRecipes As Short = 0
    ''' <summary>
    ''' Derived, not persisted: recomputed by ActualizeSettings from bExpertMode and
    ''' sExpertModeAuthorization.
    ''' </summary>
    Private bExpertAccessGranted As Boolean = False

    ''' <summary>
    ''' Keeps the given handler in oEventHandler, replacing any earlier one.
    ''' </summary>
    Public Function SetEventHandlerClass(ByVal olclEventHandler As clsEventHandler) As Object
        oEventHandler = olclEventHandler
    End Function

    Private sLicenseKey As String = ""
    Private sLicenseName As String = ""
    Private sEditionName As String = ""
    ''' <summary>
    ''' Created by InitLicensing; if construction fails the license names stay empty, so
    ''' CheckLicense takes its Case Else branch and does not touch this object.
    ''' </summary>
    Private oLicense As Licensing
    Private sUrl As String = ""
    Private sMachineName As String = ""
    ''' <summary>
    ''' True until CheckLicense sees a license name other than Evaluation; CheckEdition reads it
    ''' when the edition name is not one of the four known ones.
    ''' </summary>
    Private bIsDash As Boolean = True
    ''' <summary>
    ''' Chooses between the desktop and web branches in CheckLicense and decides whether
    ''' GetLicenseFile builds a path; InitLicensing resets it to False before loading the license.
    ''' </summary>
    Private bIsParentWeb As Boolean = False
    ''' <summary>
    ''' Location of the assembly that constructed this object, captured in New and passed to the
    ''' assembly checks of the Redist and Weboem branches.
    ''' </summary>
    Private sAssemblyFile As String = ""
    Private sLicenseFolder As String = ""
    Private sColorName As String = ""
    Private sLicCompanyName As String = ""
    Private sLicOwnerName As String = ""
    ''' <summary>
    ''' Stays at the Date default until InitLicensing manages to parse the license's ExpiredDate
    ''' field.
    ''' </summary>
    Private dExpiryDate As Date = Nothing
    Private oDefaultPicture As Image = Nothing
    Private bOpenMostRecentProjectAtStartup As Boolean = True
    Private sMostRecentProject As String = ""
    Private bShowRecipeNumberInBrackets As Boolean = True
    Private sActualProjectFilename As String = ""


    ''' <summary>
    ''' Base folder for the license file path built by GetLicenseFile; LoadSettings defaults it to
    ''' Application.StartupPath.
    ''' </summary>
    Private sInstallDir As String = ""
    Private sAppEXE As String = ""
    Private sRestartDir As String = ""
    Private sRestartEXE As String = ""

    Private iSplitter_Main_Vertical As Integer = 0
    Private iSplitter_Right_Horizontal As Integer = 0

    'column sizes in lvItemList
    Private iLVColumnSize_0 As Short = 0
    Private iLVColumnSize_1 As Short = 0
    Private iLVColumnSize_2 As Short = 0
    Private iLVColumnSize_3 As Short = 0
    Private iLVColumnSize_4 As Short = 0
    Private iLVColumnSize_5 As Short = 0
    Private iLVColumnSize_6 As Short = 0
    Private iLVColumnSize_7 As Short = 0
    Private iLVColumnSize_8 As Short = 0
    Private iLVColumnSize_9 As Short = 0

#End Region
    ''' <summary>
    ''' Set only by LoadSettings from File.Exists, so both read False before settings are loaded.
    ''' </summary>
    Private bHelpFilesInstalled_German As Boolean = False
    Private bHelpFilesInstalled_English As Boolean = False
    ''' <summary>
    ''' Default indexed property, so callers can write settings(e_HelpfileLanguage.German); a value
    ''' outside the enum matches no Case and the Boolean result is False.
    ''' </summary>
    Default Public ReadOnly Property HelpfilesInstalled(ByVal eHelpfileLanguage As e_HelpfileLanguage) As Boolean
        Get
            Select Case eHelpfileLanguage
                Case e_HelpfileLanguage.English
                    Return bHelpFilesInstalled_English
                Case e_HelpfileLanguage.German
                    Return bHelpFilesInstalled_German
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Maps indexes 0 to 9 onto the ten column-width fields; any other index reads as 0 (Nothing
    ''' converted to Short) and writing to it changes nothing.
    ''' </summary>
    Public Property LVColumnSize(ByVal iColIdx As Short) As Short
        Get
            Select Case iColIdx
                Case 0 : Return iLVColumnSize_0
                Case 1 : Return iLVColumnSize_1
                Case 2 : Return iLVColumnSize_2
                Case 3 : Return iLVColumnSize_3
                Case 4 : Return iLVColumnSize_4
                Case 5 : Return iLVColumnSize_5
                Case 6 : Return iLVColumnSize_6
                Case 7 : Return iLVColumnSize_7
                Case 8 : Return iLVColumnSize_8
                Case 9 : Return iLVColumnSize_9
                Case Else : Return Nothing
            End Select
        End Get

        Set(ByVal Value As Short)
            Select Case iColIdx
                Case 0 : iLVColumnSize_0 = Value
                Case 1 : iLVColumnSize_1 = Value
                Case 2 : iLVColumnSize_2 = Value
                Case 3 : iLVColumnSize_3 = Value
                Case 4 : iLVColumnSize_4 = Value
                Case 5 : iLVColumnSize_5 = Value
                Case 6 : iLVColumnSize_6 = Value
                Case 7 : iLVColumnSize_7 = Value
                Case 8 : iLVColumnSize_8 = Value
                Case 9 : iLVColumnSize_9 = Value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Splitter distances are persisted under the SplitMV and SplitRH keys, with defaults 165 and
    ''' 185 in LoadSettings.
    ''' </summary>
    Public Property Splitter_Main_Vertical() As Integer
        Get
            Return iSplitter_Main_Vertical
        End Get
        Set(ByVal Value As Integer)
            iSplitter_Main_Vertical = Value
        End Set
    End Property
    Public Property Splitter_Right_Horizontal() As Integer
        Get
            Return iSplitter_Right_Horizontal
        End Get
        Set(ByVal Value As Integer)
            iSplitter_Right_Horizontal = Value
        End Set
    End Property


#Region "Chart Settings"

#End Region

#Region "License Settings"

#End Region

#Region "public properties & functions"


    ''' <summary>
    ''' GetLicenseFile reads this only while InitLicensing runs, so changing it afterwards does not
    ''' reload the license.
    ''' </summary>
    Public Property InstallDir() As String
        Get
            Return sInstallDir
        End Get
        Set(ByVal Value As String)
            sInstallDir = Value
        End Set
    End Property
    ''' <summary>
    ''' AppEXE, RestartDir and RestartEXE are only stored and persisted here; LoadSettings defaults
    ''' them to the running executable's file name, its startup folder and a file inside that
    ''' folder.
    ''' </summary>
    Public Property AppEXE() As String
        Get
            Return sAppEXE
        End Get
        Set(ByVal Value As String)
            sAppEXE = Value
        End Set
    End Property
    Public Property RestartDir() As String
        Get
            Return sRestartDir
        End Get
        Set(ByVal Value As String)
            sRestartDir = Value
        End Set
    End Property
    Public Property RestartEXE() As String
        Get
            Return sRestartEXE
        End Get
        Set(ByVal Value As String)
            sRestartEXE = Value
        End Set
    End Property


    ''' <summary>
    ''' Not written by SaveSettings, unlike MostRecentProject, so it lasts only for the session.
    ''' </summary>
    Property ActualProjectFilename() As String
        Get
            Return sActualProjectFilename
        End Get
        Set(ByVal Value As String)
            sActualProjectFilename = Value
        End Set
    End Property

    Property ShowRecipeNumberInBrackets() As Boolean
        Get
            Return bShowRecipeNumberInBrackets
        End Get
        Set(ByVal Value As Boolean)
            bShowRecipeNumberInBrackets = Value
        End Set
    End Property

    Public Property MostRecentProject() As String
        Get
            Return sMostRecentProject
        End Get
        Set(ByVal Value As String)
            sMostRecentProject = Value
        End Set
    End Property

    Public Property OpenMostRecentProjectAtStartup() As Boolean
        Get
            Return bOpenMostRecentProjectAtStartup
        End Get
        Set(ByVal Value As Boolean)
            bOpenMostRecentProjectAtStartup = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept in memory only; neither LoadSettings nor SaveSettings touches it.
    ''' </summary>
    Public Property DefaultPicture() As Image
        Get
            Return oDefaultPicture
        End Get
        Set(ByVal Value As Image)
            oDefaultPicture = Value
        End Set
    End Property


    ''' <summary>
    ''' ExpiryDate and the license name, edition, company and owner properties are read-only and
    ''' filled by InitLicensing from the license file's custom fields; they stay empty or at their
    ''' defaults when that fails.
    ''' </summary>
    Public ReadOnly Property ExpiryDate() As Date
        Get
            Return dExpiryDate
        End Get
    End Property

    ''' <summary>
    ''' Kept in memory only; neither LoadSettings nor SaveSettings persists it.
    ''' </summary>
    Public Property LicenseKey() As String
        Get
            Return sLicenseKey
        End Get
        Set(ByVal Value As String)
            sLicenseKey = Value
        End Set

    End Property

    Public ReadOnly Property LicenseName() As String
        Get
            Return sLicenseName
        End Get
    End Property

    Public ReadOnly Property EditionName() As String
        Get
            Return sEditionName
        End Get
    End Property

    Public ReadOnly Property LicCompanyName() As String
        Get
            Return sLicCompanyName
        End Get
    End Property
    Public ReadOnly Property LicOwnerName() As String
        Get
            Return sLicOwnerName
        End Get
    End Property

    ''' <summary>
    ''' Reflects the last ActualizeSettings run, so setting ExpertMode or ExpertModeAuthorization
    ''' does not change it until ActualizeSettings is called again.
    ''' </summary>
    Public ReadOnly Property ExpertAccessGranted() As Boolean
        Get
            Return bExpertAccessGranted
        End Get
    End Property

    Public Property ExpertModeAuthorization() As String
        Get
            Return sExpertModeAuthorization
        End Get
        Set(ByVal password As String)
            sExpertModeAuthorization = password
        End Set
    End Property

    ''' <summary>
    ''' The Short backing field is widened to the enum on read and narrowed on write through
    ''' implicit conversion, which compiles only with Option Strict off.
    ''' </summary>
    Public Property TreeViewRecipeMode() As e_TreeViewRecipeMode
        Get
            Return iTreeViewRecipes
        End Get
        Set(ByVal Value As e_TreeViewRecipeMode)
            iTreeViewRecipes = Value
        End Set
    End Property

    Public Property ExpertMode() As Boolean
        Get
            Return bExpertMode
        End Get
        Set(ByVal Value As Boolean)
            bExpertMode = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter copies the value into sMODRecipeDir before raising RecipesDirectory, so handlers
    ''' already see both in step; LoadSettings assigns the field directly and raises All instead.
    ''' </summary>
    Public Property RecipeFileDirectory() As String
        Get
            Return sRecipeFileDirectory
        End Get
        Set(ByVal Value As String)
            sRecipeFileDirectory = Value
            sMODRecipeDir = sRecipeFileDirectory
            RaiseEvent SettingsChanged(e_SettingsChanged.RecipesDirectory)
        End Set
    End Property


    ''' <summary>
    ''' Same pattern as RecipeFileDirectory, keeping sMODRecipePatternDir in step and raising
    ''' PatternDirectory.
    ''' </summary>
    Public Property RecipePatternDirectory() As String
        Get
            Return sRecipePatternDirectory
        End Get
        Set(ByVal Value As String)
            sRecipePatternDirectory = Value
            sMODRecipePatternDir = sRecipePatternDirectory
            RaiseEvent SettingsChanged(e_SettingsChanged.PatternDirectory)
        End Set
    End Property


    Public Property MainFormHeight() As Integer
        Get
            Return iMainHeight
        End Get
        Set(ByVal Value As Integer)
            iMainHeight = Value
        End Set
    End Property

    Public Property MainFormWidth() As Integer
        Get
            Return iMainWidth
        End Get
        Set(ByVal Value As Integer)
            iMainWidth = Value
        End Set
    End Property

    Public Property MainFormPosX() As Integer
        Get
            Return iMainPosX
        End Get
        Set(ByVal Value As Integer)
            iMainPosX = Value
        End Set
    End Property

    Public Property MainFormPosY() As Integer
        Get
            Return iMainPosY
        End Get
        Set(ByVal Value As Integer)
            iMainPosY = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as text; LoadSettings defaults it to the two-letter ISO language of
    ''' Application.CurrentCulture, for example "de" under a German culture. The setter raises no
    ''' event.
    ''' </summary>
    Public Property CultureInfo() As String
        Get
            Return sCultureInfo
        End Get
        Set(ByVal Value As String)
            sCultureInfo = Value
        End Set
    End Property

    Public Property OPCServer() As String
        Get
            Return sOPCServer
        End Get
        Set(ByVal Value As String)
            sOPCServer = Value
        End Set
    End Property

    Public Sub ActualizeLicenses()

    End Sub

    ''' <summary>
    ''' Expert access needs both ExpertMode on and a non-empty authorization string; the string's
    ''' content is not compared with anything here. For example, ExpertMode True with "" gives
    ''' False, and ExpertMode False with any string also gives False.
    ''' </summary>
    Public Sub ActualizeSettings()

        If (bExpertMode And Not sExpertModeAuthorization = "") Then
            bExpertAccessGranted = True
        Else
            bExpertAccessGranted = False

        End If

    End Sub

    ''' <summary>
    ''' Returns True only if every registry read and conversion succeeds. GetSetting returns the
    ''' given default when a key is missing, but a stored value that CInt, CShort or CBool cannot
    ''' convert throws; the Catch then returns False, fields read before that point keep their new
    ''' values, later ones keep their old ones, and no SettingsChanged is raised.
    ''' </summary>
    Public Function LoadSettings() As Boolean

        Dim bReturn As Boolean = True

        Try
            ' Every key lives under one application name and the GlobalSettings section, matching
            ' the keys SaveSettings writes.
            sCultureInfo = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "CultureInfo", Application.CurrentCulture.TwoLetterISOLanguageName)
            sOPCServer = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "OPCServer", "S7200.OPCServer")
            iMainWidth = CInt(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormWidth", "400"))
            iMainHeight = CInt(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormHeight", "500"))
            iMainPosX = CInt(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormPosX", "100"))
            iMainPosY = CInt(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormPosY", "100"))
            sRecipeFileDirectory = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipeFileDirectory", "C:\")
            sRecipePatternDirectory = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory", "C:\")
            ' CBool accepts "false" and "true" as well as the "False" and "True" that CStr
            ' produces in SaveSettings, so saved flags round-trip.
            bExpertMode = CBool(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode", "false"))
            iTreeViewRecipes = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "TreeViewRecipeMode", "0"))
            sExpertModeAuthorization = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertModeAuthorization", "")
            bOpenMostRecentProjectAtStartup = CBool(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "OpenMostRecentProjectAtStartup", "true"))
            sMostRecentProject = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "MostRecentProject", "")
            bShowRecipeNumberInBrackets = CBool(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "ShowRecipeNumberInBrackets", "true"))
            sInstallDir = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "InstallDir", Application.StartupPath)

            Dim sExecutableName As String
            Dim s() As String

            ' Splitting on backslash and taking the last element gives the file name, e.g.
            ' C:\Apps\rm.exe yields rm.exe, which becomes the AppEXE default.
            sExecutableName = Application.ExecutablePath
            s = Split(sExecutableName, "\")
            sExecutableName = s(UBound(s))
            sAppEXE = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "AppEXE", sExecutableName)
            sRestartDir = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartDir", Application.StartupPath)
            sRestartEXE = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartEXE", IO.Path.Combine(Application.StartupPath, "MelvaRio.exe"))


            iSplitter_Main_Vertical = CInt(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "SplitMV", "165"))
            iSplitter_Right_Horizontal = CInt(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "SplitRH", "185"))

            ' Only the first three columns get a nonzero default width of 150; columns 3 to 9
            ' default to 0.
            iLVColumnSize_0 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_0", "150"))
            iLVColumnSize_1 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_1", "150"))
            iLVColumnSize_2 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_2", "150"))
            iLVColumnSize_3 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_3", "0"))
            iLVColumnSize_4 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_4", "0"))
            iLVColumnSize_5 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_5", "0"))
            iLVColumnSize_6 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_6", "0"))
            iLVColumnSize_7 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_7", "0"))
            iLVColumnSize_8 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_8", "0"))
            iLVColumnSize_9 = CShort(GetSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_9", "0"))


            'synchronize global modvars and class variables
            sMODRecipeDir = sRecipeFileDirectory
            sMODRecipePatternDir = sRecipePatternDirectory


            'Find help file paths
            Dim sHelpFilePathGerman As String
            Dim sHelpFilePathEnglish As String
            ' GetFullPath does not check existence; File.Exists below decides, and a missing file
            ' sets the flag to False rather than leaving an earlier True.
            sHelpFilePathGerman = System.IO.Path.GetFullPath(HELPFILE_PATH_GERMAN)
            sHelpFilePathEnglish = System.IO.Path.GetFullPath(HELPFILE_PATH_ENGLISH)

            If IO.File.Exists(sHelpFilePathGerman) Then bHelpFilesInstalled_German = True Else bHelpFilesInstalled_German = False
            If IO.File.Exists(sHelpFilePathEnglish) Then bHelpFilesInstalled_English = True Else bHelpFilesInstalled_English = False

            ' Runs after bExpertMode and sExpertModeAuthorization are loaded so
            ' ExpertAccessGranted matches them before listeners are notified.
            ActualizeSettings()

            ' Raised last so handlers see every field, the sMOD directory variables and the help
            ' flags already updated.
            RaiseEvent SettingsChanged(e_SettingsChanged.All)


        Catch
            bReturn = False
        End Try

        Return bReturn

    End Function

    ''' <summary>
    ''' Writes the same keys LoadSettings reads; the help flags, ExpertAccessGranted and the license
    ''' fields are derived at run time and are not stored. An exception stops writing at that key
    ''' and returns False, leaving the keys before it already saved.
    ''' </summary>
    Public Function SaveSettings() As Boolean

        Dim bReturn = True

        Try

            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "CultureInfo", sCultureInfo)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "OPCServer", sOPCServer)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormWidth", CStr(iMainWidth))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormHeight", CStr(iMainHeight))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormPosX", CStr(iMainPosX))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MainFormPosY", CStr(iMainPosY))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipeFileDirectory", sRecipeFileDirectory)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RecipePatternDirectory", sRecipePatternDirectory)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertMode", CStr(bExpertMode))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "TreeViewRecipeMode", CStr(iTreeViewRecipes))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ExpertModeAuthorization", sExpertModeAuthorization)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "MostRecentProject", sMostRecentProject)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "ShowRecipeNumberInBrackets", CStr(bShowRecipeNumberInBrackets))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "OpenMostRecentProjectAtStartup", CStr(bOpenMostRecentProjectAtStartup))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "InstallDir", sInstallDir)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "AppEXE", sAppEXE)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartDir", sRestartDir)
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "RestartEXE", sRestartEXE)

            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "SplitRH", CStr(iSplitter_Right_Horizontal))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "SplitMV", CStr(iSplitter_Main_Vertical))

            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_0", CStr(iLVColumnSize_0))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_1", CStr(iLVColumnSize_1))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_2", CStr(iLVColumnSize_2))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_3", CStr(iLVColumnSize_3))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_4", CStr(iLVColumnSize_4))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_5", CStr(iLVColumnSize_5))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_6", CStr(iLVColumnSize_6))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_7", CStr(iLVColumnSize_7))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_8", CStr(iLVColumnSize_8))
            SaveSetting("RenreLor Recipe Manager", "GlobalSettings", "LVColumnSize_9", CStr(iLVColumnSize_9))


        Catch
            bReturn = False
        End Try

        Return bReturn

    End Function

    ''' <summary>
    ''' Returns True when the cached license name's branch passes its checks and False for an
    ''' unknown or empty name. In the Evaluation and Full branches each check assigns bResult in
    ''' turn inside one Try, so the outcome is the value from the last check that ran, and any
    ''' exception becomes False. The other branches chain checks with And, which evaluates every
    ''' operand, and have no Try, so an exception from a check reaches the caller. Each named branch
    ''' also sets bIsDash, which CheckEdition reads.
    ''' </summary>
    Public Function CheckLicense() As Boolean

        Dim bNeeded As Boolean = False
        Dim bResult As Boolean = False

        Select Case LicenseName

            Case "Evaluation" 'Standard license, no customization possible!
                bIsDash = True
                Try
                    bResult = oLicense.CheckCompany()
                    bResult = oLicense.CheckProduct()
                    bResult = oLicense.CheckVersion()
                    bResult = oLicense.CheckExpiry()
                Catch ex As Exception
                    bResult = False
                End Try

                If bResult = True Then bNeeded = True

            Case "Full"     'License without product key, including Company and owner name for excel table and chart
                bIsDash = False
                Try
                    bResult = oLicense.CheckCompany()
                    bResult = oLicense.CheckProduct()
                    bResult = oLicense.CheckVersion()
                    bResult = oLicense.CheckOwnerName()
                    bResult = oLicense.CheckOrganizationName()
                Catch ex As Exception
                    bResult = False
                End Try
                ' A Full license counts only when bIsParentWeb is False.
                If bIsParentWeb = False Then
                    If bResult = True Then bNeeded = True
                End If

            Case "Webform"
                bIsDash = False
                If bIsParentWeb _
                                    And oLicense.CheckCompany() _
                                    And oLicense.CheckProduct() _
                                    And oLicense.CheckVersion() _
                                    And oLicense.CheckOwnerName() _
                                    And oLicense.CheckOrganizationName() Then

                    bNeeded = True
                End If

                '########## not used until now, just in case 
            Case "Website"
                bIsDash = False
                If bIsParentWeb _
                                    And oLicense.CheckCompany() _
                                    And oLicense.CheckProduct() _
                                    And oLicense.CheckVersion() _
                                    And oLicense.CheckDomainNames(sUrl) Then

                    bNeeded = True
                End If

            Case "Webserver"
                bIsDash = False
                If bIsParentWeb _
                                    And oLicense.CheckCompany() _
                                    And oLicense.CheckProduct() _
                                    And oLicense.CheckVersion() _
                                    And oLicense.CheckCPUs() _
                                    And oLicense.CheckIpAddresses(sMachineName) Then

                    bNeeded = True
                End If

            Case "Redist"
                bIsDash = False
                ' Redist is the only named branch besides Full that requires bIsParentWeb to be
                ' False.
                If Not bIsParentWeb _
                                    And oLicense.CheckCompany() _
                                    And oLicense.CheckProduct() _
                                    And oLicense.CheckVersion() _
                                    And oLicense.CheckAssemblyCompany(sAssemblyFile) _
                                    And oLicense.CheckAssemblyProduct(sAssemblyFile) _
                                    And oLicense.CheckAssemblyVersion(sAssemblyFile) Then

                    bNeeded = True
                End If

            Case "Weboem"
                bIsDash = False
                If bIsParentWeb _
                                    And oLicense.CheckCompany() _
                                    And oLicense.CheckProduct() _
                                    And oLicense.CheckVersion() _
                                    And oLicense.CheckAssemblyCompany(sAssemblyFile) _
                                    And oLicense.CheckAssemblyProduct(sAssemblyFile) _
                                    And oLicense.CheckAssemblyVersion(sAssemblyFile) Then

                    bNeeded = True
                End If

            Case Else 'Must be an DASH-license without name in License-string
                bNeeded = False

        End Select

        Return bNeeded

    End Function

    ''' <summary>
    ''' The four listed edition names pass without action; for any other name the path taken depends
    ''' on bIsDash as set by the last CheckLicense, so CheckLicense should run first.
    ''' </summary>
    Public Function CheckEdition() As String

        Select Case EditionName

            Case "Basic Edition", "Standard Edition", "Professional Edition", "Enterprise Edition"
                'Ok, do nothing!

            Case Else
                If Not bIsDash Then Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' Resets to the desktop case, builds the license file path, loads the license and caches its
    ''' custom fields; any failure there returns early, leaving the names empty and dExpiryDate
    ''' unchanged. It then parses ExpiredDate with CDate and, if that fails, retries after
    ''' translating German month names to English.
    ''' </summary>
    Public Sub InitLicensing()

        bIsParentWeb = False

        Dim bGetDate As Boolean
        ' Evaluated after bIsParentWeb is reset, so GetLicenseFile takes its path-building branch.
        Dim sLicFilePath As String = GetLicenseFile()
        Dim sOwnerName As String = ""
        Dim sDate As String = ""

        Try
            oLicense = New Licensing("YOUR_LICENSE_PUBLIC_KEY", sLicFilePath)
            sLicenseName = oLicense.GetCustomLicenseField("LicenseName")
            sEditionName = oLicense.GetCustomLicenseField("EditionName")

            sLicCompanyName = oLicense.GetCustomLicenseField("OrganizationName")
            sLicOwnerName = oLicense.GetCustomLicenseField("OwnerName")
            sDate = oLicense.GetCustomLicenseField("ExpiredDate")

        Catch
            Return
        End Try

        bGetDate = True

        Try
            ' CDate parses under the current culture, so the same text can succeed on one system
            ' and fail on another; failure only clears bGetDate here.
            dExpiryDate = CDate(sDate)
        Catch
            bGetDate = False
        End Try

        'German month names lead to an error with CDate, so replace first
        If Not bGetDate Then
            Try
                ' Replacements run over the whole string in calendar order, so a field whose month
                ' is written Oktober ends up with October; names spelled the same in both
                ' languages are replaced by themselves. If CDate still fails, the empty Catch
                ' leaves dExpiryDate unchanged.
                sDate = sDate.Replace("Januar", "January")
                sDate = sDate.Replace("Februar", "February")
                sDate = sDate.Replace("März", "March")
                sDate = sDate.Replace("April", "April")
                sDate = sDate.Replace("Mai", "May")
                sDate = sDate.Replace("Juni", "June")
                sDate = sDate.Replace("Juli", "July")
                sDate = sDate.Replace("August", "August")
                sDate = sDate.Replace("September", "September")
                sDate = sDate.Replace("Oktober", "October")
                sDate = sDate.Replace("November", "November")
                sDate = sDate.Replace("Dezember", "December")
                dExpiryDate = CDate(sDate)
                ' Writes the translated text back to the license object only after CDate has
                ' parsed it, so the stored field is left alone when parsing fails.
                oLicense.SetCustomLicenseField("ExpiredDate", sDate)
            Catch
            End Try
        End If


    End Sub

    Private Function Illegalize() As String

        Return "You can't draw anything. "

    End Function


    ''' <summary>
    ''' Builds InstallDir plus \License\bvmrm.lic, e.g. InstallDir C:\RM gives
    ''' C:\RM\License\bvmrm.lic, and an empty InstallDir gives \License\bvmrm.lic. When bIsParentWeb
    ''' is True no Return runs and the function yields Nothing.
    ''' </summary>
    Private Function GetLicenseFile() As String

        Dim path As String = ""

        If bIsParentWeb = False Then
            path = sInstallDir
            path &= "\License"
            path &= "\bvmrm.lic"
            Return path
        End If


    End Function

#End Region

#Region "Constructor & destructor"

    ''' <summary>
    ''' GetCallingAssembly is read here, so sAssemblyFile is the location of whichever assembly's
    ''' code created this object, and creating it from a different assembly changes what the Redist
    ''' and Weboem assembly checks compare against.
    ''' </summary>
    Public Sub New()

        sLicenseFolder = ""
        sUrl = ""
        sMachineName = ""
        'no web assemblies 
        Dim oAssembly As Reflection.Assembly = Assembly.GetCallingAssembly()
        sAssemblyFile = oAssembly.Location

    End Sub

#End Region

End Class
