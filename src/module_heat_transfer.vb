Module module_heat_transfer
    ' Conduction through a plane wall Q = k A (T1 - T2) / L; v = Q (W), k (W/m K), A (m^2),
    ' T1 (K), T2 (K), L (m).
    Public Function wall_conduction(ByVal v() As Double, ByVal unknown As Integer) As Double
        Select Case unknown
            Case 0
                Return v(1) * v(2) * (v(3) - v(4)) / v(5)
            Case 1
                Return v(0) * v(5) / (v(2) * (v(3) - v(4)))
            Case 2
                Return v(0) * v(5) / (v(1) * (v(3) - v(4)))
            Case 3
                Return v(4) + v(0) * v(5) / (v(1) * v(2))
            Case 4
                Return v(3) - v(0) * v(5) / (v(1) * v(2))
            Case Else
                Return v(1) * v(2) * (v(3) - v(4)) / v(0)
        End Select
    End Function
End Module
