''' <summary>
''' Checks the matrix helpers and the state estimate built on them, using worked numbers.
''' </summary>
Public Class MatLibTests

    Public Sub New()
        Node.StartProgram()
    End Sub

    <Fact>
    Public Sub StateEstimationSolvesTheCommentsExample()
        ' RL is shared state, so it is restored in Finally whether or not the assertions pass.
        Dim saved As Double = Variables.RL
        Try
            Variables.RL = 2
            EMS.StateEstimation(100, 5, 85)
            Assert.Equal(95, Variables.x_est(0, 0), 9)
            Assert.Equal(5, Variables.x_est(1, 0), 9)
            Assert.Equal(90, Variables.x_est(2, 0), 9)
        Finally
            Variables.RL = saved
        End Try
    End Sub

    <Fact>
    Public Sub InverseNeedsAPivotAndRefusesASingularMatrix()
        ' A zero in the first pivot place needs a row swap.
        Dim a(,) As Double = {{0, 2}, {3, 4}}
        ' A times its inverse must be the identity to 9 decimals.
        Dim product(,) As Double = MatLib.Multiply(a, MatLib.Inv(a))
        Assert.Equal(1, product(0, 0), 9)
        Assert.Equal(0, product(0, 1), 9)
        Assert.Equal(0, product(1, 0), 9)
        Assert.Equal(1, product(1, 1), 9)
        ' The second row is twice the first, so this matrix has no inverse.
        Assert.Throws(Of ArgumentException)(Function() MatLib.Inv(New Double(,) {{1, 2}, {2, 4}}))
    End Sub

    <Fact>
    Public Sub ProductAndTransposeKeepNonSquareShapes()
        Dim a(,) As Double = {{1, 2, 3}}
        Dim t(,) As Double = MatLib.Transpose(a)
        Assert.Equal(2, t.GetUpperBound(0))
        Assert.Equal(0, t.GetUpperBound(1))
        Dim p(,) As Double = MatLib.Multiply(a, t)
        ' A 1x3 matrix times its 3x1 transpose gives 1*1 + 2*2 + 3*3 = 14. A 1x3 times a 1x3 has
        ' mismatched inner sizes.
        Assert.Equal(14, p(0, 0))
        Assert.Throws(Of ArgumentException)(Function() MatLib.Multiply(a, a))
    End Sub

End Class
