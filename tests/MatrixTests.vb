''' <summary>
''' Drives the main form through typed input and reads its private arrays strF and sngW to compare
''' stored values with what the controls show. Naming feature n must reveal its cells, and removing
''' the name must hide them again without losing entered weights. Every typed weight must be stored
''' together with its reciprocal.
''' </summary>
Public Class MatrixTests

    ''' <summary>
    ''' The cells that VisibleLabelBoxesFeature shows for feature n: its diagonal, its weight boxes
    ''' above the diagonal and their reciprocal labels below it.
    ''' </summary>
    Private Shared Function CellsOf(ByVal n As Integer) As IEnumerable(Of String)
        ' For n = 3 this gives lbldiag3, txtW1_3, lblW3_1, txtW2_3 and lblW3_2, so 2n - 1 names.
        Return {"lbldiag" & n}.Concat(Enumerable.Range(1, n - 1).SelectMany(Function(i) {"txtW" & i & "_" & n, "lblW" & n & "_" & i}))
    End Function

    <Fact>
    Public Sub NamingAFeatureShowsItsColumnAndRemovingTheNameHidesIt()
        Using form = ShowMainWindow()
            For n = 1 To 10
                Assert.All(CellsOf(n), Sub(cell) Assert.False(form.Controls(cell).Visible, cell))
                Enter(form, "txtFeature" & n, "F" & n)
                Assert.Equal("F" & n, CType(Field(form, "strF"), String())(n))
                Assert.Equal("F" & n, form.Controls("lblFeat" & n).Text)
                Assert.All(CellsOf(n), Sub(cell) Assert.True(form.Controls(cell).Visible, cell))
            Next

            Enter(form, "txtW1_3", "4")
            Enter(form, "txtFeature3", "")
            Assert.Equal("", form.lblFeat3.Text)
            Assert.All(CellsOf(3), Sub(cell) Assert.False(form.Controls(cell).Visible, cell))
            Assert.True(form.lbldiag4.Visible)
            ' Restoring the name brings back the kept weight 4 and its reciprocal 0.25.
            Enter(form, "txtFeature3", "F3")
            Assert.Equal("4", form.txtW1_3.Text)
            Assert.Equal("0.25", form.lblW3_1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachWeightKeepsItsReciprocalAndTextThatIsNoNumberEmptiesTheBox()
        Using form = ShowMainWindow()
            For n = 1 To 10
                Enter(form, "txtFeature" & n, "F" & n)
            Next
            Dim sngW = CType(Field(form, "sngW"), Single(,))
            For j = 2 To 10
                For i = 1 To j - 1
                    ' Each weight is i + j, e.g. 7 in (2,5), which must store 1/7 in (5,2) and
                    ' show 0.1429 in lblW5_2.
                    Enter(form, "txtW" & i & "_" & j, CStr(i + j))
                    Assert.Equal(CSng(i + j), sngW(i, j))
                    Assert.Equal(1 / CSng(i + j), sngW(j, i))
                    Assert.Equal(Format(1 / CSng(i + j), "###0.00##"), form.Controls("lblW" & j & "_" & i).Text)
                Next
            Next

            Enter(form, "txtW1_2", "four")
            Assert.Equal("", form.txtW1_2.Text)
            Assert.Equal("", form.lblW2_1.Text)
        End Using
    End Sub

End Class
