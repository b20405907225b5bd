Module Ruleta

#Region "Declaraciones de Constantes o Enumeraciones"

  ''' <summary>
  ''' Si is -1, the same value as True in Visual Basic, and No is 0.
  ''' </summary>
  Public Enum DejarRastro
    Si = -1
    No = 0
  End Enum

  ''' <summary>
  ''' Each unit is one tenth of half the picture box width (see CalcularDistanciaAlCentro).
  ''' </summary>
  Public Enum DistanciaAlCentro
    Uno = 1
    Dos = 2
    Tres = 3
    Cuatro = 4
    Cinco = 5
    Seis = 6
    Siete = 7
    Ocho = 8
    Nueve = 9
  End Enum

  ''' <summary>
  ''' Total degrees the wheel turns in one call to Dibujar.
  ''' </summary>
  Public Enum Girar
    Girar_30_grados = 30
    Girar_60_grados = 60
    Girar_90_grados = 90
    Girar_180_grados = 180
    Girar_210_grados = 210
    Girar_240_grados = 240
    Girar_270_grados = 270
    Girar_300_grados = 300
    Girar_330_grados = 330
    Girar_360_grados = 360
  End Enum

  ''' <summary>
  ''' The values are circle counts, not angles: 12 circles × 30 degrees = 360.
  ''' </summary>
  Public Enum GradosEntreCirculos
    Angulo_30_grados = 12
    Angulo_60_grados = 6
    Angulo_90_grados = 4
    Angulo_180_grados = 2
  End Enum

  Public Enum MostrarLineas
    OcultarLineas = 0
    MostrarHastaCentroCirculo = 1
  End Enum

  Public Enum PosicionReferenciaCentral
    Centrado_en_el_marco = 0
    Esquina_superior_derecha = 1
    Esquina_superior_izquierda = 2
    Esquina_inferior_derecha = 3
    Esquina_inferior_izquierda = 4
  End Enum

  Public Enum SentidoRotacion
    Rotar_Derecha = -1
    Rotar_Izquierda = 0
  End Enum

  ''' <summary>
  ''' Milliseconds passed to Thread.Sleep after each frame, so a higher value spins slower and
  ''' Máxima (0) does not pause.
  ''' </summary>
  Public Enum VelocidadRefresco
    Máxima = 0
    Muy_Alta = 10
    Alta = 20
    Media = 30
    Baja = 40
    Muy_Baja = 50
    Mínima = 60
  End Enum

  ''' <summary>
  ''' Degrees added per frame, used as the Step of the frame loop.
  ''' </summary>
  Public Enum VelocidadRotacion
    Máxima = 15
    Muy_Alta = 6
    Alta = 5
    Media = 4
    Baja = 3
    Muy_Baja = 2
    Mínima = 1
  End Enum

#End Region

#Region "Declaraciones de variables"

  ''' <summary>
  ''' Item i of aColores and of aTexto belong to circle i, counted from 0.
  ''' </summary>
  Private aColores As New ArrayList
  Private aTexto As New ArrayList
  Private cColorRellenoCirExterno As Brush
  Private cColorRellenoCirInterno As Brush
  Private cColorPuntero As Brush
  Private cColorTexto As Brush
  Private cColorCirExterno As Pen
  Private cColorCirInterno As Pen
  Private nTamañoPuntero As Integer
  Private nTamañoTexto As Integer
  Private nPosIniColorCir As Integer
  Private nPosIniTexCir As Integer
  Private nGradosCirculos As Integer
  Private nUltimoGiro As Girar

#End Region

#Region "PROCEDIMIENTOS Y FUNCIONES"

#Region "Procedimiento Dibujar"
  ' Procedimiento principal, dibuja una ruleta con un puntero que gira.

  Public Sub Dibujar(ByVal pPictureBox As PictureBox, _
                     ByVal nDiametro As Integer, _
                     ByVal nCentrado As PosicionReferenciaCentral, _
                     ByVal nGradosEntreCirculos As GradosEntreCirculos, _
                     ByVal nVelocidadRotacion As VelocidadRotacion, _
                     ByVal nGirar As Girar, _
                     ByVal bDejarRastro As DejarRastro, _
                     ByVal nDistanciaAlCentro As DistanciaAlCentro, _
                     ByVal nVelocidadRefresco As VelocidadRefresco, _
                     ByVal bSentidoRotacion As SentidoRotacion, _
                     ByVal nMostrarLineas As MostrarLineas, _
                     ByVal bGirarRuleta As Boolean, _
          Optional ByVal nTamañoCirculoInterior As Integer = 20)
    'Dibuja una Ruleta personalizada
    ' Para el buen funcionamiento del programa
    ' Hay que declarar las siguientes funciones
    ' Funciones PuntoCentral
    ' Funciones Puntero
    ' Funciones de la seleccion de color para rellenar los circulos
    ' Asignacion del color de texto
    ' Tamaño texto
    ' Centros de los círculos
    ' Tamaño del punto
    ' Y en un formulario de Windows un PictureBox llamado 'Graficos'

#Region "Declaraciones de variables"

    Dim aPuntoCentral As ArrayList = PuntoCentral(nCentrado, pPictureBox) ' Guarda las coordenadas del centro
    ' The ArrayList holds Doubles from Width / 2, and the conversion to Integer rounds to even, so
    ' a width of 301 gives 150.
    Dim nCentrox As Integer = aPuntoCentral.Item(0) ' Coordenada X
    Dim nCentroY As Integer = aPuntoCentral.Item(1) ' Coordenada Y
    Dim grafGrafico As Graphics                     ' Sobre que objeto dibuja esto
    Dim fuenteTexto As Font                         ' Fuente utilizada para escribir los textos
    Dim drawFormat As StringFormat                  ' Formato con el que se escribe el texto
    Dim Cx As Integer                               ' Coordenada X
    Dim Cy As Integer                               ' Coordenada Y
    Dim nDistanciaCentro As Integer                 ' Distancia al centro
    Dim nPosInicial As Integer                      ' Posicion inicial de los textos y circulos de color
    Dim nAnguloEntreCirculos As Integer             ' Ángulo entre los circulos de la ruleta '360/GradosEntreCirculos
    ' Bounds 0 to 2, so it holds three points, one for each corner of the triangle.
    Dim puntos(2) As Point                         ' Almacena las coordenadas del puntero
#End Region

#Region "Inicialización de variables"
    ' The size is in pixels, and TamañoTexto must be set above 0 before calling, because Font
    ' rejects a size of 0.
    fuenteTexto = New Font("Ravie", nTamañoTexto, FontStyle.Bold, GraphicsUnit.Pixel)  ' Tipo de letra que utilizaremos.
    drawFormat = New StringFormat           ' Declaramos el formato con el que dibujaremos
    nUltimoGiro = nGirar       ' Guardamos el valor del giro antes de actualizarlo
    grafGrafico = pPictureBox.CreateGraphics
    ' nGradosEntreCirculos is a count of circles: 12 circles give 360 / 12 = 30 degrees.
    nAnguloEntreCirculos = 360 / nGradosEntreCirculos  ' Calculamos el ángulo entre los circulos
    nPosInicial = 0                         ' iniciamos el punto donde se van a comenzar a dibujar los circulos
    nGradosCirculos = nGradosEntreCirculos
    nDistanciaCentro = CalcularDistanciaAlCentro(pPictureBox, nDistanciaAlCentro)
    drawFormat.Alignment = StringAlignment.Center

    ' With Step equal to nGirar the loop draws only two frames, at 0 and at nGirar, so the wheel
    ' jumps without turning.
    If Not bGirarRuleta Then
      nVelocidadRotacion = nGirar
    End If
#End Region

    ' Bucle que controla los bucles
    For nVel = 0 To nGirar Step nVelocidadRotacion
      ' Bucle que controla los ángulos

      If bDejarRastro = DejarRastro.No Then
        ' Refresh erases the previous frame. With DejarRastro.Si every frame stays on screen and
        ' leaves a trail.
        pPictureBox.Refresh()
      End If

      ' Dibujamos los dos círculos exteriores
      grafGrafico.FillEllipse(cColorRellenoCirExterno, 0, 0, pPictureBox.Size.Width, pPictureBox.Size.Height)
      grafGrafico.DrawEllipse(cColorCirExterno, 0, 0, pPictureBox.Size.Width, pPictureBox.Size.Height)

      ' **************************** Dibujamos los círculos con los colores que queramos y con los textos

      nPosInicial = 0
      For nCirculo = 1 To nGradosEntreCirculos
        ' Calculos de las coordenadas
        If bSentidoRotacion = SentidoRotacion.Rotar_Derecha Then
          ' Right: at 0 degrees the circle is left of the centre and moves up, which is clockwise
          ' on screen. The radius is nDiametro / 2 plus the distance from
          ' CalcularDistanciaAlCentro.
          Cx = (nDiametro / 2 + (nDistanciaCentro)) * Math.Cos(((nVel - nPosInicial) * Math.PI) / 180)
          Cy = (nDiametro / 2 + (nDistanciaCentro)) * Math.Sin(((nVel - nPosInicial) * Math.PI) / 180)
        Else
          ' Swapping Sin and Cos starts the circle above the centre and turns it
          ' counter-clockwise.
          Cx = (nDiametro / 2 + (nDistanciaCentro)) * Math.Sin(((nVel - nPosInicial) * Math.PI) / 180)
          Cy = (nDiametro / 2 + (nDistanciaCentro)) * Math.Cos(((nVel - nPosInicial) * Math.PI) / 180)
        End If

        ' si existe mostramos lineas
        If nMostrarLineas = MostrarLineas.MostrarHastaCentroCirculo Then
          grafGrafico.DrawLine(Pens.Blue, nCentrox - Cx, nCentroY - Cy, CInt(aPuntoCentral.Item(0)), CInt(aPuntoCentral.Item(1)))
        End If

        ' Dibujamos los circulos con color y texto
        grafGrafico.DrawEllipse(Pens.Transparent, CSng(nCentrox - nDiametro / 2 - Cx), CSng(nCentroY - nDiametro / 2 - Cy), nDiametro, nDiametro) ' Dibujamos Circulo
        ' If there are fewer colours than circles, the extra circles get the last colour.
        grafGrafico.FillEllipse(ColoresCirculos(nCirculo - 1), CSng(nCentrox - nDiametro / 2 - Cx), CSng(nCentroY - nDiametro / 2 - Cy), nDiametro, nDiametro) ' Rellenamos con color
        ' The top-left corner of the text is placed 20 px left of and 10 px above the circle
        ' centre.
        grafGrafico.DrawString(TextoCirculos(nCirculo - 1), fuenteTexto, cColorTexto, nCentrox - ((Cx) + 20), nCentroY - ((Cy) + 10)) '  y finalmente añadimos el texto

        ' Each circle is one step further round: with 12 circles the offsets are 0, 30, 60 … 330.
        nPosInicial = nPosInicial + nAnguloEntreCirculos
      Next

      ' Dibujamos el circulo interior con el color deseado. 
      grafGrafico.FillEllipse(cColorRellenoCirInterno, CSng(pPictureBox.Size.Width / 2 - nTamañoCirculoInterior / 2), CSng(pPictureBox.Size.Height / 2 - nTamañoCirculoInterior / 2), nTamañoCirculoInterior, nTamañoCirculoInterior)
      grafGrafico.DrawEllipse(cColorCirInterno, CSng(pPictureBox.Size.Width / 2 - nTamañoCirculoInterior / 2), CSng(pPictureBox.Size.Height / 2 - nTamañoCirculoInterior / 2), nTamañoCirculoInterior, nTamañoCirculoInterior)

      ' Dibujamos el Puntero necesario para el juego
      ' si es la ruleta de la suerte, este será el background. Pero se recomienda que no sea visible que no ensucie.
      puntos(0).X = pPictureBox.Size.Width / 2
      ' The pointer sits at the bottom centre whatever nCentrado is. With a height of 300 and
      ' TamañoPuntero 30, the tip is at y = 270.
      puntos(0).Y = pPictureBox.Size.Height - nTamañoPuntero

      puntos(1).X = pPictureBox.Size.Width / 2 - 20
      ' The base is 40 px wide and sits 5 px above the bottom edge.
      puntos(1).Y = pPictureBox.Size.Height - 5

      puntos(2).X = pPictureBox.Size.Width / 2 + 20
      puntos(2).Y = pPictureBox.Size.Height - 5

      grafGrafico.DrawPolygon(Pens.Black, puntos)
      grafGrafico.FillPolygon(cColorPuntero, puntos)

      ' Pausamos la ejecucion para que de tiempo a que esto se vea, y mostramos los Resultados consiguiendo un 
      ' efecto de que la ruleta gira.

      System.Threading.Thread.Sleep(nVelocidadRefresco)

    Next

    grafGrafico.Dispose()
    fuenteTexto.Dispose()
    drawFormat.Dispose()
  End Sub

#End Region

#Region "Funciones para añadir textos o colores a los circulos"

#Region "Funciones Coloreado"

  Public Property ColoresCirculos(Optional ByVal nNumero As Integer = 99) As Brush
    Get
      Try
        If nNumero = 99 Then
          ' Calling with no index (99) reads item 0. Any index out of range returns the last
          ' colour, and an empty list throws inside the Catch.
          Return aColores.Item(0)
        Else
          Return aColores.Item(nNumero)
        End If
      Catch
        Return aColores.Item(aColores.Count - 1)
      End Try
    End Get

    Set(ByVal Value As Brush)
      If nNumero = 99 Then
        ' Calling with no index appends a colour. An index past the end throws, because ArrayList
        ' does not grow on assignment.
        aColores.Add(Value)
      Else
        aColores.Item(nNumero) = Value
      End If
    End Set
  End Property

#End Region

#Region "Funciones Textos en los circulos"

  Public Property TextoCirculos(Optional ByVal nNumero As Integer = 99) As String
    Get
      Try
        If nNumero = 99 Then
          ' The rules are the same as for ColoresCirculos: 99 means item 0 on read and append on
          ' write, and an index out of range returns the last text.
          Return aTexto.Item(0)
        Else
          Return aTexto.Item(nNumero)
        End If
      Catch
        Return aTexto.Item(aTexto.Count - 1)
      End Try
    End Get

    Set(ByVal Value As String)
      If nNumero = 99 Then
        aTexto.Add(Value)
      Else
        aTexto.Item(nNumero) = Value

      End If
    End Set

  End Property

#End Region

#End Region

#Region "Funcion para el color del circulo exterior"

  Public Property ColorCirculoExterior() As Pen
    Get
      Return cColorCirExterno
    End Get

    Set(ByVal Value As Pen)
      cColorCirExterno = Value
    End Set

  End Property

#End Region

#Region "Funcion para el Color de relleno del circulo exterior"


  Public Property ColorRellenoCirculoExterior() As Brush
    Get
      Return cColorRellenoCirExterno
    End Get

    Set(ByVal Value As Brush)
      cColorRellenoCirExterno = Value
    End Set

  End Property

#End Region

#Region "Funcion para el color del circulo interior"

  ' Si el circulo interior tiene un color RGB distinto al tiene lo modificaremos. 

  Public Property ColorCirculoInterior() As Pen
    Get
      Return cColorCirInterno
    End Get

    Set(ByVal Value As Pen)
      cColorCirInterno = Value
    End Set

  End Property

#End Region

#Region "Funcion para el Color de relleno del circulo interior"

  Public Property ColorRellenoCirculoInterior() As Brush
    Get
      Return cColorRellenoCirInterno
    End Get

    Set(ByVal Value As Brush)
      cColorRellenoCirInterno = Value
    End Set

  End Property

#End Region

#Region "Funciones Puntero Central"

#Region "Funcion Tamaño Puntero"
  Public Property TamañoPuntero() As Integer
    Get
      Return nTamañoPuntero
    End Get

    Set(ByVal Value As Integer)
      nTamañoPuntero = Value
    End Set

  End Property
#End Region

#Region "Funcion Color Puntero"
  Public Property ColorPuntero() As Brush
    Get
      Return cColorPuntero
    End Get

    Set(ByVal Value As Brush)
      cColorPuntero = Value
    End Set

  End Property
#End Region

#End Region

#Region "Funcion Color de Texto"
  Public Property ColorTexto() As Brush
    Get
      Return cColorTexto
    End Get

    Set(ByVal Value As Brush)
      cColorTexto = Value
    End Set

  End Property

#End Region

#Region "Funcion tamaño de texto"
  Public Property TamañoTexto() As Integer
    Get
      Return nTamañoTexto
    End Get

    Set(ByVal Value As Integer)
      nTamañoTexto = Value
    End Set

  End Property

#End Region

#Region "Otras Funciones"
#Region "Funcion Punto Central"
  ' Utilizamos esta funcion para calcular el punto central respecto al espacio
  ' en el que estamos dibujando

  Private Function PuntoCentral(ByVal cPosicionCentral As PosicionReferenciaCentral, ByVal gMarcoGrafico As System.Windows.Forms.PictureBox) As ArrayList
    ' En esta funcion almacenamos las coordenadas del punto central dependiendo de donde queramos que este situado

    Dim aCoordenadas As New ArrayList
    aCoordenadas.Clear()
    ' If the value is not one of the five positions, the list stays empty and reading Item(0) in
    ' Dibujar throws.
    If cPosicionCentral = PosicionReferenciaCentral.Centrado_en_el_marco Then
      aCoordenadas.Add(gMarcoGrafico.Width / 2)
      aCoordenadas.Add(gMarcoGrafico.Height / 2)
    ElseIf cPosicionCentral = PosicionReferenciaCentral.Esquina_inferior_derecha Then
      aCoordenadas.Add(gMarcoGrafico.Width)
      aCoordenadas.Add(gMarcoGrafico.Height)
    ElseIf cPosicionCentral = PosicionReferenciaCentral.Esquina_inferior_izquierda Then
      aCoordenadas.Add(0)
      aCoordenadas.Add(gMarcoGrafico.Height)
    ElseIf cPosicionCentral = PosicionReferenciaCentral.Esquina_superior_derecha Then
      aCoordenadas.Add(gMarcoGrafico.Width)
      aCoordenadas.Add(0)
    ElseIf cPosicionCentral = PosicionReferenciaCentral.Esquina_superior_izquierda Then
      aCoordenadas.Add(0)
      aCoordenadas.Add(0)
    End If

    PuntoCentral = aCoordenadas

  End Function

#End Region
#Region "Funciones para colores de circulos de la ruleta"

#Region "CalcularDistanciaAlCentro"

  Private Function CalcularDistanciaAlCentro(ByVal gMarcoGrafico As PictureBox, ByVal nDistanciaCentro As DistanciaAlCentro) As Integer
    ' funcion para calcular la distancia a la que quedan centros los círculos De colores
    ' Con la intencion de dar autonomia al ancho de la imagen
    Dim nPixelporUnidad As Integer = (gMarcoGrafico.Width / 2) / 10
    Return nPixelporUnidad * nDistanciaCentro

  End Function

#End Region

#Region "calcularPosicion del color de rellenar"

  Private Sub CalcularColorTexNuevoInicio(ByVal nGradosEntreCirculos As GradosEntreCirculos, ByVal nGirar As Girar)
    ' Calculamos el texto que hay que mostrar
    ' y el color que hay que poner
    Dim Angulo As Integer = 0
    ' Turns the circle count back into the angle between circles, for example 12 → 30 degrees.
    If nGradosEntreCirculos = GradosEntreCirculos.Angulo_30_grados Then
      Angulo = 30
    ElseIf nGradosEntreCirculos = GradosEntreCirculos.Angulo_60_grados Then
      Angulo = 60
    ElseIf nGradosEntreCirculos = GradosEntreCirculos.Angulo_90_grados Then
      Angulo = 90
    ElseIf nGradosEntreCirculos = GradosEntreCirculos.Angulo_180_grados Then
      Angulo = 180
    End If
    ' This moves the start forward by the number of circles the turn passes: 90 degrees with
    ' 30-degree spacing moves it 3 places.
    nPosIniColorCir = nGirar / Angulo + nPosIniColorCir
    nPosIniTexCir = nGirar / Angulo + nPosIniTexCir

    ' Only an exact match with the circle count resets both positions to 0.
    If nPosIniColorCir = nGradosEntreCirculos Then
      nPosIniColorCir = 0
      nPosIniTexCir = 0
    End If
  End Sub

#End Region
#End Region
#End Region

#End Region


End Module
