Imports System.Math

Module module_chemical_thermodynamics
    ' Clausius-Clapeyron ln(P2/P1) = dHvap/R (1/T1 - 1/T2); v = P1 (Pa), T1 (K), P2 (Pa),
    ' T2 (K), dHvap (J/mol).
    Public Function clausius_clapeyron(ByVal v() As Double, ByVal unknown As Integer) As Double
        Select Case unknown
            Case 0
                Return v(2) / Exp(v(4) / R_gas * (1 / v(1) - 1 / v(3)))
            Case 1
                Return 1 / (1 / v(3) + R_gas * Log(v(2) / v(0)) / v(4))
            Case 2
                Return v(0) * Exp(v(4) / R_gas * (1 / v(1) - 1 / v(3)))
            Case 3
                Return 1 / (1 / v(1) - R_gas * Log(v(2) / v(0)) / v(4))
            Case Else
                Return R_gas * Log(v(2) / v(0)) / (1 / v(1) - 1 / v(3))
        End Select
    End Function
End Module
