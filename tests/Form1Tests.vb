''' <summary>
''' Drives Form1 through its two buttons: Button1 must write a reflection coefficient into the
''' reflection box, and Button2 must empty all six boxes. Each test takes a visible form from
''' ShownForm, fills the boxes, clicks, then reads them back.
''' </summary>
Public Class Form1Tests
    ' Under Mono a button's PerformClick does nothing until its form is shown.
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    <Theory>
    <InlineData("2", "10", "1.0", "0.14")>
    <InlineData("2", "30", "0.31", "0.31")>
    <InlineData("", "10", "1.0", "")>
    Public Sub ConfirmShowsReflectionCoefficient(height As String, slope As String, material As String, expected As String)
        Using form = ShownForm()
            form.depth.Text = "20"
            form.period.Text = "8"
            form.wheight.Text = height
            form.slope.Text = slope
            form.material.Text = material
            ' Presetting 0.99 makes each case prove the click overwrites the box, even the
            ' blank-height case, which expects it emptied.
            form.reflection.Text = "0.99"
            form.Button1.PerformClick()
            Assert.Equal(expected, form.reflection.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsAllBoxes()
        Using form = ShownForm()
            Dim boxes = {form.depth, form.period, form.wheight, form.slope, form.material, form.reflection}
            For Each box In boxes
                box.Text = "1"
            Next
            form.Button2.PerformClick()
            For Each box In boxes
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub
End Class
