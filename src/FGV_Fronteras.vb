''' <summary>
''' Checks a requested final depth yf against the bounds of profile perf, shows a message box for
''' each breach, and returns the adjusted value. A depth past yc or yn is pulled to that bound, and
''' a depth on the wrong side of yi becomes 0. C2 always gives 0, and an unlisted perf passes yf
''' through unchanged.
''' </summary>
Module FGV_Fronteras
    Function FGV_condiciones(yf As Double, yi As Double, yc As Double, yn As Double, perf As String)


        If perf = "M3" Or perf = "H3" Or perf = "A3" Or perf = "C3" Then
            If yf > yc Then
                MsgBox("El tirante máximo para este perfil es el tirante crítico")
                ' This sets yf just under yc rather than to yc. Both checks run in order, so with
                ' yc = 1.2, yi = 0.5 and yf = 1.5 the result is 1.1999; had yi been 1.3, the
                ' clamped value would then become 0.
                yf = yc - 0.0001
            End If
            If yf < yi Then
                MsgBox("El tirante final no puede ser menor al inicial")
                yf = 0
            End If

        ElseIf perf = "S1" Or perf = "C1" Then

            If yf < yc Then
                MsgBox("El tirante mínimo para este perfil es el tirante crítico")
                yf = yc
            End If
            If yf > yi Then
                MsgBox("El tirante final no puede ser mayor al inicial")
                yf = 0
            End If
        ElseIf perf = "S3" Or perf = "M2" Then
            ' El tirante máximo para este perfil es el tirante normal
            If yf > yn Then
                MsgBox("El tirante máximo para este perfil es el tirante normal")
                yf = yn
            End If
            If yf < yi Then
                MsgBox("El tirante final no puede ser menor al inicial")
                yf = 0

            End If
        ElseIf perf = "M1" Or perf = "S2" Then
            If yf < yn Then
                MsgBox("El tirante mínimo para este perfil es el tirante normal")
                yf = yn
            End If
            If yf > yi Then
                MsgBox("El tirante final no puede ser mayor al inicial")
                yf = 0
            End If
        ElseIf perf = "A2" Or perf = "H2" Then

            If yf < yi Then
                MsgBox("El tirante final no puede ser menor al inicial")
                yf = 0
            End If
        ElseIf perf = "C2" Then

            MsgBox("No hay cálculo por realizar")
            yf = 0

        End If
        Return yf

    End Function

End Module
