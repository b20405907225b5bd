''' <summary>
''' Shows the game's rules as one fixed block of Spanish text: on load it fills the rules text box
''' and moves focus to the close button, and that button's click handler shuts the form.
''' </summary>
Public Class frmReglas

    ''' <summary>
    ''' Runs once when the form first loads, before it is shown. The text is set here rather than
    ''' kept in the designer, so all the wording can be edited in this one place.
    ''' </summary>
    Private Sub frmReglas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The rules are one literal built with & and line continuations, with a vbNewLine between
        ' rules so each one starts on a new line. The text is fixed and never reads the game's
        ' option values. Figures written into it, such as the default of 3 rounds, will not follow
        ' any change to those settings, so the wording must be updated by hand. Replacing Text
        ' discards whatever the box held before, so loading the form again never doubles the
        ' rules.
        txtReglas.Text = "Las reglas oficiales del juego El panel de la suerte se muestran a continuación, aunque estas siempre las podrás adaptar a tus gustos personales." & _
                       vbNewLine & _
                       "Las partidas duran el número de rondas establecidas en las opciones del juego, (por defecto 3)" & _
                       vbNewLine & _
                       "Los tipos de paneles que se pueden mostrar son de refranes, citas literarias y frases echas según lo hayamos configurado también en las opciones del juego." & _
                       vbNewLine & _
                       "En cada ronda el tipo de panel mostrado será el mismo, cambiando de tipo de panel cuando se pasa a la siguiente ronda del juego." & _
                       vbNewLine & _
                       "Cada jugador comenzará con el turno en un tipo de panel determinado (refranes, citas literarias, frases hechas) en cada ronda del juego. Por tanto, todos los jugadores tendrán el turno al comienzo de un panel en cada ronda del juego." & _
                       vbNewLine & _
                       "El jugador que tiene el turno deberá pulsar el botón de sortear que se encuentra debajo del bombo del sorteo. Se sorteará el número de puntos por los que jugará el jugador con el turno actual." & _
                       vbNewLine & _
                       "El jugador podrá, si lo desea, resolver el panel pulsando en el botón de resolver el panel que se encuentra en la parte superior de la pantalla del juego, pulsar en el botón de una consonante de las que se encuentran todavía disponibles o comprar una vocal (sí dispone de los puntos necesarios para hacerlo)" & _
                       vbNewLine & _
                       "Dispone de un tiempo máximo para realizar alguna de las acciones anteriores y que se muestra a la derecha de la pantalla. Una vez finalizado el tiempo el jugador perderá su turno y éste pasará al siguiente jugador." & _
                       vbNewLine & _
                       "Si pulsamos en una letra, consonante o vocal, y se encuentra en el panel, estas se mostrarán en el panel y a los puntos del jugador se le sumarán el multiplicar la cifra que hay en el sorteo por cantidad de letras acertadas. Entonces el jugador con el turno podrá elegir si resolver el panel o volver a sortear otra cantidad con la cual jugar y poder volver a pulsar sobre una consonante o vocal." & _
                       vbNewLine & _
                       "Si al pulsar sobre una consonante o vocal, esta no se encuentra en el panel el jugador perderá su turno." & _
                       vbNewLine & _
                       "-Comprar vocales: si el jugador con el turno y después de sortear el número por el cual se juega (siempre que no sea 'Pierde turno') desea pulsar sobre algunas de las vocales que quedan disponibles, deberá tener en cuenta que para que se muestren en el panel la vocal seleccionada, la cantidad de puntos que ha de tener el jugador deberá ser al menos lo que cuesta seleccionar alguna de esas vocales. Si al seleccionar una de ellas no dispones de los puntos necesarios el juego te lo hará saber y no te permitirá seleccionarla. La cantidad de puntos mínimos para comprar una vocal se puede modificar en las opciones del menú." & _
                       vbNewLine & _
                       "La cantidad de puntos que cueste comprar una vocal se restarán a los puntos que tiene actualmente le jugador, haya o no haya vocales en el panel. Además si la vocal seleccionada no está en el panel el jugador perderá también el turno." & _
                       vbNewLine & _
                       "Cuando el jugador que tenga el turno quiera resolver el panel, deberá pulsar en el botón de 'Resolver panel' de la parte superior del juego. Se mostrará una pantalla donde podrá introducir las letras que faltan por descubrir en el panel. Si las rellena correctamente el jugador habrá ganado el panel y se le sumarán los puntos establecidos en las opciones del juego por acertar un panel." & _
                       vbNewLine & _
                       "También resolverá un panel un determinado jugador si este termina por descubrir todas las letras que hay por descubrir en el panel." & _
                       vbNewLine & _
                       "La partida terminará cuando se hayan completado todas las rondas del juego. El número de rondas en cada partida es configurable en las opciones del juego." & _
                       vbNewLine & _
                       "El ganador del juego será aquél que más puntos haya acumulado en el total de todas las rondas del juego."

        ' Focus is moved to the close button only after the text has been set. The form then opens
        ' with the button active instead of the rules box, so a key that clicks the focused
        ' button, such as Space, closes the window at once.
        btnCerrar.Select()
    End Sub

    ''' <summary>
    ''' The close button is the only control handled here. The form only displays text, so closing
    ''' needs no save or check.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' Closing goes through the standard form close. Any FormClosing or FormClosed handlers
        ' still run before the window goes away.
        Me.Close()
    End Sub
End Class
