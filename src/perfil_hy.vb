''' <summary>
''' Returns a sign from normal depth yn, critical depth yc, depth y and slope S: on a positive slope
''' -1 when y exceeds yn, 0 when y, yn and yc are equal, else 1; other slopes give 1.
''' </summary>
Module perfil_hy
    Public Function direccion_hy(ByVal yn As Double, ByVal yc As Double, ByVal y As Double, ByVal S As Double, ByVal perf As String) As Integer
        Dim m As Integer = 1
        If S > 0 Then
            If yn > yc Then
                If y > yn Then
                    m = -1
                ElseIf y < yn And y >= yc Then
                    m = 1
                Else
                    m = 1
                End If
            ElseIf yn < yc Then
                If y > yn And y > yc Then
                    m = -1
                ElseIf y <= yc And y > yn Then
                    m = -1
                Else
                    m = 1
                End If
            ElseIf yc = yn Then
                If y > yc Then
                    m = -1
                ElseIf y = yc Then
                    m = 0
                Else
                    m = 1
                End If
            End If
        ElseIf S < 0 Then
            If y >= yc Then
                m = 1
            Else
                m = 1
            End If
        Else
            If y >= yc Then
                m = 1
            Else
                m = 1
            End If
        End If
        Return m
    End Function
End Module
