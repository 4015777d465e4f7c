' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: a ShapeContainer
' control that draws its LineShapes, with only the members that Form1's InitializeComponent uses.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property Shapes As New System.Collections.Generic.List(Of LineShape)

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each line As LineShape In Shapes
                e.Graphics.DrawLine(System.Drawing.SystemPens.ControlDark, line.X1, line.Y1, line.X2, line.Y2)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A line from (X1, Y1) to (X2, Y2) in its container's coordinates.
    ''' </summary>
    Public Class LineShape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
    End Class

End Namespace
