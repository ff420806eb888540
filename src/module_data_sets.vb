''' <summary>
''' Solves the linear interpolation relation for whichever of the six values in v the index unknown
''' names.
''' </summary>
Module module_data_sets
    ' Linear interpolation y = y1 + (x - x1)(y2 - y1)/(x2 - x1); v = x, y, x1, y1, x2, y2.
    Public Function interpolate(ByVal v() As Double, ByVal unknown As Integer) As Double
        Select Case unknown
            Case 0
                Return v(2) + (v(1) - v(3)) * (v(4) - v(2)) / (v(5) - v(3))
            ' Example: x 2 between (1, 10) and (3, 30) gives y = 10 + (2 - 1)(30 - 10)/(3 - 1) =
            ' 20.
            Case 1
                Return v(3) + (v(0) - v(2)) * (v(5) - v(3)) / (v(4) - v(2))
            Case 2
                Return (v(0) * (v(5) - v(3)) - v(4) * (v(1) - v(3))) / (v(5) - v(1))
            Case 3
                Return v(5) + (v(1) - v(5)) * (v(2) - v(4)) / (v(0) - v(4))
            Case 4
                Return (v(0) * (v(3) - v(5)) - v(2) * (v(1) - v(5))) / (v(3) - v(1))
            Case Else
                Return v(3) + (v(1) - v(3)) * (v(4) - v(2)) / (v(0) - v(2))
        End Select
    End Function
End Module
