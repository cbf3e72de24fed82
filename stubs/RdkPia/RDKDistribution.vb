' Stand-in for the simulation component's distributions, not the component itself. The
' mathematics is MathNet.Numerics'; a sample is a percentile taken through the inverse CDF.
Imports MathNet.Numerics.RootFinding
Imports Distributions = MathNet.Numerics.Distributions

Public Class RDKDistribution
    Private ReadOnly distribution As Distributions.IContinuousDistribution
    Private ReadOnly inverse As Func(Of Double, Double)
    ' The CDF at the truncation minimum and maximum.
    Private lowest As Double = 0
    Private highest As Double = 1

    Private Sub New(ByVal distribution As Distributions.IContinuousDistribution, ByVal inverse As Func(Of Double, Double))
        Me.distribution = distribution
        Me.inverse = inverse
    End Sub

    ''' <summary>A lognormal given by its own mean and standard deviation, not those of its log.</summary>
    Public Shared Function Lognormal(ByVal mean As Double, ByVal stdDev As Double) As RDKDistribution
        Dim d = Distributions.LogNormal.WithMeanVariance(mean, stdDev * stdDev)
        Return New RDKDistribution(d, AddressOf d.InverseCumulativeDistribution)
    End Function

    Public Shared Function Normal(ByVal mean As Double, ByVal stdDev As Double) As RDKDistribution
        Dim d As New Distributions.Normal(mean, stdDev)
        Return New RDKDistribution(d, AddressOf d.InverseCumulativeDistribution)
    End Function

    Public Shared Function Triangular(ByVal min As Double, ByVal mostLikely As Double, ByVal max As Double) As RDKDistribution
        Dim d As New Distributions.Triangular(min, max, mostLikely)
        Return New RDKDistribution(d, AddressOf d.InverseCumulativeDistribution)
    End Function

    ''' <summary>
    ''' The triangular with this mode whose lowerPercentile and upperPercentile (in percent) fall on
    ''' bottom and top.
    ''' </summary>
    Public Shared Function Trigen(ByVal bottom As Double, ByVal mostLikely As Double, ByVal top As Double,
                                  ByVal lowerPercentile As Double, ByVal upperPercentile As Double) As RDKDistribution
        Dim lowerTail = lowerPercentile / 100
        Dim upperTail = 1 - upperPercentile / 100
        Dim below = mostLikely - bottom
        Dim above = top - mostLikely
        ' For a trial width, each side is as long as its tail needs; the width is right when the sides add up to it.
        Dim excess As Func(Of Double, Double) =
            Function(trialWidth) Side(below, lowerTail * trialWidth) + Side(above, upperTail * trialWidth) - trialWidth
        Dim width = Brent.FindRoot(excess, below + above, 2 * (below + above) / (1 - lowerTail - upperTail), 0.000000001 * (below + above))
        Return Triangular(mostLikely - Side(below, lowerTail * width), mostLikely, mostLikely + Side(above, upperTail * width))
    End Function

    ''' <summary>
    ''' The length s of a triangle's side whose tail beyond distance d from the mode holds the
    ''' probability tailTimesWidth / width: the larger root of (s - d)^2 = tailTimesWidth * s.
    ''' </summary>
    Private Shared Function Side(ByVal d As Double, ByVal tailTimesWidth As Double) As Double
        Return (2 * d + tailTimesWidth + Math.Sqrt(tailTimesWidth * (4 * d + tailTimesWidth))) / 2
    End Function

    ''' <summary>Keeps samples between minimum and maximum, in proportion to their own probability.</summary>
    Public Function Truncate(Optional ByVal minimum As Double = Double.NegativeInfinity,
                             Optional ByVal maximum As Double = Double.PositiveInfinity) As RDKDistribution
        lowest = distribution.CumulativeDistribution(minimum)
        highest = distribution.CumulativeDistribution(maximum)
        Return Me
    End Function

    Friend Function Quantile(ByVal percentile As Double) As Double
        Return inverse(lowest + percentile * (highest - lowest))
    End Function
End Class
