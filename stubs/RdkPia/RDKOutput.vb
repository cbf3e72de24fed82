' Stand-in for the simulation component's outputs, not the component itself. Its graphs are
' plain bars scaled to the box, in place of the component's charts.
Imports System.Drawing
Imports MathNet.Numerics.Statistics

''' <summary>Keeps the Value set in each iteration, for its statistics and graph.</summary>
Public Class RDKOutput
    Public ReadOnly Name As String
    Public Value As Double
    Friend ReadOnly Values As New List(Of Double)

    Friend Sub New(ByVal name As String)
        Me.Name = name
    End Sub

    Friend Sub Record()
        Values.Add(Value)
    End Sub

    Public ReadOnly Property Mean As Double
        Get
            Return Values.Mean()
        End Get
    End Property

    Public ReadOnly Property StdDev As Double
        Get
            Return Values.StandardDeviation()
        End Get
    End Property

    ''' <summary>A histogram of the values, widthTwips by heightTwips.</summary>
    Public Function Histogram(ByVal widthTwips As Integer, ByVal heightTwips As Integer) As Image
        Const BINS As Integer = 20
        Dim counts(BINS - 1) As Integer
        Dim low = Values.Min()
        Dim binWidth = (Values.Max() - low) / BINS
        For Each v As Double In Values
            counts(If(binWidth > 0, Math.Min(BINS - 1, CInt(Math.Floor((v - low) / binWidth))), 0)) += 1
        Next
        Dim graph = NewGraph(widthTwips, heightTwips)
        Using g = Graphics.FromImage(graph)
            Dim barWidth = graph.Width / BINS
            Dim tallest = counts.Max()
            For i As Integer = 0 To BINS - 1
                Dim barHeight = graph.Height * counts(i) / tallest
                g.FillRectangle(Brushes.SteelBlue, CSng(i * barWidth), CSng(graph.Height - barHeight), CSng(barWidth - 1), CSng(barHeight))
            Next
        End Using
        Return graph
    End Function

    Friend Shared Function NewGraph(ByVal widthTwips As Integer, ByVal heightTwips As Integer) As Bitmap
        Const TWIPS_PER_PIXEL As Integer = 15
        Dim graph As New Bitmap(widthTwips \ TWIPS_PER_PIXEL, heightTwips \ TWIPS_PER_PIXEL)
        Using g = Graphics.FromImage(graph)
            g.Clear(Color.White)
        End Using
        Return graph
    End Function
End Class

Public Class RDKOutputs
    Inherits System.Collections.ObjectModel.KeyedCollection(Of String, RDKOutput)

    Private ReadOnly ranges As New Dictionary(Of String, RDKOutput())

    Protected Overrides Function GetKeyForItem(ByVal item As RDKOutput) As String
        Return item.Name
    End Function

    Public Overloads Function Add(ByVal name As String) As RDKOutput
        Dim output As New RDKOutput(name)
        Add(output)
        Return output
    End Function

    ''' <summary>Adds an output for each name, grouped as rangeName for its summary graph.</summary>
    Public Sub AddRange(ByVal rangeName As String, ByVal names() As String)
        ranges.Add(rangeName, names.Select(Function(name) Add(name)).ToArray())
    End Sub

    ''' <summary>
    ''' For each output of the range in turn, a bar from its 5th to its 95th percentile and a line at
    ''' its mean, widthTwips by heightTwips.
    ''' </summary>
    Public Function SummaryGraph(ByVal rangeName As String, ByVal widthTwips As Integer, ByVal heightTwips As Integer) As Image
        Dim outputs = ranges(rangeName)
        Dim graph = RDKOutput.NewGraph(widthTwips, heightTwips)
        If outputs.Length = 0 Then Return graph
        Dim bottoms = outputs.Select(Function(output) output.Values.Percentile(5)).ToArray()
        Dim tops = outputs.Select(Function(output) output.Values.Percentile(95)).ToArray()
        Dim low = bottoms.Min()
        Dim high = tops.Max()
        Dim y As Func(Of Double, Single) =
            Function(v) CSng(If(high > low, graph.Height * (high - v) / (high - low), graph.Height / 2))
        Dim barWidth = graph.Width / outputs.Length
        Using g = Graphics.FromImage(graph)
            For i As Integer = 0 To outputs.Length - 1
                Dim x = CSng(i * barWidth)
                Dim top = y(tops(i))
                Dim mean = y(outputs(i).Mean)
                g.FillRectangle(Brushes.LightSteelBlue, x, top, CSng(barWidth - 1), y(bottoms(i)) - top)
                g.DrawLine(Pens.DarkBlue, x, mean, CSng(x + barWidth - 1), mean)
            Next
        End Using
        Return graph
    End Function
End Class
