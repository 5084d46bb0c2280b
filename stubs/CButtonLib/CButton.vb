' Stand-in for the original CButtonLib control library, which no package registry serves.
' Written from frmAddContact's calls, with only the members it uses: a rounded button
' filled with a linear colour blend that raises ClickButtonArea for a click inside its shape.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Windows.Forms

Public Class cBlendItems
    Public Property iColor As Color()
    Public Property iPoint As Single()
End Class

Public Class DesignerRectTracker
    Public Property IsActive As Boolean
    Public Property TrackerRectangle As RectangleF
End Class

Public Class CButton
    Inherits Button

    Public Enum eFillType
        GradientFill
    End Enum

    Public Enum eShape
        Rounded
    End Enum

    Public Class cCorners
        Public Property UpperLeft As Short
        Public Property UpperRight As Short
        Public Property LowerLeft As Short
        Public Property LowerRight As Short

        Public Property All As Short
            Get
                Return If(UpperLeft = UpperRight AndAlso UpperLeft = LowerLeft AndAlso UpperLeft = LowerRight, UpperLeft, CShort(-1))
            End Get
            Set(value As Short)
                UpperLeft = value : UpperRight = value : LowerLeft = value : LowerRight = value
            End Set
        End Property
    End Class

    Public Class cFocalPoints
        Public Property CenterPtX As Single
        Public Property CenterPtY As Single
        Public Property FocusPtX As Single
        Public Property FocusPtY As Single
    End Class

    Public Event ClickButtonArea(Sender As Object, e As MouseEventArgs)

    Public Property CenterPtTracker As DesignerRectTracker
    Public Property FocusPtTracker As DesignerRectTracker
    Public Property ColorFillBlend As cBlendItems
    Public Property ColorFillSolid As Color
    Public ReadOnly Property Corners As New cCorners()
    Public Property FillType As eFillType
    Public Property FillTypeLinear As LinearGradientMode
    Public ReadOnly Property FocalPoints As New cFocalPoints()
    Public Property ImageSize As Size
    Public Property Shape As eShape
    Public Property SideImage As Image
    Public Property SideImageAlign As ContentAlignment
    Public Property SideImageSize As Size
    Public Property TextMargin As Padding
    Public Property TextSmoothingMode As TextRenderingHint

    'The rounded rectangle, one arc a corner, clockwise from the upper left
    Private Function ShapePath() As GraphicsPath
        Dim path As New GraphicsPath()
        Dim radii As Short() = {Corners.UpperLeft, Corners.UpperRight, Corners.LowerRight, Corners.LowerLeft}
        For i As Integer = 0 To 3
            Dim d As Single = Math.Max(2 * radii(i), 1)
            path.AddArc(If(i = 1 Or i = 2, Width - 1 - d, 0), If(i >= 2, Height - 1 - d, 0), d, d, 180 + 90 * i, 90)
        Next
        path.CloseFigure()
        Return path
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(Parent.BackColor)
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.TextRenderingHint = TextSmoothingMode
        Using path As GraphicsPath = ShapePath(), fill As New LinearGradientBrush(ClientRectangle, Color.Black, Color.Black, FillTypeLinear)
            fill.InterpolationColors = New ColorBlend() With {.Colors = ColorFillBlend.iColor, .Positions = ColorFillBlend.iPoint}
            g.FillPath(fill, path)
        End Using
        'ContentAlignment: one bit a cell, 1-2-4 on the top row, then 16-32-64 and 256-512-1024
        Dim a As Integer = TextAlign
        Using format As New StringFormat(), textBrush As New SolidBrush(ForeColor)
            format.Alignment = If((a And &H111) <> 0, StringAlignment.Near, If((a And &H222) <> 0, StringAlignment.Center, StringAlignment.Far))
            format.LineAlignment = If(a < &H10, StringAlignment.Near, If(a < &H100, StringAlignment.Center, StringAlignment.Far))
            format.HotkeyPrefix = If(UseMnemonic, HotkeyPrefix.Show, HotkeyPrefix.None)
            g.DrawString(Text, Font, textBrush, New RectangleF(TextMargin.Left, TextMargin.Top, Width - TextMargin.Horizontal, Height - TextMargin.Vertical), format)
        End Using
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Using path As GraphicsPath = ShapePath()
            If path.IsVisible(e.Location) Then RaiseEvent ClickButtonArea(Me, e)
        End Using
    End Sub
End Class
