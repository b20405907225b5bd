''' <summary>
''' Shows the puzzle board as 56 text boxes in four rows of 14, copied from labels lbl1 to lbl56 of
''' the main form, and lets the player type the letters still hidden there to solve the phrase. At
''' Load, EscribirLetras copies visible letters into read-only boxes, disables unused cells and
''' records the numbers of hidden-letter boxes in aRecuadrosActivos in ascending order. bProcesar
''' stays False during that step, so the TextChanged handlers raised by those writes do nothing.
''' After that, each TextChanged handler passes its box number to SiguienteFoco, which moves focus
''' to the next number in the list, and Foco maps that number to a box. btnResolver rebuilds the
''' typed phrase with FraseResuelta and compares it with the constructor's phrase: a match sets
''' frmPrincipal.bPanelResuelto True and closes at once, and a mismatch sets it False and lets the
''' two-tick timer show a notice and then close.
''' </summary>
Public Class frmResolver
    ''' <summary>
    ''' Compared in btnResolver_Click after both sides are trimmed, so its inner spacing must equal
    ''' what FraseResuelta builds: one space per unused cell inside a row and one space between
    ''' rows.
    ''' </summary>
    Dim cFrase As String                        'almacenará la frase a resolver.
    ''' <summary>
    ''' Holds Integer box numbers from 1 to 56, one per hidden letter, added in ascending order by
    ''' EscribirLetras; SiguienteFoco depends on that order to find the next box, and Load reads
    ''' element 0 as the first one.
    ''' </summary>
    Dim aRecuadrosActivos As New ArrayList      'almacenará los recuadros que se van a usar.
    ''' <summary>
    ''' Needed because assigning Text from code raises TextChanged exactly as typing does, and
    ''' SiguienteFoco must ignore those writes.
    ''' </summary>
    Dim bProcesar As Boolean                    'True: se ejecutan las acciones normales. False: No se hace nada.
    ''' <summary>
    ''' Main form whose labels lbl1 to lbl56 describe the board; EscribirLetras reads their Text and
    ''' Visible values when the form loads.
    ''' </summary>
    Dim fFormulario As frmPrincipal

#Region "Eventos"
    ''' <summary>
    ''' formulario is typed Form but is assigned to a frmPrincipal field, so the caller must pass
    ''' the main form itself; with a form of any other type the implicit conversion fails at run
    ''' time.
    ''' </summary>
    Public Sub New(ByVal Frase As String, ByVal formulario As Form)
        InitializeComponent()
        ' Only stored here; the board is filled at Load rather than in the constructor, so the
        ' main form's labels are read as they stand when this form loads.
        cFrase = Frase
        fFormulario = formulario
    End Sub

    ''' <summary>
    ''' Closing here leaves frmPrincipal.bPanelResuelto untouched, unlike PanelResuelto and
    ''' PanelNoResuelto, so the flag keeps whatever value it held before this form opened.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order of steps matters: the guard must be False while EscribirLetras writes Text, it
    ''' must turn True before the player types, and the list must be complete before element 0 is
    ''' read.
    ''' </summary>
    Private Sub frmResolver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bProcesar = False           'no escribirá el texto en los recuadros ocultos.
        EscribirLetras()            'escribe las letras en los recuadros.
        bProcesar = True            'las letras puestas por el programa no las considera
        ' Needs at least one hidden letter, because element 0 of an empty list cannot be read.
        ' Element 0 is the lowest-numbered hidden box: with the list {3, 9, 20}, focus starts on
        ' txt3.
        Foco(aRecuadrosActivos(0))  'inicializa el foco en el primer recuadro
    End Sub

    ''' <summary>
    ''' Each of the 56 blocks applies the same rule to box N and label lblN. A label whose text is
    ''' not a single space is a letter cell: it is locked if the label is visible and left for the
    ''' player if it is hidden. A single-space label is an unused cell, which is disabled and set to
    ''' one space. The blocks run from 1 to 56, which keeps aRecuadrosActivos ascending. A label
    ''' text of "" still counts as a letter cell, because only the single space is tested.
    ''' </summary>
    Private Sub EscribirLetras()
        ''''    INICIALIZA LOS RECUADROS   ''''
        'recuadro 1
        If fFormulario.lbl1.Text <> " " Then
            ' A visible label's letter is copied and locked, so FraseResuelta reads it for this
            ' cell without the player typing it.
            If fFormulario.lbl1.Visible = True Then
                ' The label text is copied as it is, so whatever it holds becomes this cell's part
                ' of the phrase that is compared.
                txt1.Text = fFormulario.lbl1.Text
                ' ReadOnly keeps the box enabled and visible. Its number is not added to
                ' aRecuadrosActivos, so SiguienteFoco never sends focus here.
                txt1.ReadOnly = True
            Else
                ' Hidden letter: red text marks what the player types, and the box number joins
                ' the list that drives focus order. The label text is not copied, so the answer
                ' stays off the board.
                txt1.ForeColor = Color.Red
                aRecuadrosActivos.Add(1)
            End If
        Else
            ' The single space is what FraseResuelta reads for this cell. A disabled cell between
            ' two words becomes the space between them, and disabled cells at either end of a row
            ' are removed by Trim.
            txt1.Enabled = False
            ' Setting Text here raises TextChanged, and SiguienteFoco ignores it only because
            ' bProcesar is still False.
            txt1.Text = " "
        End If

        'recuadro 2
        If fFormulario.lbl2.Text <> " " Then
            ' Box 2 is handled after box 1, so if both are hidden the list reads {1, 2}, and a
            ' change in txt1 moves focus to txt2.
            If fFormulario.lbl2.Visible = True Then
                txt2.Text = fFormulario.lbl2.Text
                txt2.ReadOnly = True
            Else
                txt2.ForeColor = Color.Red
                aRecuadrosActivos.Add(2)
            End If
        Else
            txt2.Enabled = False
            txt2.Text = " "
        End If

        'recuadro 3
        If fFormulario.lbl3.Text <> " " Then
            If fFormulario.lbl3.Visible = True Then
                txt3.Text = fFormulario.lbl3.Text
                txt3.ReadOnly = True
            Else
                txt3.ForeColor = Color.Red
                aRecuadrosActivos.Add(3)
            End If
        Else
            txt3.Enabled = False
            txt3.Text = " "
        End If

        'recuadro 4
        If fFormulario.lbl4.Text <> " " Then
            If fFormulario.lbl4.Visible = True Then
                txt4.Text = fFormulario.lbl4.Text
                txt4.ReadOnly = True
            Else
                txt4.ForeColor = Color.Red
                aRecuadrosActivos.Add(4)
            End If
        Else
            txt4.Enabled = False
            txt4.Text = " "
        End If

        'recuadro 5
        If fFormulario.lbl5.Text <> " " Then
            If fFormulario.lbl5.Visible = True Then
                txt5.Text = fFormulario.lbl5.Text
                txt5.ReadOnly = True
            Else
                txt5.ForeColor = Color.Red
                aRecuadrosActivos.Add(5)
            End If
        Else
            txt5.Enabled = False
            txt5.Text = " "
        End If

        'recuadro 6
        If fFormulario.lbl6.Text <> " " Then
            If fFormulario.lbl6.Visible = True Then
                txt6.Text = fFormulario.lbl6.Text
                txt6.ReadOnly = True
            Else
                txt6.ForeColor = Color.Red
                aRecuadrosActivos.Add(6)
            End If
        Else
            txt6.Enabled = False
            txt6.Text = " "
        End If

        'recuadro 7
        If fFormulario.lbl7.Text <> " " Then
            If fFormulario.lbl7.Visible = True Then
                txt7.Text = fFormulario.lbl7.Text
                txt7.ReadOnly = True
            Else
                txt7.ForeColor = Color.Red
                aRecuadrosActivos.Add(7)
            End If
        Else
            txt7.Enabled = False
            txt7.Text = " "
        End If

        'recuadro 8
        If fFormulario.lbl8.Text <> " " Then
            If fFormulario.lbl8.Visible = True Then
                txt8.Text = fFormulario.lbl8.Text
                txt8.ReadOnly = True
            Else
                txt8.ForeColor = Color.Red
                aRecuadrosActivos.Add(8)
            End If
        Else
            txt8.Enabled = False
            txt8.Text = " "
        End If

        'recuadro 9
        If fFormulario.lbl9.Text <> " " Then
            If fFormulario.lbl9.Visible = True Then
                txt9.Text = fFormulario.lbl9.Text
                txt9.ReadOnly = True
            Else
                txt9.ForeColor = Color.Red
                aRecuadrosActivos.Add(9)
            End If
        Else
            txt9.Enabled = False
            txt9.Text = " "
        End If

        'recuadro 10
        If fFormulario.lbl10.Text <> " " Then
            If fFormulario.lbl10.Visible = True Then
                txt10.Text = fFormulario.lbl10.Text
                txt10.ReadOnly = True
            Else
                txt10.ForeColor = Color.Red
                aRecuadrosActivos.Add(10)
            End If
        Else
            txt10.Enabled = False
            txt10.Text = " "
        End If

        'recuadro 11
        If fFormulario.lbl11.Text <> " " Then
            If fFormulario.lbl11.Visible = True Then
                txt11.Text = fFormulario.lbl11.Text
                txt11.ReadOnly = True
            Else
                txt11.ForeColor = Color.Red
                aRecuadrosActivos.Add(11)
            End If
        Else
            txt11.Enabled = False
            txt11.Text = " "
        End If

        'recuadro 12
        If fFormulario.lbl12.Text <> " " Then
            If fFormulario.lbl12.Visible = True Then
                txt12.Text = fFormulario.lbl12.Text
                txt12.ReadOnly = True
            Else
                txt12.ForeColor = Color.Red
                aRecuadrosActivos.Add(12)
            End If
        Else
            txt12.Enabled = False
            txt12.Text = " "
        End If

        'recuadro 13
        If fFormulario.lbl13.Text <> " " Then
            If fFormulario.lbl13.Visible = True Then
                txt13.Text = fFormulario.lbl13.Text
                txt13.ReadOnly = True
            Else
                txt13.ForeColor = Color.Red
                aRecuadrosActivos.Add(13)
            End If
        Else
            txt13.Enabled = False
            txt13.Text = " "
        End If

        'recuadro 14
        If fFormulario.lbl14.Text <> " " Then
            If fFormulario.lbl14.Visible = True Then
                txt14.Text = fFormulario.lbl14.Text
                txt14.ReadOnly = True
            Else
                txt14.ForeColor = Color.Red
                aRecuadrosActivos.Add(14)
            End If
        Else
            txt14.Enabled = False
            txt14.Text = " "
        End If

        'recuadro 15
        If fFormulario.lbl15.Text <> " " Then
            ' Box 15 opens the second row in FraseResuelta. In the focus list it simply follows
            ' the last hidden box of the top row, because the list ignores row breaks.
            If fFormulario.lbl15.Visible = True Then
                txt15.Text = fFormulario.lbl15.Text
                txt15.ReadOnly = True
            Else
                txt15.ForeColor = Color.Red
                aRecuadrosActivos.Add(15)
            End If
        Else
            txt15.Enabled = False
            txt15.Text = " "
        End If

        'recuadro 16
        If fFormulario.lbl16.Text <> " " Then
            If fFormulario.lbl16.Visible = True Then
                txt16.Text = fFormulario.lbl16.Text
                txt16.ReadOnly = True
            Else
                txt16.ForeColor = Color.Red
                aRecuadrosActivos.Add(16)
            End If
        Else
            txt16.Enabled = False
            txt16.Text = " "
        End If

        'recuadro 17
        If fFormulario.lbl17.Text <> " " Then
            If fFormulario.lbl17.Visible = True Then
                txt17.Text = fFormulario.lbl17.Text
                txt17.ReadOnly = True
            Else
                txt17.ForeColor = Color.Red
                aRecuadrosActivos.Add(17)
            End If
        Else
            txt17.Enabled = False
            txt17.Text = " "
        End If

        'recuadro 18
        If fFormulario.lbl18.Text <> " " Then
            If fFormulario.lbl18.Visible = True Then
                txt18.Text = fFormulario.lbl18.Text
                txt18.ReadOnly = True
            Else
                txt18.ForeColor = Color.Red
                aRecuadrosActivos.Add(18)
            End If
        Else
            txt18.Enabled = False
            txt18.Text = " "
        End If

        'recuadro 19
        If fFormulario.lbl19.Text <> " " Then
            If fFormulario.lbl19.Visible = True Then
                txt19.Text = fFormulario.lbl19.Text
                txt19.ReadOnly = True
            Else
                txt19.ForeColor = Color.Red
                aRecuadrosActivos.Add(19)
            End If
        Else
            txt19.Enabled = False
            txt19.Text = " "
        End If

        'recuadro 20
        If fFormulario.lbl20.Text <> " " Then
            If fFormulario.lbl20.Visible = True Then
                txt20.Text = fFormulario.lbl20.Text
                txt20.ReadOnly = True
            Else
                txt20.ForeColor = Color.Red
                aRecuadrosActivos.Add(20)
            End If
        Else
            txt20.Enabled = False
            txt20.Text = " "
        End If

        'recuadro 21
        If fFormulario.lbl21.Text <> " " Then
            If fFormulario.lbl21.Visible = True Then
                txt21.Text = fFormulario.lbl21.Text
                txt21.ReadOnly = True
            Else
                txt21.ForeColor = Color.Red
                aRecuadrosActivos.Add(21)
            End If
        Else
            txt21.Enabled = False
            txt21.Text = " "
        End If

        'recuadro 22
        If fFormulario.lbl22.Text <> " " Then
            If fFormulario.lbl22.Visible = True Then
                txt22.Text = fFormulario.lbl22.Text
                txt22.ReadOnly = True
            Else
                txt22.ForeColor = Color.Red
                aRecuadrosActivos.Add(22)
            End If
        Else
            txt22.Enabled = False
            txt22.Text = " "
        End If

        'recuadro 23
        If fFormulario.lbl23.Text <> " " Then
            If fFormulario.lbl23.Visible = True Then
                txt23.Text = fFormulario.lbl23.Text
                txt23.ReadOnly = True
            Else
                txt23.ForeColor = Color.Red
                aRecuadrosActivos.Add(23)
            End If
        Else
            txt23.Enabled = False
            txt23.Text = " "
        End If

        'recuadro 24
        If fFormulario.lbl24.Text <> " " Then
            If fFormulario.lbl24.Visible = True Then
                txt24.Text = fFormulario.lbl24.Text
                txt24.ReadOnly = True
            Else
                txt24.ForeColor = Color.Red
                aRecuadrosActivos.Add(24)
            End If
        Else
            txt24.Enabled = False
            txt24.Text = " "
        End If

        'recuadro 25
        If fFormulario.lbl25.Text <> " " Then
            If fFormulario.lbl25.Visible = True Then
                txt25.Text = fFormulario.lbl25.Text
                txt25.ReadOnly = True
            Else
                txt25.ForeColor = Color.Red
                aRecuadrosActivos.Add(25)
            End If
        Else
            txt25.Enabled = False
            txt25.Text = " "
        End If

        'recuadro 26
        If fFormulario.lbl26.Text <> " " Then
            If fFormulario.lbl26.Visible = True Then
                txt26.Text = fFormulario.lbl26.Text
                txt26.ReadOnly = True
            Else
                txt26.ForeColor = Color.Red
                aRecuadrosActivos.Add(26)
            End If
        Else
            txt26.Enabled = False
            txt26.Text = " "
        End If

        'recuadro 27
        If fFormulario.lbl27.Text <> " " Then
            If fFormulario.lbl27.Visible = True Then
                txt27.Text = fFormulario.lbl27.Text
                txt27.ReadOnly = True
            Else
                txt27.ForeColor = Color.Red
                aRecuadrosActivos.Add(27)
            End If
        Else
            txt27.Enabled = False
            txt27.Text = " "
        End If

        'recuadro 28
        If fFormulario.lbl28.Text <> " " Then
            If fFormulario.lbl28.Visible = True Then
                txt28.Text = fFormulario.lbl28.Text
                txt28.ReadOnly = True
            Else
                txt28.ForeColor = Color.Red
                aRecuadrosActivos.Add(28)
            End If
        Else
            txt28.Enabled = False
            txt28.Text = " "
        End If

        'recuadro 29
        If fFormulario.lbl29.Text <> " " Then
            If fFormulario.lbl29.Visible = True Then
                txt29.Text = fFormulario.lbl29.Text
                txt29.ReadOnly = True
            Else
                txt29.ForeColor = Color.Red
                aRecuadrosActivos.Add(29)
            End If
        Else
            txt29.Enabled = False
            txt29.Text = " "
        End If

        'recuadro 30
        If fFormulario.lbl30.Text <> " " Then
            If fFormulario.lbl30.Visible = True Then
                txt30.Text = fFormulario.lbl30.Text
                txt30.ReadOnly = True
            Else
                txt30.ForeColor = Color.Red
                aRecuadrosActivos.Add(30)
            End If
        Else
            txt30.Enabled = False
            txt30.Text = " "
        End If

        'recuadro 31
        If fFormulario.lbl31.Text <> " " Then
            If fFormulario.lbl31.Visible = True Then
                txt31.Text = fFormulario.lbl31.Text
                txt31.ReadOnly = True
            Else
                txt31.ForeColor = Color.Red
                aRecuadrosActivos.Add(31)
            End If
        Else
            txt31.Enabled = False
            txt31.Text = " "
        End If

        'recuadro 32
        If fFormulario.lbl32.Text <> " " Then
            If fFormulario.lbl32.Visible = True Then
                txt32.Text = fFormulario.lbl32.Text
                txt32.ReadOnly = True
            Else
                txt32.ForeColor = Color.Red
                aRecuadrosActivos.Add(32)
            End If
        Else
            txt32.Enabled = False
            txt32.Text = " "
        End If

        'recuadro 33
        If fFormulario.lbl33.Text <> " " Then
            If fFormulario.lbl33.Visible = True Then
                txt33.Text = fFormulario.lbl33.Text
                txt33.ReadOnly = True
            Else
                txt33.ForeColor = Color.Red
                aRecuadrosActivos.Add(33)
            End If
        Else
            txt33.Enabled = False
            txt33.Text = " "
        End If

        'recuadro 34
        If fFormulario.lbl34.Text <> " " Then
            If fFormulario.lbl34.Visible = True Then
                txt34.Text = fFormulario.lbl34.Text
                txt34.ReadOnly = True
            Else
                txt34.ForeColor = Color.Red
                aRecuadrosActivos.Add(34)
            End If
        Else
            txt34.Enabled = False
            txt34.Text = " "
        End If

        'recuadro 35
        If fFormulario.lbl35.Text <> " " Then
            If fFormulario.lbl35.Visible = True Then
                txt35.Text = fFormulario.lbl35.Text
                txt35.ReadOnly = True
            Else
                txt35.ForeColor = Color.Red
                aRecuadrosActivos.Add(35)
            End If
        Else
            txt35.Enabled = False
            txt35.Text = " "
        End If

        'recuadro 36
        If fFormulario.lbl36.Text <> " " Then
            If fFormulario.lbl36.Visible = True Then
                txt36.Text = fFormulario.lbl36.Text
                txt36.ReadOnly = True
            Else
                txt36.ForeColor = Color.Red
                aRecuadrosActivos.Add(36)
            End If
        Else
            txt36.Enabled = False
            txt36.Text = " "
        End If

        'recuadro 37
        If fFormulario.lbl37.Text <> " " Then
            If fFormulario.lbl37.Visible = True Then
                txt37.Text = fFormulario.lbl37.Text
                txt37.ReadOnly = True
            Else
                txt37.ForeColor = Color.Red
                aRecuadrosActivos.Add(37)
            End If
        Else
            txt37.Enabled = False
            txt37.Text = " "
        End If

        'recuadro 38
        If fFormulario.lbl38.Text <> " " Then
            If fFormulario.lbl38.Visible = True Then
                txt38.Text = fFormulario.lbl38.Text
                txt38.ReadOnly = True
            Else
                txt38.ForeColor = Color.Red
                aRecuadrosActivos.Add(38)
            End If
        Else
            txt38.Enabled = False
            txt38.Text = " "
        End If

        'recuadro 39
        If fFormulario.lbl39.Text <> " " Then
            If fFormulario.lbl39.Visible = True Then
                txt39.Text = fFormulario.lbl39.Text
                txt39.ReadOnly = True
            Else
                txt39.ForeColor = Color.Red
                aRecuadrosActivos.Add(39)
            End If
        Else
            txt39.Enabled = False
            txt39.Text = " "
        End If

        'recuadro 40
        If fFormulario.lbl40.Text <> " " Then
            If fFormulario.lbl40.Visible = True Then
                txt40.Text = fFormulario.lbl40.Text
                txt40.ReadOnly = True
            Else
                txt40.ForeColor = Color.Red
                aRecuadrosActivos.Add(40)
            End If
        Else
            txt40.Enabled = False
            txt40.Text = " "
        End If

        'recuadro 41
        If fFormulario.lbl41.Text <> " " Then
            If fFormulario.lbl41.Visible = True Then
                txt41.Text = fFormulario.lbl41.Text
                txt41.ReadOnly = True
            Else
                txt41.ForeColor = Color.Red
                aRecuadrosActivos.Add(41)
            End If
        Else
            txt41.Enabled = False
            txt41.Text = " "
        End If

        'recuadro 42
        If fFormulario.lbl42.Text <> " " Then
            If fFormulario.lbl42.Visible = True Then
                txt42.Text = fFormulario.lbl42.Text
                txt42.ReadOnly = True
            Else
                txt42.ForeColor = Color.Red
                aRecuadrosActivos.Add(42)
            End If
        Else
            txt42.Enabled = False
            txt42.Text = " "
        End If

        'recuadro 43
        If fFormulario.lbl43.Text <> " " Then
            If fFormulario.lbl43.Visible = True Then
                txt43.Text = fFormulario.lbl43.Text
                txt43.ReadOnly = True
            Else
                txt43.ForeColor = Color.Red
                aRecuadrosActivos.Add(43)
            End If
        Else
            txt43.Enabled = False
            txt43.Text = " "
        End If

        'recuadro 44
        If fFormulario.lbl44.Text <> " " Then
            If fFormulario.lbl44.Visible = True Then
                txt44.Text = fFormulario.lbl44.Text
                txt44.ReadOnly = True
            Else
                txt44.ForeColor = Color.Red
                aRecuadrosActivos.Add(44)
            End If
        Else
            txt44.Enabled = False
            txt44.Text = " "
        End If

        'recuadro 45
        If fFormulario.lbl45.Text <> " " Then
            If fFormulario.lbl45.Visible = True Then
                txt45.Text = fFormulario.lbl45.Text
                txt45.ReadOnly = True
            Else
                txt45.ForeColor = Color.Red
                aRecuadrosActivos.Add(45)
            End If
        Else
            txt45.Enabled = False
            txt45.Text = " "
        End If

        'recuadro 46
        If fFormulario.lbl46.Text <> " " Then
            If fFormulario.lbl46.Visible = True Then
                txt46.Text = fFormulario.lbl46.Text
                txt46.ReadOnly = True
            Else
                txt46.ForeColor = Color.Red
                aRecuadrosActivos.Add(46)
            End If
        Else
            txt46.Enabled = False
            txt46.Text = " "
        End If

        'recuadro 47
        If fFormulario.lbl47.Text <> " " Then
            If fFormulario.lbl47.Visible = True Then
                txt47.Text = fFormulario.lbl47.Text
                txt47.ReadOnly = True
            Else
                txt47.ForeColor = Color.Red
                aRecuadrosActivos.Add(47)
            End If
        Else
            txt47.Enabled = False
            txt47.Text = " "
        End If

        'recuadro 48
        If fFormulario.lbl48.Text <> " " Then
            If fFormulario.lbl48.Visible = True Then
                txt48.Text = fFormulario.lbl48.Text
                txt48.ReadOnly = True
            Else
                txt48.ForeColor = Color.Red
                aRecuadrosActivos.Add(48)
            End If
        Else
            txt48.Enabled = False
            txt48.Text = " "
        End If

        'recuadro 49
        If fFormulario.lbl49.Text <> " " Then
            If fFormulario.lbl49.Visible = True Then
                txt49.Text = fFormulario.lbl49.Text
                txt49.ReadOnly = True
            Else
                txt49.ForeColor = Color.Red
                aRecuadrosActivos.Add(49)
            End If
        Else
            txt49.Enabled = False
            txt49.Text = " "
        End If

        'recuadro 50
        If fFormulario.lbl50.Text <> " " Then
            If fFormulario.lbl50.Visible = True Then
                txt50.Text = fFormulario.lbl50.Text
                txt50.ReadOnly = True
            Else
                txt50.ForeColor = Color.Red
                aRecuadrosActivos.Add(50)
            End If
        Else
            txt50.Enabled = False
            txt50.Text = " "
        End If

        'recuadro 51
        If fFormulario.lbl51.Text <> " " Then
            If fFormulario.lbl51.Visible = True Then
                txt51.Text = fFormulario.lbl51.Text
                txt51.ReadOnly = True
            Else
                txt51.ForeColor = Color.Red
                aRecuadrosActivos.Add(51)
            End If
        Else
            txt51.Enabled = False
            txt51.Text = " "
        End If

        'recuadro 52
        If fFormulario.lbl52.Text <> " " Then
            If fFormulario.lbl52.Visible = True Then
                txt52.Text = fFormulario.lbl52.Text
                txt52.ReadOnly = True
            Else
                txt52.ForeColor = Color.Red
                aRecuadrosActivos.Add(52)
            End If
        Else
            txt52.Enabled = False
            txt52.Text = " "
        End If

        'recuadro 53
        If fFormulario.lbl53.Text <> " " Then
            If fFormulario.lbl53.Visible = True Then
                txt53.Text = fFormulario.lbl53.Text
                txt53.ReadOnly = True
            Else
                txt53.ForeColor = Color.Red
                aRecuadrosActivos.Add(53)
            End If
        Else
            txt53.Enabled = False
            txt53.Text = " "
        End If

        'recuadro 54
        If fFormulario.lbl54.Text <> " " Then
            If fFormulario.lbl54.Visible = True Then
                txt54.Text = fFormulario.lbl54.Text
                txt54.ReadOnly = True
            Else
                txt54.ForeColor = Color.Red
                aRecuadrosActivos.Add(54)
            End If
        Else
            txt54.Enabled = False
            txt54.Text = " "
        End If

        'recuadro 55
        If fFormulario.lbl55.Text <> " " Then
            If fFormulario.lbl55.Visible = True Then
                txt55.Text = fFormulario.lbl55.Text
                txt55.ReadOnly = True
            Else
                txt55.ForeColor = Color.Red
                aRecuadrosActivos.Add(55)
            End If
        Else
            txt55.Enabled = False
            txt55.Text = " "
        End If

        'recuadro 56
        If fFormulario.lbl56.Text <> " " Then
            ' Box 56 is the last block, so when it is hidden it is always the final list entry,
            ' and SiguienteFoco never moves focus past it.
            If fFormulario.lbl56.Visible = True Then
                txt56.Text = fFormulario.lbl56.Text
                txt56.ReadOnly = True
            Else
                txt56.ForeColor = Color.Red
                aRecuadrosActivos.Add(56)
            End If
        Else
            txt56.Enabled = False
            txt56.Text = " "
        End If
    End Sub

    ''' <summary>
    ''' Reads the board with FraseResuelta and compares the result with cFrase. Both sides are
    ''' trimmed, so trailing spaces left by empty lower rows cause no mismatch.
    ''' </summary>
    Private Sub btnResolver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResolver.Click
        'Comprueba si ha acertado o no la frase.

        Dim cFraseUsuario As String = FraseResuelta() 'almacena la respuesta del usuario

        ' Example: the rows "EL GATO", "NEGRO" and two empty rows give "EL GATO NEGRO  ". Trim
        ' drops the two trailing spaces, and the result equals a cFrase of "EL GATO NEGRO". A
        ' hidden box with no text adds nothing, giving for instance "EL GTO", so the comparison
        ' fails.
        If Trim(cFrase) = Trim(cFraseUsuario) Then
            PanelResuelto()
        Else
            PanelNoResuelto()
        End If
    End Sub

    ''' <summary>
    ''' Builds one string from all 56 boxes. Each row of 14 is joined in box order and trimmed, and
    ''' then the four rows are joined with one space between each. Unused cells give one space each,
    ''' locked cells give their label's text and hidden cells give whatever the player typed.
    ''' </summary>
    Private Function FraseResuelta() As String
        'Devuelve una cadena con la frase introducida por el usuario.
        Dim cFraseResuelta As String = ""
        ' Each row string starts empty and gets its 14 box texts appended from left to right.
        Dim cFilaSuperior As String = "" 'pimer renglón
        Dim cFilaMedia As String = ""    'segundo renglón
        Dim cFilaInferior As String = "" 'tercer renglón

        'concatena fila superior
        cFilaSuperior = cFilaSuperior & txt1.Text & txt2.Text & txt3.Text & txt4.Text & txt5.Text & txt6.Text & txt7.Text & _
        txt8.Text & txt9.Text & txt10.Text & txt11.Text & txt12.Text & txt13.Text & txt14.Text
        ' Trim drops the spaces of unused cells at both ends of the row. For example, two spaces,
        ' "EL GATO" and five spaces, 14 cells in all, become "EL GATO". The inner spaces stay, one
        ' per unused cell.
        cFilaSuperior = Trim(cFilaSuperior)     'quita los espacios
        'concatena fila media
        cFilaMedia = cFilaMedia & txt15.Text & txt16.Text & txt17.Text & txt18.Text & txt19.Text & txt20.Text & txt21.Text & _
        txt22.Text & txt23.Text & txt24.Text & txt25.Text & txt26.Text & txt27.Text & txt28.Text
        ' Second row, boxes 15 to 28, handled the same way. A row made only of unused cells trims
        ' to an empty string.
        cFilaMedia = Trim(cFilaMedia)         'quita espacios vacios
        'concatena fila inferior
        cFilaInferior = cFilaInferior & txt29.Text & txt30.Text & txt31.Text & txt32.Text & txt33.Text & txt34.Text & txt35.Text & _
        txt36.Text & txt37.Text & txt38.Text & txt39.Text & txt40.Text & txt41.Text & txt42.Text
        ' Third row, boxes 29 to 42.
        cFilaInferior = Trim(cFilaInferior)

        'concatena cuarta fila
        Dim cFila4 As String = ""
        ' Fourth row, boxes 43 to 56, joined and trimmed like the other three.
        cFila4 = cFila4 & txt43.Text & txt44.Text & txt45.Text & txt46.Text & txt47.Text & txt48.Text & txt49.Text & _
        txt50.Text & txt51.Text & txt52.Text & txt53.Text & txt54.Text & txt55.Text & txt56.Text
        cFila4 = Trim(cFila4)

        'GUARDA EN UNA VARIABLE LA RESPUESTA DEL USUARIO
        cFraseResuelta = cFilaSuperior & " " & cFilaMedia & " " & cFilaInferior & " " & cFila4

        ' The three separating spaces are added even when a row is empty. A phrase on two rows
        ' therefore ends in two spaces, and an empty first row starts the result with a space; the
        ' Trim in btnResolver_Click removes both cases.
        Return cFraseResuelta
    End Function

    ''' <summary>
    ''' Sets bPanelResuelto through the frmPrincipal type name rather than through fFormulario, then
    ''' closes at once without using the timer.
    ''' </summary>
    Private Sub PanelResuelto()
        'el panel está resuelto correctamente. Cierra el formulario.
        frmPrincipal.bPanelResuelto = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' tReloj starts once the message box is dismissed. While the box is open this form is
    ''' disabled, and under Mono a disabled form ignores Close, so a Tick then would leave it open
    ''' for good. With the designer interval of 20 ms, Tick shows the message just after the box.
    ''' </summary>
    Private Sub PanelNoResuelto()
        'el panel no está resuelto correctamente. Pierde el turno.
        MsgBox("El panel no se ha resuelto corréctamente. Perderá su turno.", MsgBoxStyle.Information, "Atención")
        ' The flag is set before the timer starts, so it already holds False during the
        ' four-second notice.
        frmPrincipal.bPanelResuelto = False     'pierde el turno
        tReloj.Enabled = True
    End Sub

    ''' <summary>
    ''' The first tick shows the message and sets the interval to 4 s; the next one hides it,
    ''' disables the timer and closes the form.
    ''' </summary>
    Private Sub tReloj_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tReloj.Tick
        ' The interval serves as a two-state flag, and any value other than 4000 means the notice
        ' is not shown yet. This relies on the designer interval not being 4000; if it were, the
        ' first tick would close the form without showing the notice.
        If tReloj.Interval <> 4000 Then
            tReloj.Interval = 4000
            ' The panel and label appear on the first tick, after the message box has closed, and
            ' stay up for the 4000 ms until the second tick.
            pPanelNoResuelto.Visible = True
            lblInformacion.Visible = True
            lblInformacion.Text = "Lo sentimos, el texto introducido no es la respuesta del panel."
        Else
            ' The timer is stopped before Close, so no further tick runs against a closing form.
            tReloj.Enabled = False
            pPanelNoResuelto.Visible = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Maps a box number from 1 to 56 to its TextBox. Any other number changes nothing. Disabled
    ''' boxes cannot take focus, but the list only holds enabled ones. Select, unlike Focus, also
    ''' works from Load, before the form is visible: the box gets the focus when the form shows.
    ''' </summary>
    Private Sub Foco(ByVal nNumeroRecuadro As Integer)
        'le da el foco al recuadro que recibe de parámetro
        If nNumeroRecuadro = 1 Then
            ' The branches are tested in order, so box 56 takes 56 comparisons. Every number
            ' passed in comes from aRecuadrosActivos, which EscribirLetras fills only with values
            ' from 1 to 56.
            txt1.Select()
        ElseIf nNumeroRecuadro = 2 Then
            txt2.Select()
        ElseIf nNumeroRecuadro = 3 Then
            txt3.Select()
        ElseIf nNumeroRecuadro = 4 Then
            txt4.Select()
        ElseIf nNumeroRecuadro = 5 Then
            txt5.Select()
        ElseIf nNumeroRecuadro = 6 Then
            txt6.Select()
        ElseIf nNumeroRecuadro = 7 Then
            txt7.Select()
        ElseIf nNumeroRecuadro = 8 Then
            txt8.Select()
        ElseIf nNumeroRecuadro = 9 Then
            txt9.Select()
        ElseIf nNumeroRecuadro = 10 Then
            txt10.Select()
        ElseIf nNumeroRecuadro = 11 Then
            txt11.Select()
        ElseIf nNumeroRecuadro = 12 Then
            txt12.Select()
        ElseIf nNumeroRecuadro = 13 Then
            txt13.Select()
        ElseIf nNumeroRecuadro = 14 Then
            txt14.Select()
        ElseIf nNumeroRecuadro = 15 Then
            txt15.Select()
        ElseIf nNumeroRecuadro = 16 Then
            txt16.Select()
        ElseIf nNumeroRecuadro = 17 Then
            txt17.Select()
        ElseIf nNumeroRecuadro = 18 Then
            txt18.Select()
        ElseIf nNumeroRecuadro = 19 Then
            txt19.Select()
        ElseIf nNumeroRecuadro = 20 Then
            txt20.Select()
        ElseIf nNumeroRecuadro = 21 Then
            txt21.Select()
        ElseIf nNumeroRecuadro = 22 Then
            txt22.Select()
        ElseIf nNumeroRecuadro = 23 Then
            txt23.Select()
        ElseIf nNumeroRecuadro = 24 Then
            txt24.Select()
        ElseIf nNumeroRecuadro = 25 Then
            txt25.Select()
        ElseIf nNumeroRecuadro = 26 Then
            txt26.Select()
        ElseIf nNumeroRecuadro = 27 Then
            txt27.Select()
        ElseIf nNumeroRecuadro = 28 Then
            txt28.Select()
        ElseIf nNumeroRecuadro = 29 Then
            txt29.Select()
        ElseIf nNumeroRecuadro = 30 Then
            txt30.Select()
        ElseIf nNumeroRecuadro = 31 Then
            txt31.Select()
        ElseIf nNumeroRecuadro = 32 Then
            txt32.Select()
        ElseIf nNumeroRecuadro = 33 Then
            txt33.Select()
        ElseIf nNumeroRecuadro = 34 Then
            txt34.Select()
        ElseIf nNumeroRecuadro = 35 Then
            txt35.Select()
        ElseIf nNumeroRecuadro = 36 Then
            txt36.Select()
        ElseIf nNumeroRecuadro = 37 Then
            txt37.Select()
        ElseIf nNumeroRecuadro = 38 Then
            txt38.Select()
        ElseIf nNumeroRecuadro = 39 Then
            txt39.Select()
        ElseIf nNumeroRecuadro = 40 Then
            txt40.Select()
        ElseIf nNumeroRecuadro = 41 Then
            txt41.Select()
        ElseIf nNumeroRecuadro = 42 Then
            txt42.Select()
        ElseIf nNumeroRecuadro = 43 Then
            txt43.Select()
        ElseIf nNumeroRecuadro = 44 Then
            txt44.Select()
        ElseIf nNumeroRecuadro = 45 Then
            txt45.Select()
        ElseIf nNumeroRecuadro = 46 Then
            txt46.Select()
        ElseIf nNumeroRecuadro = 47 Then
            txt47.Select()
        ElseIf nNumeroRecuadro = 48 Then
            txt48.Select()
        ElseIf nNumeroRecuadro = 49 Then
            txt49.Select()
        ElseIf nNumeroRecuadro = 50 Then
            txt50.Select()
        ElseIf nNumeroRecuadro = 51 Then
            txt51.Select()
        ElseIf nNumeroRecuadro = 52 Then
            txt52.Select()
        ElseIf nNumeroRecuadro = 53 Then
            txt53.Select()
        ElseIf nNumeroRecuadro = 54 Then
            txt54.Select()
        ElseIf nNumeroRecuadro = 55 Then
            txt55.Select()
        ElseIf nNumeroRecuadro = 56 Then
            txt56.Select()
        End If
    End Sub

    ''' <summary>
    ''' Called from every TextChanged handler with that box's own number. It finds the number's
    ''' index x in aRecuadrosActivos and selects the box at x + 1, so focus goes to the next hidden
    ''' box and skips locked and unused cells. With the list {3, 4, 7}, a change in txt4 finds x = 1
    ''' and selects txt7, while a change in txt7 matches the last entry and leaves focus where it
    ''' is. Any change counts, including a deletion, so clearing a box also moves focus on.
    ''' </summary>
    Private Sub SiguienteFoco(ByVal nNumeroRecuadroActual As Integer)
        'Calcula el siguiente recuadro y le da el foco.
        If bProcesar = False Then Exit Sub

        'compara el número del recuadro actual con el contenido del ArrayList
        Dim x As Integer = 0
        ' Linear search: a match exits with x at its index. The number must be in the list for x +
        ' 1 to be a valid index. Once bProcesar is True, changes come from typing, which only
        ' hidden boxes accept, because the others are read-only or disabled.
        For x = 0 To aRecuadrosActivos.Count - 1
            ' Each box number is added at most once, so the first match is the only one.
            If nNumeroRecuadroActual = aRecuadrosActivos(x) Then Exit For
        Next

        'si el recuadro actual es el último del ArrayList no se mueve el foco
        If nNumeroRecuadroActual = aRecuadrosActivos(aRecuadrosActivos.Count - 1) Then Exit Sub

        'damos el foco
        Foco(aRecuadrosActivos(x + 1))

    End Sub

#End Region

#Region "textChanged"
    ''' <summary>
    ''' Each handler passes its own box number. The number must match the box, because SiguienteFoco
    ''' looks it up in aRecuadrosActivos and Foco maps it back to a TextBox.
    ''' </summary>
    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.TextChanged
        SiguienteFoco(1)
    End Sub

    Private Sub txt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2.TextChanged
        SiguienteFoco(2)
    End Sub

    Private Sub txt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3.TextChanged
        SiguienteFoco(3)
    End Sub

    Private Sub txt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt4.TextChanged
        SiguienteFoco(4)
    End Sub

    Private Sub txt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt5.TextChanged
        SiguienteFoco(5)
    End Sub

    Private Sub txt6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6.TextChanged
        SiguienteFoco(6)
    End Sub

    Private Sub txt7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt7.TextChanged
        SiguienteFoco(7)
    End Sub

    Private Sub txt8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt8.TextChanged
        SiguienteFoco(8)
    End Sub

    Private Sub txt9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt9.TextChanged
        SiguienteFoco(9)
    End Sub

    Private Sub txt10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt10.TextChanged
        SiguienteFoco(10)
    End Sub

    Private Sub txt11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt11.TextChanged
        SiguienteFoco(11)
    End Sub

    Private Sub txt12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt12.TextChanged
        SiguienteFoco(12)
    End Sub

    Private Sub txt13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt13.TextChanged
        SiguienteFoco(13)
    End Sub

    Private Sub txt14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt14.TextChanged
        SiguienteFoco(14)
    End Sub

    ''' <summary>
    ''' When box 15 is hidden, focus reaches it from the last hidden box of the top row, across the
    ''' row break.
    ''' </summary>
    Private Sub txt15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt15.TextChanged
        SiguienteFoco(15)
    End Sub

    Private Sub txt16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt16.TextChanged
        SiguienteFoco(16)
    End Sub

    Private Sub txt17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt17.TextChanged
        SiguienteFoco(17)
    End Sub

    Private Sub txt18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt18.TextChanged
        SiguienteFoco(18)
    End Sub

    Private Sub txt19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt19.TextChanged
        SiguienteFoco(19)
    End Sub

    Private Sub txt20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt20.TextChanged
        SiguienteFoco(20)
    End Sub

    Private Sub txt21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt21.TextChanged
        SiguienteFoco(21)
    End Sub

    Private Sub txt22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt22.TextChanged
        SiguienteFoco(22)
    End Sub

    Private Sub txt23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt23.TextChanged
        SiguienteFoco(23)
    End Sub

    Private Sub txt24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt24.TextChanged
        SiguienteFoco(24)
    End Sub

    Private Sub txt25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt25.TextChanged
        SiguienteFoco(25)
    End Sub

    Private Sub txt26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt26.TextChanged
        SiguienteFoco(26)
    End Sub

    Private Sub txt27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt27.TextChanged
        SiguienteFoco(27)
    End Sub

    Private Sub txt28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt28.TextChanged
        SiguienteFoco(28)
    End Sub

    ''' <summary>
    ''' Box 29 opens the third row, and the list carries focus into it exactly as it does for box
    ''' 15.
    ''' </summary>
    Private Sub txt29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt29.TextChanged
        SiguienteFoco(29)
    End Sub

    Private Sub txt30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt30.TextChanged
        SiguienteFoco(30)
    End Sub

    Private Sub txt31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt31.TextChanged
        SiguienteFoco(31)
    End Sub

    Private Sub txt32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt32.TextChanged
        SiguienteFoco(32)
    End Sub

    Private Sub txt33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt33.TextChanged
        SiguienteFoco(33)
    End Sub

    Private Sub txt34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt34.TextChanged
        SiguienteFoco(34)
    End Sub

    Private Sub txt35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt35.TextChanged
        SiguienteFoco(35)
    End Sub

    Private Sub txt36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt36.TextChanged
        SiguienteFoco(36)
    End Sub

    Private Sub txt37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt37.TextChanged
        SiguienteFoco(37)
    End Sub

    Private Sub txt38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt38.TextChanged
        SiguienteFoco(38)
    End Sub

    Private Sub txt39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt39.TextChanged
        SiguienteFoco(39)
    End Sub

    Private Sub txt40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt40.TextChanged
        SiguienteFoco(40)
    End Sub

    Private Sub txt41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt41.TextChanged
        SiguienteFoco(41)
    End Sub

    Private Sub txt42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt42.TextChanged
        SiguienteFoco(42)
    End Sub

    ''' <summary>
    ''' Box 43 opens the fourth row, whose text FraseResuelta collects in cFila4.
    ''' </summary>
    Private Sub txt43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt43.TextChanged
        SiguienteFoco(43)
    End Sub

    Private Sub txt44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt44.TextChanged
        SiguienteFoco(44)
    End Sub

    Private Sub txt45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt45.TextChanged
        SiguienteFoco(45)
    End Sub

    Private Sub txt46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt46.TextChanged
        SiguienteFoco(46)
    End Sub

    Private Sub txt47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt47.TextChanged
        SiguienteFoco(47)
    End Sub

    Private Sub txt48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt48.TextChanged
        SiguienteFoco(48)
    End Sub

    Private Sub txt49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt49.TextChanged
        SiguienteFoco(49)
    End Sub

    Private Sub txt50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt50.TextChanged
        SiguienteFoco(50)
    End Sub

    Private Sub txt51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt51.TextChanged
        SiguienteFoco(51)
    End Sub

    Private Sub txt52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt52.TextChanged
        SiguienteFoco(52)
    End Sub

    Private Sub txt53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt53.TextChanged
        SiguienteFoco(53)
    End Sub

    Private Sub txt54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt54.TextChanged
        SiguienteFoco(54)
    End Sub

    Private Sub txt55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt55.TextChanged
        SiguienteFoco(55)
    End Sub

    ''' <summary>
    ''' When box 56 is hidden, it is always the last list entry, so this call always returns at the
    ''' last-entry check in SiguienteFoco without moving focus.
    ''' </summary>
    Private Sub txt56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt56.TextChanged
        SiguienteFoco(56)
    End Sub

#End Region

End Class
