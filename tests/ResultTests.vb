''' <summary>
''' Each test opens the main window, types an example so that the boxes' LostFocus handlers run,
''' starts the calculation from the button or the menu, and then reads the result labels. Every test
''' disposes its own form, so no state carries from one test to the next.
''' </summary>
Public Class ResultTests

    <Fact>
    Public Sub CalculateShowsTheWeightsTheirRankAndAnAcceptableRatio()
        Using form = ShowMainWindow()
            EnterExample(form, "4")
            form.btnCalculate.PerformClick()
            Assert.Equal({"A", "B", "C"}, {form.lblFeature1.Text, form.lblFeature2.Text, form.lblFeature3.Text})
            ' A ratio of 4 between A and C agrees with 2 × 2, so the weights are 1:2:4 over a
            ' total of 7, giving 0.1429, 0.2857 and 0.5714.
            Assert.Equal({"0.1429", "0.2857", "0.5714"}, {form.lblWR1.Text, form.lblWR2.Text, form.lblWR3.Text})
            ' Each rank label holds a name, a space and a weight, ordered by falling weight.
            Assert.Equal({"C", "B", "A"}, {form.lblRank1.Text, form.lblRank2.Text, form.lblRank3.Text}.Select(Function(rank) rank.Split(" "c)(0)))
            Assert.EndsWith("0.5714", form.lblRank1.Text)
            Assert.Equal("", form.lblRank4.Text)
            Assert.Equal("0.0000", form.lblConsistencyRatio.Text)
            Assert.Contains("OK", form.lblConsistencyCheck.Text)
            Assert.Equal("", form.lblConsistencyCheck2.Text)
            Assert.Equal("", form.lblFlagga.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnInconsistentMatrixGivesItsRatioAndTheMessageThatItIsTooHigh()
        Using form = ShowMainWindow()
            ' A value of 0.25 says C is a quarter of A, while the chain A, B, C implies four times
            ' A.
            EnterExample(form, "0.25")
            form.mnuAnalysisCalculateWeights.PerformClick()
            Assert.Equal("0.8235", form.lblConsistencyRatio.Text)
            Assert.Equal("", form.lblConsistencyCheck.Text)
            Assert.Contains("too high", form.lblConsistencyCheck2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FewerThanThreeFeaturesGiveWeightsButNoRatio()
        Using form = ShowMainWindow()
            Enter(form, "txtFeature1", "A")
            Enter(form, "txtFeature2", "B")
            ' B counts twice A, so the weights are 1/3 and 2/3.
            Enter(form, "txtW1_2", "2")
            form.btnCalculate.PerformClick()
            Assert.Equal({"0.3333", "0.6667"}, {form.lblWR1.Text, form.lblWR2.Text})
            Assert.False(IsNumeric(form.lblConsistencyRatio.Text))
            Assert.Equal("", form.lblConsistencyCheck.Text)
            Assert.Contains("three features", form.lblConsistencyCheck2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NegativeWeightsAndEmptyWeightBoxesAreWarnedOf()
        Using form = ShowMainWindow()
            EnterExample(form, "-4")
            form.btnCalculate.PerformClick()
            Assert.Contains("negative", form.lblFlagga.Text)
            Assert.DoesNotContain("empty", form.lblFlagga.Text)

            ' Putting back 4 clears the negative warning, and emptying txtW2_3 raises the empty
            ' warning.
            Enter(form, "txtW1_3", "4")
            Enter(form, "txtW2_3", "")
            form.btnCalculate.PerformClick()
            Assert.DoesNotContain("negative", form.lblFlagga.Text)
            Assert.Contains("empty", form.lblFlagga.Text)

            ' Only the weights among the named features count.
            Enter(form, "txtFeature3", "")
            ' With C unnamed, the empty txtW2_3 lies outside the named features, so no warning
            ' remains.
            form.btnCalculate.PerformClick()
            Assert.Equal("", form.lblFlagga.Text)
        End Using
    End Sub

End Class
