' Stand-in for the simulation component's correlations, not the component itself: a Gaussian
' copula, correlated standard normals through the Cholesky factor of the matrix.
Imports MathNet.Numerics.Distributions
Imports DenseMatrix = MathNet.Numerics.LinearAlgebra.Double.DenseMatrix
Imports DenseVector = MathNet.Numerics.LinearAlgebra.Double.DenseVector

''' <summary>
''' Slots run from firstIndex to firstIndex + size - 1, for Inputs and for both indexes of Matrix.
''' Setting one cell of Matrix sets its mirror too; the diagonal is 1.
''' </summary>
Public Class RDKCorrelation
    Private ReadOnly firstIndex As Integer
    Private ReadOnly correlatedInputs() As RDKInput
    Private ReadOnly coefficients(,) As Double
    ' The Cholesky factor of the matrix, taken once a run by Factorize.
    Private factor As MathNet.Numerics.LinearAlgebra.Matrix(Of Double)

    Friend Sub New(ByVal size As Integer, ByVal firstIndex As Integer)
        Me.firstIndex = firstIndex
        ReDim correlatedInputs(size - 1)
        ReDim coefficients(size - 1, size - 1)
        For i As Integer = 0 To size - 1
            coefficients(i, i) = 1
        Next
    End Sub

    Public Property Inputs(ByVal index As Integer) As RDKInput
        Get
            Return correlatedInputs(index - firstIndex)
        End Get
        Set(ByVal value As RDKInput)
            correlatedInputs(index - firstIndex) = value
        End Set
    End Property

    Public Property Matrix(ByVal row As Integer, ByVal column As Integer) As Double
        Get
            Return coefficients(row - firstIndex, column - firstIndex)
        End Get
        Set(ByVal value As Double)
            coefficients(row - firstIndex, column - firstIndex) = value
            coefficients(column - firstIndex, row - firstIndex) = value
        End Set
    End Property

    Friend Sub Factorize()
        factor = DenseMatrix.OfArray(coefficients).Cholesky().Factor
    End Sub

    ''' <summary>Gives each of its inputs this iteration's percentile, correlated with the others'.</summary>
    Friend Sub Sample(ByVal random As Random)
        Dim normals = DenseVector.OfArray(Normal.Samples(random, 0, 1).Take(correlatedInputs.Length).ToArray())
        Dim correlated = factor * normals
        For i As Integer = 0 To correlatedInputs.Length - 1
            correlatedInputs(i).Percentile = Normal.CDF(0, 1, correlated(i))
        Next
    End Sub
End Class

Public Class RDKCorrelations
    Inherits System.Collections.ObjectModel.Collection(Of RDKCorrelation)

    Public Overloads Function Add(ByVal name As String, ByVal size As Integer, ByVal firstIndex As Integer) As RDKCorrelation
        Dim correlation As New RDKCorrelation(size, firstIndex)
        Add(correlation)
        Return correlation
    End Function
End Class
