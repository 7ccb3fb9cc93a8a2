''' <summary>
''' An on-screen keyboard control that types into whichever window has focus, using SendKeys with
''' the text each key button reports. Two flags, Shifted and Tilde, hold the keyboard mode, and the
''' shift and accent handlers rewrite key labels to match them, so the label shows what a press will
''' send. A pending accent is used up by the next character key, Enter or Backspace. Minimizar and
''' Maximizar collapse the control to a short strip and restore it, keeping its bottom edge in
''' place.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
Public Class Teclado
    ''' <summary>
    ''' Shift_Click reads this before toggling it, and PonTildes and QuitaTildes read it to pick
    ''' upper or lower case vowels.
    ''' </summary>
    Dim Shifted As Boolean = False
    ''' <summary>
    ''' True while an accent is pending, until a character key, Enter, Backspace or a second tilde
    ''' press clears it.
    ''' </summary>
    Dim Tilde As Boolean = False
    ''' <summary>
    ''' The designer height of the control and the panel. Both resize steps depend on these two
    ''' values, so Teclado_Load replaces the first with the height that autoscaling gave.
    ''' </summary>
    Dim AlturaTecladoEstandar As Integer = 246
    ''' <summary>
    ''' Its difference from the standard height is how far the top edge moves, for example 246 minus
    ''' 50 gives 196.
    ''' </summary>
    Dim AlturaTecladoMinimizado As Integer = 50

    Private Sub Teclado_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AlturaTecladoEstandar = Me.Height
        btEspacio.Texto = " "
        btGuion.Texto = "-"
        btPunto.Texto = "."
        btComa.Texto = ","
        btM.Texto = "m"
        btN.Texto = "n"
        btB.Texto = "b"
        btV.Texto = "v"
        btC.Texto = "c"
        btX.Texto = "x"
        btZ.Texto = "z"
        ' Starts with the upper case caption because Shifted starts False; each shift press swaps
        ' the caption to name the mode the next press selects.
        btShift.Texto = "MAYÚSCULAS"

        btEnter.Texto = "Enter"
        btTilde.Texto = "'"
        btNn.Texto = "ñ"
        btL.Texto = "l"
        btK.Texto = "k"
        btJ.Texto = "j"
        btH.Texto = "h"
        btG.Texto = "g"
        btF.Texto = "f"
        btD.Texto = "d"
        btS.Texto = "s"
        btA.Texto = "a"

        btCc.Texto = "ç"
        btP.Texto = "p"
        btO.Texto = "o"
        btI.Texto = "i"
        btU.Texto = "u"
        btY.Texto = "y"
        btT.Texto = "t"
        btR.Texto = "r"
        btE.Texto = "e"
        btW.Texto = "w"
        btQ.Texto = "q"

        btBorrar.Texto = "< Borrar"
        bt0.Texto = "0"
        bt9.Texto = "9"
        bt8.Texto = "8"
        bt7.Texto = "7"
        bt6.Texto = "6"
        bt5.Texto = "5"
        bt4.Texto = "4"
        bt3.Texto = "3"
        bt2.Texto = "2"
        bt1.Texto = "1"


        btMinimizar.Texto = "Minimizar"
        btMaximizar.Texto = "Mostrar teclado"
    End Sub

    Private Sub Teclado_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' The halves are computed as Double and rounded back to Integer on assignment, so a width
        ' of 800 and a panel of 700 give Left 50.
        pnButtonContainer.Left = Me.Width / 2 - pnButtonContainer.Width / 2
    End Sub

    ''' <summary>
    ''' Every character key routes here with its current label, so what is typed follows the labels
    ''' set by Load, Shift_Click and the accent handlers.
    ''' </summary>
    Private Sub Tecla_Click(ByVal Texto As String) Handles bt1.ButtonClick, bt2.ButtonClick, bt3.ButtonClick, bt4.ButtonClick, bt5.ButtonClick, bt6.ButtonClick, bt7.ButtonClick, bt8.ButtonClick, bt9.ButtonClick, bt0.ButtonClick, btQ.ButtonClick, btCc.ButtonClick, btW.ButtonClick, btE.ButtonClick, btR.ButtonClick, btT.ButtonClick, btY.ButtonClick, btU.ButtonClick, btI.ButtonClick, btO.ButtonClick, btP.ButtonClick, btA.ButtonClick, btS.ButtonClick, btD.ButtonClick, btF.ButtonClick, btG.ButtonClick, btH.ButtonClick, btJ.ButtonClick, btK.ButtonClick, btL.ButtonClick, btNn.ButtonClick, btZ.ButtonClick, btX.ButtonClick, btC.ButtonClick, btV.ButtonClick, btB.ButtonClick, btN.ButtonClick, btM.ButtonClick, btPunto.ButtonClick, btGuion.ButtonClick, btComa.ButtonClick, btEspacio.ButtonClick


        ' An accented vowel is sent as is, while any other key first sends an apostrophe, so tilde
        ' then b types an apostrophe and b; either way the accent is then cleared.
        If Tilde Then
            If Texto <> "á" And Texto <> "é" And Texto <> "í" And Texto <> "ó" And Texto <> "ú" And Texto <> "Á" And Texto <> "É" And Texto <> "Í" And Texto <> "Ó" And Texto <> "Ú" Then
                SendKeys.Send("'")
            End If
            QuitaTildes()
        End If




        ' Parentheses, percent and plus are SendKeys control characters and must be wrapped in
        ' braces to be typed literally.
        If Texto = "(" Then
            SendKeys.Send("{(}")
        ElseIf Texto = ")" Then
            SendKeys.Send("{)}")
        ElseIf Texto = "%" Then
            SendKeys.Send("{%}")
        ElseIf Texto = "+" Then
            SendKeys.Send("{+}")
        ElseIf Texto = "&&" Then
            SendKeys.Send("{&}")
        Else
            SendKeys.Send(Texto)
        End If
    End Sub

    ''' <summary>
    ''' Each call moves the top by the same fixed amount as Maximizar, so the two must alternate for
    ''' the bottom edge to stay put.
    ''' </summary>
    Sub Minimizar() Handles btMinimizar.ButtonClick
        Me.Height = AlturaTecladoMinimizado
        ' Moves the top down by the height it loses, so the bottom edge stays where it was.
        Me.Top = Me.Top + AlturaTecladoEstandar - AlturaTecladoMinimizado
        btMaximizar.Visible = True
    End Sub

    Private Sub Maximizar() Handles btMaximizar.ButtonClick
        btMaximizar.Visible = False
        Me.Height = AlturaTecladoEstandar
        ' Undoes the shift made when minimizing, so the bottom edge stays fixed again.
        Me.Top = Me.Top - AlturaTecladoEstandar + AlturaTecladoMinimizado
    End Sub


#Region "Click special keys"

    Private Sub Borrar_Click() Handles btBorrar.ButtonClick
        SendKeys.Send("{BACKSPACE}")
        ' Backspace drops a pending accent without sending its apostrophe.
        If Tilde Then
            QuitaTildes()
        End If
    End Sub

    Private Sub Enter_Click() Handles btEnter.ButtonClick
        SendKeys.Send("{ENTER}")
        ' Enter also drops a pending accent without typing it.
        If Tilde Then
            QuitaTildes()
        End If
    End Sub

    ''' <summary>
    ''' Relabels the five vowel keys with acute accents in the current case, so the next vowel press
    ''' sends the accented character.
    ''' </summary>
    Private Sub PonTildes()
        Tilde = True
        If Shifted Then
            btA.Texto = "Á"
            btE.Texto = "É"
            btI.Texto = "Í"
            btO.Texto = "Ó"
            btU.Texto = "Ú"
        Else
            btA.Texto = "á"
            btE.Texto = "é"
            btI.Texto = "í"
            btO.Texto = "ó"
            btU.Texto = "ú"
        End If
    End Sub

    ''' <summary>
    ''' Restores plain vowel labels in the current case.
    ''' </summary>
    Private Sub QuitaTildes()
        Tilde = False
        If Shifted Then
            btA.Texto = "A"
            btE.Texto = "E"
            btI.Texto = "I"
            btO.Texto = "O"
            btU.Texto = "U"
        Else
            btA.Texto = "a"
            btE.Texto = "e"
            btI.Texto = "i"
            btO.Texto = "o"
            btU.Texto = "u"
        End If

    End Sub

    Private Sub Tilde_click() Handles btTilde.ButtonClick

        ' A second tilde press cancels the accent without typing anything.
        Tilde = Not Tilde
        If Tilde Then
            PonTildes()
        Else
            QuitaTildes()
        End If

    End Sub

    ''' <summary>
    ''' Choosing the vowel labels by Tilde keeps a pending accent across a case change; in shifted
    ''' mode the digits become symbols, such as 1 to an exclamation mark.
    ''' </summary>
    Private Sub Shift_Click(ByVal Texto As String) Handles btShift.ButtonClick
        If Shifted Then
            btShift.Texto = "MAYÚSCULAS"
            If Tilde Then
                btA.Texto = "á"
                btE.Texto = "é"
                btI.Texto = "í"
                btO.Texto = "ó"
                btU.Texto = "ú"
            Else
                btA.Texto = "a"
                btE.Texto = "e"
                btI.Texto = "i"
                btO.Texto = "o"
                btU.Texto = "u"
            End If
            bt1.Texto = "1"
            bt2.Texto = "2"
            bt3.Texto = "3"
            bt4.Texto = "4"
            bt5.Texto = "5"
            bt6.Texto = "6"
            bt7.Texto = "7"
            bt8.Texto = "8"
            bt9.Texto = "9"
            bt0.Texto = "0"
            btQ.Texto = "q"
            btW.Texto = "w"
            btR.Texto = "r"
            btT.Texto = "t"
            btY.Texto = "y"
            btP.Texto = "p"
            btCc.Texto = "ç"
            btS.Texto = "s"
            btD.Texto = "d"
            btF.Texto = "f"
            btG.Texto = "g"
            btH.Texto = "h"
            btJ.Texto = "j"
            btK.Texto = "k"
            btL.Texto = "l"
            btNn.Texto = "ñ"
            btZ.Texto = "z"
            btX.Texto = "x"
            btC.Texto = "c"
            btV.Texto = "v"
            btB.Texto = "b"
            btN.Texto = "n"
            btM.Texto = "m"

            btComa.Texto = ","
            btPunto.Texto = "."
            btGuion.Texto = "-"

        Else
            btShift.Texto = "minúsculas"
            If Tilde Then
                btA.Texto = "Á"
                btE.Texto = "É"
                btI.Texto = "Í"
                btO.Texto = "Ó"
                btU.Texto = "Ú"
            Else
                btA.Texto = "A"
                btE.Texto = "E"
                btI.Texto = "I"
                btO.Texto = "O"
                btU.Texto = "U"
            End If
            bt1.Texto = "!"
            bt2.Texto = "@"
            bt3.Texto = ControlChars.Quote
            bt4.Texto = "#"
            bt5.Texto = "+"
            bt6.Texto = "%"
            ' Tecla_Click recognises this doubled form and sends a single ampersand.
            bt7.Texto = "&&"
            bt8.Texto = "("
            bt9.Texto = ")"
            bt0.Texto = "="

            btQ.Texto = "Q"
            btW.Texto = "W"
            btR.Texto = "R"
            btT.Texto = "T"
            btY.Texto = "Y"
            btP.Texto = "P"
            btCc.Texto = "Ç"
            btS.Texto = "S"
            btD.Texto = "D"
            btF.Texto = "F"
            btG.Texto = "G"
            btH.Texto = "H"
            btJ.Texto = "J"
            btK.Texto = "K"
            btL.Texto = "L"
            btNn.Texto = "Ñ"
            btZ.Texto = "Z"
            btX.Texto = "X"
            btC.Texto = "C"
            btV.Texto = "V"
            btB.Texto = "B"
            btN.Texto = "N"
            btM.Texto = "M"

            btComa.Texto = ";"
            btPunto.Texto = ":"
            btGuion.Texto = "_"

        End If
        ' Flipped only after relabeling, because both branches above test the old value to decide
        ' which case to switch to.
        Shifted = Not Shifted
    End Sub

#End Region

End Class
