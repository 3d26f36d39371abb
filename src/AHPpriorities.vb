Option Explicit On

Public Module AHPpriorities

#Region "Variables"

    Public sng_TotalPrioritiesB1 As Single

#End Region

    Public Sub AHPpriorities()

    End Sub

#Region "Funktioner"
    ''' <summary>
    ''' Priority of one row: the matrix is squared and that row's total in the squared matrix is
    ''' returned.
    ''' </summary>
    Public Function Prio30(ByVal sng_RowNumber As Single, ByVal DoubleArray(,) As Double) As Double  'Rank the idea
        Dim NTR As Single
        Dim DataMatrix(,) As Double
        Dim SQ(,) As Double ' 30-06

        NTR = GetTotalNumberofRowsinMatrix1(DoubleArray)

        DataMatrix = DoubleArray   'DoubleArrayMatrix -sätts tillbaka fr a beräkna rankordning per rad
        SQ = Squareit(NTR, NTR, DataMatrix)

        Return Sum30(SQ, NTR, sng_RowNumber)

    End Function

    Public Function GetTotalNumberofRowsinMatrix1(ByVal DoubleArray(,) As Double) 'Total antal rader

        Dim intTotalNumberofRows As Integer

        ' Assumes a square matrix, so rows are the square root of the element count: 16 elements
        ' give 4.
        intTotalNumberofRows = Math.Sqrt(DoubleArray.Length) 'DoubleArrayMatrix2 and DoubleArrayMatrix all the same; total matrix

        Return intTotalNumberofRows

    End Function

    Public Function Sum30(ByVal SquaredArray(,) As Double, ByVal intNumberofRows As Integer, ByVal sng_RowNumber As Single) As Double  'Ta ut en rad att räkna rank på
        Dim I As Integer
        Dim DataArray() As Double
        Dim dbl As Double

        DataArray = GetRowTotals(SquaredArray)

        For I = 0 To intNumberofRows - 1
            ' Rows count from 0; a number outside 0 to n-1 matches nothing and 0 is returned.
            If I = sng_RowNumber Then
                dbl = DataArray(I)
            End If
        Next

        Return dbl

    End Function

    Public Function Squareit(ByVal intNumberofRows As Integer, ByVal intNumberofColumns As Integer, ByVal DoubleArray(,) As Double) As Double(,) 'Kvadrera matrisen
        Dim I, J, K As Integer
        Dim SquaredArray(intNumberofRows - 1, intNumberofColumns - 1) As Double

        ' Element (I, J) of the square is row I of the matrix times its column J.
        For I = 0 To intNumberofRows - 1
            For J = 0 To intNumberofColumns - 1
                For K = 0 To intNumberofColumns - 1
                    SquaredArray(I, J) += DoubleArray(I, K) * DoubleArray(K, J)
                Next
            Next
        Next

        Return SquaredArray

    End Function

    Public Function GetRowTotals(ByVal DoubleArray(,) As Double) As Double() 'Summa per rad
        Dim I, J As Integer
        Dim RowTotals(DoubleArray.GetUpperBound(0)) As Double

        For I = 0 To DoubleArray.GetUpperBound(0)
            For J = 0 To DoubleArray.GetUpperBound(1)
                RowTotals(I) += DoubleArray(I, J)
            Next
        Next

        Return RowTotals

    End Function

#End Region

End Module
