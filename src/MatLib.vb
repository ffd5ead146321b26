''' <summary>
''' Matrix routines for the state estimator (EMS.StateEstimation), on Double(,) arrays indexed
''' (row, column) from 0.
''' </summary>
Public Class MatLib

    ''' <summary>
    ''' Transposes, multiplies and inverts zero-based Double(,) matrices, each returning a new array
    ''' and leaving its inputs unchanged. Sizes come from GetUpperBound, so every bound is a last
    ''' index, not a count. Wrong sizes or a singular matrix raise ArgumentException. The methods
    ''' share no state.
    ''' </summary>
    Public Shared Function Transpose(ByVal a(,) As Double) As Double(,)
        Dim i, j As Integer
        ' The bounds swap, so a 2x3 input (bounds 1, 2) gives a 3x2 result (bounds 2, 1).
        Dim t(a.GetUpperBound(1), a.GetUpperBound(0)) As Double
        For i = 0 To a.GetUpperBound(0)
            For j = 0 To a.GetUpperBound(1)
                t(j, i) = a(i, j)
            Next j
        Next i
        Return t
    End Function

    ''' <summary>
    ''' The product a * b; a needs as many columns as b has rows.
    ''' </summary>
    Public Shared Function Multiply(ByVal a(,) As Double, ByVal b(,) As Double) As Double(,)
        Dim i, j, k As Integer
        ' Last indexes are compared: 2x3 times 3x4 passes because both are 2, giving a 2x4
        ' product.
        If a.GetUpperBound(1) <> b.GetUpperBound(0) Then
            Throw New ArgumentException("Matrix sizes do not agree for multiplication.")
        End If
        Dim p(a.GetUpperBound(0), b.GetUpperBound(1)) As Double
        For i = 0 To a.GetUpperBound(0)
            For j = 0 To b.GetUpperBound(1)
                For k = 0 To a.GetUpperBound(1)
                    ' New Double arrays start at zero, so each entry sums row i of a times column
                    ' j of b.
                    p(i, j) = p(i, j) + a(i, k) * b(k, j)
                Next k
            Next j
        Next i
        Return p
    End Function

    ''' <summary>
    ''' The inverse of a square matrix by Gauss-Jordan elimination with partial pivoting. A
    ''' singular matrix raises an ArgumentException.
    ''' </summary>
    Public Shared Function Inv(ByVal a(,) As Double) As Double(,)
        Dim n As Integer = a.GetUpperBound(0)
        Dim i, j, k, pivot As Integer
        Dim factor As Double
        If a.GetUpperBound(1) <> n Then Throw New ArgumentException("Only a square matrix has an inverse.")
        ' m is a working copy, and r starts as the identity and takes the same row steps, ending
        ' as the inverse.
        Dim m(n, n) As Double
        Dim r(n, n) As Double
        For i = 0 To n
            For j = 0 To n
                m(i, j) = a(i, j)
            Next j
            r(i, i) = 1
        Next i
        For k = 0 To n
            pivot = k
            For i = k + 1 To n
                ' The largest absolute entry in column k is chosen as pivot to limit rounding
                ' error.
                If Math.Abs(m(i, k)) > Math.Abs(m(pivot, k)) Then pivot = i
            Next i
            If m(pivot, k) = 0 Then Throw New ArgumentException("The matrix is singular.")
            If pivot <> k Then
                For j = 0 To n
                    factor = m(k, j) : m(k, j) = m(pivot, j) : m(pivot, j) = factor
                    factor = r(k, j) : r(k, j) = r(pivot, j) : r(pivot, j) = factor
                Next j
            End If
            ' Saved first because m(k, k) itself is divided when j = k.
            factor = m(k, k)
            For j = 0 To n
                m(k, j) = m(k, j) / factor
                r(k, j) = r(k, j) / factor
            Next j
            For i = 0 To n
                ' Clears column k in every other row, so m ends as the identity.
                If i <> k And m(i, k) <> 0 Then
                    factor = m(i, k)
                    For j = 0 To n
                        m(i, j) = m(i, j) - factor * m(k, j)
                        r(i, j) = r(i, j) - factor * r(k, j)
                    Next j
                End If
            Next i
        Next k
        Return r
    End Function

End Class
