Public Class WaveTests
    <Theory>
    <InlineData(0.5, 10.0)>
    <InlineData(500.0, 5.0)>
    Public Sub NewtonSatisfiesDispersionRelation(depth As Double, period As Double)
        Dim wave As New Wave
        wave.Newton(depth, period)
        Dim deepWater As Double = 9.81 * period * period / (2 * Math.PI)
        Assert.Equal(deepWater * Math.Tanh(2 * Math.PI * depth / wave.L), wave.L, 6)
    End Sub
End Class
