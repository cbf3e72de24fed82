Imports Xunit

' The expected values are the model's exact moments, worked out apart from this project by
' quadrature: truncated marginals, the prices joined through correlated normals, and region 3's
' trigen solved for the triangle whose percentiles fall on its bottom and top values.
Public Class Example1withCorrelationTests

    <Fact>
    Public Sub SimulateShowsTheTotalProfitForTheValuesOnTheForm()
        Using form As New Example_1_with_Correlation.Form1
            form.Show()

            ' Without the correlation the standard deviation would be 8,339,738.
            form.ButtonSimulate.PerformClick()
            Expect.MeanAndStdDev(18246167.22, 9711015.77, form.TextBoxTotalProfitMean, form.TextBoxTotalProfitStdDev)

            TypeRow(form, "Price1", "120", "10", "100", "140")
            TypeRow(form, "Price2", "60", "5", "45", "80")
            TypeRow(form, "Price3", "80", "6", "70", "95")
            TypeRow(form, "Cost1", "100", "5", "90", "110")
            TypeRow(form, "Cost2", "40", "3", "30", "50")
            TypeRow(form, "Cost3", "70", "4", "60", "80")
            TypeRow(form, "amt1", "1000", "2000", "4000")
            TypeRow(form, "amt2", "500", "600", "900")
            ' The triangle from 0 to 100 with its mode at 50 holds 2% below 10 and 98% below 90.
            TypeRow(form, "amt3", "10", "50", "90")
            form.LowerPercentile.Text = "2"
            form.UpperPercentile.Text = "98"
            form.ButtonSimulate.PerformClick()
            Expect.MeanAndStdDev(59649.85, 27830.72, form.TextBoxTotalProfitMean, form.TextBoxTotalProfitStdDev)
            Assert.NotNull(form.PictureBoxGraph.Image)
        End Using
    End Sub

    ''' <summary>Types the values into the fields prefix & 1, prefix & 2 and on, as the form names them.</summary>
    Private Shared Sub TypeRow(ByVal form As Example_1_with_Correlation.Form1, ByVal prefix As String, ByVal ParamArray values() As String)
        For column As Integer = 1 To values.Length
            form.Controls(prefix & column).Text = values(column - 1)
        Next
    End Sub
End Class
