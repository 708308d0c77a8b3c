''' <summary>
''' A PictureBox subclass that adds no members or behavior of its own.
''' </summary>
Public Class PaintbearImage
    Inherits PictureBox


End Class
