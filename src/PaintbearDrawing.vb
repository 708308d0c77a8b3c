''' <summary>
''' Holds a non-null bitmap and one Graphics created from it at construction, so anything drawn
''' through the Graphics property paints onto that bitmap.
''' </summary>
Public Class PaintbearDrawing
    Private bmp As Bitmap
    Private bmpgraph As Graphics


    Public ReadOnly Property Graphics() As Graphics
        Get
            Return bmpgraph
        End Get
    End Property

    Public Sub New(ByVal bitmap As Bitmap)


        If (bitmap Is Nothing) Then
            Throw New ArgumentNullException("bitmap")
        End If


        Me.bmp = bitmap
        Me.bmpgraph = Graphics.FromImage(bitmap)
    End Sub


End Class
