' Stand-in for the simulation component's application object, not the component itself: a plain
' Monte Carlo loop. Each iteration samples every input once (those joined by a correlation
' together), raises Iteration for the form to compute its outputs, then records each output.
Imports MathNet.Numerics.Distributions

Public Class RDKApplication
    Private Const ITERATIONS As Integer = 5000

    Public ReadOnly Inputs As New RDKInputs
    Public ReadOnly Outputs As New RDKOutputs
    Public ReadOnly Correlations As New RDKCorrelations

    ''' <summary>
    ''' Raised once an iteration, after the inputs are sampled: the handler reads each input's Value
    ''' and sets each output's Value.
    ''' </summary>
    Public Event Iteration()

    Private ReadOnly random As New Random()

    Public Sub Simulate()
        For Each correlation As RDKCorrelation In Correlations
            correlation.Factorize()
        Next
        For iterationIndex As Integer = 1 To ITERATIONS
            For Each input As RDKInput In Inputs
                input.Percentile = Normal.CDF(0, 1, Normal.Sample(random, 0, 1))
            Next
            For Each correlation As RDKCorrelation In Correlations
                correlation.Sample(random)
            Next
            RaiseEvent Iteration()
            For Each output As RDKOutput In Outputs
                output.Record()
            Next
        Next
    End Sub
End Class
