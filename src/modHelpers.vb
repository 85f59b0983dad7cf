' Helpers that scale and halve System.Drawing sizes and points.
Imports System.Drawing

Module modHelpers
  Public Function Mult(ByVal sz As SizeF, ByVal zoomValue As Double) As SizeF
    ' CInt rounds each product to a whole number, e.g. width 10.3 at zoom 1.5 gives 15.45, stored
    ' as 15.
    Mult = New SizeF(CInt(sz.Width * zoomValue), CInt(sz.Height * zoomValue))
  End Function
  Public Function Mult(ByVal pt As PointF, ByVal zoomValue As Double) As PointF
    Mult = New PointF(CInt(pt.X * zoomValue), CInt(pt.Y * zoomValue))
  End Function
  Public Function HalfSz(ByVal sz As Size) As Size
    ' Integer division drops any remainder, so width 7 gives 3.
    HalfSz = New Size(sz.Width \ 2, sz.Height \ 2)
  End Function
  'Scale Point
  Function Scale(ByVal pt As PointF, ByVal x As Single, ByVal y As Single) As PointF
    ' No rounding here, unlike Mult.
    Scale = New PointF(pt.X * x, pt.Y * y)
  End Function
End Module
