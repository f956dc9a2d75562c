''' <summary>
''' Checks berekenTekening after all three properties are changed from their constructor values. The
''' array's upper bound is 200, each point matches sin(3t + π/4) and sin(2t) to four decimal places,
''' and the last point equals the first.
''' </summary>
Public Class LissajousTests
    <Fact>
    Public Sub BerekenTekeningFollowsTheFormulaOverOneClosedPeriod()
        Dim l As New Global.Lissajous.Lissajous(0.0, 1, 1)
        l.Horizontalefrequentie = 3
        l.Verticalefrequentie = 2
        l.Fase = System.Math.PI / 4
        Dim punten() As Global.Lissajous.SinglePoint = l.berekenTekening()
        Assert.Equal(200, punten.GetUpperBound(0))
        For i As Integer = 0 To 200
            Dim t As Double = 2 * System.Math.PI * i / 200
            Assert.Equal(System.Math.Sin(3 * t + System.Math.PI / 4), punten(i).Xval, 4)
            Assert.Equal(System.Math.Sin(2 * t), punten(i).Yval, 4)
        Next
        Assert.Equal(punten(0).Xval, punten(200).Xval, 4)
        Assert.Equal(punten(0).Yval, punten(200).Yval, 4)
    End Sub
End Class
