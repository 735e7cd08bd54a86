' Shows a picture in an editor with open and clear buttons, and converts it to and from bytes for
' storage. Images opened from a file are scaled down to fit LimitImageSize while keeping their
' aspect ratio. GetImageStream encodes the current picture in ImageFormat, which must be set
' before it is read, and returns DBNull.Value when there is no picture. LoadImageFromStream
' reverses this. The host is told through events when a picture is opened or cleared.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Public Class ImageBox
    ''' <summary>
    ''' A zero width or height means no limit: IsOverSize and ResizeImage both skip scaling in that
    ''' case.
    ''' </summary>
    Private LimitSize As Size
    Public Event OnClearImage()
    Private _ImageFormat As Imaging.ImageFormat
    Public Event AfterOpenImage()
    Public Property Image() As Image
        Get
            Return PictureEdit1.Image
        End Get
        Set(ByVal value As Image)
            PictureEdit1.Image = value
        End Set
    End Property
    Public Property LimitImageSize() As Size
        Get
            Return LimitSize
        End Get
        Set(ByVal value As Size)
            LimitSize = value
        End Set
    End Property
    Public Property ImageFormat() As Imaging.ImageFormat
        Get
            Return _ImageFormat
        End Get
        Set(ByVal value As Imaging.ImageFormat)
            _ImageFormat = value
        End Set
    End Property
    ''' <summary>
    ''' Reading this has a side effect: an oversized picture is replaced in the editor by its shrunk
    ''' copy before it is encoded.
    ''' </summary>
    Public ReadOnly Property GetImageStream() As Object
        Get
            If PictureEdit1.Image Is Nothing Then
                Return DBNull.Value
            Else
                Dim Stream As New MemoryStream
                If PictureEdit1.Image IsNot Nothing Then
                    If IsOverSize(PictureEdit1.Image) Then
                        PictureEdit1.Image = ResizeImage(PictureEdit1.Image, Me.LimitSize)
                    End If
                    PictureEdit1.Image.Save(Stream, _ImageFormat)
                End If
                Return Stream.ToArray()
            End If
        End Get
    End Property
    Public Sub LoadImageFromStream(ByVal DataStream As Object)
        If DataStream Is DBNull.Value Then
            PictureEdit1.Image = Nothing
        Else
            ' The byte array is late-bound. The stream is left open because Image.FromStream needs
            ' its source for the life of the image.
            Dim Stream As New MemoryStream(DataStream, 0, DataStream.Length)
            PictureEdit1.Image = Image.FromStream(Stream)
        End If
    End Sub
    Private Function IsOverSize(ByVal InputImage As Image) As Boolean
        If InputImage Is Nothing Then
            IsOverSize = False
            Exit Function
        End If
        If Me.LimitSize.Height = 0 Or Me.LimitSize.Width = 0 Then
            Return False
        End If
        ' Going over the limit in either dimension is enough to count as oversized.
        If InputImage.Width > Me.LimitSize.Width Or InputImage.Height > Me.LimitSize.Height Then
            IsOverSize = True
        Else
            IsOverSize = False
        End If
    End Function
    Private Function ResizeImage(ByVal InputImage As Image, ByVal ToSize As Size) As Image
        If InputImage Is Nothing Then
            Return Nothing
        End If
        If ToSize.Height = 0 Or ToSize.Width = 0 Then
            Return InputImage
        End If
        Dim GR As Graphics
        Dim Btp As Bitmap
        ' Example: 1000x2000 with an 800x800 limit gives a ratio of 0.5. The width is clamped to
        ' 800, which makes the height 1600. That is still too tall, so the height becomes 800 and
        ' the width 400.
        Dim ImageRatio As Single = CSng(InputImage.Width / InputImage.Height)
        Dim NewSize As New Size(ToSize)
        If InputImage.Width > ToSize.Width Then
            NewSize.Width = ToSize.Width
            NewSize.Height = CInt((ToSize.Width / ImageRatio))
            If NewSize.Height > ToSize.Height Then
                NewSize.Height = ToSize.Height
                NewSize.Width = CInt((ToSize.Height * ImageRatio))
            End If
        Else
            NewSize.Width = InputImage.Width
            If InputImage.Height > ToSize.Height Then
                NewSize.Height = ToSize.Height
                NewSize.Width = CInt((ToSize.Height * ImageRatio))
            Else
                NewSize.Height = InputImage.Height
            End If
        End If
        Btp = New Bitmap(NewSize.Width, NewSize.Height)
        GR = Graphics.FromImage(Btp)
        GR.InterpolationMode = InterpolationMode.HighQualityBicubic
        GR.DrawImage(InputImage, 0, 0, NewSize.Width, NewSize.Height)
        GR.Dispose()
        Return Btp
    End Function
    Private Sub BtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpen.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ImageFile As Image = Image.FromFile(OpenFileDialog1.FileName)
            ' ResizeImage returns a new bitmap whenever a limit is set, even for small images.
            ' Disposing the original then releases the file lock held by Image.FromFile. With no
            ' limit, the original stays displayed and is not disposed.
            Dim ResizedImage As Image = ResizeImage(ImageFile, Me.LimitSize)
            PictureEdit1.Image = ResizedImage
            If ResizedImage IsNot ImageFile Then ImageFile.Dispose()
            RaiseEvent AfterOpenImage()
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The event fires after the editor is already empty, so handlers see Image as Nothing.
        PictureEdit1.Image = Nothing
        RaiseEvent OnClearImage()
    End Sub
End Class
