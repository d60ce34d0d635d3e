''' <summary>
''' Classifies a gradually varied flow profile from normal depth yn, critical depth yc, depth y and
''' slope S, and separately maps the same cases to a step sign. Positive slopes split into the M, S
''' and C families by comparing yn with yc. Negative and zero slopes give A or H, split only at yc.
''' </summary>
Module Perfil
    Public Function tipo_perfil(ByVal yn As Double, ByVal yc As Double, ByVal y As Double, ByVal S As Double) As String
        Dim M As String = ""
        If S > 0 Then 'pendiente positiva
            If yn > yc Then 'zona 1  M
                If y > yn Then 'curva M1
                    M = "M1"
                ElseIf y < yn And y >= yc Then 'curva M2
                    M = "M2"
                Else
                    M = "M3"
                End If
            ElseIf yn < yc Then 'zona 2  S
                If y > yn And y > yc Then 'curva S1
                    M = "S1"
                ElseIf y <= yc And y > yn Then 'curva S2
                    M = "S2"
                Else
                    M = "S3"
                End If
            ElseIf yc = yn Then 'zona 3 C
                If y > yc Then
                    M = "C1"
                ElseIf y = yc Then
                    M = "C2"
                Else
                    M = "C3"
                End If
            End If
        ElseIf S < 0 Then
            If y >= yc Then
                ' On adverse and horizontal slopes, y = yc is grouped with the deeper case.
                M = "A2"
            Else
                M = "A3"
            End If
        Else
            If y >= yc Then
                M = "H2"
            Else
                M = "H3"
            End If
        End If
        Return M
    End Function
End Module
Module perfil_hx
    ''' <summary>
    ''' Returns -1 for M1, M2, S1, C1, A2 and H2, and +1 for M3, S2, S3, C3, A3 and H3. It returns 0
    ''' only when y exactly equals yc on a slope where yn = yc.
    ''' </summary>
    Public Function direccion_hx(ByVal yn As Double, ByVal yc As Double, ByVal y As Double, ByVal S As Double, ByVal perf As String) As Integer
        Dim m As Integer = 1
        If S > 0 Then 'pendiente positiva
            If yn > yc Then 'zona 1  M
                If y > yn Then 'curva M1
                    m = -1
                ElseIf y < yn And y >= yc Then 'curva M2
                    m = -1
                Else
                    m = 1
                End If
            ElseIf yn < yc Then 'zona 2  S
                If y > yn And y > yc Then 'curva S1
                    m = -1
                ElseIf y <= yc And y > yn Then 'curva S2
                    m = 1
                Else
                    m = 1
                End If
            ElseIf yc = yn Then 'zona 3 C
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
                m = -1
            Else
                m = 1
            End If
        Else
            If y >= yc Then
                m = -1
            Else
                m = 1
            End If
        End If
        Return m
    End Function
End Module
