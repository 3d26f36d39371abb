Partial Public Class Form_AHP
    Private WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog

#Region "DECLARATIONS"

    ''' <summary>
    ''' Arrays declared with (10) have indices 0 to 10; only 1 to 10 are used, so index 0 stays
    ''' unused.
    ''' </summary>
    Private strF(10) As String

    Private sngW(10, 10) As Single

    Private dblSumOfWeights(10) As Double
    Private dblNMW(10, 10) As Double
    Private dblMEVV(10) As Double
    Private dblWR(10) As Double

    Private dblRankWeight(10) As Double
    Private strRank(10) As String

#End Region

#Region "FORM CODE"

    Public Sub New()
        ' Both cultures are set before InitializeComponent so that number parsing and formatting
        ' use '.' as the decimal separator whatever the system settings are.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en-US")
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Starts all steps in the analysis when clicking the "Calculate weights" button.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click


        CalculateNumberOfFeatures() 'Calculates the number of features the user have chosen
        ' The accumulators must be zeroed before CalculateResults, which adds to them with +=;
        ' otherwise a second click would add to the previous run's totals.
        InitializeValues()
        CalculateResults()
        PrintingResults()


    End Sub
#End Region

#Region "FUNCTIONS"

    ''' <summary>
    ''' Counts the number of features the user have chosen.
    ''' </summary>
    ''' <remarks>Stores the value in intF</remarks>
    Public Sub CalculateNumberOfFeatures()
        intF = 0
        For i = 1 To 10
            If strF(i) <> "" Then
                intF += 1
            Else
                ' Setting i to 10 makes Next step to 11 and end the loop, so counting stops at the
                ' first blank name; features must be filled from 1 without gaps.
                i = 10
            End If
        Next
    End Sub


    ''' <summary>
    ''' Initializes values in the analysis (setting the new values to zero)
    ''' </summary>
    ''' <remarks>The random index is given it's value here, the rest are initialized to zero.</remarks>
    Public Sub InitializeValues()
        dblLambdaMax = 0
        dblConsistencyIndex = 0
        dblConsistencyRatio = 0

        ' The index into this table is the number of features, so dblRandomIndex(intF) needs intF
        ' from 0 to 10. Entries below 3 are zero.
        dblRandomIndex = {0, 0, 0, 0.58, 0.9, 1.12, 1.24, 1.32, 1.41, 1.45, 1.49}

        'NMW, sumofweights, MEVV = 0
        'WEIGHTS = 1
        For i = 1 To 10
            ' All ten rows are cleared, not just intF, so a smaller run does not see values left
            ' by a larger one.
            For j = 1 To 10
                dblNMW(i, j) = 0
            Next
            ' Only the diagonal is reset; a feature compared with itself is 1, and off-diagonal
            ' entries keep the entered comparisons.
            sngW(i, i) = 1
            dblSumOfWeights(i) = 0
            dblMEVV(i) = 0
            dblWR(i) = 0
        Next


        ' FEATURES
        lblFeature1.Text = ""
        lblFeature2.Text = ""
        lblFeature3.Text = ""
        lblFeature4.Text = ""
        lblFeature5.Text = ""
        lblFeature6.Text = ""
        lblFeature7.Text = ""
        lblFeature8.Text = ""
        lblFeature9.Text = ""
        lblFeature10.Text = ""

        lblFeature1.Visible = True
        lblFeature2.Visible = True
        lblFeature3.Visible = True
        lblFeature4.Visible = True
        lblFeature5.Visible = True
        lblFeature6.Visible = True
        lblFeature7.Visible = True
        lblFeature8.Visible = True
        lblFeature9.Visible = True
        lblFeature10.Visible = True

        'WEIGHTS
        lblWR1.Text = ""
        lblWR2.Text = ""
        lblWR3.Text = ""
        lblWR4.Text = ""
        lblWR5.Text = ""
        lblWR6.Text = ""
        lblWR7.Text = ""
        lblWR8.Text = ""
        lblWR9.Text = ""
        lblWR10.Text = ""

        lblWR1.Visible = True
        lblWR2.Visible = True
        lblWR3.Visible = True
        lblWR4.Visible = True
        lblWR5.Visible = True
        lblWR6.Visible = True
        lblWR7.Visible = True
        lblWR8.Visible = True
        lblWR9.Visible = True
        lblWR10.Visible = True

        ' RANK
        lblRank1.Text = ""
        lblRank2.Text = ""
        lblRank3.Text = ""
        lblRank4.Text = ""
        lblRank5.Text = ""
        lblRank6.Text = ""
        lblRank7.Text = ""
        lblRank8.Text = ""
        lblRank9.Text = ""
        lblRank10.Text = ""

        lblRank1.Visible = True
        lblRank2.Visible = True
        lblRank3.Visible = True
        lblRank4.Visible = True
        lblRank5.Visible = True
        lblRank6.Visible = True
        lblRank7.Visible = True
        lblRank8.Visible = True
        lblRank9.Visible = True
        lblRank10.Visible = True
    End Sub

    ''' <summary>
    ''' Here all calculations in the AHP are made.
    ''' </summary>
    ''' <remarks>Calculates using the values given by the CISL(sngW) and stores them in the corresponding variable.</remarks>
    Public Sub CalculateResults()

        ' Row sums over the first intF rows and columns only.
        For i = 1 To intF
            For j = 1 To intF
                dblSumOfWeights(i) += sngW(i, j)
            Next
        Next

        For i = 1 To intF
            For j = 1 To intF
                ' Scales each row so it sums to 1. Example: rows {1, 3} and {1/3, 1} have sums 4
                ' and 4/3, and both become {0.25, 0.75}.
                dblNMW(i, j) = sngW(i, j) / dblSumOfWeights(i)
            Next
        Next

        ' Weight j is the mean of column j. Since every row sums to 1, the weights total 1; in the
        ' example this gives 0.25 and 0.75.
        For j = 1 To intF
            For i = 1 To intF
                dblWR(j) += (dblNMW(i, j)) / intF
            Next
        Next

        ' MEVV(j) is column j of sngW multiplied by the weights: 1*0.25 + (1/3)*0.75 = 0.5, and
        ' 3*0.25 + 1*0.75 = 1.5.
        For j = 1 To intF
            For i = 1 To intF
                dblMEVV(j) += ((sngW(i, j) * dblWR(i)))
            Next
        Next

        ' For a fully consistent matrix this total equals intF (0.5 + 1.5 = 2 in the example);
        ' inconsistency raises it.
        For i = 1 To intF
            dblLambdaMax += dblMEVV(i)
        Next

        ' This divides by intF - 1, and the next line by dblRandomIndex(intF), which is nonzero
        ' only when intF is 3 or more. Double division gives NaN or Infinity instead of throwing.
        dblConsistencyIndex = (dblLambdaMax - intF) / (intF - 1)
        dblConsistencyRatio = (dblConsistencyIndex / dblRandomIndex(intF))

    End Sub


    ''' <summary>
    ''' Shows the results of CalculateResults: the weights in feature order and in rank order, the
    ''' consistency ratio with its check, and warnings for negative values and empty weight boxes.
    ''' </summary>
    ''' <remarks>strRank and dblRankWeight are sorted by ascending weight, so the heaviest feature is at intF.</remarks>
    Public Sub PrintingResults()

        ' Weights in feature order, with four decimals as in the help's figures.
        For i = 1 To intF
            GroupBox1.Controls("lblFeature" & i).Text = strF(i)
            GroupBox1.Controls("lblWR" & i).Text = Format(dblWR(i), "0.0000")
            strRank(i) = strF(i)
            dblRankWeight(i) = dblWR(i)
        Next

        ' Weights in rank order, shown from the heaviest down.
        Array.Sort(dblRankWeight, strRank, 1, intF)
        For i = 1 To intF
            GroupBox2.Controls("lblRank" & i).Text = strRank(intF + 1 - i) & "   " & Format(dblRankWeight(intF + 1 - i), "0.0000")
        Next

        ' The random index is zero for fewer than three features, and the ratio is then Infinity or NaN.
        lblConsistencyCheck.Text = ""
        lblConsistencyCheck2.Text = ""
        If dblRandomIndex(intF) = 0 Then
            lblConsistencyRatio.Text = "-"
            lblConsistencyCheck2.Text = "No consistency ratio can be given for fewer than three features."
        Else
            lblConsistencyRatio.Text = Format(dblConsistencyRatio, "0.0000")
            If dblConsistencyRatio < 0.1 Then
                lblConsistencyCheck.Text = "OK (less than 0.1)"
            Else
                lblConsistencyCheck2.Text = "The consistency ratio is too high (0.1 or more). Please revise the pairwise weights."
            End If
        End If

        ' flagga1: a negative weight, flagga2: an empty weight box, among the first intF features.
        flagga1 = False
        flagga2 = False
        For i = 1 To intF
            For j = 1 To intF
                If sngW(i, j) < 0 Then flagga1 = True
                If i < j AndAlso Me.Controls("txtW" & i & "_" & j).Text = "" Then flagga2 = True
            Next
        Next
        lblFlagga.Text = ""
        If flagga1 Then lblFlagga.Text = "Warning: negative weights are entered." & vbCrLf
        If flagga2 Then lblFlagga.Text &= "Warning: there are empty weight boxes."

    End Sub


#End Region
End Class
