Module modMain

    ''' <summary>
    ''' Shows the splash screen until its timer closes it, then runs the main window with the
    ''' first command-line argument as the project to open.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        Dim oSplash As New frmSplash
        oSplash.ShowDialog()

        Dim oMain As New frmMain
        If args.Length > 0 Then oMain.InitRecipeFile = args(0)
        ' Run modally: Mono's Application.Run fails on a main form that its Load closes, as the
        ' refused licence check does, while ShowDialog ends cleanly.
        oMain.ShowDialog()
    End Sub

End Module
