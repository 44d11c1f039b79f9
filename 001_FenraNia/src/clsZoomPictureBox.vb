''' <summary>
''' Expands the PictureBox so that you can set different SizeModes
''' </summary>
Public Class clsZoomPictureBox
    Inherits System.Windows.Forms.PictureBox

#Region " SizeModes "


    ''' <summary>
    ''' The first four values keep the same numbers as PictureBoxSizeMode (0 to 3), since the setter
    ''' passes them straight to the base. The two zoom modes must stay last because the code tests
    ''' for them with "&lt; ZoomImageAlways".
    ''' </summary>
    Public Enum SizeModes
        Normal                      ' Like the standard picture box.
        StretchImage                ' Like a standard box with the StretchImage property.
        AutoSize                    ' Like a standard box with the AutoSize property.
        CenterImage                 ' Like a standard box with the CenterImage property.
        ZoomImageAlways             ' Zoom the image such that it always fills the picture box.
        ZoomImageUntilNormalSize    ' Zoom any larger image down to fill the picture box, but do not expand any image smaller than the PictureBox.
    End Enum

#End Region

#Region " Fields "


    Private VSizeMode As SizeModes = SizeModes.Normal

#End Region

#Region " Properties "


    ''' <summary>
    ''' Causes any contained image to be resized according to the current
    ''' SizeMode setting.
    ''' </summary>
    Public Shadows Property SizeMode() As SizeModes
        Get
            SizeMode = Me.VSizeMode
        End Get
        Set(ByVal Value As SizeModes)
            Me.VSizeMode = Value
            ' Only the standard modes go to the base. Zoom modes leave the base at Normal and are
            ' drawn in OnPaint.
            If Value < SizeModes.ZoomImageAlways Then
                MyBase.SizeMode() = Value
            Else
                ' sets the standard sizemode to normal, because the image is manually
                ' drawn via the OnPaint-method.
                MyBase.SizeMode() = CType(SizeModes.Normal, PictureBoxSizeMode)
            End If

            Me.Refresh()
        End Set
    End Property

#End Region

#Region " Methods "

    ''' <summary>
    ''' Overrides the OnPaint method of the picture box.
    ''' </summary>
    ''' <param name="pe"></param>
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)

        Dim myImage As Image

        ' With no image nothing is drawn and the base OnPaint, which raises Paint, is skipped.
        If Me.Image Is Nothing Then
            Exit Sub
        End If
        If Me.VSizeMode < SizeModes.ZoomImageAlways Then
            ' Paint as usual.
            MyBase.OnPaint(pe)
        Else
            ' Zoom while painting.
            myImage = Me.Image
            ' Determine landscape or portrait.
            If Me.Width / Me.Height < myImage.Width / myImage.Height Then
                ' Following code for portrait:
                If Me.VSizeMode = SizeModes.ZoomImageUntilNormalSize = True And _
                        Me.Width > myImage.Width Then
                    pe.Graphics.DrawImageUnscaled(Me.Image, CInt((Me.Width - myImage.Width) / 2), CInt((Me.Height - myImage.Height) / 2))
                Else
                    ' Box 200x200, image 400x100: the height becomes 200/400*100 = 50 and y =
                    ' (200-50)/2 = 75.
                    pe.Graphics.DrawImage(Me.Image, 0, CInt((Me.Height - CDbl(Me.Width) / myImage.Width * myImage.Height) / 2), Me.Width, CInt(CDbl(Me.Width) / myImage.Width * myImage.Height))
                End If
            Else
                ' Following code for landscape:
                If Me.VSizeMode = SizeModes.ZoomImageUntilNormalSize = True And _
                        Me.Height > myImage.Height Then
                    pe.Graphics.DrawImageUnscaled(Me.Image, CInt((Me.Width - myImage.Width) / 2), CInt((Me.Height - myImage.Height) / 2))
                Else
                    ' Box 200x100, image 100x100: the width becomes 100/100*100 = 100 and x =
                    ' (200-100)/2 = 50.
                    pe.Graphics.DrawImage(Me.Image, CInt((Me.Width - CDbl(Me.Height) / myImage.Height * myImage.Width) / 2), 0, CInt(CDbl(Me.Height) / myImage.Height * myImage.Width), Me.Height)
                End If
            End If
            myImage = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Overrides the OnResize method of the picture box.
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        ' The zoomed placement depends on the control size, so the whole control is repainted on
        ' every resize.
        Me.Refresh()
    End Sub

#End Region

End Class
