''' <summary>
''' Shows a timed game message whose sequence is driven by tMensaje ticks, with the constructor
''' flags choosing the path. One path is a continuing-turn notice, one is a start-of-game notice,
''' and the last is a panel-solved notice followed by an end-of-game verdict. tCerrar closes the
''' form on its second tick after being enabled. The winner is read from the score and name labels
''' of the frmPrincipal passed in.
''' </summary>
Public Class frmMensaje
    #Region "Propiedades"
	
	Private bFinPanel As Boolean
	
	Private bFinPartida As Boolean
	
	Private bComienzoPartida As Boolean
	
	Private bCerrarComienzoPartida As Boolean
	
    Private bJugandoPartida As Boolean
	
	Private bCerrar As Boolean

	Private nRonda As Integer
	
	Private nPuntos As Integer
	
	Private cNombre As String
	
	Private fFormulario As frmPrincipal
	#End Region
	
	#Region "Constructores"
	
	Public Sub New(ByVal ComienzoPartida As Boolean, ByVal FinPartida As Boolean, ByVal JugandoPartida As Boolean, ByVal Ronda As Integer, ByVal Nombre As String, ByVal Puntos As Integer, ByVal Formulario As Form)
		InitializeComponent()
		bFinPartida = FinPartida
		nRonda = Ronda
		cNombre = Nombre
		nPuntos = Puntos
		bComienzoPartida = ComienzoPartida
        bCerrarComienzoPartida = False
        bJugandoPartida = JugandoPartida
		' The form passed in must be a frmPrincipal or CType throws InvalidCastException;
		' GanadorPartida reads its labels later.
		fFormulario = CType(Formulario, frmPrincipal)
	End Sub
	
	#End Region
	
	#Region "Métodos"
	
	Private Sub frmMensaje_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		tMensaje.Enabled = True
		' Starting with bFinPanel True makes the first tick on the end path show the
		' congratulation before any game verdict.
		bFinPanel = True
        lblMensaje.Text = ""
        bCerrar = False
	End Sub
	
	Private Sub tMensaje_Tick(sender As Object, e As EventArgs) Handles tMensaje.Tick
		' From the first tick on, later ticks come 4000 ms apart.
		tMensaje.Interval = 4000
        If bJugandoPartida Then
            lblMensaje.Text = "La partida continua." & vbNewLine & "Ronda " & nRonda & ". Turno de " & cNombre & "."
            tCerrar.Enabled = True
        Else
            If bComienzoPartida Then
                lblMensaje.Text = "La partida va a comenzar." & vbNewLine & "Ronda " & nRonda & ". Turno de " & cNombre & "."
                ' First tick shows the text and arms the flag; the second tick, 4 s later, closes
                ' the form.
                If Not bCerrarComienzoPartida Then
                    bCerrarComienzoPartida = True
                    Return
                Else
                    Me.Close()
                    Return
                End If
            Else
                ' End path trace: tick one congratulates and starts tCerrar, tick two shows the
                ' winner or tie if bFinPartida, tick three closes, unless tCerrar closes it
                ' sooner.
                If bFinPanel Then
                    lblMensaje.Text = "¡¡¡Enhorabuena " & cNombre & ", ha resuelto el panel!!! " & vbNewLine & "Sumará " & nPuntos & " puntos."
                    If frmPrincipal.bSonido Then
                        My.Computer.Audio.Play(Application.StartupPath & "\Acertar Panel.wav")
                    End If
                    bFinPanel = False
                    tCerrar.Enabled = True
                Else
                    If bFinPartida Then
                        ' An empty name means no single leader, so the tie text is shown.
                        If GanadorPartida() <> "" Then
                            lblMensaje.Text = "¡FIN DE LA PARTIDA! Ha ganado " & GanadorPartida() & "."
                            bFinPartida = False
                        Else
                            lblMensaje.Text = "¡FIN DE LA PARTIDA! Hay un empate a puntos."
                            bFinPartida = False
                        End If
                    Else
                        Me.Close()
                    End If
                End If
            End If
        End If
    End Sub
	
	''' <summary>
	''' Returns the name of the one player whose score beats all three others, or an empty string
	''' when no one does, which the caller shows as a tie. Scores compare as numbers, an empty seat
	''' counting as 0.
	''' </summary>
	Private Function GanadorPartida() As String
		GanadorPartida = ""
		' Val reads the leading number of each label, text without one counting as 0. Example:
		' with scores 150, 90, 150 and 0, neither player 1 nor player 3 beats all three others, so
		' the result stays empty.
		If Val(fFormulario.lblPuntos1.Text) > Val(fFormulario.lblPuntos2.Text) And Val(fFormulario.lblPuntos1.Text) > Val(fFormulario.lblPuntos3.Text) And Val(fFormulario.lblPuntos1.Text) > Val(fFormulario.lblPuntos4.Text) Then
			GanadorPartida = fFormulario.lblJugador1.Text
			
		Else
			If Val(fFormulario.lblPuntos2.Text) > Val(fFormulario.lblPuntos1.Text) And Val(fFormulario.lblPuntos2.Text) > Val(fFormulario.lblPuntos3.Text) And Val(fFormulario.lblPuntos2.Text) > Val(fFormulario.lblPuntos4.Text) Then
				GanadorPartida = fFormulario.lblJugador2.Text
			Else
				If Val(fFormulario.lblPuntos3.Text) > Val(fFormulario.lblPuntos1.Text) And Val(fFormulario.lblPuntos3.Text) > Val(fFormulario.lblPuntos2.Text) And Val(fFormulario.lblPuntos3.Text) > Val(fFormulario.lblPuntos4.Text) Then
					GanadorPartida = fFormulario.lblJugador3.Text
				Else
					If Val(fFormulario.lblPuntos4.Text) > Val(fFormulario.lblPuntos1.Text) And Val(fFormulario.lblPuntos4.Text) > Val(fFormulario.lblPuntos2.Text) And Val(fFormulario.lblPuntos4.Text) > Val(fFormulario.lblPuntos3.Text) Then
						GanadorPartida = fFormulario.lblJugador4.Text
					Else
						GanadorPartida = ""
					End If
				End If
			End If
		End If
	End Function
	
	Private Sub tCerrar_Tick(sender As Object, e As EventArgs) Handles tCerrar.Tick
		' bCerrar is reset in Load, so the first tick only arms it and the form stays open for at
		' least one full tCerrar interval.
		If bCerrar Then
			Me.Close()
		Else
			bCerrar = True
		End If
	End Sub
	
	#End Region
End Class
