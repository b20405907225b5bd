' Drives a panel of 56 letter cells on the main form, where each cell pairs a label (lbl1 to
' lbl56) holding one character with a picture box (pPic1 to pPic56) whose image acts as the cell's
' cover. EscribirLinea3 and EscribirLinea4 turn a list of words into a fixed row of 14 characters,
' writing each character into cells 29 to 42 or 43 to 56 and giving blank cells image index 1 from
' iImagenes. PonerTapasColor puts the same iImagenes image on every cover, OcultarMostrarLetras
' shows or hides every label and empties its text, and HabilitarBotonesLetras turns the letter
' buttons back on. Because the row writers change only the covers of blank cells, letter cells
' keep whatever image they already had, so the result depends on which cover method ran before
' them.
Imports System.Data.OleDb
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    '''<summary>
    ''' Escribe en la linea 3 las palabras que vienen en el parametro (cada una en un espacio),
    ''' empezando en el espacio que indica "nLetraInicio". Los espacios en blanco se tapan.
    ''' </summary>
    ''' <param name="aPalabrasLinea3">Palablas que irán en los espacios</param>
    ''' <param name="nLetraInicio">Posición de inicio</param>
    ''' <remarks>Tiene que venir la frase en mayúsculas</remarks>
    Private Sub EscribirLinea3(ByVal aPalabrasLinea3 As ArrayList, _
                               ByVal nLetraInicio As Integer)

        ' Builds the whole row as one string (leading blanks, then the words, then padding) and
        ' then copies its first 14 characters one by one into cells 29 to 42, so a character's
        ' index in sLinea equals its column in the row.
        Dim sLinea As String = "", i As Integer

        'Poner los espacios en blanco hasta el lugar donde deba empezar
        For i = 0 To nLetraInicio - 1
            ' One blank per leading column; with nLetraInicio at zero or below the loop does not
            ' run and the first word starts in column 0.
            sLinea = sLinea & " "
        Next

        'Poner las palabras
        For i = 0 To aPalabrasLinea3.Count - 1
            ' Words are added exactly as ToString returns them, with no change of case, so the
            ' upper-case rule in the remarks has to be met by the caller; a word that itself holds
            ' a space takes one more cell, and that cell is treated as a blank.
            sLinea = sLinea & aPalabrasLinea3(i).ToString
            'Poner espacio detrás de cada palabra (menos la última)
            If i <> aPalabrasLinea3.Count - 1 Then
                ' The single separator blank between two words becomes a covered cell in the row,
                ' just like the leading and trailing blanks.
                sLinea = sLinea & " "
            End If
        Next i

        'poner, como mínimo, 14 caracteres
        For i = 0 To 14 - (sLinea.Length - 1)
            ' The loop runs from 0 to 15 minus the current length, so any line of up to 15
            ' characters ends up exactly 16 long: "  EL SOL" (8 chars) gets 8 blanks, an empty
            ' line gets 16; at 16 characters or more the bound is negative and nothing is added.
            ' This guarantees the 14 reads below never go past the end of the string.
            sLinea = sLinea & " "
        Next

        'Poner el nuevo valor en las letras
        i = 0
        ' Index 0 goes to lbl29 and index 13 to lbl42; anything from index 14 on is never read, so
        ' a line longer than 14 characters is cut off without any error. Example with nLetraInicio
        ' 2 and words EL, SOL: columns 0, 1 and 4 and 8 to 13 are blanks and get image 1, while
        ' columns 2, 3 and 5 to 7 show E, L, S, O, L and keep their current cover.
        lbl29.Text = sLinea.Chars(i)
        ' Only a blank changes its picture; the Else case is missing on purpose in every step, so
        ' a cell holding a letter is left with the image set by an earlier call such as
        ' PonerTapasColor.
        If sLinea.Chars(i) = " " Then pPic29.Image = iImagenes.Images(1)
        i = i + 1
        lbl30.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic30.Image = iImagenes.Images(1)
        i = i + 1
        lbl31.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic31.Image = iImagenes.Images(1)
        i = i + 1
        lbl32.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic32.Image = iImagenes.Images(1)
        i = i + 1
        lbl33.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic33.Image = iImagenes.Images(1)
        i = i + 1
        lbl34.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic34.Image = iImagenes.Images(1)
        i = i + 1
        lbl35.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic35.Image = iImagenes.Images(1)
        i = i + 1
        lbl36.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic36.Image = iImagenes.Images(1)
        i = i + 1
        lbl37.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic37.Image = iImagenes.Images(1)
        i = i + 1
        lbl38.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic38.Image = iImagenes.Images(1)
        i = i + 1
        lbl39.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic39.Image = iImagenes.Images(1)
        i = i + 1
        lbl40.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic40.Image = iImagenes.Images(1)
        i = i + 1
        lbl41.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic41.Image = iImagenes.Images(1)
        i = i + 1
        lbl42.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic42.Image = iImagenes.Images(1)
        i = i + 1

    End Sub
    '''<summary>
    ''' Escribe en la linea 4 las palabras que vienen en el parametro (cada una en un espacio),
    ''' empezando en el espacio que indica "nLetraInicio". Los espacios en blanco se tapan.
    ''' </summary>
    ''' <param name="aPalabrasLinea4">Palablas que irán en los espacios</param>
    ''' <param name="nLetraInicio">Posición de inicio</param>
    ''' <remarks>Tiene que venir la frase en mayúsculas</remarks>
    Private Sub EscribirLinea4(ByVal aPalabrasLinea4 As ArrayList, _
                               ByVal nLetraInicio As Integer)

        ' Same construction as EscribirLinea3, from leading blanks through padding, but the 14
        ' characters land in cells 43 to 56 instead of 29 to 42.
        Dim sLinea As String = "", i As Integer

        'Poner los espacios en blanco hasta el lugar donde deba empezar
        For i = 0 To nLetraInicio - 1
            ' As in the third row, a start position of zero or less adds no leading blanks.
            sLinea = sLinea & " "
        Next

        'Poner las palabras
        For i = 0 To aPalabrasLinea4.Count - 1
            ' The words go in without any change of case, so they must already be upper case when
            ' they arrive.
            sLinea = sLinea & aPalabrasLinea4(i).ToString
            'Poner espacio detrás de cada palabra (menos la última)
            If i <> aPalabrasLinea4.Count - 1 Then
                ' Each separator blank becomes a covered cell between two words.
                sLinea = sLinea & " "
            End If
        Next i

        'poner, como mínimo, 14 caracteres
        For i = 0 To 14 - (sLinea.Length - 1)
            ' Pads any line of 15 characters or fewer to 16, for example 10 characters get 6
            ' blanks, so index 13 always exists; longer lines are left as they are and cut at 14
            ' below.
            sLinea = sLinea & " "
        Next

        'Poner el nuevo valor en las letras
        i = 0
        ' Index 0 maps to lbl43 and index 13 to lbl56; blanks get image 1 and letters keep their
        ' current cover, as in the third row.
        lbl43.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic43.Image = iImagenes.Images(1)
        i = i + 1
        lbl44.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic44.Image = iImagenes.Images(1)
        i = i + 1
        lbl45.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic45.Image = iImagenes.Images(1)
        i = i + 1
        lbl46.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic46.Image = iImagenes.Images(1)
        i = i + 1
        lbl47.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic47.Image = iImagenes.Images(1)
        i = i + 1
        lbl48.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic48.Image = iImagenes.Images(1)
        i = i + 1
        lbl49.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic49.Image = iImagenes.Images(1)
        i = i + 1
        lbl50.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic50.Image = iImagenes.Images(1)
        i = i + 1
        lbl51.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic51.Image = iImagenes.Images(1)
        i = i + 1
        lbl52.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic52.Image = iImagenes.Images(1)
        i = i + 1
        lbl53.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic53.Image = iImagenes.Images(1)
        i = i + 1
        lbl54.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic54.Image = iImagenes.Images(1)
        i = i + 1
        lbl55.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic55.Image = iImagenes.Images(1)
        i = i + 1
        lbl56.Text = sLinea.Chars(i)
        If sLinea.Chars(i) = " " Then pPic56.Image = iImagenes.Images(1)
        i = i + 1

    End Sub

    '''<summary>
    ''' Pone las tapas de todos los recuadros del panel en color (si "EnColor" es TRUE) o en negro (si es FALSE)
    '''</summary>
    '''<param name="EnColor">Definir el color que pondrá en las tapas</param>
    Private Sub PonerTapasColor(ByVal EnColor As Boolean)
        ' Picks the image index once for every cover: 0 when EnColor is True, 1 when it is False.
        ' Index 1 is also the image the row writers put on blank cells, so after
        ' PonerTapasColor(False) blank and unused cells look the same.
        Dim i As Int32 = 0
        If EnColor = False Then i = 1
        ' All 56 covers, pPic1 to pPic56, get the same image, including the cells of both written
        ' rows, so calling this after EscribirLinea3 or EscribirLinea4 replaces the blank-cell
        ' covers those methods set.
        pPic1.Image = iImagenes.Images(i)
        pPic2.Image = iImagenes.Images(i)
        pPic3.Image = iImagenes.Images(i)
        pPic4.Image = iImagenes.Images(i)
        pPic5.Image = iImagenes.Images(i)
        pPic6.Image = iImagenes.Images(i)
        pPic7.Image = iImagenes.Images(i)
        pPic8.Image = iImagenes.Images(i)
        pPic9.Image = iImagenes.Images(i)
        pPic10.Image = iImagenes.Images(i)
        pPic11.Image = iImagenes.Images(i)
        pPic12.Image = iImagenes.Images(i)
        pPic13.Image = iImagenes.Images(i)
        pPic14.Image = iImagenes.Images(i)
        pPic15.Image = iImagenes.Images(i)
        pPic16.Image = iImagenes.Images(i)
        pPic17.Image = iImagenes.Images(i)
        pPic18.Image = iImagenes.Images(i)
        pPic19.Image = iImagenes.Images(i)
        pPic20.Image = iImagenes.Images(i)
        pPic21.Image = iImagenes.Images(i)
        pPic22.Image = iImagenes.Images(i)
        pPic23.Image = iImagenes.Images(i)
        pPic24.Image = iImagenes.Images(i)
        pPic25.Image = iImagenes.Images(i)
        pPic26.Image = iImagenes.Images(i)
        pPic27.Image = iImagenes.Images(i)
        pPic28.Image = iImagenes.Images(i)
        pPic29.Image = iImagenes.Images(i)
        pPic30.Image = iImagenes.Images(i)
        pPic31.Image = iImagenes.Images(i)
        pPic32.Image = iImagenes.Images(i)
        pPic33.Image = iImagenes.Images(i)
        pPic34.Image = iImagenes.Images(i)
        pPic35.Image = iImagenes.Images(i)
        pPic36.Image = iImagenes.Images(i)
        pPic37.Image = iImagenes.Images(i)
        pPic38.Image = iImagenes.Images(i)
        pPic39.Image = iImagenes.Images(i)
        pPic40.Image = iImagenes.Images(i)
        pPic41.Image = iImagenes.Images(i)
        pPic42.Image = iImagenes.Images(i)
        pPic43.Image = iImagenes.Images(i)
        pPic44.Image = iImagenes.Images(i)
        pPic45.Image = iImagenes.Images(i)
        pPic46.Image = iImagenes.Images(i)
        pPic47.Image = iImagenes.Images(i)
        pPic48.Image = iImagenes.Images(i)
        pPic49.Image = iImagenes.Images(i)
        pPic50.Image = iImagenes.Images(i)
        pPic51.Image = iImagenes.Images(i)
        pPic52.Image = iImagenes.Images(i)
        pPic53.Image = iImagenes.Images(i)
        pPic54.Image = iImagenes.Images(i)
        pPic55.Image = iImagenes.Images(i)
        pPic56.Image = iImagenes.Images(i)
    End Sub

    '''<summary>
    ''' Oculta, o muestra, todas las letras y borra su texto.
    ''' Si mostrar es False, quita el borde, para que no se vean los recuadros.</summary>
    ''' <param name="cMostrar">TRUE representa ver las letras o los recuadros del panel.</param>
    Private Sub OcultarMostrarLetras(ByVal cMostrar As Boolean)
        ' Every label gets the same visibility and has its text emptied, so any characters written
        ' by EscribirLinea3 or EscribirLinea4 are erased whether cMostrar is True or False; lbl1
        ' to lbl28 are handled here too, though neither row writer in this class sets their text.
        lbl1.Visible = cMostrar : lbl1.Text = ""
        lbl2.Visible = cMostrar : lbl2.Text = ""
        lbl3.Visible = cMostrar : lbl3.Text = ""
        lbl4.Visible = cMostrar : lbl4.Text = ""
        lbl5.Visible = cMostrar : lbl5.Text = ""
        lbl6.Visible = cMostrar : lbl6.Text = ""
        lbl7.Visible = cMostrar : lbl7.Text = ""
        lbl8.Visible = cMostrar : lbl8.Text = ""
        lbl9.Visible = cMostrar : lbl9.Text = ""
        lbl10.Visible = cMostrar : lbl10.Text = ""
        lbl11.Visible = cMostrar : lbl11.Text = ""
        lbl12.Visible = cMostrar : lbl12.Text = ""
        lbl13.Visible = cMostrar : lbl13.Text = ""
        lbl14.Visible = cMostrar : lbl14.Text = ""
        lbl15.Visible = cMostrar : lbl15.Text = ""
        lbl16.Visible = cMostrar : lbl16.Text = ""
        lbl17.Visible = cMostrar : lbl17.Text = ""
        lbl18.Visible = cMostrar : lbl18.Text = ""
        lbl19.Visible = cMostrar : lbl19.Text = ""
        lbl20.Visible = cMostrar : lbl20.Text = ""
        lbl21.Visible = cMostrar : lbl21.Text = ""
        lbl22.Visible = cMostrar : lbl22.Text = ""
        lbl23.Visible = cMostrar : lbl23.Text = ""
        lbl24.Visible = cMostrar : lbl24.Text = ""
        lbl25.Visible = cMostrar : lbl25.Text = ""
        lbl26.Visible = cMostrar : lbl26.Text = ""
        lbl27.Visible = cMostrar : lbl27.Text = ""
        lbl28.Visible = cMostrar : lbl28.Text = ""
        lbl29.Visible = cMostrar : lbl29.Text = ""
        lbl30.Visible = cMostrar : lbl30.Text = ""
        lbl31.Visible = cMostrar : lbl31.Text = ""
        lbl32.Visible = cMostrar : lbl32.Text = ""
        lbl33.Visible = cMostrar : lbl33.Text = ""
        lbl34.Visible = cMostrar : lbl34.Text = ""
        lbl35.Visible = cMostrar : lbl35.Text = ""
        lbl36.Visible = cMostrar : lbl36.Text = ""
        lbl37.Visible = cMostrar : lbl37.Text = ""
        lbl38.Visible = cMostrar : lbl38.Text = ""
        lbl39.Visible = cMostrar : lbl39.Text = ""
        lbl40.Visible = cMostrar : lbl40.Text = ""
        lbl41.Visible = cMostrar : lbl41.Text = ""
        lbl42.Visible = cMostrar : lbl42.Text = ""
        lbl43.Visible = cMostrar : lbl43.Text = ""
        lbl44.Visible = cMostrar : lbl44.Text = ""
        lbl45.Visible = cMostrar : lbl45.Text = ""
        lbl46.Visible = cMostrar : lbl46.Text = ""
        lbl47.Visible = cMostrar : lbl47.Text = ""
        lbl48.Visible = cMostrar : lbl48.Text = ""
        lbl49.Visible = cMostrar : lbl49.Text = ""
        lbl50.Visible = cMostrar : lbl50.Text = ""
        lbl51.Visible = cMostrar : lbl51.Text = ""
        lbl52.Visible = cMostrar : lbl52.Text = ""
        lbl53.Visible = cMostrar : lbl53.Text = ""
        lbl54.Visible = cMostrar : lbl54.Text = ""
        lbl55.Visible = cMostrar : lbl55.Text = ""
        lbl56.Visible = cMostrar : lbl56.Text = ""

        ' Borders are only ever removed here; when cMostrar is True the BorderStyle of every
        ' picture box is left exactly as it was before the call.
        If cMostrar = False Then
            '.borderstyle visual basic 2 = none
            pPic1.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic2.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic3.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic4.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic5.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic6.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic7.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic8.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic9.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic10.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic11.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic12.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic13.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic14.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic15.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic16.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic17.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic18.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic19.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic20.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic21.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic22.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic23.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic24.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic25.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic26.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic27.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic28.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic29.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic30.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic31.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic32.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic33.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic34.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic35.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic36.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic37.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic38.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic39.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic40.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic41.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic42.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic43.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic44.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic45.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic46.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic47.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic48.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic49.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic50.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic51.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic52.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic53.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic54.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic55.BorderStyle = System.Windows.Forms.BorderStyle.None
            pPic56.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
    End Sub

    '''<summary>Habilita botones de todas las letras</summary>
    Private Sub HabilitarBotonesLetras()
        ' Sets Enabled to True on all 27 letter buttons, A to Z plus Ñ; it never disables any
        ' button, so calling it again does nothing more.
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnD.Enabled = True
        btnE.Enabled = True
        btnF.Enabled = True
        btnG.Enabled = True
        btnH.Enabled = True
        btnI.Enabled = True
        btnJ.Enabled = True
        btnK.Enabled = True
        btnL.Enabled = True
        btnM.Enabled = True
        btnN.Enabled = True
        btnÑ.Enabled = True
        btnO.Enabled = True
        btnP.Enabled = True
        btnQ.Enabled = True
        btnR.Enabled = True
        btnS.Enabled = True
        btnT.Enabled = True
        btnU.Enabled = True
        btnV.Enabled = True
        btnW.Enabled = True
        btnX.Enabled = True
        btnY.Enabled = True
        btnZ.Enabled = True
    End Sub

End Class
