Imports System.Windows.Forms
Imports Xunit

' Mono's Windows Forms wants one form at a time, so the test classes run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Expect
    ' The stand-in component's number of iterations.
    Private Const ITERATIONS As Integer = 5000

    ''' <summary>
    ''' The mean box within five standard errors of the expected mean, and the standard deviation box
    ''' within 7% (about five standard errors of a standard deviation over the iterations).
    ''' </summary>
    Sub MeanAndStdDev(ByVal expectedMean As Double, ByVal expectedStdDev As Double, ByVal meanBox As TextBox, ByVal stdDevBox As TextBox)
        Dim tolerance = 5 * expectedStdDev / Math.Sqrt(ITERATIONS)
        Assert.InRange(CDbl(meanBox.Text), expectedMean - tolerance, expectedMean + tolerance)
        Assert.InRange(CDbl(stdDevBox.Text), expectedStdDev * 0.93, expectedStdDev * 1.07)
    End Sub
End Module
