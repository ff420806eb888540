Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class matform
    Inherits System.Windows.Forms.Form

    ' n is the size of the square matrices; element (i, j) of matrix k (0 or 1) is the box
    ' m1(100 k + i + 10 j), as the boxes are laid out column by column. smat holds the result
    ' the same way.
    Private n As Integer

    ''' <summary>
    ''' Makes the Gauss-Seidel choice visible and lays out the boxes for the size in matsq before
    ''' showing matrix 1. If matsq is out of range, a message is shown and n stays 0.
    ''' </summary>
    Private Sub matform_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ginter.Visible = True
        Frame5.Height = 84
        Label5.BringToFront()
        matset_Click(matset, e)
        cmdmat1_Click(cmdmat1, e)
    End Sub

    ''' <summary>
    ''' Builds a new array on each call, so index i always means the start value of unknown i + 1.
    ''' </summary>
    Private Function xts() As TextBox()
        Return New TextBox() {xt1, xt2, xt3, xt4, xt5, xt6, xt7, xt8, xt9, xt10}
    End Function

    ' The three labels under each of x1 to x10 show its last three iterations.
    Private Function itlabels() As LabelArray()
        ' Entry i is the group of three labels for unknown i + 1, indexed 0 to 2 from oldest to
        ' newest.
        Return New LabelArray() {La4, La5, La6, La7, La8, La9, Lal5, Lal6, Lal7, Lal8}
    End Function

    ' The four frames share one place; the selection buttons show one at a time.
    Private Sub showframe(ByVal fr As GroupBox)
        For Each f As GroupBox In New GroupBox() {_Frame1_0, _Frame1_1, Frame2, Frame4}
            f.Visible = f Is fr
        Next
        ' Each frame is moved to the same place when it is shown, so the four frames overlap.
        fr.SetBounds(10, 207, 969, 510)
    End Sub

    Private Sub cmdmat1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdmat1.Click
        showframe(_Frame1_0)
    End Sub

    Private Sub cmdmat2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdmat2.Click
        showframe(_Frame1_1)
    End Sub

    Private Sub cmdsolmat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdsolmat.Click
        showframe(Frame2)
    End Sub

    Private Sub cmdopermat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdopermat.Click
        showframe(Frame4)
    End Sub

    Private Sub mdo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mdo.Click
        Me.Close()
    End Sub

    Private Sub matset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles matset.Click
        Dim i As Integer, j As Integer
        ' Val gives 0 for text that is not a number, so such text is rejected. A value such as
        ' "5.7" passes the check and Int cuts it to 5.
        If Val(matsq.Text) < 2 Or Val(matsq.Text) > 10 Then
            MsgBox("Enter a square matrix dimension from 2 to 10.", MsgBoxStyle.Information, "Matrices")
            Exit Sub
        End If
        n = Int(Val(matsq.Text))
        For i = 0 To 9
            For j = 0 To 9
                ' Hidden boxes keep their text, but mat reads only the first n rows and columns,
                ' so that text is ignored.
                m1(i + 10 * j).Visible = i < n And j < n
                m1(100 + i + 10 * j).Visible = i < n And j < n
            Next
            x11(i).Visible = i < n
            mans(i).Visible = i < n
            xts()(i).Visible = i < n
            Label3(i).Visible = i < n
        Next
    End Sub

    Private Sub mat_reset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mat_reset.Click
        Dim i As Integer
        ' Indexes 0 to 199 cover both matrices. Command1_Click then puts 0 in the start values and
        ' clears the iteration labels.
        For i = 0 To 199
            m1(i).Text = ""
        Next
        For i = 0 To 99
            smat(i).Text = ""
        Next
        For i = 0 To 9
            x11(i).Text = ""
            mans(i).Text = ""
        Next
        Command1_Click(Command1, e)
    End Sub

    Private Sub Command1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Command1.Click
        Dim i As Integer
        For i = 0 To 9
            xts()(i).Text = "0"
            For Each l As Label In itlabels()(i)
                l.Text = ""
            Next
        Next
    End Sub

    ''' <summary>
    ''' Empty or non-numeric boxes read as 0, so a partly filled matrix is padded with zeros.
    ''' </summary>
    Private Function mat(ByVal k As Integer) As Double(,)
        Dim a(n - 1, n - 1) As Double
        Dim i As Integer, j As Integer
        For i = 0 To n - 1
            For j = 0 To n - 1
                a(i, j) = Val(m1(100 * k + i + 10 * j).Text)
            Next
        Next
        Return a
    End Function

    ' Step 2: the operation fills smat; the Apply button then takes the place of the operation
    ' buttons for step 3.
    Private Sub matop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles matadd.Click, matsub.Click, matmult.Click, t1.Click, t2.Click
        Dim a(,) As Double = mat(0), b(,) As Double = mat(1)
        Dim r As Double
        Dim i As Integer, j As Integer, k As Integer
        For i = 0 To n - 1
            For j = 0 To n - 1
                ' The button's name chooses the operation. For matmult, a = [[1,2],[3,4]] and b =
                ' the identity give r(0,1) = 1*0 + 2*1 = 2.
                Select Case sender.Name
                    Case "matadd"
                        r = a(i, j) + b(i, j)
                    Case "matsub"
                        r = a(i, j) - b(i, j)
                    Case "matmult"
                        r = 0
                        For k = 0 To n - 1
                            r = r + a(i, k) * b(k, j)
                        Next
                    Case "t1"
                        ' t1 and t2 transpose matrix 1 or matrix 2 and ignore the other matrix.
                        r = a(j, i)
                    Case "t2"
                        r = b(j, i)
                End Select
                smat(i + 10 * j).Text = r
            Next
        Next
        ' Hiding the operation buttons stops a second operation from overwriting smat before Apply
        ' copies a column out of it.
        For Each c As Button In New Button() {matadd, matsub, matmult, t1, t2}
            c.Visible = False
        Next
        mapply.Visible = True
        mapply.Enabled = True
        Label11.Visible = True
    End Sub

    Private Sub mapply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mapply.Click
        Dim c As Integer = Int(Val(ncol.Text))
        Dim i As Integer
        ' The column must be from 1 to n. For c = 2, the boxes smat(10) to smat(10 + n - 1) are
        ' copied.
        If c < 1 Or c > n Then
            MsgBox("Select a column from 1 to " & n & ".", MsgBoxStyle.Information, "Matrices")
            Exit Sub
        End If
        For i = 0 To n - 1
            mans(i).Text = smat(i + 10 * (c - 1)).Text
        Next
        Label12.Text = "Resulting Matrix Column : " & c
        For Each b As Button In New Button() {matadd, matsub, matmult, t1, t2}
            b.Visible = True
        Next
        mapply.Visible = False
        Label11.Visible = False
    End Sub

    ' The presets fill matrix 2: the diagonal matrix of dmat, or the rotation (clockwise,
    ' anticlockwise) or reflection in y = mx (m = tan of the angle) through amat radians, in the
    ' x-y plane of the first two axes, the other axes unchanged.
    Private Sub preset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imat.Click, rmat.Click, rant.Click, rflex.Click
        Dim th As Double = Val(amat.Text)
        Dim p(n - 1, n - 1) As Double
        Dim i As Integer, j As Integer
        For i = 0 To n - 1
            ' All off-diagonal values start at 0. The diagonal is dmat for imat and 1 for the
            ' other presets.
            p(i, i) = If(sender Is imat, Val(dmat.Text), 1)
        Next
        Select Case sender.Name
            Case "rmat"
                p(0, 0) = Math.Cos(th) : p(0, 1) = Math.Sin(th)
                p(1, 0) = -Math.Sin(th) : p(1, 1) = Math.Cos(th)
            Case "rant"
                p(0, 0) = Math.Cos(th) : p(0, 1) = -Math.Sin(th)
                p(1, 0) = Math.Sin(th) : p(1, 1) = Math.Cos(th)
            Case "rflex"
                ' With an angle of 0 this gives [[1,0],[0,-1]], which is the reflection in the
                ' x-axis.
                p(0, 0) = Math.Cos(2 * th) : p(0, 1) = Math.Sin(2 * th)
                p(1, 0) = Math.Sin(2 * th) : p(1, 1) = -Math.Cos(2 * th)
        End Select
        For i = 0 To n - 1
            For j = 0 To n - 1
                ' Rounding to 10 places shows tiny floating-point leftovers as 0, for example cos
                ' of pi/2 computed in doubles.
                m1(100 + i + 10 * j).Text = Math.Round(p(i, j), 10)
            Next
        Next
    End Sub

    ' Solves matrix 1 x = x11 from the start values in xt1..xt10, niter times over, by Jacobi or
    ' (ginter) Gauss-Seidel iteration; the result goes back into xt1..xt10.
    Private Sub cm1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm1.Click
        Dim a(,) As Double = mat(0)
        Dim b(n - 1) As Double, x(n - 1) As Double, xn(n - 1) As Double
        Dim it As Integer, iters As Integer = Int(Val(niter.Text))
        Dim i As Integer, j As Integer
        Dim s As Double
        For i = 0 To n - 1
            ' The diagonal is checked before anything else, because each update divides by a(i,
            ' i).
            If a(i, i) = 0 Then
                MsgBox("The diagonal of Matrix 1 holds a zero: the iteration cannot divide by it.", MsgBoxStyle.Information, "Matrices")
                Exit Sub
            End If
            b(i) = Val(x11(i).Text)
            x(i) = Val(xts()(i).Text)
        Next
        If iters < 1 Then
            MsgBox("Enter the number of iterations (1 or more).", MsgBoxStyle.Information, "Matrices")
            Exit Sub
        End If
        ' This resets the xt boxes to "0", but the start values were already read into x, so the
        ' reset does not change them.
        Command1_Click(Command1, e)
        For it = 1 To iters
            For i = 0 To n - 1
                s = b(i)
                For j = 0 To n - 1
                    ' Gauss-Seidel uses the values already updated in this sweep for j < i, while
                    ' Jacobi uses only the last sweep. For a = [[4,1],[2,5]], b = [5,7] and x =
                    ' [0,0], both give x1 = 1.25; Jacobi gives x2 = 1.4 and Gauss-Seidel gives x2
                    ' = (7 - 2*1.25)/5 = 0.9.
                    If j <> i Then s = s - a(i, j) * If(ginter.Checked And j < i, xn(j), x(j))
                Next
                xn(i) = s / a(i, i)
                ' Only the last three iterations are shown. For iters = 5, iterations 3, 4 and 5
                ' go to labels 0, 1 and 2.
                If it > iters - 3 Then itlabels()(i)(it - iters + 2).Text = "x" & (i + 1) & " (" & it & ") = " & Format(xn(i), "0.000000")
            Next
            ' Cloning keeps x and xn as separate arrays. If they were one shared array, Jacobi
            ' would read values from the current sweep.
            x = xn.Clone()
        Next
        For i = 0 To n - 1
            ' The result replaces the start values, so another click carries on from where this
            ' run stopped.
            xts()(i).Text = x(i)
        Next
    End Sub
End Class
