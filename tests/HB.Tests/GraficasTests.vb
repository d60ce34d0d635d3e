Imports System.Drawing
Imports System.Reflection

Public Class GraficasTests
    ''' <summary>
    ''' Scans every pixel, column by column, and returns the positions whose color passes the given
    ''' test.
    ''' </summary>
    Private Shared Function Pixeles(bmp As Bitmap, color As Func(Of Color, Boolean)) As List(Of Point)
        Dim puntos As New List(Of Point)
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                If color(bmp.GetPixel(x, y)) Then puntos.Add(New Point(x, y))
            Next
        Next
        Return puntos
    End Function

    Private Shared Function Control(Of T)(f As Form, nombre As String) As T
        ' Forms keep their designer controls as non-public instance properties, so they are looked
        ' up by name.
        Return CType(f.GetType().GetProperty(nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    ''' <summary>Paints a graph window with the crosshair held at its top-left corner, or top-right, and returns the coordinates it shows there.</summary>
    Friend Shared Function EsquinaSuperior(f As Form, Optional derecha As Boolean = False) As String()
        Dim caja = Control(Of PictureBox)(f, "ciFuncion")
        Dim raton = GetType(Windows.Forms.Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Raising OnMouseMove directly puts the crosshair on the top edge, 5 pixels in from the
        ' right when derecha is set.
        raton.Invoke(caja, {New MouseEventArgs(MouseButtons.Left, 0, If(derecha, caja.Width - 5, 0), 0, 0)})
        Using bmp As New Bitmap(caja.Width, caja.Height)
            ' Drawing the box into a throwaway bitmap makes it paint with the crosshair in place
            ' before the readouts are taken.
            caja.DrawToBitmap(bmp, New Rectangle(0, 0, caja.Width, caja.Height))
        End Using
        Dim coordenadas = {Control(Of TextBox)(f, "ctCoordX").Text, Control(Of TextBox)(f, "ctCoordY").Text}
        ' The mouse-up is sent only after both readouts have been copied.
        GetType(Windows.Forms.Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caja, {New MouseEventArgs(MouseButtons.Left, 0, 0, 0, 0)})
        Return coordenadas
    End Function

    <Fact>
    Public Sub ProfileFillsItsAreaWithoutPassingIt()
        Using bmp As New Bitmap(400, 300), g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            ' The blue fill must reach about x = 200 and rise to about y = 130 in the 400 × 300
            ' bitmap, and go no further.
            Graf_perfil({0.0, 55, 110}, {10.0, 100, 200}, 0, g, 220, 300)
            Dim azul = Pixeles(bmp, Function(c) c.B > 150 And c.R < 100 And c.G < 100)
            Assert.InRange(azul.Max(Function(p) p.X), 195, 202)
            Assert.InRange(azul.Min(Function(p) p.Y), 125, 135)
        End Using
    End Sub

    <Fact>
    Public Sub AlternatePairIsMarkedAtItsEnergy()
        Using bmp As New Bitmap(400, 400), g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            Graficacion_C(g, 1, 9.81, 2, 1, 0.5, 1, 0, 2, 350, 400)
            ' For D = 2, y = 1 and Q = 2: A = π/2, V ≈ 1.273 and E ≈ 1.0826, so every red pixel
            ' must sit within 1.5 px of x ≈ 157 at 145 px per unit of energy.
            Dim E = Energia_Esp(A_Dy_circulo(2, 1), 9.81, 1, 2, 1, 0)
            Dim rojo = Pixeles(bmp, Function(c) c.R > 200 And c.G < 80 And c.B < 80)
            Assert.NotEmpty(rojo)
            Assert.All(rojo, Sub(p) Assert.InRange(p.X, E * 145 - 1.5, E * 145 + 1.5))
        End Using
        Ventanas.Es.DataGridView6.Rows.Clear()
    End Sub

    <Fact>
    Public Sub ProfileGraphScalesToEveryPointAndSkipsShortTables()
        Dim fgv = Ventanas.FGV
        fgv.TabControl1.SelectedTab = fgv.TabPage1
        Ventanas.FEV.DataGridView1.Rows.Clear()
        fgv.DataGridView1.Rows.Clear()
        For Each y In {1, 1, 2, 3}
            ' The first column holds the row count at the moment of adding, so x runs 0, 1, 2 and
            ' so on.
            fgv.DataGridView1.Rows.Add(fgv.DataGridView1.Rows.Count, y)
        Next
        ' With four rows the graph shows no coordinates; with ten, the top-left reading takes 5,
        ' the largest depth.
        Assert.Equal({"", ""}, EsquinaSuperior(Ventanas.graficas))
        For Each y In {5, 1, 1, 1, 1, 1}
            fgv.DataGridView1.Rows.Add(fgv.DataGridView1.Rows.Count, y)
        Next
        ' Commas are turned into periods so the check holds where the decimal separator is a
        ' comma.
        Assert.Equal({"1.0000", "5.0000"}, EsquinaSuperior(Ventanas.graficas).Select(Function(t) t.Replace(",", ".")))
        fgv.DataGridView1.Rows.Clear()
    End Sub
End Class
