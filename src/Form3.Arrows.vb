' Draws one arrow from (x1, y1) to (x2, y2) on teken_frame in light gray, cyan or red; Option
' Strict Off lets the untyped parameters late-bind CreateGraphics.
Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Partial Public Class Form3
	Inherits System.Windows.Forms.Form
	
    Sub teken_pijl_wis(ByVal teken_frame, ByVal breedte, ByVal x1, ByVal y1, ByVal x2, ByVal y2)

        ' Width is fixed at 5, so breedte is ignored here and in the cyan version.
        Dim pen_pijl As New Pen(Color.LightGray, 5) ''wis_kleur
        ' ArrowAnchor puts the arrowhead at (x2, y2), the end point of the line.
        pen_pijl.EndCap = LineCap.ArrowAnchor

        Dim myGraphics As Graphics = teken_frame.CreateGraphics()
        myGraphics.DrawLine(pen_pijl, x1, y1, x2, y2)
        myGraphics.Dispose()
        pen_pijl.Dispose()
    End Sub
    Sub teken_pijl_cyan(ByVal teken_frame, ByVal breedte, ByVal x1, ByVal y1, ByVal x2, ByVal y2)

        Dim pen_pijl As New Pen(Color.Cyan, 5)
        pen_pijl.EndCap = LineCap.ArrowAnchor

        Dim myGraphics As Graphics = teken_frame.CreateGraphics()
        myGraphics.DrawLine(pen_pijl, x1, y1, x2, y2)
        myGraphics.Dispose()
        pen_pijl.Dispose()

    End Sub
    Sub teken_pijl_rood(ByVal teken_frame, ByVal breedte, ByVal x1, ByVal y1, ByVal x2, ByVal y2)

        ' Only the red arrow takes its width from breedte.
        Dim pen_pijl As New Pen(Color.Red, breedte)
        pen_pijl.EndCap = LineCap.ArrowAnchor

        Dim myGraphics As Graphics = teken_frame.CreateGraphics()
        myGraphics.DrawLine(pen_pijl, x1, y1, x2, y2)
        myGraphics.Dispose()
        pen_pijl.Dispose()
    End Sub

End Class
