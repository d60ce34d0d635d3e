''' <summary>
''' Lets the user get a Manning roughness coefficient n by one of three routes, then passes the
''' chosen value on to other forms. In the first route, ComboBox2 is filled with surfaces for the
''' category picked in ComboBox1; picking a surface writes a tabulated value to TextBox1 and shows a
''' matching picture. The second route turns a size or roughness value typed in TextBox2 into n with
''' a sixth-root formula and shows it in TextBox10. The third adds five component values, scales
''' them by a factor and shows the result in TextBox9. TextChanged handlers keep the class fields in
''' step with the input boxes, so each calculation uses whatever text was last parsed. Each route
''' ends with a button that hides the form and copies its result text into the same nine boxes on
''' Tirante_Normal, FGV and FEV, and AcceptButton moves along so Enter presses the next button of
''' the route in use.
''' </summary>
Public Class Manning
    ''' <summary>
    ''' Values shared by the two calculation routes. ks is set from TextBox2 and read by Button4; n0
    ''' to n4 and m5 are set from TextBox3 through TextBox8 and read by Button5, which stores its
    ''' result in n. As Single fields they start at 0 and keep their last value while the form is
    ''' only hidden, so a later calculation reuses earlier inputs unless their boxes change.
    ''' </summary>
    Dim ks, n0, n1, n2, n3, n4, m5, n As Single

    ''' <summary>
    ''' Rebuilds the surface list in ComboBox2 for the category now selected in ComboBox1. Each
    ''' category's surfaces are added when it is the selected one and removed when it is not.
    ''' Removing an entry that is not present does nothing, so the previous category's entries
    ''' disappear without any check. If ComboBox1 holds text matching no category, every block
    ''' removes and none adds. A new category needs both an add block and a matching remove block
    ''' with identical strings.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Enter now triggers Button1, which sends the tabulated value picked on this route.
        Me.AcceptButton = Button1
        ' "Cemento pulido" and "Cemento mortero" also appear in the closed-conduit list. The
        ' lined-channel entries are removed first, so that removal cannot take the copies the
        ' closed-conduit block adds next.
        If ComboBox1.Text <> "Canales revestidos o desarmables" Then
            ComboBox2.Items.Remove("Acero sin pintar")
            ComboBox2.Items.Remove("Acero pintado")
            ComboBox2.Items.Remove("Acero corrugado")
            ComboBox2.Items.Remove("Cemento pulido")
            ComboBox2.Items.Remove("Cemento mortero")
            ComboBox2.Items.Remove("Madera cepillada")
            ComboBox2.Items.Remove("Madera sin cepillar")
            ComboBox2.Items.Remove("Concreto, terminado llana metálica")
            ComboBox2.Items.Remove("Concreto, terminado llana madera")
            ComboBox2.Items.Remove("Concreto pulido, con grava en el fondo")
            ComboBox2.Items.Remove("Concreto Lanzado")
            ComboBox2.Items.Remove("Concreto sobre roca")
            ComboBox2.Items.Remove("Fondo de concreto, lados de piedra labrada")
            ComboBox2.Items.Remove("Fondo de concreto, lados de mampostería de piedra")
            ComboBox2.Items.Remove("Fondo de concreto, lados de piedra suelta")
            ComboBox2.Items.Remove("Fondo de gravas, lados de concreto encofrado")
            ComboBox2.Items.Remove("Fondo de gravas, lados de piedra")
            ComboBox2.Items.Remove("Ladrillo, Barnizado")
            ComboBox2.Items.Remove("Mampostería, piedra cementada")
            ComboBox2.Items.Remove("Mampostería, piedra suelta")
            ComboBox2.Items.Remove("Bloques de piedra labrados")
            ComboBox2.Items.Remove("Asfalto liso")
            ComboBox2.Items.Remove("Asfalto rugoso")
            ComboBox2.Items.Remove("Revestimiento vegetal")
        End If
        ' This list shares two names with the lined-channel list. Because the lined-channel
        ' entries were already removed above, the copies added here are the only ones, so they
        ' stay in the list.
        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" Then
            ComboBox2.Items.Add("Latón")
            ComboBox2.Items.Add("Acero")
            ComboBox2.Items.Add("Hierro fundido")
            ComboBox2.Items.Add("Hierro forjado")
            ComboBox2.Items.Add("Metal corrugado")
            ComboBox2.Items.Add("Lucita")
            ComboBox2.Items.Add("Vidrio")
            ComboBox2.Items.Add("Cemento pulido")
            ComboBox2.Items.Add("Cemento mortero")
            ComboBox2.Items.Add("Concreto alcantarillado")
            ComboBox2.Items.Add("Concreto bien terminado")
            ComboBox2.Items.Add("Concreto sin pulir")
            ComboBox2.Items.Add("Madera")
            ComboBox2.Items.Add("Arcilla")
            ComboBox2.Items.Add("Mampostería de ladrillo")
            ComboBox2.Items.Add("Mampostería de piedra")
        End If
        ' When another category is chosen, this removes the closed-conduit entries, including one
        ' copy each of the two cement names. It has to run before the lined-channel block adds its
        ' own cement entries, or those fresh copies would be the ones removed.
        If ComboBox1.Text <> "Conductos cerrados que fluyen parcialmente llenos" Then
            ComboBox2.Items.Remove("Latón")
            ComboBox2.Items.Remove("Acero")
            ComboBox2.Items.Remove("Hierro fundido")
            ComboBox2.Items.Remove("Hierro forjado")
            ComboBox2.Items.Remove("Metal corrugado")
            ComboBox2.Items.Remove("Lucita")
            ComboBox2.Items.Remove("Vidrio")
            ComboBox2.Items.Remove("Cemento pulido")
            ComboBox2.Items.Remove("Cemento mortero")
            ComboBox2.Items.Remove("Concreto alcantarillado")
            ComboBox2.Items.Remove("Concreto bien terminado")
            ComboBox2.Items.Remove("Concreto sin pulir")
            ComboBox2.Items.Remove("Madera")
            ComboBox2.Items.Remove("Arcilla")
            ComboBox2.Items.Remove("Mampostería de ladrillo")
            ComboBox2.Items.Remove("Mampostería de piedra")
        End If
        ' Adds the 24 lined-channel surfaces. Because its removal block has the opposite
        ' condition, only one of the pair runs on any selection.
        If ComboBox1.Text = "Canales revestidos o desarmables" Then
            ComboBox2.Items.Add("Acero sin pintar")
            ComboBox2.Items.Add("Acero pintado")
            ComboBox2.Items.Add("Acero corrugado")
            ComboBox2.Items.Add("Cemento pulido")
            ComboBox2.Items.Add("Cemento mortero")
            ComboBox2.Items.Add("Madera cepillada")
            ComboBox2.Items.Add("Madera sin cepillar")
            ComboBox2.Items.Add("Concreto, terminado llana metálica")
            ComboBox2.Items.Add("Concreto, terminado llana madera")
            ComboBox2.Items.Add("Concreto pulido, con grava en el fondo")
            ComboBox2.Items.Add("Concreto Lanzado")
            ComboBox2.Items.Add("Concreto sobre roca")
            ComboBox2.Items.Add("Fondo de concreto, lados de piedra labrada")
            ComboBox2.Items.Add("Fondo de concreto, lados de mampostería de piedra")
            ComboBox2.Items.Add("Fondo de concreto, lados de piedra suelta")
            ComboBox2.Items.Add("Fondo de gravas, lados de concreto encofrado")
            ComboBox2.Items.Add("Fondo de gravas, lados de piedra")
            ComboBox2.Items.Add("Ladrillo, Barnizado")
            ComboBox2.Items.Add("Mampostería, piedra cementada")
            ComboBox2.Items.Add("Mampostería, piedra suelta")
            ComboBox2.Items.Add("Bloques de piedra labrados")
            ComboBox2.Items.Add("Asfalto liso")
            ComboBox2.Items.Add("Asfalto rugoso")
            ComboBox2.Items.Add("Revestimiento vegetal")
        End If
        ' The remaining categories follow the same add-when-selected, remove-otherwise pattern.
        ' Their surface names appear in no other list, so the order of these blocks has no effect
        ' on the result.
        If ComboBox1.Text = "Excavado o dragrado" Then
            ComboBox2.Items.Add("En tierra, recto, limpio recién terminado")
            ComboBox2.Items.Add("En tierra, recto, limpio, expuesto a la intemperie")
            ComboBox2.Items.Add("En tierra, recto, limpio, con grava, uniforme")
            ComboBox2.Items.Add("En tierra, recto, pasto corto, y algunas malezas")
            ComboBox2.Items.Add("En tierra, serpenteante y lento, sin vegetación")
            ComboBox2.Items.Add("En tierra, serpenteante y lento, pastos y algunas malezas")
            ComboBox2.Items.Add("En tierra, serpenteante y lento, maleza densa")
            ComboBox2.Items.Add("En tierra, serpenteante y lento, fondo tierra, lados piedra")
            ComboBox2.Items.Add("En tierra, serpenteante y lento, fondo pedregoso y bancas maleza")
            ComboBox2.Items.Add("En tierra, serpenteante y lento, fondo cantos rodados, lados limpios")
            ComboBox2.Items.Add("Excavado, sin vegetación")
            ComboBox2.Items.Add("Excavado, matorrales ligeros")
            ComboBox2.Items.Add("Cortes en roca, lisos y uniformes")
            ComboBox2.Items.Add("Cortes en roca, afilados e irregulares")
            ComboBox2.Items.Add("Sin mantenimiento, malezas, densas")
            ComboBox2.Items.Add("Sin mantenimiento, fondo limpio, lados con matorrales")
            ComboBox2.Items.Add("Sin mantenimiento, igual, nivel máximo de flujo")
            ComboBox2.Items.Add("Sin mantenimiento, matorrales densos, nivel alto")
        End If
        If ComboBox1.Text <> "Excavado o dragrado" Then
            ComboBox2.Items.Remove("En tierra, recto, limpio recién terminado")
            ComboBox2.Items.Remove("En tierra, recto, limpio, expuesto a la intemperie")
            ComboBox2.Items.Remove("En tierra, recto, limpio, con grava, uniforme")
            ComboBox2.Items.Remove("En tierra, recto, pasto corto, y algunas malezas")
            ComboBox2.Items.Remove("En tierra, serpenteante y lento, sin vegetación")
            ComboBox2.Items.Remove("En tierra, serpenteante y lento, pastos y algunas malezas")
            ComboBox2.Items.Remove("En tierra, serpenteante y lento, maleza densa")
            ComboBox2.Items.Remove("En tierra, serpenteante y lento, fondo tierra, lados piedra")
            ComboBox2.Items.Remove("En tierra, serpenteante y lento, fondo pedregoso y bancas maleza")
            ComboBox2.Items.Remove("En tierra, serpenteante y lento, fondo cantos rodados, lados limpios")
            ComboBox2.Items.Remove("Excavado, sin vegetación")
            ComboBox2.Items.Remove("Excavado, matorrales ligeros")
            ComboBox2.Items.Remove("Cortes en roca, lisos y uniformes")
            ComboBox2.Items.Remove("Cortes en roca, afilados e irregulares")
            ComboBox2.Items.Remove("Sin mantenimiento, malezas, densas")
            ComboBox2.Items.Remove("Sin mantenimiento, fondo limpio, lados con matorrales")
            ComboBox2.Items.Remove("Sin mantenimiento, igual, nivel máximo de flujo")
            ComboBox2.Items.Remove("Sin mantenimiento, matorrales densos, nivel alto")
        End If
        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" Then
            ' The trailing space is part of this entry's text. The removal below and the lookup in
            ' ComboBox2_SelectedIndexChanged both use the same spaced string, so all three copies
            ' must stay identical or the entry will neither be found nor removed.
            ComboBox2.Items.Add("En planicies, limpio, recto, máximo nivel, sin montículos ")
            ComboBox2.Items.Add("En planicies, limpio, recto, máximo nivel, con piedras y maleza")
            ComboBox2.Items.Add("En planicies, limpio, serpenteante, algunos pozos y banco de arena")
            ComboBox2.Items.Add("En planicies, limpio, serpenteante, algunos matorrales y piedras")
            ComboBox2.Items.Add("En planicies, limpio, serpenteante, niveles bajos")
            ComboBox2.Items.Add("En planicies, limpio, serpenteante, algunos matorrales y muchas piedras")
            ComboBox2.Items.Add("En planicies, tramos lentos con malezas y pozos profundos")
            ComboBox2.Items.Add("En planicies, tramos con mucha maleza, pozos profundos")
            ComboBox2.Items.Add("En planicies, canales de crecientes con muchos árboles con matorrales")
            ComboBox2.Items.Add("Corrientes montañosas, sin vegetación, fondo: gravas y algunas rocas")
            ComboBox2.Items.Add("Corrientes montañosas, sin vegetación, fondo: cantos rodados y rocas grandes")
        End If
        If ComboBox1.Text <> "Cauces naturales, con ancho menor a 30 metros" Then
            ComboBox2.Items.Remove("En planicies, limpio, recto, máximo nivel, sin montículos ")
            ComboBox2.Items.Remove("En planicies, limpio, recto, máximo nivel, con piedras y maleza")
            ComboBox2.Items.Remove("En planicies, limpio, serpenteante, algunos pozos y banco de arena")
            ComboBox2.Items.Remove("En planicies, limpio, serpenteante, algunos matorrales y piedras")
            ComboBox2.Items.Remove("En planicies, limpio, serpenteante, niveles bajos")
            ComboBox2.Items.Remove("En planicies, limpio, serpenteante, algunos matorrales y muchas piedras")
            ComboBox2.Items.Remove("En planicies, tramos lentos con malezas y pozos profundos")
            ComboBox2.Items.Remove("En planicies, tramos con mucha maleza, pozos profundos")
            ComboBox2.Items.Remove("En planicies, canales de crecientes con muchos árboles con matorrales")
            ComboBox2.Items.Remove("Corrientes montañosas, sin vegetación, fondo: gravas y algunas rocas")
            ComboBox2.Items.Remove("Corrientes montañosas, sin vegetación, fondo: cantos rodados y rocas grandes")
        End If
        If ComboBox1.Text = "Cauces naturales, planicies de inundación" Then
            ComboBox2.Items.Add("Pastizales, sin matorrales, pastos corto")
            ComboBox2.Items.Add("Pastizales, sin matorrales, pastos alto")
            ComboBox2.Items.Add("Áreas cultivadas, sin cultivo")
            ComboBox2.Items.Add("Áreas cultivadas, cultivos en línea maduros")
            ComboBox2.Items.Add("Áreas cultivadas, campos de cultivos maduros")
            ComboBox2.Items.Add("Matorrales, dispersos, mucha maleza")
            ComboBox2.Items.Add("Matorrales, dispersos, arboles, en invierno")
            ComboBox2.Items.Add("Matorrales, dispersos, arboles, en verano")
            ComboBox2.Items.Add("Matorrales, medios a densos, invierno")
            ComboBox2.Items.Add("Matorrales, medios a densos, verano")
            ComboBox2.Items.Add("Arboles, sauces denso, rectos, verano")
            ComboBox2.Items.Add("Arboles, terreno limpio, con troncos sin retoños")
            ComboBox2.Items.Add("Arboles, terreno limpio, con troncos y muchos retoños")
            ComboBox2.Items.Add("Arboles, densos, troncos caídos, nivel bajo")
            ComboBox2.Items.Add("Arboles, densos, troncos caídos, nivel alto")
        End If
        If ComboBox1.Text <> "Cauces naturales, planicies de inundación" Then
            ComboBox2.Items.Remove("Pastizales, sin matorrales, pastos corto")
            ComboBox2.Items.Remove("Pastizales, sin matorrales, pastos alto")
            ComboBox2.Items.Remove("Áreas cultivadas, sin cultivo")
            ComboBox2.Items.Remove("Áreas cultivadas, cultivos en línea maduros")
            ComboBox2.Items.Remove("Áreas cultivadas, campos de cultivos maduros")
            ComboBox2.Items.Remove("Matorrales, dispersos, mucha maleza")
            ComboBox2.Items.Remove("Matorrales, dispersos, arboles, en invierno")
            ComboBox2.Items.Remove("Matorrales, dispersos, arboles, en verano")
            ComboBox2.Items.Remove("Matorrales, medios a densos, invierno")
            ComboBox2.Items.Remove("Matorrales, medios a densos, verano")
            ComboBox2.Items.Remove("Arboles, sauces denso, rectos, verano")
            ComboBox2.Items.Remove("Arboles, terreno limpio, con troncos sin retoños")
            ComboBox2.Items.Remove("Arboles, terreno limpio, con troncos y muchos retoños")
            ComboBox2.Items.Remove("Arboles, densos, troncos caídos, nivel bajo")
            ComboBox2.Items.Remove("Arboles, densos, troncos caídos, nivel alto")
        End If
        If ComboBox1.Text = "Cauces naturales, con ancho mayor a 30 metros" Then
            ComboBox2.Items.Add("Sección rectangular, sin cantos rodados, ni matorrales")
            ComboBox2.Items.Add("Sección irregular y rugosa")
        End If
        If ComboBox1.Text <> "Cauces naturales, con ancho mayor a 30 metros" Then
            ComboBox2.Items.Remove("Sección rectangular, sin cantos rodados, ni matorrales")
            ComboBox2.Items.Remove("Sección irregular y rugosa")
        End If
        ' Sorting makes the dropdown show surfaces alphabetically rather than in the order they
        ' were added, and items added by later selections are inserted at their sorted position.
        ' Lookups go by text, not index, so the order does not change which value is chosen.
        ComboBox2.Sorted = True
    End Sub
    ''' <summary>
    ''' Looks up n for the surface just picked. Each block tests the category and the surface text
    ''' together, because the two cement names appear under two categories with different pictures.
    ''' Every pair is distinct, so at most one block matches, though all conditions are evaluated. A
    ''' match writes n as text into TextBox1 and sets PictureBox1 from ImageList1 by index. Related
    ''' surfaces share an index: 3 for the metal entries, 6 for cement and concrete pipes, 1 for
    ''' earth channels. If nothing matches, TextBox1 and the picture keep their previous contents.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Latón" Then
            TextBox1.Text = "0.01"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If


        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Acero" Then
            TextBox1.Text = "0.012"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Hierro fundido" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Hierro forjado" Then
            TextBox1.Text = "0.014"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If


        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Metal corrugado" Then

            TextBox1.Text = "0.019"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Lucita" Then
            TextBox1.Text = "0.009"
            ' Lucita alone uses image 20, and Vidrio uses image 7. Every index used here must be
            ' less than the number of images in ImageList1, since an index out of range makes Item
            ' throw.
            PictureBox1.Image = ImageList1.Images.Item(20)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Vidrio" Then
            TextBox1.Text = "0.01"
            PictureBox1.Image = ImageList1.Images.Item(7)
        End If

        ' This surface name also appears in the lined-channel list. The category test sends this
        ' pair to image 6, while the lined-channel pair below gets the same 0.011 with image 9.
        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Cemento pulido" Then
            TextBox1.Text = "0.011"
            PictureBox1.Image = ImageList1.Images.Item(6)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Cemento mortero" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(6)
        End If
        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Concreto alcantarillado" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(6)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Concreto bien terminado" Then
            TextBox1.Text = "0.012"
            PictureBox1.Image = ImageList1.Images.Item(6)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Concreto sin pulir" Then
            TextBox1.Text = "0.014"
            PictureBox1.Image = ImageList1.Images.Item(6)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Madera" Then
            TextBox1.Text = "0.017"
            PictureBox1.Image = ImageList1.Images.Item(4)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Arcilla" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(8)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Mampostería de ladrillo" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(11)
        End If

        If ComboBox1.Text = "Conductos cerrados que fluyen parcialmente llenos" And ComboBox2.Text = "Mampostería de piedra" Then
            TextBox1.Text = "0.025"
            PictureBox1.Image = ImageList1.Images.Item(11)
        End If

        ' Lined or removable channels. The metal finishes reuse image 3 from the conduit metals,
        ' concrete finishes use 9 and stone-sided mixes use 10. Here n runs from 0.011 for
        ' polished cement to 0.04 for a vegetation lining.
        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Acero sin pintar" Then
            TextBox1.Text = "0.012"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Acero pintado" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Acero corrugado" Then
            TextBox1.Text = "0.025"
            PictureBox1.Image = ImageList1.Images.Item(3)
        End If


        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Cemento pulido" Then
            TextBox1.Text = "0.011"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Cemento mortero" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Madera cepillada" Then
            TextBox1.Text = "0.012"
            PictureBox1.Image = ImageList1.Images.Item(4)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Madera sin cepillar" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(4)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Concreto, terminado llana metálica" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If


        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Concreto, terminado llana madera" Then
            TextBox1.Text = "0.015"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Concreto pulido, con grava en el fondo" Then
            TextBox1.Text = "0.017"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Concreto Lanzado" Then
            TextBox1.Text = "0.019"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If


        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Concreto sobre roca" Then
            TextBox1.Text = "0.022"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Fondo de concreto, lados de piedra labrada" Then
            TextBox1.Text = "0.017"
            PictureBox1.Image = ImageList1.Images.Item(10)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Fondo de concreto, lados de mampostería de piedra" Then
            TextBox1.Text = "0.025"
            PictureBox1.Image = ImageList1.Images.Item(10)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Fondo de concreto, lados de piedra suelta" Then
            TextBox1.Text = "0.03"
            PictureBox1.Image = ImageList1.Images.Item(10)
        End If


        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Fondo de gravas, lados de concreto encofrado" Then
            TextBox1.Text = "0.02"
            PictureBox1.Image = ImageList1.Images.Item(9)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Fondo de gravas, lados de piedra" Then
            TextBox1.Text = "0.023"
            PictureBox1.Image = ImageList1.Images.Item(10)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Ladrillo, Barnizado" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(12)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Mampostería, piedra cementada" Then
            TextBox1.Text = "0.025"
            PictureBox1.Image = ImageList1.Images.Item(11)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Mampostería, piedra suelta" Then
            TextBox1.Text = "0.032"
            PictureBox1.Image = ImageList1.Images.Item(11)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Bloques de piedra labrados" Then
            TextBox1.Text = "0.015"
            PictureBox1.Image = ImageList1.Images.Item(11)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Asfalto liso" Then
            TextBox1.Text = "0.013"
            PictureBox1.Image = ImageList1.Images.Item(13)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Asfalto rugoso" Then
            TextBox1.Text = "0.016"
            PictureBox1.Image = ImageList1.Images.Item(13)
        End If

        If ComboBox1.Text = "Canales revestidos o desarmables" And ComboBox2.Text = "Revestimiento vegetal" Then
            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(14)

            '''////////////////////excavado o dregado///////////'''


        End If


        ' Excavated or dredged channels. Earth and plain excavated entries show image 1, while
        ' rock cuts and unmaintained channels show image 2. The category string must match the one
        ' in ComboBox1_SelectedIndexChanged letter for letter, or none of these blocks can ever
        ' match.
        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, recto, limpio recién terminado" Then

            TextBox1.Text = "0.018"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, recto, limpio, expuesto a la intemperie" Then

            TextBox1.Text = "0.022"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, recto, limpio, con grava, uniforme" Then

            TextBox1.Text = "0.025"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, recto, pasto corto, y algunas malezas" Then

            TextBox1.Text = "0.027"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, serpenteante y lento, sin vegetación" Then

            TextBox1.Text = "0.025"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, serpenteante y lento, pastos y algunas malezas" Then

            TextBox1.Text = "0.03"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, serpenteante y lento, maleza densa" Then

            TextBox1.Text = "0.035"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, serpenteante y lento, fondo tierra, lados piedra" Then

            TextBox1.Text = "0.03"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, serpenteante y lento, fondo pedregoso y bancas maleza" Then

            TextBox1.Text = "0.035"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "En tierra, serpenteante y lento, fondo cantos rodados, lados limpios" Then

            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Excavado, sin vegetación" Then

            TextBox1.Text = "0.028"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Excavado, matorrales ligeros" Then

            TextBox1.Text = "0.05"
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Cortes en roca, lisos y uniformes" Then

            ' From here to the end of this category the picture switches to image 2, while n keeps
            ' rising up to 0.1 for dense, high-water brush.
            TextBox1.Text = "0.035"
            PictureBox1.Image = ImageList1.Images.Item(2)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Cortes en roca, afilados e irregulares" Then

            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(2)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Sin mantenimiento, malezas, densas" Then

            TextBox1.Text = "0.08"
            PictureBox1.Image = ImageList1.Images.Item(2)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Sin mantenimiento, fondo limpio, lados con matorrales" Then

            TextBox1.Text = "0.05"
            PictureBox1.Image = ImageList1.Images.Item(2)
        End If


        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Sin mantenimiento, igual, nivel máximo de flujo" Then

            TextBox1.Text = "0.07"
            PictureBox1.Image = ImageList1.Images.Item(2)
        End If

        If ComboBox1.Text = "Excavado o dragrado" And ComboBox2.Text = "Sin mantenimiento, matorrales densos, nivel alto" Then

            TextBox1.Text = "0.1"
            PictureBox1.Image = ImageList1.Images.Item(2)

        End If

        '/////////////////Cauces naturales, con ancho menor a 30 metros///////////////////////

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, limpio, recto, máximo nivel, sin montículos " Then

            ' Natural channels under 30 m wide. Plain-country entries use image 15 and mountain
            ' streams use image 16, and two plain-country entries share the value 0.1.
            TextBox1.Text = "0.03"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, limpio, recto, máximo nivel, con piedras y maleza" Then

            TextBox1.Text = "0.035"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If


        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, limpio, serpenteante, algunos pozos y banco de arena" Then

            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, limpio, serpenteante, algunos matorrales y piedras" Then

            TextBox1.Text = "0.045"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If


        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, limpio, serpenteante, niveles bajos" Then

            TextBox1.Text = "0.048"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, limpio, serpenteante, algunos matorrales y muchas piedras" Then

            TextBox1.Text = "0.05"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If


        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, tramos lentos con malezas y pozos profundos" Then

            TextBox1.Text = "0.07"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, tramos con mucha maleza, pozos profundos" Then

            TextBox1.Text = "0.1"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "En planicies, canales de crecientes con muchos árboles con matorrales" Then

            TextBox1.Text = "0.1"
            PictureBox1.Image = ImageList1.Images.Item(15)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "Corrientes montañosas, sin vegetación, fondo: gravas y algunas rocas" Then

            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(16)
        End If

        If ComboBox1.Text = "Cauces naturales, con ancho menor a 30 metros" And ComboBox2.Text = "Corrientes montañosas, sin vegetación, fondo: cantos rodados y rocas grandes" Then

            TextBox1.Text = "0.05"
            PictureBox1.Image = ImageList1.Images.Item(16)
        End If

        '////////////////Cauces naturales, planicies de inundación///////////////////

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Pastizales, sin matorrales, pastos corto" Then

            ' Floodplain entries alternate between image 17 for pasture and scrub and image 18 for
            ' cultivated land and trees. Their n runs from 0.03 up to 0.15 for dense willows.
            TextBox1.Text = "0.03"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Pastizales, sin matorrales, pastos alto" Then

            TextBox1.Text = "0.035"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If


        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Áreas cultivadas, sin cultivo" Then

            TextBox1.Text = "0.03"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Áreas cultivadas, cultivos en línea maduros" Then

            TextBox1.Text = "0.035"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Áreas cultivadas, campos de cultivos maduros" Then

            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If


        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Matorrales, dispersos, mucha maleza" Then

            TextBox1.Text = "0.05"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Matorrales, dispersos, arboles, en invierno" Then

            TextBox1.Text = "0.05"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Matorrales, dispersos, arboles, en verano" Then

            TextBox1.Text = "0.06"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Matorrales, medios a densos, invierno" Then

            TextBox1.Text = "0.07"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Matorrales, medios a densos, verano" Then

            TextBox1.Text = "0.1"
            PictureBox1.Image = ImageList1.Images.Item(17)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Arboles, sauces denso, rectos, verano" Then

            TextBox1.Text = "0.15"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If


        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Arboles, terreno limpio, con troncos sin retoños" Then

            TextBox1.Text = "0.04"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If


        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Arboles, terreno limpio, con troncos y muchos retoños" Then

            TextBox1.Text = "0.06"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Arboles, densos, troncos caídos, nivel bajo" Then

            TextBox1.Text = "0.1"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If

        If ComboBox1.Text = "Cauces naturales, planicies de inundación" And ComboBox2.Text = "Arboles, densos, troncos caídos, nivel alto" Then

            TextBox1.Text = "0.12"
            PictureBox1.Image = ImageList1.Images.Item(18)
        End If

        '////////////Cauces naturales, con ancho mayor a 30 metros///////////////////

        If ComboBox1.Text = "Cauces naturales, con ancho mayor a 30 metros" And ComboBox2.Text = "Sección rectangular, sin cantos rodados, ni matorrales" Then

            ' Wide natural channels have only two entries, both shown with image 19.
            TextBox1.Text = "0.043"
            PictureBox1.Image = ImageList1.Images.Item(19)
        End If


        If ComboBox1.Text = "Cauces naturales, con ancho mayor a 30 metros" And ComboBox2.Text = "Sección irregular y rugosa" Then

            TextBox1.Text = "0.068"
            PictureBox1.Image = ImageList1.Images.Item(19)
        End If

    End Sub

    ''' <summary>
    ''' Sends the tabulated value. The form is hidden rather than closed, so its selections and
    ''' fields remain when it is shown again. TextBox1's text is copied unchanged, even if empty or
    ''' not numeric, into four boxes on Tirante_Normal, four on FGV and one on FEV.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Tirante_Normal.TextBox6.Text = TextBox1.Text
        Tirante_Normal.TextBox18.Text = TextBox1.Text
        Tirante_Normal.TextBox30.Text = TextBox1.Text
        Tirante_Normal.TextBox41.Text = TextBox1.Text
        FGV.TextBox5.Text = TextBox1.Text
        FGV.TextBox16.Text = TextBox1.Text
        FGV.TextBox29.Text = TextBox1.Text
        FGV.TextBox40.Text = TextBox1.Text
        FEV.TextBox7.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Picking a basis only moves the Enter key to Button4. The choice is read when Button4 is
    ''' clicked, so after changing it the user must click again to refresh TextBox10.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Me.AcceptButton = Button4

    End Sub

    ''' <summary>
    ''' Val reads the leading number in the text, with a period as decimal separator, and yields 0
    ''' for empty or non-numeric text, so parsing ks never throws. Typing here also makes Enter run
    ''' the formula.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ks = Val(TextBox2.Text)
        Me.AcceptButton = Button4
    End Sub

    ''' <summary>
    ''' Computes n = c × ks^(1/6), where the constant c depends on which size measure ComboBox3
    ''' names, then rounds to six decimals. For example, ks = 64 has a sixth root of 2, so the
    ''' roughness-height choice gives 0.0119 × 2 = 0.0238 and the mean-diameter choice gives 0.034 ×
    ''' 2 = 0.068. ks = 0 gives 0, and a negative ks gives NaN. If ComboBox3 names none of these
    ''' options, TextBox10 is left as it was.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComboBox3.Text = "Rugosidad equivalente (ks) en mm" Then
            ' The rounded Double becomes text through implicit conversion, which formats it with
            ' the current culture. With ks = 10 the root is about 1.4678, so this case gives
            ' 0.017467.
            TextBox10.Text = Math.Round(0.0119 * (ks ^ (1 / 6)), 6)

        End If
        If ComboBox3.Text = "Diámetro medio (dm) en mm" Then
            ' Mean diameter uses the largest constant, so for the same input it gives about 2.86
            ' times the roughness-height result.
            TextBox10.Text = Math.Round(0.034 * (ks ^ (1 / 6)), 6)
        End If


        If ComboBox3.Text = "Diámetro d50 en mm" Then
            TextBox10.Text = Math.Round(0.015 * (ks ^ (1 / 6)), 6)
        End If

        If ComboBox3.Text = "Diámetro d65 en mm" Then
            TextBox10.Text = Math.Round(0.0133 * (ks ^ (1 / 6)), 6)
        End If

        If ComboBox3.Text = "Diámetro d75 en mm" Then
            TextBox10.Text = Math.Round(0.0152 * (ks ^ (1 / 6)), 6)
        End If

        If ComboBox3.Text = "Diámetro d90 en mm" Then
            TextBox10.Text = Math.Round(0.0122 * (ks ^ (1 / 6)), 6)
        End If

        ' Once a result exists, Enter sends it with Button2.
        Me.AcceptButton = Button2
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        Me.AcceptButton = Button2
    End Sub


    ''' <summary>
    ''' Sends the formula result from TextBox10 to the same nine boxes as Button1, again hiding
    ''' rather than closing the form. Hand edits to TextBox10 are passed on as typed, since nothing
    ''' re-parses that text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Tirante_Normal.TextBox6.Text = TextBox10.Text
        Tirante_Normal.TextBox18.Text = TextBox10.Text
        Tirante_Normal.TextBox30.Text = TextBox10.Text
        Tirante_Normal.TextBox41.Text = TextBox10.Text

        FGV.TextBox5.Text = TextBox10.Text
        FGV.TextBox16.Text = TextBox10.Text
        FGV.TextBox29.Text = TextBox10.Text
        FGV.TextBox40.Text = TextBox10.Text
        FEV.TextBox7.Text = TextBox10.Text
    End Sub

    ''' <summary>
    ''' Sets the base value for the channel material by writing TextBox3, whose TextChanged handler
    ''' then parses it into n0. An option not listed here leaves TextBox3 as it was. Enter moves to
    ''' Button5 so it computes the sum.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.Text = "En tierra" Then
            TextBox3.Text = "0.02"
        End If
        If ComboBox4.Text = "Cortados en roca" Then
            TextBox3.Text = "0.025"
        End If
        If ComboBox4.Text = "En grava fina" Then
            TextBox3.Text = "0.024"
        End If
        If ComboBox4.Text = "En grava gruesa" Then
            TextBox3.Text = "0.028"
        End If

        Me.AcceptButton = Button5
    End Sub

    ''' <summary>
    ''' n0 follows TextBox3 whether the text came from ComboBox4 or was typed, so the user can
    ''' override any tabulated value by hand.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        n0 = Val(TextBox3.Text)
    End Sub

    ''' <summary>
    ''' Surface irregularity term, stored in n1 through TextBox4. The smoothest option writes 0,
    ''' which adds nothing to the sum.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.Text = "Fronteras lisas (los mejores materiales)" Then
            TextBox4.Text = "0"
        End If
        If ComboBox5.Text = "Irregularidades menores (Canal bien excavado o dragado)" Then
            TextBox4.Text = "0.005"
        End If
        If ComboBox5.Text = "Irregularidades moderadas (Canal mal excavado o dragado)" Then
            TextBox4.Text = "0.01"
        End If
        If ComboBox5.Text = "Muy irregular (Salientes o entrantes continuas)" Then
            TextBox4.Text = "0.02"
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        n1 = Val(TextBox4.Text)
    End Sub

    ''' <summary>
    ''' Term for how the cross section changes along the channel, stored in n2 through TextBox5. It
    ''' ranges from 0 to 0.012.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.Text = "Graduales" Then
            TextBox5.Text = "0"
        End If
        If ComboBox6.Text = "Secciones grandes y pequeñas alternadas ocasionalmente" Then
            TextBox5.Text = "0.005"
        End If
        If ComboBox6.Text = "Secciones grandes y pequeñas alternadas frecuentemente" Then
            TextBox5.Text = "0.012"
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        n2 = Val(TextBox5.Text)
    End Sub

    ''' <summary>
    ''' Obstruction term, stored in n3 through TextBox6. It ranges from 0 for none to 0.06 for
    ''' severe obstruction.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.Text = "Sin obstrucción" Then
            TextBox6.Text = "0"
        End If
        If ComboBox7.Text = "Menores" Then
            TextBox6.Text = "0.012"
        End If
        If ComboBox7.Text = "Apreciables" Then
            TextBox6.Text = "0.03"
        End If
        If ComboBox7.Text = "Severas" Then
            TextBox6.Text = "0.06"
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        n3 = Val(TextBox6.Text)
    End Sub

    ''' <summary>
    ''' Vegetation term, stored in n4 through TextBox7. It ranges from 0.0075 for sparse cover to
    ''' 0.075 for vegetation twice the flow depth.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        If ComboBox8.Text = "Poca densidad (márgenes cubiertas de pasto o hierbas)" Then
            TextBox7.Text = "0.0075"
        End If
        If ComboBox8.Text = "Moderada (vegetación de 2 a 3 veces menor que el alto del tirante)" Then
            TextBox7.Text = "0.0175"
        End If
        If ComboBox8.Text = "Densa (vegetación de mismo alto que el tirante)" Then
            TextBox7.Text = "0.0375"
        End If
        If ComboBox8.Text = "Muy densa (vegetación del doble de alto que el tirante)" Then
            TextBox7.Text = "0.075"
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        n4 = Val(TextBox7.Text)
    End Sub

    ''' <summary>
    ''' Multiplier m5 for the meander measure s named in each option: 1 below 1.2, 1.15 from 1.2 to
    ''' under 1.5, and 1.3 at 1.5 or more. The spacing inside these strings must match the ComboBox9
    ''' items exactly, or no value is written.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        If ComboBox9.Text = "Menor, si    s < 1.2" Then
            TextBox8.Text = "1"
        End If
        If ComboBox9.Text = "Apreciable, si  1.2<= s <1.5" Then
            TextBox8.Text = "1.15"
        End If
        If ComboBox9.Text = "Severo, si    s >=1.5" Then
            TextBox8.Text = "1.3"
        End If
    End Sub

    ''' <summary>
    ''' m5 stays 0 until TextBox8 holds a number, and Button5 relies on that to tell an unset
    ''' multiplier apart.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        m5 = Val(TextBox8.Text)
    End Sub

    ''' <summary>
    ''' Any change to the sum result, including the one Button5 writes, makes Enter send it with
    ''' Button3.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        Me.AcceptButton = Button3
    End Sub

    ''' <summary>
    ''' Computes the total from the last parsed box values. Terms not yet set count as 0, and unlike
    ''' Button4 the result is not rounded.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A zero multiplier is replaced by 1 so it cannot wipe out the sum, whether it was never
        ' chosen, typed as 0 or came from non-numeric text. The replacement stays in m5, but
        ' TextBox8 still shows its old text.
        If m5 = 0 Then
            m5 = 1
        End If

        ' Example: earth 0.02, minor irregularity 0.005, gradual changes 0, minor obstruction
        ' 0.012 and sparse vegetation 0.0075 sum to 0.0445. With the appreciable meander factor
        ' 1.15 this gives 0.051175, held in Single precision.
        n = (n0 + n1 + n2 + n3 + n4) * m5

        ' The Single is converted to text implicitly, so its decimal separator follows the current
        ' culture, and Button3 passes that text on as it is.
        TextBox9.Text = n
    End Sub

    ''' <summary>
    ''' Sends the summed value from TextBox9 to the same nine boxes as the other two routes, hiding
    ''' the form so its inputs survive for the next use.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Hide()
        Tirante_Normal.TextBox6.Text = TextBox9.Text
        Tirante_Normal.TextBox18.Text = TextBox9.Text
        Tirante_Normal.TextBox30.Text = TextBox9.Text
        Tirante_Normal.TextBox41.Text = TextBox9.Text
        FGV.TextBox5.Text = TextBox9.Text
        FGV.TextBox16.Text = TextBox9.Text
        FGV.TextBox29.Text = TextBox9.Text
        FGV.TextBox40.Text = TextBox9.Text
        FEV.TextBox7.Text = TextBox9.Text

    End Sub

End Class
