''' <summary>
''' Reads five numbers from text boxes, calls Wave.Newton with depth and period, then passes Wave.L
''' to Wave.Reflection and shows Kr; the second button blanks every box.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Empty or non-numeric text, such as after a reset, gives no result.
        Dim depth, period, wheight, slope, material As Double
        If Not (Double.TryParse(Me.depth.Text, depth) AndAlso
                Double.TryParse(Me.period.Text, period) AndAlso
                Double.TryParse(Me.wheight.Text, wheight) AndAlso
                Double.TryParse(Me.slope.Text, slope) AndAlso
                Double.TryParse(Me.material.Text, material)) Then
            reflection.Text = ""
            Return
        End If
        ' Converts the slope from degrees to radians, so 30 becomes about 0.524.
        slope = Math.PI * slope / 180.0
        Dim wave As New Wave
        ' Runs before Reflection, which is given wave.L as read afterwards.
        wave.Newton(depth, period)
        wave.Reflection(wheight, wave.L, slope, material)
        ' Shows two decimals, so 0.4567 appears as 0.46.
        reflection.Text = wave.Kr.ToString("f2")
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
