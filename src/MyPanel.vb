''' <summary>
''' Draws a Panel whose border is painted by its own Paint handler with a chosen color, width and
''' corner radius. Each property setter stores the absolute value and calls Refresh, so any change
''' repaints at once. The handler draws four quarter arcs joined by straight lines when the client
''' area can hold them, and a plain rectangle otherwise.
''' </summary>
Public Class MyPanel
    Inherits System.Windows.Forms.Panel

    Dim bWidth As Int32
    Dim bColor As System.Drawing.Color
    Dim bRadius As Int32

    Sub New()
        ' The built-in border is turned off so that only the painted border appears.
        Me.BorderStyle = BorderStyle.None
    End Sub

    Public Property BorderWidth() As Int32
        Get
            Return bWidth
        End Get
        Set(ByVal Value As Int32)
            bWidth = System.Math.Abs(Value)
            Refresh()
        End Set
    End Property

    Public Property BorderColor() As System.Drawing.Color
        Get
            Return bColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            bColor = Value
            Refresh()
        End Set
    End Property

    Public Property BorderCornerRadius() As Int32
        Get
            Return bRadius
        End Get
        Set(ByVal Value As Int32)
            bRadius = System.Math.Abs(Value)
            Refresh()
        End Set
    End Property

    Public Overridable Sub MyPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim X1, Y1, X2, Y2, W, H, ArcD As Int32
        With Me.ClientRectangle
            W = .Width
            H = .Height
            ' Nothing is drawn when the pen is at least as wide as the client area in either
            ' direction.
            If H > bWidth And W > bWidth And bRadius >= 0 Then
                ' Coordinates are inset by half the pen width because the stroke is centred on the
                ' path, which keeps it inside the client area. With a 100x50 area and width 4, the
                ' corners are (2,2) and (98,48).
                X1 = .Left + bWidth \ 2
                Y1 = .Top + bWidth \ 2
                X2 = .Right - bWidth \ 2
                Y2 = .Bottom - bWidth \ 2

                Dim x4, y4 As Integer
                ' This is the left or top edge of the right or bottom corner arc boxes. With
                ' radius 10 in the example above, x4 = 100 - (2 + 20) = 78.
                x4 = .Right - (bWidth \ 2 + 2 * bRadius)
                y4 = .Bottom - (bWidth \ 2 + 2 * bRadius)

                Dim Border_Pen As New Pen(bColor, bWidth)
                ' Arcs are used only when two radii plus the pen width fit both ways. A 50-high
                ' area with width 4 and radius 10 needs more than 24.
                If H > (2 * bRadius) + bWidth And W > (2 * bRadius) + bWidth Then
                    ArcD = 2 * bRadius
                    e.Graphics.DrawArc(Border_Pen, X1, Y1, ArcD, ArcD, 180, 90)
                    e.Graphics.DrawArc(Border_Pen, x4, Y1, ArcD, ArcD, 270, 90)
                    e.Graphics.DrawArc(Border_Pen, X1, y4, ArcD, ArcD, 90, 90)
                    e.Graphics.DrawArc(Border_Pen, x4, y4, ArcD, ArcD, 0, 90)
                    e.Graphics.DrawLine(Border_Pen, X1 + bRadius, Y1, X2 - bRadius + 1, Y1)
                    e.Graphics.DrawLine(Border_Pen, X1 + bRadius, Y2, X2 - bRadius + 1, Y2)
                    e.Graphics.DrawLine(Border_Pen, X1, Y1 + bRadius, X1, Y2 - bRadius + 1)
                    e.Graphics.DrawLine(Border_Pen, X2, Y1 + bRadius, X2, Y2 - bRadius + 1)

                Else
                    e.Graphics.DrawRectangle(Border_Pen, X1, Y1, X2 - X1, Y2 - Y1)
                End If
                ' The pen is created on every paint, so it is disposed here to release its handle.
                Border_Pen.Dispose()
            End If
        End With
    End Sub

End Class
