Imports Palisade.RdkPia

Public Class Form1
    'Create an RDK Application object to use in our simulation
    Dim WithEvents myRDKApp As RDKApplication
    'This will hold the number of months user specifies -- by default it is 12
    'We read the number of months from TextBoxNumMonths when ButtonSimulate is clicked
    Dim numMonths As Integer
    'These are the starting paramters for the inflation
    'Only the mean is for the first month: each later month's inflation is centred on the
    'inflation of the month before, with the same standard deviation and minimum
    Dim inflationMeanFirstMonth As Double
    Dim inflationStdDev As Double
    Dim inflationMinimum As Double

    'Since we don't know numMonths until runtime, we can't pre-define arrays of that size
    'So we will declare three of our input arrays here in the class and redimension them
    'later in the AddInputs subroutine
    Dim priceInputs() As RDKInput
    Dim quantityInputs() As RDKInput
    Dim inflationInputs() As RDKInput

    'This const will be used to convert twips to pixels
    'twips_per_pixel is 15
    Private Const TWIPS_PER_PIXEL As Integer = 15

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        AddHandler ButtonSimulate.Click, AddressOf ButtonSimulate_Click
    End Sub

    'Reads the parameters, builds a new model from them, simulates it and shows the results
    Private Sub ButtonSimulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myRDKApp = New RDKApplication
        numMonths = TextBoxNumMonths.Text
        inflationMeanFirstMonth = TextBoxNormalMean.Text
        inflationStdDev = TextBoxNormalStdDev.Text
        inflationMinimum = TextBoxNormalMin.Text

        AddInputs()
        AddOutputs()
        myRDKApp.Simulate()

        With myRDKApp.Outputs("Total")
            TextBoxTotalMean.Text = Format(.Mean, "#,##0.00")
            TextBoxTotalStdDev.Text = Format(.StdDev, "#,##0.00")
            PictureBoxOutputHistogram.Image = .Histogram(PictureBoxOutputHistogram.Width * TWIPS_PER_PIXEL, _
                PictureBoxOutputHistogram.Height * TWIPS_PER_PIXEL)
        End With
        PictureBoxSummaryGraph.Image = myRDKApp.Outputs.SummaryGraph("Monthly Totals", _
            PictureBoxSummaryGraph.Width * TWIPS_PER_PIXEL, PictureBoxSummaryGraph.Height * TWIPS_PER_PIXEL)
    End Sub

    'The model, computed in each iteration from the inputs sampled for it
    Private Sub myRDKApp_Iteration() Handles myRDKApp.Iteration
        Dim inflation As Double = inflationMeanFirstMonth
        Dim monthTotal As Double
        Dim total As Double = 0

        For i As Integer = 1 To numMonths
            'This month's inflation is sampled around last month's (the first month's mean for month 1)
            inflationInputs(i - 1).Distribution = RDKDistribution.Normal(inflation, inflationStdDev).Truncate(inflationMinimum)
            inflation = inflationInputs(i - 1).Value

            monthTotal = priceInputs(i - 1).Value * quantityInputs(i - 1).Value * (1 + inflation / 100)
            myRDKApp.Outputs("Month" & i).Value = monthTotal
            total = total + monthTotal
        Next
        myRDKApp.Outputs("Total").Value = total
    End Sub

    ''' <summary>
    ''' Adds three inputs per month, so numMonths must be set before this runs. The text boxes are
    ''' read again on every pass, so each month gets its own distribution object with the same
    ''' parameters.
    ''' </summary>
    Private Sub AddInputs()
        Dim lognormalDist As RDKDistribution
        Dim triangularDist As RDKDistribution


        ' ReDim drops any earlier contents and sizes each array to numMonths elements, indexes 0
        ' to numMonths - 1, so the same index means the same month in all three arrays. With
        ' numMonths of 0 the arrays are empty and the loop does not run.
        ReDim priceInputs(numMonths - 1)
        ReDim quantityInputs(numMonths - 1)
        ReDim inflationInputs(numMonths - 1)

        'For each month add the appropriate input to the collection
        'Since arrays in vb start at zero we need to now loop
        '1 to numMonths but reference the correct index (subtract 1 when you refer to each index)
        For i As Long = 1 To numMonths
            With myRDKApp.Inputs
                'Price
                lognormalDist = GetLognormalDistribution(TextBoxLognormalMean.Text, TextBoxLognormalStdDev.Text)
                priceInputs(i - 1) = .Add("Price_Month" & i, lognormalDist)

                'Quantity
                triangularDist = GetTriangularDistribution(TextBoxTriangularMin.Text, TextBoxTriangularML.Text, TextBoxTriangularMax.Text)
                quantityInputs(i - 1) = .Add("Quantity_Month" & i, triangularDist)

                'Inflation - No need to do anything with the dist yet
                inflationInputs(i - 1) = .Add("Inflation_Month" & i)
            End With
        Next
    End Sub
    'This sub adds all the outputs to the collection
    'Each monthly total is named based on the month and the total output is named "Total"
    Private Sub AddOutputs()
        'We first make an array and fill it with names
        'We can then use this array to create all the names for the ranges
        Dim strMonths(numMonths - 1) As String
        Dim i As Integer
        For i = 1 To numMonths
            ' For numMonths = 3 this gives Month1, Month2, Month3.
            strMonths(i - 1) = "Month" & i
        Next

        'We add a range of cells and then add the total separately
        'so that the total isn't a part of the range of cells
        myRDKApp.Outputs.AddRange("Monthly Totals", strMonths)
        myRDKApp.Outputs.Add("Total")

    End Sub

    Private Function GetLognormalDistribution(ByVal mean As Double, ByVal stdDev As Double) As RDKDistribution
        Return RDKDistribution.Lognormal(mean, stdDev)
    End Function

    Private Function GetTriangularDistribution(ByVal min As Double, ByVal mostLikely As Double, ByVal max As Double) As RDKDistribution
        Return RDKDistribution.Triangular(min, mostLikely, max)
    End Function
End Class
