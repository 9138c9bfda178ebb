' Stand-in for DevComponents.DotNetBar.LabelX (a commercial library no registry serves): a label
' whose TextAlignment and TextLineAlignment place the text and whose BackgroundStyle draws solid
' borders.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Solid borders are filled in fixed SystemBrushes.ControlDark, and BorderColorSchemePart, the
    ''' corner settings and SingleLineColor are stored but never drawn, unlike DotNetBar, which
    ''' paints with them.
    ''' </summary>
    Public Class LabelX
        Inherits Label

        Private mAlignment As StringAlignment = StringAlignment.Near
        Private mLineAlignment As StringAlignment = StringAlignment.Center

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property SingleLineColor As Color
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Place()
        End Sub

        Public Property TextAlignment As StringAlignment
            Get
                Return mAlignment
            End Get
            Set(value As StringAlignment)
                mAlignment = value
                Place()
            End Set
        End Property

        Public Property TextLineAlignment As StringAlignment
            Get
                Return mLineAlignment
            End Get
            Set(value As StringAlignment)
                mLineAlignment = value
                Place()
            End Set
        End Property

        ' ContentAlignment takes one bit per cell: Left/Center/Right, then Top/Middle/Bottom rows
        ' four bits apart.
        Private Sub Place()
            TextAlign = CType(1 << (mAlignment + 4 * mLineAlignment), ContentAlignment)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim s As ElementStyle = BackgroundStyle
            Dim b As Brush = SystemBrushes.ControlDark
            If s.BorderTop = eStyleBorderType.Solid Then e.Graphics.FillRectangle(b, 0, 0, Width, s.BorderTopWidth)
            If s.BorderBottom = eStyleBorderType.Solid Then e.Graphics.FillRectangle(b, 0, Height - s.BorderBottomWidth, Width, s.BorderBottomWidth)
            If s.BorderLeft = eStyleBorderType.Solid Then e.Graphics.FillRectangle(b, 0, 0, s.BorderLeftWidth, Height)
            If s.BorderRight = eStyleBorderType.Solid Then e.Graphics.FillRectangle(b, Width - s.BorderRightWidth, 0, s.BorderRightWidth, Height)
        End Sub

    End Class

End Namespace
