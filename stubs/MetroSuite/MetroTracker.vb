' Stand-in for the MetroSuite control library's MetroTracker, which no package registry serves:
' only the members that Paintbear uses. It paints its background, a grid, a border and Value as
' one pointer line; the other members only keep what is set.
Public Class MetroTracker
    Inherits Control

    Public Class MainColorScheme
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property GridColor As Color
        Public Property LineColor1 As Color
        Public Property LineColor2 As Color
    End Class

    Public Class LineProperties
        Public Property LowerRange As Integer
        Public Property UpperRange As Integer
    End Class

    Public Enum eRefresh
        Slow
    End Enum

    Public Enum eStyle
        Pointer_Single
    End Enum

    Private _value As Integer

    Public Property ColorScheme As New MainColorScheme
    Public Property RangeProperties As New LineProperties
    Public Property DrawBorders As Boolean
    Public Property DrawGrid As Boolean
    Public Property GridSize As Integer
    Public Property Minimum As Integer
    Public Property Maximum As Integer
    Public Property Speed As eRefresh
    Public Property Style As eStyle
    Public Property UseCostumBackGround As Boolean
    Public Property ValueTwo As Integer
    Public Property ValueThree As Integer

    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            _value = value
            Invalidate()
        End Set
    End Property

    ' The pointer's height: Minimum at the bottom row, Maximum at the top, drawn over the border.
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        If DrawGrid Then
            Using pen As New Pen(ColorScheme.GridColor)
                For x As Integer = 0 To Width Step GridSize
                    e.Graphics.DrawLine(pen, x, 0, x, Height)
                Next
                For y As Integer = 0 To Height Step GridSize
                    e.Graphics.DrawLine(pen, 0, y, Width, y)
                Next
            End Using
        End If
        If DrawBorders Then
            Using pen As New Pen(ColorScheme.BorderColor)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End If
        Dim pointerY As Integer = (Height - 1) - (Value - Minimum) * (Height - 1) \ (Maximum - Minimum)
        Using pen As New Pen(ColorScheme.LineColor1)
            e.Graphics.DrawLine(pen, 0, pointerY, Width, pointerY)
        End Using
    End Sub
End Class
