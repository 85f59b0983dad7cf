Imports System.Drawing
Imports Xunit

' The sizing rules in modHelpers that zooming (ApplyZoom), keeping the middle (KeepMiddle) and
' dragging (Container2Display) rest on.
Public Class ModHelpersTests

    <Fact>
    Public Sub MultScalesSizeToWholeValuesRoundingHalfToEven()
        Assert.Equal(New SizeF(2, 4), modHelpers.Mult(New SizeF(5, 7), 0.5))
    End Sub

    <Fact>
    Public Sub MultScalesPointToWholeValuesRoundingHalfToEven()
        Assert.Equal(New PointF(2, 4), modHelpers.Mult(New PointF(5, 7), 0.5))
    End Sub

    <Fact>
    Public Sub HalfSzTruncates()
        Assert.Equal(New Size(2, 3), modHelpers.HalfSz(New Size(5, 7)))
    End Sub

    <Fact>
    Public Sub ScaleAppliesEachFactorToItsOwnAxis()
        Assert.Equal(New PointF(20, 1.5F), modHelpers.Scale(New PointF(10, 3), 2, 0.5))
    End Sub

End Class
