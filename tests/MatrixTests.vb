''' <summary>
''' Drives the Matrices window through its boxes and buttons to check sums, products, transposes,
''' preset matrices, Jacobi and Gauss-Seidel solving, sizing and error messages. WithMatrices opens
''' the window at size 3, types A1 into matrix 1 and A2 into matrix 2, hands the form to the test
''' and closes it in Finally; every test except the tree-menu one runs inside it. Element (i, j) of
''' matrix 1 sits in box m1(i + 10·j), and matrix 2 uses the same layout 100 boxes further on, which
''' Matrix2 reads back. Result reads an operation's answer one column at a time through Apply. The
''' solver tests fill the right-hand side x11 before choosing a method.
''' </summary>
Public Class MatrixTests

    ''' <summary>
    ''' Each diagonal entry is larger than the rest of its row (4 &gt; 1, 5 &gt; 3, 6 &gt; 2), so
    ''' both Jacobi and Gauss-Seidel converge. Being symmetric, A1 equals its own transpose.
    ''' </summary>
    Private Shared ReadOnly A1 As Double(,) = {{4, 1, 0}, {1, 5, 2}, {0, 2, 6}}
    ''' <summary>
    ''' Not symmetric, so transposing it moves entries, as TransposeEachMatrix checks.
    ''' </summary>
    Private Shared ReadOnly A2 As Double(,) = {{1, 2, 3}, {4, 5, 6}, {7, 8, 10}}

    ' Opens the Matrices window at size 3 with matrix 1 and 2 entered, runs the test, closes it.
    Private Shared Sub WithMatrices(ByVal test As Action(Of matform))
        Dim f As matform = matform.DefInstance
        Try
            f.Show()
            ' The size is typed and applied with matset before any box is filled.
            f.matsq.Text = "3"
            f.matset.PerformClick()
            For i As Integer = 0 To 2
                For j As Integer = 0 To 2
                    ' Element (i, j) goes to m1(i + 10·j); for example, A1(1, 2) = 2 goes into
                    ' m1(21).
                    f.m1(i + 10 * j).Text = A1(i, j)
                    f.m1(100 + i + 10 * j).Text = A2(i, j)
                Next
            Next
            test(f)
        Finally
            ' Closed in Finally, so a failed assertion still closes the window.
            f.Close()
        End Try
    End Sub

    ' The result of the operation, read a column at a time through Apply.
    Private Shared Function Result(ByVal f As matform, ByVal operation As Button) As Double(,)
        Dim r(2, 2) As Double
        ' cmdsolmat is clicked once. Then, for each column, the operation button is clicked again,
        ' the 1-based column number is typed into ncol and Apply is pressed. After that, mans(i)
        ' holds row i of that column.
        f.cmdsolmat.PerformClick()
        For j As Integer = 0 To 2
            operation.PerformClick()
            f.ncol.Text = j + 1
            f.mapply.PerformClick()
            For i As Integer = 0 To 2
                r(i, j) = CDbl(f.mans(i).Text)
            Next
        Next
        Return r
    End Function

    Private Shared Function Matrix2(ByVal f As matform) As Double(,)
        Dim r(2, 2) As Double
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                r(i, j) = CDbl(f.m1(100 + i + 10 * j).Text)
            Next
        Next
        Return r
    End Function

    <Fact>
    Public Sub MatricesEntryOfTheEquationTreeOpensTheWindow()
        If reg_key Is Nothing Then StartTests.StartProgram()
        Dim form As MainForm = MainForm.DefInstance
        Try
            ' program_val is 1 while the tabs are switched and the node is chosen, and is set back
            ' to 2 in Finally.
            program_val = 1
            Dialogs.Answering(Sub()
                                  form.Show()
                                  form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic")
                                  form.tabmain.SelectedTab = form.tabmain.TabPages("Tabequations")
                              End Sub)
            ' The fifth top-level node's second child must be Matrices, and selecting it must show
            ' the Matrices window.
            form.treeView1.SelectedNode = form.treeView1.Nodes(4).Nodes(1)
            Assert.Equal("Matrices", form.treeView1.SelectedNode.Text)
            Assert.True(matform.DefInstance.Visible)
        Finally
            matform.DefInstance.Close()
            program_val = 2
            Dialogs.Answering(Sub() form.tabmain.SelectedTab = form.tabmain.TabPages("tabperiodic"))
        End Try
    End Sub

    <Fact>
    Public Sub AddSubtractAndMultiplyTwoMatrices()
        ' Add gives A1 + A2, and subtract gives A1 − A2 (4 − 1 = 3 in the corner). Multiply gives
        ' A1·A2; for example, 4·1 + 1·4 + 0·7 = 8 in the corner.
        WithMatrices(Sub(f)
                         Assert.Equal(New Double(,) {{5, 3, 3}, {5, 10, 8}, {7, 10, 16}}, Result(f, f.matadd))
                         Assert.Equal(New Double(,) {{3, -1, -3}, {-3, 0, -4}, {-7, -6, -4}}, Result(f, f.matsub))
                         Assert.Equal(New Double(,) {{8, 13, 18}, {35, 43, 53}, {50, 58, 72}}, Result(f, f.matmult))
                     End Sub)
    End Sub

    <Fact>
    Public Sub TransposeEachMatrix()
        ' A1 is symmetric, so t1 returns it unchanged, while t2 gives A2 with rows and columns
        ' swapped.
        WithMatrices(Sub(f)
                         Assert.Equal(New Double(,) {{4, 1, 0}, {1, 5, 2}, {0, 2, 6}}, Result(f, f.t1))
                         Assert.Equal(New Double(,) {{1, 4, 7}, {2, 5, 8}, {3, 6, 10}}, Result(f, f.t2))
                     End Sub)
    End Sub

    ' Matrix 2 from the presets: the diagonal of dmat, and rotation and reflection through
    ' amat radians in the plane of the first two axes.
    <Theory>
    <InlineData("imat", "3", "0", 3, 0, 0, 3)>
    <InlineData("rmat", "1", "1.5707963267949", 0, 1, -1, 0)>
    <InlineData("rant", "1", "1.5707963267949", 0, -1, 1, 0)>
    <InlineData("rflex", "1", "0.785398163397448", 0, 1, 1, 0)>
    Public Sub PresetsFillMatrix2(ByVal preset As String, ByVal diagonal As String, ByVal angle As String, ByVal p00 As Double, ByVal p01 As Double, ByVal p10 As Double, ByVal p11 As Double)
        WithMatrices(Sub(f)
                         ' Matrix 2's page is opened first. Then the diagonal and angle are typed,
                         ' and the preset button is found by name anywhere in the form.
                         f.cmdmat2.PerformClick()
                         f.dmat.Text = diagonal
                         f.amat.Text = angle
                         f.Controls.Find(preset, True).Cast(Of Button).Single().PerformClick()
                         ' Only the top-left 2 × 2 block depends on the preset. The third diagonal
                         ' entry is the diagonal text, and the rest of row and column 2 is zero.
                         ' The 9-place comparison absorbs the rounded angle text.
                         Dim expected As Double(,) = {{p00, p01, 0}, {p10, p11, 0}, {0, 0, CDbl(diagonal)}}
                         Dim got As Double(,) = Matrix2(f)
                         For i As Integer = 0 To 2
                             For j As Integer = 0 To 2
                                 Assert.Equal(expected(i, j), got(i, j), 9)
                             Next
                         Next
                     End Sub)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub SolvesADiagonallyDominantSystemByEachMethod(ByVal gaussSeidel As Boolean)
        WithMatrices(Sub(f)
                         For i As Integer = 0 To 2
                             ' The right-hand side is 1, 2, 3.
                             f.x11(i).Text = i + 1
                         Next
                         f.cmdopermat.PerformClick()
                         f.ginter.Checked = gaussSeidel
                         f.jinter.Checked = Not gaussSeidel
                         ' Runs 40 iterations, and the label La4(2) must report x1 after that
                         ' many.
                         f.niter.Text = "40"
                         f.cm1.PerformClick()
                         ' 4 x1 + x2 = 1, x1 + 5 x2 + 2 x3 = 2, 2 x2 + 6 x3 = 3
                         Assert.Equal(10 / 49.0, CDbl(f.xt1.Text), 6)
                         Assert.Equal(9 / 49.0, CDbl(f.xt2.Text), 6)
                         Assert.Equal(43 / 98.0, CDbl(f.xt3.Text), 6)
                         Assert.StartsWith("x1 (40) = ", f.La4(2).Text)
                     End Sub)
    End Sub

    ' One step from zero: Jacobi uses only the old values, Gauss-Seidel the new ones at once.
    <Theory>
    <InlineData(False, 0.25, 0.4, 0.5)>
    <InlineData(True, 0.25, 0.35, 0.38333333)>
    Public Sub OneIterationFollowsItsMethod(ByVal gaussSeidel As Boolean, ByVal x1 As Double, ByVal x2 As Double, ByVal x3 As Double)
        ' Starting from zero with right-hand side 1, 2, 3, Jacobi gives 1/4, 2/5 and 3/6.
        ' Gauss-Seidel uses x1 = 0.25 at once, so x2 = (2 − 0.25)/5 = 0.35 and x3 = (3 − 2·0.35)/6
        ' ≈ 0.38333.
        WithMatrices(Sub(f)
                         For i As Integer = 0 To 2
                             f.x11(i).Text = i + 1
                         Next
                         f.cmdopermat.PerformClick()
                         f.ginter.Checked = gaussSeidel
                         f.jinter.Checked = Not gaussSeidel
                         f.niter.Text = "1"
                         f.cm1.PerformClick()
                         Assert.Equal(x1, CDbl(f.xt1.Text), 6)
                         Assert.Equal(x2, CDbl(f.xt2.Text), 6)
                         Assert.Equal(x3, CDbl(f.xt3.Text), 6)
                     End Sub)
    End Sub

    <Fact>
    Public Sub SizeShowsOnlyThatManyRowsAndColumns()
        WithMatrices(Sub(f)
                         ' At size 3, element (2, 2) shows. Row 3, column 3 and matrix 2's (3, 3)
                         ' are hidden, as are the fourth right-hand box and xt4.
                         Assert.True(f.m1(2 + 10 * 2).Visible)
                         Assert.False(f.m1(3).Visible)
                         Assert.False(f.m1(30).Visible)
                         Assert.False(f.m1(100 + 3 + 10 * 3).Visible)
                         Assert.True(f.x11(2).Visible)
                         Assert.False(f.x11(3).Visible)
                         Assert.False(f.xt4.Visible)
                         ' 11 is outside 2 to 10, so the message appears and the size 3 layout
                         ' stays.
                         f.matsq.Text = "11"
                         Dim seen As List(Of String) = Dialogs.Answering(Sub() f.matset.PerformClick())
                         Assert.Equal({"Enter a square matrix dimension from 2 to 10."}, seen.ToArray())
                         Assert.True(f.m1(2 + 10 * 2).Visible)
                         ' The boxes stand in the order of their elements, down each column and
                         ' along each row, so what is typed into a place on screen is that element.
                         For k As Integer = 0 To 1
                             ' All 10 × 10 boxes of both matrices are checked, hidden ones
                             ' included. Each box must lie below the one above it in its column
                             ' and right of its left neighbour.
                             For i As Integer = 0 To 9
                                 For j As Integer = 0 To 9
                                     If i < 9 Then Assert.True(f.m1(100 * k + i + 1 + 10 * j).Top > f.m1(100 * k + i + 10 * j).Top)
                                     If j < 9 Then Assert.True(f.m1(100 * k + i + 10 * (j + 1)).Left > f.m1(100 * k + i + 10 * j).Left)
                                 Next
                             Next
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub WrongColumnOrZeroDiagonalGivesTheMessage()
        WithMatrices(Sub(f)
                         f.cmdsolmat.PerformClick()
                         f.matadd.PerformClick()
                         ' Column 4 is beyond the size of 3.
                         f.ncol.Text = "4"
                         Dim seen As List(Of String) = Dialogs.Answering(Sub() f.mapply.PerformClick())
                         Assert.Equal({"Select a column from 1 to 3."}, seen.ToArray())

                         f.cmdmat1.PerformClick()
                         ' Matrix 1's element (1, 1), the 5 of A1, becomes zero before solving.
                         f.m1(1 + 10 * 1).Text = "0"
                         f.cmdopermat.PerformClick()
                         seen = Dialogs.Answering(Sub() f.cm1.PerformClick())
                         Assert.Equal({"The diagonal of Matrix 1 holds a zero: the iteration cannot divide by it."}, seen.ToArray())
                     End Sub)
    End Sub

    <Fact>
    Public Sub ResetEmptiesTheMatricesAndTheSolutions()
        WithMatrices(Sub(f)
                         ' xt1 is changed first, so the 0 seen afterwards comes from the reset.
                         f.xt1.Text = "5"
                         f.mat_reset.PerformClick()
                         Assert.Equal("", f.m1(0).Text)
                         Assert.Equal("", f.m1(100).Text)
                         Assert.Equal("0", f.xt1.Text)
                     End Sub)
    End Sub
End Class
