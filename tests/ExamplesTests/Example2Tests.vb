Imports Xunit

' The expected values come from a large simulation of the same model written apart from this
' project (four million iterations or more), so their own error is far below the tolerance.
Public Class Example2Tests

    <Fact>
    Public Sub SimulateShowsTheTotalOverTheMonthsForTheValuesOnTheForm()
        Using form As New Example_2.Form1
            form.Show()

            form.ButtonSimulate.PerformClick()
            Expect.MeanAndStdDev(298241.89, 20655.62, form.TextBoxTotalMean, form.TextBoxTotalStdDev)

            ' A wide inflation makes each month's walk from the month before show in the total.
            form.TextBoxNumMonths.Text = "3"
            form.TextBoxLognormalMean.Text = "20"
            form.TextBoxLognormalStdDev.Text = "2"
            form.TextBoxTriangularMin.Text = "100"
            form.TextBoxTriangularML.Text = "120"
            form.TextBoxTriangularMax.Text = "140"
            form.TextBoxNormalMean.Text = "10"
            form.TextBoxNormalStdDev.Text = "30"
            form.TextBoxNormalMin.Text = "0"
            form.ButtonSimulate.PerformClick()
            Expect.MeanAndStdDev(9954.48, 1722.47, form.TextBoxTotalMean, form.TextBoxTotalStdDev)
            Assert.NotNull(form.PictureBoxOutputHistogram.Image)
            Assert.NotNull(form.PictureBoxSummaryGraph.Image)
        End Using
    End Sub

    <Fact>
    Public Sub SimulateWithNoMonthsGivesATotalOfZero()
        Using form As New Example_2.Form1
            form.Show()
            form.TextBoxNumMonths.Text = "0"
            form.ButtonSimulate.PerformClick()

            Assert.Equal(0.0, CDbl(form.TextBoxTotalMean.Text))
            Assert.Equal(0.0, CDbl(form.TextBoxTotalStdDev.Text))
            Assert.NotNull(form.PictureBoxOutputHistogram.Image)
            Assert.NotNull(form.PictureBoxSummaryGraph.Image)
        End Using
    End Sub
End Class
