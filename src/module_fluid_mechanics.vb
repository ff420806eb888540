Module module_fluid_mechanics
    ' Reynolds number Re = rho u D / mu; v = Re, rho (kg/m^3), u (m/s), D (m), mu (Pa s).
    Public Function reynolds(ByVal v() As Double, ByVal unknown As Integer) As Double
        Select Case unknown
            Case 0
                Return v(1) * v(2) * v(3) / v(4)
            Case 1
                Return v(0) * v(4) / (v(2) * v(3))
            Case 2
                Return v(0) * v(4) / (v(1) * v(3))
            Case 3
                Return v(0) * v(4) / (v(1) * v(2))
            Case Else
                Return v(1) * v(2) * v(3) / v(0)
        End Select
    End Function
End Module
