Public Class Form1

    ''''' This is the RDK Component
    Dim WithEvents myRDKApp As Palisade.RdkPia.RDKApplication


    ''' <summary>
    ''' Three slots, 0 to 2. Region n is stored at index n - 1.
    ''' </summary>
    Dim priceInputs(2) As Palisade.RdkPia.RDKInput

    Dim costInputs(2) As Palisade.RdkPia.RDKInput

    Dim amtSoldInputs(2) As Palisade.RdkPia.RDKInput

    Dim regionProfits(2) As Palisade.RdkPia.RDKOutput


    ' This indicates the number of Twips to a pixel width in a GDI Picture
    ' Control.
    Const TWIPS_PER_PIXEL = 15

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This must come after InitializeComponent, because ButtonSimulate is Nothing until that
        ' call creates it.
        AddHandler ButtonSimulate.Click, AddressOf ButtonSimulate_Click
    End Sub

    Private Sub ButtonSimulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '   A new RDK application object for each simulation, so that no inputs are added twice
        myRDKApp = New Palisade.RdkPia.RDKApplication

        AddInputs()
        AddOutputs()
        AddCorrelation()

        myRDKApp.Simulate()

        '   Show the results for total profit
        With myRDKApp.Outputs("Total Profit")
            TextBoxTotalProfitMean.Text = Format(.Mean, "#,##0.00")
            TextBoxTotalProfitStdDev.Text = Format(.StdDev, "#,##0.00")
            PictureBoxGraph.Image = .Histogram(PictureBoxGraph.Width * TWIPS_PER_PIXEL, _
                PictureBoxGraph.Height * TWIPS_PER_PIXEL)
        End With

    End Sub

    ''' <summary>
    ''' The model, computed in each iteration from the inputs sampled for it: each region's profit
    ''' and their sum.
    ''' </summary>
    Private Sub myRDKApp_Iteration() Handles myRDKApp.Iteration

        Dim totalProfit As Double = 0

        Dim groupIndex As Long
        For groupIndex = 1 To 3
            regionProfits(groupIndex - 1).Value = _
                (priceInputs(groupIndex - 1).Value - costInputs(groupIndex - 1).Value) * amtSoldInputs(groupIndex - 1).Value
            totalProfit = totalProfit + regionProfits(groupIndex - 1).Value
        Next groupIndex

        myRDKApp.Outputs("Total Profit").Value = totalProfit

    End Sub

    ''' <summary>
    ''' Field names are built as kind + region + column, e.g. "Price" + "2" + "3" = "Price23",
    ''' region 2's Min. Renaming a text box makes Controls.Item return Nothing, which fails on
    ''' .Text. Non-numeric text makes CType throw.
    ''' </summary>
    Private Sub AddInputs()


        '   For some applications it is necessary to define different types of 
        '   inputs in a loop.  This example shows how to do this with different
        '   distributions (one for each region) to allow for more variance.

        Dim groupIndex As Long ' Index for current SKU


        '   The first for loop is used to add input price distributions.
        '   It makes a call to the GetLognormalTruncatedDistribution() 
        '   function to generate a distribution for each new price input.


        ReDim priceInputs(2)
        ReDim costInputs(2)
        ReDim amtSoldInputs(2)

        'Price

        For groupIndex = 1 To 3
            ' groupIndex contains the number of the SKU to process.

            Dim priceDistribution As Palisade.RdkPia.RDKDistribution


            ' Create the price distribution for the current SKU. The bounds for this distribution
            ' were set in the properties of the controls on the form.
            priceDistribution = GetLognormalTruncatedDistribution( _
                CType(Controls.Item("Price" + groupIndex.ToString() + "1").Text, Double), _
                CType(Controls.Item("Price" + groupIndex.ToString() + "2").Text, Double), _
                CType(Controls.Item("Price" + groupIndex.ToString() + "3").Text, Double), _
                CType(Controls.Item("Price" + groupIndex.ToString() + "4").Text, Double))

            ' Add an input to the RDK application object for the current price distribution
            ' The value 'priceInputs(groupIndex - 1)' holds the new RDKInput object for the
            ' current item. Note that the index of an array begins at zero. Therefore, for
            ' the current array, your index is (groupIndex - 1)
            priceInputs(groupIndex - 1) = _
                myRDKApp.Inputs.Add("Price" & groupIndex, priceDistribution)
        Next groupIndex


        '   The second for loop is used to add input cost distributions.
        '   It makes a call to the GetNormalTruncatedDistribution() 
        '   function to generate a distribution for each new cost.
        For groupIndex = 1 To 3
            ' Columns match the price fields: 1 = Mean, 2 = Std Dev, 3 = Min, 4 = Max.
            Dim costDistribution As Palisade.RdkPia.RDKDistribution


            ' Create the cost distribution for the current SKU. The bounds for this distribution
            ' were set in the properties of the controls on the form.
            costDistribution = GetNormalTruncatedDistribution( _
                CType(Controls.Item("Cost" + groupIndex.ToString() + "1").Text, Double), _
                CType(Controls.Item("Cost" + groupIndex.ToString() + "2").Text, Double), _
                CType(Controls.Item("Cost" + groupIndex.ToString() + "3").Text, Double), _
                CType(Controls.Item("Cost" + groupIndex.ToString() + "4").Text, Double))

            ' Add an input to the RDK application object for the current cost distribution
            costInputs(groupIndex - 1) = _
                myRDKApp.Inputs.Add("Cost" & groupIndex, costDistribution)
        Next groupIndex

        '   The third for loop is used to add input amtSold distributions.
        '   It makes a call to the GetTriangularDistribution() 
        '   function to generate a distribution for each new amtSold.
        For groupIndex = 1 To 2
            ' Only regions 1 and 2 use a triangular distribution here, from fields amtN1..amtN3
            ' (Min, ML, Max). Region 3 comes from the Trigen below and fills amtSoldInputs(2), so
            ' this loop must stop at 2.
            Dim amtSoldDistribution As Palisade.RdkPia.RDKDistribution


            ' Create the amtSold distribution for the current SKU. The bounds for this distribution
            ' were set in the properties of the controls on the form.
            amtSoldDistribution = GetTriangularDistribution( _
                CType(Controls.Item("amt" + groupIndex.ToString() + "1").Text, Double), _
                CType(Controls.Item("amt" + groupIndex.ToString() + "2").Text, Double), _
                CType(Controls.Item("amt" + groupIndex.ToString() + "3").Text, Double))

            ' Add an input to the RDK application object for the current amtSold distribution
            amtSoldInputs(groupIndex - 1) = _
                myRDKApp.Inputs.Add("AmtSold" & groupIndex, amtSoldDistribution)
        Next groupIndex

        'Trigen

        Dim amtSoldDistributionTrigen As Palisade.RdkPia.RDKDistribution


        ' Create the amtSold distribution for the Trigen.  
        amtSoldDistributionTrigen = GetTrigenDistribution( _
            CType(Controls.Item("amt31").Text, Double), _
            CType(Controls.Item("amt32").Text, Double), _
            CType(Controls.Item("amt33").Text, Double), _
            CType(LowerPercentile.Text, Double), _
            CType(UpperPercentile.Text, Double))

        ' Add an input to the RDK application object for the current amtSold distribution
        amtSoldInputs(2) = _
            myRDKApp.Inputs.Add("AmtSold3", amtSoldDistributionTrigen)


    End Sub

    Private Sub AddOutputs()

        '   This step is where you add the output objects.  In this
        '   example we have one set of outputs, total profit, for each
        '   group or region.  The location of specified distributions will be
        '   added to the group sensitivity window just like outputs.
        '   They will also plot like standard outputs, except that
        '   the distribution you entered will be used.

        '   Add an output to the RDK application object for each
        '   region profit.
        ReDim regionProfits(2)

        Dim groupIndex As Long ' Index for current reg
        For groupIndex = 1 To 3
            ' The total profit output below is not kept in this array.
            regionProfits(groupIndex - 1) = myRDKApp.Outputs.Add("Region" & groupIndex)
        Next groupIndex

        'Add an output object for total profit
        myRDKApp.Outputs.Add("Total Profit")


    End Sub

    ''' <summary>
    ''' Must run after AddInputs. Before that, priceInputs holds Nothing and the correlation would
    ''' get no price inputs.
    ''' </summary>
    Private Sub AddCorrelation()

        Dim myCorrelation As Palisade.RdkPia.RDKCorrelation

        '   Add a correlation object
        myCorrelation = myRDKApp.Correlations.Add("MyCorrelation", 3, 1)

        '   Assign each input
        Dim i As Long
        For i = 1 To 3
            ' Correlation input slots are 1-based and the array is 0-based, so slot i takes the
            ' price of region i.
            myCorrelation.Inputs(i) = priceInputs(i - 1)
        Next i

        '   Add correlations to the matrix via the Matrix property
        myCorrelation.Matrix(1, 2) = 0.3
        ' Matrix indices follow the slots above: region 1 with region 3 gets 0.4.
        myCorrelation.Matrix(1, 3) = 0.4
        ' Region 2 with region 3 gets 0.5. Only cells above the diagonal are set.
        myCorrelation.Matrix(2, 3) = 0.5

        ' This only drops the local reference. The correlation was added to myRDKApp.Correlations
        ' and is not removed by this line.
        myCorrelation = Nothing

    End Sub

    Private Function GetLognormalTruncatedDistribution(ByVal mean As Double, ByVal stdDev As Double, _
        ByVal min As Double, ByVal max As Double) As Palisade.RdkPia.RDKDistribution

        Return Palisade.RdkPia.RDKDistribution.Lognormal(mean, stdDev).Truncate(min, max)

    End Function

    Private Function GetNormalTruncatedDistribution(ByVal mean As Double, ByVal stdDev As Double, _
        ByVal min As Double, ByVal max As Double) As Palisade.RdkPia.RDKDistribution

        Return Palisade.RdkPia.RDKDistribution.Normal(mean, stdDev).Truncate(min, max)

    End Function

    Private Function GetTriangularDistribution(ByVal min As Double, ByVal mostLikely As Double, _
        ByVal max As Double) As Palisade.RdkPia.RDKDistribution

        Return Palisade.RdkPia.RDKDistribution.Triangular(min, mostLikely, max)

    End Function

    ''' <summary>
    ''' The percentiles are in percent: the bottom value is at lowerPercentile and the top value at
    ''' upperPercentile.
    ''' </summary>
    Private Function GetTrigenDistribution(ByVal bottomValue As Double, ByVal mostLikely As Double, _
        ByVal topValue As Double, ByVal lowerPercentile As Double, ByVal upperPercentile As Double) _
        As Palisade.RdkPia.RDKDistribution

        Return Palisade.RdkPia.RDKDistribution.Trigen(bottomValue, mostLikely, topValue, lowerPercentile, upperPercentile)

    End Function

End Class
