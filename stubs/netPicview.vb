' Stand-in for the netPicview picture-viewer component, which no package registry serves. It
' holds only the members that UCMap calls: it shows Image in the host control at CurZoom times the
' image's own size, and the host scrolls when the picture is larger than it.
Public Class netPicview

    Private ReadOnly Picture As New PictureBox()
    Private nZoom As Single = 1

    Public MinZoom As Single = 0.1
    Public MaxZoom As Single = 10

    Public Sub New(ByVal Host As ScrollableControl, ByVal FirstImage As Image)
        Picture.SizeMode = PictureBoxSizeMode.StretchImage
        Host.AutoScroll = True
        Host.Controls.Add(Picture)
        Me.Image = FirstImage
    End Sub

    Public Property Image() As Image
        Get
            Return Picture.Image
        End Get
        Set(ByVal value As Image)
            Picture.Image = value
            ShowPicture()
        End Set
    End Property

    ''' <summary>
    ''' 1 is actual size. A value outside MinZoom and MaxZoom is held at the nearer of the two.
    ''' </summary>
    Public Property CurZoom() As Single
        Get
            Return nZoom
        End Get
        Set(ByVal value As Single)
            nZoom = Math.Max(MinZoom, Math.Min(MaxZoom, value))
            ShowPicture()
        End Set
    End Property

    Private Sub ShowPicture()
        If Picture.Image Is Nothing Then
            Picture.Size = Size.Empty
        Else
            Picture.Size = New Size(CInt(Picture.Image.Width * nZoom), CInt(Picture.Image.Height * nZoom))
        End If
    End Sub

End Class
