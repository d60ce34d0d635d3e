''' <summary>
''' Returns the hydraulic radius of a circular conduit flowing partly full, given diameter D and
''' depth y, or 0 when y is not positive.
''' </summary>
Module Circulo_R_Dy
    Public Function R_Dy_Circulo(D As Double, y As Double) As Double
        Dim R, A, P As Double
        Dim alfa As Double
        If y <= 0 Then
            R = 0
        ElseIf D >= y Then
            alfa = (D - 2 * y) / D
            ' Atan(a/Sqrt(1−a²)) is arcsin a, so P = D·arccos(alfa), the wetted perimeter.
            P = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D
            alfa = (2 * y - D) / D
            ' Flow area below depth y is the half-circle area πD²/8 plus the arcsin and chord
            ' terms.
            A = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
            ' Hydraulic radius A/P. D = 2, y = 1 gives (π/2)/π = 0.5. A depth above D returns 0.
            R = A / P
        Else
            R = 0
        End If
        Return R
    End Function
End Module
