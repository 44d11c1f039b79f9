' Builds the application's main window and its startup state. The constructor creates the settings
' and global-method objects, gives the settings object the shared event handler, loads the
' settings, and applies the stored culture to the UI thread. It then initialises licensing,
' creates the options form, copies the culture name into a module-level variable, and only then
' builds the controls. The fields after the designer region hold the state that the form's
' handlers share: the recipe collection, the field being edited, the edit and key flags, search
' results, and the recipe file to open first.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Resources
Imports System.Threading
Imports System.Globalization
Imports System.Drawing.Printing


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The order of steps matters here. Settings must be loaded before the culture is read from
    ''' them. The culture is set on the thread before InitializeComponent, so any
    ''' CurrentUICulture-based resource lookup from this point on sees the loaded language rather
    ''' than the system default.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' In VB, field initialisers run right after MyBase.New, so EventHandler below already
        ' exists when it is passed to the settings object two lines down.
        o_Settings = New clsSettings
        o_GlobalMethods = New clsGlobalMethods

        ' The handler is handed over before LoadSettings, so the settings object already holds it
        ' while loading runs.
        o_Settings.SetEventHandlerClass(EventHandler)
        o_Settings.LoadSettings()

        ' A culture name that .NET does not recognise makes the CultureInfo constructor throw,
        ' which aborts construction of the main form.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(o_Settings.CultureInfo)

        'LICENSING INIT
        o_Settings.InitLicensing()
        'LICENSING INIT

        OptionsForm = New frmOptions

        ' Copying the culture name into the module variable lets the module's message code pick
        ' the language without needing a reference to this form.
        modLangSpecificMassages.sMODULEglbCultureInfo = o_Settings.CultureInfo

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing = True). On the
        ' finaliser path they are left alone. components stays Nothing when the designer created
        ' nothing that needs disposing.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form cleanup runs on both paths, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents pan_Main As System.Windows.Forms.Panel
    Friend WithEvents pan_Left As System.Windows.Forms.Panel
    Friend WithEvents split_Main_Vertical As System.Windows.Forms.Splitter
    Friend WithEvents pan_Right As System.Windows.Forms.Panel
    Friend WithEvents menu_Main As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents tbbtn_New As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbtn_Load As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbtn_Save As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbtn_Sep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbtn_Print As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbtn_Sep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbtn_Connect As System.Windows.Forms.ToolBarButton
    Friend WithEvents tree_Recipes As System.Windows.Forms.TreeView
    Friend WithEvents ofd_RecipesFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfd_RecipesFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents menu_TreeContext As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents tbbtn_Sep3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents il_Toolbar_Big As System.Windows.Forms.ImageList
    Friend WithEvents panDataField As System.Windows.Forms.Panel
    Friend WithEvents txt_RecipeDataField As System.Windows.Forms.TextBox
    Friend WithEvents btnApplyData As System.Windows.Forms.Button
    Friend WithEvents pan_Right_Top As System.Windows.Forms.Panel
    Friend WithEvents lv_RecipeData As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents colField As System.Windows.Forms.ColumnHeader
    Friend WithEvents colData As System.Windows.Forms.ColumnHeader
    Friend WithEvents Split_Right_Horizontal As System.Windows.Forms.Splitter
    Friend WithEvents pan_Right_Bottom As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents pic_RecipeGfx As System.Windows.Forms.PictureBox
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents menu_ListViewContext As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents ofd_DescriptiveImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfd_ExportRecipes As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents ofd_ImportRecipes As System.Windows.Forms.OpenFileDialog
    Friend WithEvents panDescription As System.Windows.Forms.Panel
    Friend WithEvents txtRecipeDescription As System.Windows.Forms.TextBox
    Friend WithEvents colRange As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuTreeContext_ChangeRecipeNumber As System.Windows.Forms.MenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents pan_LeftTools As System.Windows.Forms.Panel
    Friend WithEvents tbbtn_OneNewRecipe As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBar_Recipes As System.Windows.Forms.ToolBar
    Friend WithEvents tbbtn_MultipleNewRecipes As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mnuMain_NewProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_LoadProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_SaveProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTreeContext_ChangeRecipeName As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_SaveAsProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_CloseProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_ImportProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_ExportProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_PrintProject As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_LastOpened As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_QuitApplication As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_ShowSettings As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_OPCItems As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_DirectAccess As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTreeContext_DeleteRecipe As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_HelpContent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_HelpIndex As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain_AppInfo As System.Windows.Forms.MenuItem
    Friend WithEvents tbbtn_DeleteMultipleRecipes As System.Windows.Forms.ToolBarButton
    Friend WithEvents picDummy As System.Windows.Forms.PictureBox
    Friend WithEvents tbbtn_DeleteSelectedRecipe As System.Windows.Forms.ToolBarButton
    Friend WithEvents mnuTreeContext_NewRecipe As System.Windows.Forms.MenuItem
#End Region

    Friend WithEvents tbbtn_Search As System.Windows.Forms.ToolBarButton
    Friend WithEvents mnuMain_Search As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The constructor leaves this Nothing, so code that uses it must not assume a project is
    ''' loaded.
    ''' </summary>
    Private o_RecipeCollection As clsRecipeCollection
    ''' <summary>
    ''' Declared WithEvents with New, so its events can be handled through Handles clauses, and it
    ''' is created before the constructor body runs.
    ''' </summary>
    Private WithEvents EventHandler As New clsEventHandler
    Private sHeader As String = "RenreLor Recipe Manager"
    Private o_GlobalMethods As clsGlobalMethods
    ''' <summary>
    ''' Starts False and marks whether a recipe-number edit is in progress.
    ''' </summary>
    Private bRecipeNumberEdit As Boolean = False
    ''' <summary>
    ''' This is a VB Collection, so its items are indexed from 1, not 0.
    ''' </summary>
    Private glbTestTagCollection As Collection = New Collection()
    ''' <summary>
    ''' Starts as an empty string and can only be changed through the InitRecipeFile property.
    ''' </summary>
    Private sInitRecipeFile As String = ""
    ''' <summary>
    ''' Starts empty. It keeps a copy of the recipe description text, so the current text can be
    ''' compared with its earlier value.
    ''' </summary>
    Private sPreviousRecipeDescrText As String = ""
    ''' <summary>
    ''' Nothing until a recipe field is chosen for editing, so readers of this field must check for
    ''' Nothing first.
    ''' </summary>
    Private oActEditField As clsField = Nothing

    ''' <summary>
    ''' Starts False. It is a form-wide switch for key interception, shared by the form's handlers.
    ''' </summary>
    Private bInterceptKey As Boolean = False

    ''' <summary>
    ''' Assigned in the constructor after licensing is initialised. WithEvents lets this form handle
    ''' the options form's events.
    ''' </summary>
    Private WithEvents OptionsForm As frmOptions

    ''' <summary>
    ''' WithEvents lets this form react to events raised by the settings object. It is the first
    ''' object the constructor creates.
    ''' </summary>
    Private WithEvents o_Settings As clsSettings

    ''' <summary>
    ''' Created empty with the form. It holds search results between calls, so handlers can read
    ''' them later.
    ''' </summary>
    Private coSearchResults As New Collection

#Region " PROPERTIES "


    REM*******************************************************************
    REM PROPERTIES
    REM*******************************************************************
    Public Property InitRecipeFile() As String
        Get
            ' Returns the stored path unchanged, and an empty string if nothing was set.
            Return sInitRecipeFile
        End Get
        Set(ByVal Value As String)
            ' The value is stored as given, with no check that the file exists.
            sInitRecipeFile = Value
        End Set
    End Property
#End Region

End Class
