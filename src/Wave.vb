Public Class Wave
    Private Const G As Double = 9.81

    ' Wavelength (m) after Newton.
    Public Property L As Double
    ' Reflection coefficient after Reflection.
    Public Property Kr As Double

    ' Solves the linear dispersion relation L = g T² / 2π · tanh(2π h / L) by Newton's iteration,
    ' starting from Eckart's approximation L0 · √tanh(2π h / L0).
    Public Sub Newton(depth As Double, period As Double)
        Dim L0 As Double = G * period * period / (2 * Math.PI)
        Dim length As Double = L0 * Math.Sqrt(Math.Tanh(2 * Math.PI * depth / L0))
        For i As Integer = 1 To 100
            Dim a As Double = 2 * Math.PI * depth / length
            Dim t As Double = Math.Tanh(a)
            Dim nextLength As Double = length - (length - L0 * t) / (1 + L0 * a / length * (1 - t * t))
            Dim done As Boolean = Math.Abs(nextLength - length) <= 0.000000001 * length
            length = nextLength
            If done Then Exit For
        Next
        L = length
    End Sub

    ' Miche: a wave no steeper than (H/L)c = √(2α/π) · sin²α / π is reflected completely (Kr = ρr);
    ' a steeper one gives Kr = ρr · (H/L)c / (H/L).
    Public Sub Reflection(height As Double, wavelength As Double, slope As Double, material As Double)
        Dim critical As Double = Math.Sqrt(2 * slope / Math.PI) * Math.Sin(slope) ^ 2 / Math.PI
        Dim steepness As Double = height / wavelength
        If steepness <= critical Then
            Kr = material
        Else
            Kr = material * critical / steepness
        End If
    End Sub
End Class
