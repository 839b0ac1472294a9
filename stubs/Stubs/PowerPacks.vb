' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had under Mono: only the
' members JALDERA calls. Shapes are drawn by their ShapeContainer; PrintForm shows the form's
' picture in a preview window of its own, since Mono prints only to an installed printer.

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property BorderWidth As Integer = 1
        Public Property BorderColor As Color = Color.Black
        Public Property BackColor As Color = Color.White
        Public Property BackStyle As BackStyle = BackStyle.Transparent

        Public Sub Draw(ByVal g As Graphics)
            Dim Bounds As New Rectangle(Location, Size)
            If BackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(BackColor)
                    Fill(g, b, Bounds)
                End Using
            End If
            Using p As New Pen(BorderColor, BorderWidth)
                Outline(g, p, Bounds)
            End Using
        End Sub

        Protected MustOverride Sub Fill(ByVal g As Graphics, ByVal b As Brush, ByVal Bounds As Rectangle)
        Protected MustOverride Sub Outline(ByVal g As Graphics, ByVal p As Pen, ByVal Bounds As Rectangle)
    End Class

    Public Class OvalShape
        Inherits Shape

        Protected Overrides Sub Fill(ByVal g As Graphics, ByVal b As Brush, ByVal Bounds As Rectangle)
            g.FillEllipse(b, Bounds)
        End Sub

        Protected Overrides Sub Outline(ByVal g As Graphics, ByVal p As Pen, ByVal Bounds As Rectangle)
            g.DrawEllipse(p, Bounds)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape
        Public Property CornerRadius As Integer

        Protected Overrides Sub Fill(ByVal g As Graphics, ByVal b As Brush, ByVal Bounds As Rectangle)
            g.FillRectangle(b, Bounds)
        End Sub

        ''' <summary>
        ''' CornerRadius is ignored, so corners always stay square, unlike the library's
        ''' RectangleShape.
        ''' </summary>
        Protected Overrides Sub Outline(ByVal g As Graphics, ByVal p As Pen, ByVal Bounds As Rectangle)
            g.DrawRectangle(p, Bounds)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component
        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As Drawing.Printing.PrintAction
        Public Property PrinterSettings As Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Takes the form's picture from the screen and shows it in a preview window.</summary>
        Public Sub Print()
            ' PrintAction, PrinterSettings and PrintFileName are ignored, and the picture always
            ' goes to a modal preview, whereas the library's PrintForm prints to a printer, a
            ' preview or a file as PrintAction says.
            Dim picture As New Bitmap(Form.Width, Form.Height)
            Using g As Graphics = Graphics.FromImage(picture)
                g.CopyFromScreen(Form.Location, Point.Empty, Form.Size)
            End Using
            Dim preview As New Form With {.Text = DocumentName, .ClientSize = picture.Size}
            preview.Controls.Add(New PictureBox With {.Image = picture, .Dock = DockStyle.Fill})
            preview.ShowDialog(Form)
            preview.Dispose()
        End Sub
    End Class

End Namespace
