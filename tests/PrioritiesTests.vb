Public Class PrioritiesTests

    ''' <summary>
    ''' The matrix of Help > AHP Theory. Its square has the rows {3, 1.4, 0.65}, {6.5, 3, 1.4} and
    ''' {14, 6.5, 3}.
    ''' </summary>
    Private ReadOnly theory As Double(,) = {{1, 0.5, 0.2}, {2, 1, 0.5}, {5, 2, 1}}

    <Fact>
    Public Sub Prio30GivesTheRowTotalOfTheSquaredMatrix()
        Assert.Equal(5.05, AHPpriorities.Prio30(0, theory), 10)
        Assert.Equal(10.9, AHPpriorities.Prio30(1, theory), 10)
        Assert.Equal(23.5, AHPpriorities.Prio30(2, theory), 10)
    End Sub

    <Fact>
    Public Sub Prio30GivesZeroForARowOutsideTheMatrix()
        Assert.Equal(0.0, AHPpriorities.Prio30(3, theory))
        Assert.Equal(0.0, AHPpriorities.Prio30(-1, theory))
    End Sub

End Class
