' Stand-in for the simulation component's inputs, not the component itself.

''' <summary>
''' An input takes one percentile an iteration; its Value is that percentile of its distribution,
''' so a distribution set during the iteration is the one sampled.
''' </summary>
Public Class RDKInput
    Public Distribution As RDKDistribution
    Friend Percentile As Double

    Public ReadOnly Property Value As Double
        Get
            Return Distribution.Quantile(Percentile)
        End Get
    End Property
End Class

Public Class RDKInputs
    Inherits System.Collections.ObjectModel.Collection(Of RDKInput)

    ''' <summary>Adds an input; one added without a distribution gets it later.</summary>
    Public Overloads Function Add(ByVal name As String, Optional ByVal distribution As RDKDistribution = Nothing) As RDKInput
        Dim input As New RDKInput With {.Distribution = distribution}
        Add(input)
        Return input
    End Function
End Class
