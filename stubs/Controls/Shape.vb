' Stand-in for VBTrain.GraphicalObjects.Shape, a third-party shape control that is not to be had
' here. It draws the VB6-style line, rectangle, circle and oval of the one-line diagrams with the
' properties the designers set.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace VBTrain.GraphicalObjects

    Public Class Shape
        Inherits Control

        Public Enum VbShapeEnum
            Rectangle
            VbShapeVertLine
            vbShapeCircle
            vbShapeOval
        End Enum

        ''' <summary>How a line crosses its box: leftLineAngle and BothLineAngles run along the box's
        ''' long side; rightLineAngle, the default, from its lower left to its upper right corner.</summary>
        Public Enum LineAngleEnum
            leftLineAngle
            rightLineAngle
            BothLineAngles
            vb135
            vbAngleLines
            vbAngleFilledPoly
        End Enum

        Private shapeKind As VbShapeEnum = VbShapeEnum.Rectangle
        Private lineAngle As LineAngleEnum = LineAngleEnum.rightLineAngle
        Private lineColor As Color = Color.Black
        Private lineWidth As Integer = 1
        Private dashStyle As DashStyle = DashStyle.Solid
        Private isFilled As Boolean
        Private fillFrom As Color = Color.Empty
        Private fillTo As Color = Color.Empty

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property ShapeType As VbShapeEnum
            Get
                Return shapeKind
            End Get
            Set(ByVal value As VbShapeEnum)
                shapeKind = value
                Invalidate()
            End Set
        End Property

        Public Property LineAngleType As LineAngleEnum
            Get
                Return lineAngle
            End Get
            Set(ByVal value As LineAngleEnum)
                lineAngle = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor1 As Color
            Get
                Return lineColor
            End Get
            Set(ByVal value As Color)
                lineColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return lineWidth
            End Get
            Set(ByVal value As Integer)
                lineWidth = value
                Invalidate()
            End Set
        End Property

        Public Property BorderDashStyle As DashStyle
            Get
                Return dashStyle
            End Get
            Set(ByVal value As DashStyle)
                dashStyle = value
                Invalidate()
            End Set
        End Property

        Public Property Filled As Boolean
            Get
                Return isFilled
            End Get
            Set(ByVal value As Boolean)
                isFilled = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor1 As Color
            Get
                Return fillFrom
            End Get
            Set(ByVal value As Color)
                fillFrom = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor2 As Color
            Get
                Return fillTo
            End Get
            Set(ByVal value As Color)
                fillTo = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' The pen stays inside the box: its middle runs half a line width in from each edge.
            Dim inset As Single = lineWidth / 2.0F
            Dim box As New RectangleF(inset, inset, Math.Max(Width - lineWidth, 1), Math.Max(Height - lineWidth, 1))
            Using pen As New Pen(lineColor, lineWidth)
                pen.DashStyle = dashStyle
                Select Case shapeKind
                    Case VbShapeEnum.VbShapeVertLine
                        If lineAngle <> LineAngleEnum.leftLineAngle And lineAngle <> LineAngleEnum.BothLineAngles Then
                            g.DrawLine(pen, box.Left, box.Bottom, box.Right, box.Top)
                        ElseIf Width >= Height Then
                            g.DrawLine(pen, 0, Height / 2.0F, Width, Height / 2.0F)
                        Else
                            g.DrawLine(pen, Width / 2.0F, 0, Width / 2.0F, Height)
                        End If
                    Case VbShapeEnum.Rectangle
                        FillArea(g, box, False)
                        g.DrawRectangle(pen, box.X, box.Y, box.Width, box.Height)
                    Case VbShapeEnum.vbShapeCircle
                        Dim side As Single = Math.Min(box.Width, box.Height)
                        Dim circle As New RectangleF(box.X + (box.Width - side) / 2, box.Y + (box.Height - side) / 2, side, side)
                        FillArea(g, circle, True)
                        g.DrawEllipse(pen, circle)
                    Case VbShapeEnum.vbShapeOval
                        FillArea(g, box, True)
                        g.DrawEllipse(pen, box)
                End Select
            End Using
        End Sub

        ' A filled shape shades from FillColor1 at the top to FillColor2 at the bottom.
        Private Sub FillArea(ByVal g As Graphics, ByVal area As RectangleF, ByVal round As Boolean)
            If Not isFilled OrElse fillFrom.IsEmpty Then Return
            Dim toColor As Color = If(fillTo.IsEmpty, fillFrom, fillTo)
            Using brush As New LinearGradientBrush(area, fillFrom, toColor, LinearGradientMode.Vertical)
                If round Then g.FillEllipse(brush, area) Else g.FillRectangle(brush, area)
            End Using
        End Sub
    End Class

End Namespace
