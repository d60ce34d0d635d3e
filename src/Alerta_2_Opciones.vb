' Builds a two-choice prompt for geometry and normal-depth problems that have two possible
' answers, reading its inputs straight from the Geom, Tirante_Normal and FGV forms when it loads.
' Each check in the Load handler tests which boxes are filled, computes both candidates with a
' pair of solver functions and writes them into TextBox1. The checks run in sequence and each
' match overwrites the text, so the last matching check is the one shown. Callers use Opcion1 to
' show the form modally and learn which option was chosen.
Imports System.Math
Public Class Alerta_2_Opciones

    ''' <summary>
    ''' These fields are String, so each Val result is stored as text and turned back into a number
    ''' by the arithmetic and solver calls that use it.
    ''' </summary>
    Dim k, k1, b, y, A, T, P, Rh, D, kn, S, Q, n, YSUP, kc, alpha, theta As String
    Dim g As Single = 9.81

    Private Sub Alerta_2_Opciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' LTrim strips only leading spaces, so a box holding just spaces counts as empty. This
        ' case needs boxes 2 and 3 empty and boxes 1, 4 and 8 filled.
        If LTrim(Geom.TextBox2.Text) = "" And LTrim(Geom.TextBox3.Text) = "" And LTrim(Geom.TextBox1.Text) <> "" And LTrim(Geom.TextBox4.Text) <> "" And LTrim(Geom.TextBox8.Text) <> "" Then 'AQ

            b = Val(Geom.TextBox1.Text)
            y = Val(Geom.TextBox4.Text)
            Rh = Val(Geom.TextBox8.Text)

            ' Round keeps four decimals and Str adds a leading space for non-negative values, so
            ' 1.23456 shows as " 1.2346".
            TextBox1.Text = "Para un mismo Rh, puede haber 2 taludes diferntes, seleccione el talud deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(Trapecio_K_Rby.K_Rby_trapecio(Rh, b, y), 4)) & "    Opción 2= " & Str(Round(Trapecio_KK_Rby.KK_Rby_trapecio(Rh, b, y), 4))

        End If

        If LTrim(Geom.TextBox9.Text) = "" And LTrim(Geom.TextBox11.Text) <> "" Then 'DP

            ' TextBox10 is read without an emptiness check. An empty box gives Val 0, which is
            ' then passed to the solvers.
            y = Val(Geom.TextBox10.Text)
            P = Val(Geom.TextBox11.Text)

            TextBox1.Text = "Seleccione el diámetro deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(Circulo_D_Py.D_Py_Circulo(P, y), 4)) & "    Opción 2= " & Str(Round(Circulo_DD_Py.DD_Py_Circulo(P, y), 4))

        End If

        If LTrim(Geom.TextBox10.Text) = "" And LTrim(Geom.TextBox13.Text) <> "" Then 'dy<y

            D = Val(Geom.TextBox9.Text)
            T = Val(Geom.TextBox13.Text)

            TextBox1.Text = "Seleccione el tirante deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(Circulo_Y_inferior_TD.y_inferior_TD_circulo(T, D), 4)) & "    Opción 2= " & Str(Round(Circulo_Y_superior_TD.y_superior_TD_circulo(T, D), 4))

        End If

        If LTrim(Geom.TextBox10.Text) = "" And LTrim(Geom.TextBox14.Text) <> "" Then 'DY<1

            D = Val(Geom.TextBox9.Text)
            Rh = Val(Geom.TextBox14.Text)

            TextBox1.Text = "Seleccione el tirante deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(Circulo_y_RD.y_RD_Circulo(Rh, D), 4)) & "    Opción 2= " & Str(Round(Circulo_yy_RD.yy_RD_Circulo(Rh, D), 4))

        End If

        If LTrim(Geom.TextBox20.Text) = "" And LTrim(Geom.TextBox22.Text) <> "" Then 'DP

            y = Val(Geom.TextBox21.Text)
            P = Val(Geom.TextBox22.Text)

            TextBox1.Text = "Seleccione el diámetro deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(herradura_D_Py.D_Py_herradura(P, y), 4)) & "    Opción 2= " & Str(Round(herradura_DD_Py.DD_Py_herradura(P, y), 4))

        End If

        If LTrim(Geom.TextBox20.Text) = "" And LTrim(Geom.TextBox25.Text) <> "" Then 'DRh

            y = Val(Geom.TextBox21.Text)
            Rh = Val(Geom.TextBox25.Text)

            TextBox1.Text = "Seleccione el diámetro deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(herradura_D_Ry.D_Ry_herradura(Rh, y), 4)) & "    Opción 2= " & Str(Round(herradura_DD_Ry.DD_Ry_herradura(Rh, y), 4))

        End If

        If LTrim(Geom.TextBox21.Text) = "" And LTrim(Geom.TextBox24.Text) <> "" Then 'dy<y

            D = Val(Geom.TextBox20.Text)
            T = Val(Geom.TextBox24.Text)

            TextBox1.Text = "Seleccione el tirante deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(herradura_Y_inf_TD.Y_inf_TD_herradura(T, D), 4)) & "    Opción 2= " & Str(Round(herradura_Y_sup_TD.Y_sup_TD_herradura(T, D), 4))

        End If

        If LTrim(Geom.TextBox21.Text) = "" And LTrim(Geom.TextBox25.Text) <> "" Then 'dy<1

            D = Val(Geom.TextBox20.Text)
            Rh = Val(Geom.TextBox25.Text)

            TextBox1.Text = "Seleccione el tirante deseado:" + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(herradura_Y_RD.Y_RD_herradura(Rh, D), 4)) & "    Opción 2= " & Str(Round(herradura_Yy_RD.Yy_RD_herradura(Rh, D), 4))

        End If

        If LTrim(Tirante_Normal.TextBox15.Text) <> "" Then

            D = Val(Tirante_Normal.TextBox15.Text)
            S = Val(Tirante_Normal.TextBox16.Text)
            Q = Val(Tirante_Normal.TextBox17.Text)
            n = Val(Tirante_Normal.TextBox18.Text)
            ' This is Manning's section factor, Q·n/√S. For example, Q = 2, n = 0.015 and S =
            ' 0.0004 give 0.03 / 0.02 = 1.5.
            kn = Q * n / S ^ 0.5

            ' When the upper-root solver returns -2, no prompt is written. TextBox1 then keeps
            ' whatever an earlier check put there, or its designer text.
            YSUP = TN_sup_Circular.Circular_sup_TN(D, kn)

            If YSUP <> -2 Then

                ' The upper value is computed again here with the same D and kn that produced
                ' YSUP.
                TextBox1.Text = "Seleccione el tirante deseado: " + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(TN_Circular.Circular_TN(D, kn), 4)) & "    Opción 2= " & Str(Round(TN_sup_Circular.Circular_sup_TN(D, kn), 4))

            End If
        End If

        If LTrim(Tirante_Normal.TextBox38.Text) <> "" Then

            D = Val(Tirante_Normal.TextBox38.Text)
            S = Val(Tirante_Normal.TextBox39.Text)
            Q = Val(Tirante_Normal.TextBox40.Text)
            n = Val(Tirante_Normal.TextBox41.Text)
            kn = Q * n / S ^ 0.5

            YSUP = TN_sup_Herradura.Herradura_sup_TN(D, kn)

            If YSUP <> -2 Then

                TextBox1.Text = "Seleccione el tirante deseado: " + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(TN_Herradura.Herradura_TN(D, kn), 4)) & "    Opción 2= " & Str(Round(TN_sup_Herradura.Herradura_sup_TN(D, kn), 4))

            End If
        End If

        ' These two checks repeat the circular and horseshoe pair from Tirante_Normal, using the
        ' boxes on FGV. Because they run last, they overwrite any Tirante_Normal prompt.
        If LTrim(FGV.TextBox13.Text) <> "" Then

            D = Val(FGV.TextBox13.Text)
            S = Val(FGV.TextBox14.Text)
            Q = Val(FGV.TextBox15.Text)
            n = Val(FGV.TextBox16.Text)
            kn = Q * n / S ^ 0.5

            YSUP = TN_sup_Circular.Circular_sup_TN(D, kn)

            If YSUP <> -2 Then

                TextBox1.Text = "Seleccione el tirante deseado: " + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(TN_Circular.Circular_TN(D, kn), 4)) & "    Opción 2= " & Str(Round(TN_sup_Circular.Circular_sup_TN(D, kn), 4))

            End If
        End If

        If LTrim(FGV.TextBox37.Text) <> "" Then

            D = Val(FGV.TextBox37.Text)
            S = Val(FGV.TextBox38.Text)
            Q = Val(FGV.TextBox39.Text)
            n = Val(FGV.TextBox40.Text)
            kn = Q * n / S ^ 0.5

            YSUP = TN_sup_Herradura.Herradura_sup_TN(D, kn)

            If YSUP <> -2 Then

                TextBox1.Text = "Seleccione el tirante deseado: " + vbCrLf + vbCrLf + " Opción 1= " & Str(Round(TN_Herradura.Herradura_TN(D, kn), 4)) & "    Opción 2= " & Str(Round(TN_sup_Herradura.Herradura_sup_TN(D, kn), 4))

            End If
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Hiding the form ends the modal ShowDialog in Opcion1, which then disposes it.
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Hide()
    End Sub

    ''' <summary>
    ''' Shows the question and answers True for "Opción 1" (DialogResult.Yes). The instance is
    ''' disposed afterwards, so the next question is built again by Load from the current boxes.
    ''' </summary>
    Public Function Opcion1() As Boolean
        Dim respuesta As DialogResult = Me.ShowDialog()
        Me.Dispose()
        ' Only DialogResult.Yes counts as option 1. Any other result, including closing the
        ' window, returns False.
        Return respuesta = DialogResult.Yes
    End Function

End Class
