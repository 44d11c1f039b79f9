Public Class frmDirectAccess

    ''' <summary>
    ''' InitializeComponent creates the buttons, and assigning them attaches the Handles click
    ''' handlers below.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Close disposes a modeless form but only hides one shown with ShowDialog.
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
