Imports System.IO

''' <summary>
''' Round-trips a three-feature matrix through Save As, Clear Form and Open, then checks that Save
''' reuses the opened file name.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub SaveAsThenClearFormThenOpenBringTheMatrixBackAndSaveWritesToTheSameFile()
        Dim file = Path.Combine(Path.GetTempPath(), "AHPv2.Tests.ahp")
        IO.File.Delete(file)
        Using form = ShowMainWindow()
            EnterExample(form, "0.25")
            form.btnCalculate.PerformClick()
            AnswerNextFileDialog(file)
            form.mnuFileSaveAs.PerformClick()
            ' The file holds LF-separated lines: the count, three names, then the upper-triangle
            ' weights (1,2), (1,3), (2,3). With no trailing LF, the split gives exactly 7 parts.
            Assert.Equal({"3", "A", "B", "C", "2", "0.25", "2"}, IO.File.ReadAllText(file).Split(ChrW(10)))

            form.mnuAnalysisClearForm.PerformClick()
            Assert.Equal("", form.txtFeature1.Text & form.txtW1_2.Text & form.lblW3_1.Text)

            AnswerNextFileDialog(file)
            form.mnuFileOpen.PerformClick()
            Assert.Equal("AHP - Pairwise comparison matrix (" & file & ")", form.Text)
            Assert.Equal({"A", "B", "C"}, {form.txtFeature1.Text, form.txtFeature2.Text, form.txtFeature3.Text})
            Assert.Equal({"2", "0.25", "2"}, {form.txtW1_2.Text, form.txtW1_3.Text, form.txtW2_3.Text})
            ' Reciprocal labels are rebuilt on open with at least two decimals, so 1/2 shows as
            ' 0.50 and 1/0.25 as 4.00.
            Assert.Equal({"0.50", "4.00", "0.50"}, {form.lblW2_1.Text, form.lblW3_1.Text, form.lblW3_2.Text})
            Assert.True(form.lbldiag3.Visible AndAlso form.txtW2_3.Visible)
            ' The three relative weights add up to 1.0000.
            Assert.Equal({"0.3926", "0.3307", "0.2767"}, {form.lblWR1.Text, form.lblWR2.Text, form.lblWR3.Text})
            Assert.Equal("0.8235", form.lblConsistencyRatio.Text)

            Enter(form, "txtW1_3", "4")
            ' With a file name now known, Save writes straight to it without a dialog, and only
            ' the (1,3) line changes from 0.25 to 4.
            form.mnuSave.PerformClick()
            Assert.Equal({"3", "A", "B", "C", "2", "4", "2"}, IO.File.ReadAllText(file).Split(ChrW(10)))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheMatrixBothWeightListsAndTheRatio()
        Dim file = Path.Combine(Path.GetTempPath(), "AHPv2.Tests.txt")
        IO.File.Delete(file)
        Using form = ShowMainWindow()
            EnterExample(form, "4")
            form.btnCalculate.PerformClick()
            AnswerNextFileDialog(file)
            form.mnuFileExport.PerformClick()
            Dim report = IO.File.ReadAllText(file)
            Assert.Contains("Number of Features: " & vbTab & "3", report)
            Assert.Contains("Feature" & vbTab & "A" & vbTab & "B" & vbTab & "C" & vbCrLf, report)
            ' Matrix rows in the report are tab-separated and start with the row number and the
            ' feature name.
            Assert.Contains("3" & vbTab & "C" & vbTab & "4" & vbTab & "2" & vbTab & "1" & vbCrLf, report)
            Assert.Contains("feature order" & vbTab & "Feature" & vbTab & "Weight" & vbCrLf & "1" & vbTab & "A" & vbTab & "0.1428", report)
            ' C, weighted 0.5714 against A's 0.1428, comes first in the list sorted by weight.
            Assert.Contains("weight order" & vbTab & "Feature" & vbTab & "Weight" & vbCrLf & "3" & vbTab & "C" & vbTab & "0.5714", report)
            ' Only the label of the ratio is checked, not its value.
            Assert.Contains("Consistency Ratio = " & vbTab, report)
        End Using
    End Sub

End Class
