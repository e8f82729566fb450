''' <summary>
''' Checks that Newton's shallow-water wavelength satisfies the dispersion relation to six decimal
''' places.
''' </summary>
Public Class WaveTests
    <Fact>
    Public Sub NewtonSatisfiesDispersionRelation()
        Dim wave As New Wave
        wave.Newton(0.5, 10.0)
        Dim deepWater As Double = 9.81 * 10.0 * 10.0 / (2 * Math.PI)
        Assert.Equal(deepWater * Math.Tanh(2 * Math.PI * 0.5 / wave.L), wave.L, 6)
    End Sub
End Class
