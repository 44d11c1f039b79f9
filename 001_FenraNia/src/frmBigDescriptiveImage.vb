Option Explicit On 

Partial Public Class frmBigDescriptiveImage
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


    ''' <summary>
    ''' The getter returns the image currently held by picDescriptiveImage, so it reflects any image
    ''' assigned directly to that control.
    ''' </summary>
    Public Property DescriptiveImage() As Image
        ' *******************************************************************************
        ' * PROJECT : EVVARO Recipe Manager
        ' * PURPOSE : This property sets the descriptive image that will be displayed
        ' *           on the form
        ' *
        ' ******************************************************************************
        Get
            Dim myImage As Image

            myImage = Me.picDescriptiveImage.Image
            DescriptiveImage = myImage

        End Get
        Set(ByVal B_DescriptiveImage As Image)
            ' The designer sets this box to StretchImage, so the image fills the whole area and
            ' its proportions are not kept.
            Me.picDescriptiveImage.Image = B_DescriptiveImage
        End Set
    End Property


Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.Close()
End Sub

End Class
