Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The main window as Sub Main creates it. Its Load runs the program's licence check, which the
''' licence stand-in refuses; the harness closes that message and cancels the close that follows,
''' so that a test goes on behind the check.
''' </summary>
Public Class MainHarness
    Inherits frmMain

    Private bLicenceRefused As Boolean = False

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        If Not bLicenceRefused Then
            bLicenceRefused = True
            e.Cancel = True
            Return
        End If
        MyBase.OnClosing(e)
    End Sub

    Public Function CallPrivate(ByVal sMethod As String, ParamArray args() As Object) As Object
        Return GetType(frmMain).InvokeMember(sMethod, BindingFlags.InvokeMethod Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance, Nothing, Me, args)
    End Function

    Public Function Field(ByVal sName As String) As Object
        Return GetType(frmMain).GetField(sName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Me)
    End Function

    Public Function SelectedText() As String
        Return tree_Recipes.SelectedNode.Text
    End Function

    Public Function RecipeNames() As String
        Return String.Join(", ", tree_Recipes.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
    End Function
End Class

''' <summary>
''' Answers every message box the program shows while a test runs, and keeps its text.
''' </summary>
Public Class MessageCloser
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents oTimer As New Timer With {.Interval = 50}

    Public Sub New()
        oTimer.Start()
    End Sub

    Private Sub oTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles oTimer.Tick
        For Each oForm As Form In Application.OpenForms
            If oForm.GetType().Name = "MessageBoxForm" AndAlso oForm.Visible Then
                Messages.Add(CStr(oForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oForm)))
                oForm.DialogResult = Answer
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        oTimer.Dispose()
    End Sub
End Class

Public Module UiHelper

    ''' <summary>
    ''' Creates the main window as Sub Main does and shows it.
    ''' </summary>
    Public Function StartMain(ByVal oCloser As MessageCloser, Optional ByVal sInitFile As String = "") As MainHarness
        Dim oMain As New MainHarness
        oMain.InitRecipeFile = sInitFile
        oMain.Show()
        Application.DoEvents()
        Return oMain
    End Function

    ''' <summary>
    ''' A copy of the sample project (three recipes) in a folder of its own.
    ''' </summary>
    Public Function SampleProject() As String
        Dim sDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(sDir)
        Dim sFile As String = IO.Path.Combine(sDir, "sample.rfl")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "sample.rfl"), sFile)
        Return sFile
    End Function

    ''' <summary>
    ''' Runs oOpen, which shows a modal dialog; once the dialog is up, hands it to oInDialog and
    ''' closes it, unless oInDialog closed it already.
    ''' </summary>
    Public Sub WithModal(ByVal oOpen As Action, ByVal oInDialog As Action(Of Form))
        Dim oTimer As New Timer With {.Interval = 100}
        Dim oOpenForms As New List(Of Form)
        For Each oForm As Form In Application.OpenForms
            oOpenForms.Add(oForm)
        Next
        AddHandler oTimer.Tick, Sub()
                                    For Each oForm As Form In Application.OpenForms
                                        If Not oOpenForms.Contains(oForm) AndAlso oForm.Modal AndAlso oForm.GetType().Name <> "MessageBoxForm" Then
                                            oTimer.Stop()
                                            oInDialog(oForm)
                                            If oForm.Visible Then oForm.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        oTimer.Start()
        oOpen()
        oTimer.Dispose()
    End Sub

    ''' <summary>
    ''' Runs oOpen, which shows the file dialog oDialog, and answers it with sFile, or cancels it
    ''' when sFile is Nothing.
    ''' </summary>
    Public Sub WithFileDialog(ByVal oDialog As FileDialog, ByVal sFile As String, ByVal oOpen As Action)
        Dim oTimer As New Timer With {.Interval = 100}
        Dim oFlags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim iTries As Integer = 0
        AddHandler oTimer.Tick, Sub()
                                    Dim oForm As Form = CType(GetType(FileDialog).GetField("form", oFlags).GetValue(oDialog), Form)
                                    If oForm Is Nothing OrElse Not oForm.Visible Then Return
                                    If sFile Is Nothing Then
                                        CType(GetType(FileDialog).GetField("cancelButton", oFlags).GetValue(oDialog), Button).PerformClick()
                                        Return
                                    End If
                                    ' The first answer may only change into the file's folder.
                                    iTries += 1
                                    CType(GetType(FileDialog).GetField("fileNameComboBox", oFlags).GetValue(oDialog), ComboBox).Text = If(iTries = 1, sFile, IO.Path.GetFileName(sFile))
                                    CType(GetType(FileDialog).GetField("openSaveButton", oFlags).GetValue(oDialog), Button).PerformClick()
                                End Sub
        oTimer.Start()
        oOpen()
        oTimer.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the message loop for a while, so that timers and message boxes are served.
    ''' </summary>
    Public Sub Pump(Optional ByVal iMilliseconds As Integer = 200)
        Dim dEnd As Date = Now.AddMilliseconds(iMilliseconds)
        Do While Now < dEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
