Imports System.Math

Module module_fundamentals
    ' Molar gas constant, J/(mol K)
    Public Const R_gas As Double = 8.314

    ' Ideal gas law P V = n R T; v = P (Pa), V (m^3), n (mol), T (K). Returns v(unknown).
    Public Function ideal_gas(ByVal v() As Double, ByVal unknown As Integer) As Double
        Select Case unknown
            Case 0
                Return v(2) * R_gas * v(3) / v(1)
            Case 1
                Return v(2) * R_gas * v(3) / v(0)
            Case 2
                Return v(0) * v(1) / (R_gas * v(3))
            Case Else
                Return v(0) * v(1) / (v(2) * R_gas)
        End Select
    End Function

    ' Components of forces f() at angles a() (degrees from the x axis) summed into rx, ry; the
    ' moment about the origin of the forces acting at distances x() along the x axis.
    Public Sub resolve_forces(ByVal f() As Double, ByVal a() As Double, ByVal x() As Double, ByRef rx As Double, ByRef ry As Double, ByRef m As Double)
        Dim i As Integer
        rx = 0
        ry = 0
        m = 0
        For i = 0 To f.Length - 1
            rx = rx + f(i) * Cos(a(i) * PI / 180)
            ry = ry + f(i) * Sin(a(i) * PI / 180)
            If i < x.Length Then m = m + f(i) * Sin(a(i) * PI / 180) * x(i)
        Next
    End Sub
End Module
