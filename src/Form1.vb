Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Double.Parse throws on empty or non-numeric text, such as after a reset.
        Dim depth As Double = Double.Parse(Me.depth.Text)
        Dim period As Double = Double.Parse(Me.period.Text)
        Dim wheight As Double = Double.Parse(Me.wheight.Text)
        Dim slope As Double = Double.Parse(Me.slope.Text)
        Dim mateial As Double = Double.Parse(Me.material.Text)
        ' The slope field is entered in degrees and converted to radians here.
        slope = Math.PI * slope / 180.0
        Dim ww As New Wave
        ' L is read only after Newton runs, and that wavelength is passed to Reflection.
        ww.Newton(depth, period)
        Dim wlenth As Double = ww.L
        ww.Reflection(wheight, wlenth, slope, mateial)
        Dim Krr As Double = ww.Kr
        reflection.Text = Krr.ToString("f2")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.depth.Text = ""
        Me.period.Text = ""
        Me.wheight.Text = ""
        Me.slope.Text = ""
        Me.material.Text = ""
        Me.reflection.Text = ""
    End Sub
End Class
