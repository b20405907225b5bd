''' <summary>
''' Draws a wheel into a picture box on a form that is on screen, then reads three pixels back from
''' the screen to check the colours drawn. The pixels checked are the pointer, the first outer
''' circle and the inner circle. Pantalla copies a single pixel at a point given relative to the
''' control.
''' </summary>
Public Class RuletaTests

    <Fact>
    Public Sub DibujarPintaCirculosYPuntero()
        ' The form is placed at the screen origin because the colours are read from the screen,
        ' not from the control, so it must be shown and uncovered.
        Using f As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Point(0, 0), .ClientSize = New Size(320, 320)}
            Dim pic As New PictureBox With {.Location = New Point(10, 10), .Size = New Size(300, 300)}
            f.Controls.Add(pic)
            f.Show()
            ' Lets the form and the picture box paint before the wheel is drawn over them.
            Application.DoEvents()

            Ruleta.ColorRellenoCirculoExterior = Brushes.White
            Ruleta.ColorCirculoExterior = Pens.Black
            Ruleta.ColorRellenoCirculoInterior = Brushes.Yellow
            Ruleta.ColorCirculoInterior = Pens.Black
            Ruleta.ColorPuntero = Brushes.Blue
            Ruleta.ColorTexto = Brushes.Black
            Ruleta.TamañoTexto = 10
            Ruleta.TamañoPuntero = 30
            For Each b As Brush In {Brushes.Red, Brushes.Lime, Brushes.Magenta, Brushes.Cyan}
                Ruleta.ColoresCirculos() = b
                Ruleta.TextoCirculos() = "1"
            Next

            ' Four circles of 60 px, 105 px from the centre, turned 90 degrees: the first ends at the top.
            Ruleta.Dibujar(pic, 60, Ruleta.PosicionReferenciaCentral.Centrado_en_el_marco, Ruleta.GradosEntreCirculos.Angulo_90_grados,
                           Ruleta.VelocidadRotacion.Máxima, Ruleta.Girar.Girar_90_grados, Ruleta.DejarRastro.No, Ruleta.DistanciaAlCentro.Cinco,
                           Ruleta.VelocidadRefresco.Máxima, Ruleta.SentidoRotacion.Rotar_Derecha, Ruleta.MostrarLineas.OcultarLineas, True)

            Assert.Equal(Color.Blue.ToArgb(), Pantalla(pic, 150, 290).ToArgb())
            ' The centre is 150, and 150 − 105 = 45, so the first circle, whose brush is red, is
            ' centred at (150, 45); x 160 is 10 px to the right of that centre, inside its 30 px
            ' radius.
            Assert.Equal(Color.Red.ToArgb(), Pantalla(pic, 160, 45).ToArgb())
            ' The centre of the box is covered by the inner circle, which is filled yellow.
            Assert.Equal(Color.Yellow.ToArgb(), Pantalla(pic, 150, 150).ToArgb())
        End Using
    End Sub

    ''' <summary>
    ''' PointToScreen turns the control-relative point into screen coordinates, and CopyFromScreen
    ''' captures what is really shown there, so any window over the form changes the result.
    ''' </summary>
    Private Function Pantalla(ByVal c As Control, ByVal x As Integer, ByVal y As Integer) As Color
        Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(c.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
            Return bmp.GetPixel(0, 0)
        End Using
    End Function

End Class
