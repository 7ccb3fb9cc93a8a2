''' <summary>
''' Each test hosts the real Teclado on a shown, active form with a focused TextBox, clicks its keys
''' with the mouse through xdotool as a user does, and reads what the TextBox got and what the keys
''' read. It needs an X display with a window manager and MONO_WINFORMS_XIM_STYLE=disabled.
''' </summary>
Public Class TecladoTests
    Implements IDisposable

    ReadOnly formulario As New Form With {.ClientSize = New Drawing.Size(1200, 360)}
    ReadOnly campo As New TextBox With {.Multiline = True, .AcceptsReturn = True, .Dock = DockStyle.Top}
    ReadOnly teclado As New Teclado.Teclado With {.Width = 1200}
    ''' <summary>
    ''' The keys that reached the field, Shift aside. Mono's SendKeys turns "'" into the Right-arrow
    ''' key, so whether the apostrophe was sent shows here and not in the text.
    ''' </summary>
    Dim recibidas As Integer

    Public Sub New()
        teclado.Top = formulario.ClientSize.Height - teclado.Height
        formulario.Controls.Add(campo)
        formulario.Controls.Add(teclado)
        AddHandler campo.KeyDown, Sub(emisor, e) If e.KeyCode <> Keys.ShiftKey Then recibidas += 1
        formulario.Show()
        Esperar(Function() Form.ActiveForm Is formulario AndAlso campo.Focused)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formulario.Dispose()
    End Sub

    Private Function Tecla(ByVal nombre As String) As Tecla.Tecla
        Return teclado.Controls.Find(nombre, True)(0)
    End Function

    Private Sub Esperar(ByVal hecho As Func(Of Boolean))
        Dim limite = Date.Now.AddSeconds(5)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop Until hecho() OrElse Date.Now > limite
    End Sub

    ''' <summary>The labels of the named keys, joined by "|".</summary>
    Private Function Textos(ByVal nombres As String) As String
        Return String.Join("|", nombres.Split(" "c).Select(Function(n) Tecla(n).Texto))
    End Function

    ''' <summary>Clicks each named key in the middle and lets the form handle what it typed.</summary>
    Private Sub Pulsar(ByVal ParamArray nombres() As String)
        For Each nombre In nombres
            Dim boton = Tecla(nombre)
            Process.Start("xdotool", $"mousemove --window {boton.Handle} {boton.Width \ 2} {boton.Height \ 2} click 1").WaitForExit()
            Dim final = Date.Now.AddMilliseconds(300)
            Esperar(Function() Date.Now > final)
        Next
    End Sub

    <Fact>
    Public Sub Muestra_cada_tecla_con_su_texto()
        Assert.Equal("1|2|3|4|5|6|7|8|9|0|< Borrar|q|w|e|r|t|y|u|i|o|p|ç|Enter|a|s|d|f|g|h|j|k|l|ñ|'|MAYÚSCULAS|z|x|c|v|b|n|m|,|.|-|Minimizar| ",
                     Textos("bt1 bt2 bt3 bt4 bt5 bt6 bt7 bt8 bt9 bt0 btBorrar btQ btW btE btR btT btY btU btI btO btP btCc btEnter btA btS btD btF btG btH btJ btK btL btNn btTilde btShift btZ btX btC btV btB btN btM btComa btPunto btGuion btMinimizar btEspacio"))
    End Sub

    <Fact>
    Public Sub Escribe_la_tecla_en_el_campo()
        Pulsar("btH", "btO", "btL", "btA", "btEspacio", "bt1", "btComa", "btPunto", "btGuion")
        Assert.Equal("hola 1,.-", campo.Text)
    End Sub

    <Fact>
    Public Sub Mayusculas_hasta_pulsarla_otra_vez()
        Pulsar("btShift")
        Assert.Equal("minúsculas|!|@|""|#|+|%|&&|(|)|=|Q|A|Ñ|M|;|:|_", Textos("btShift bt1 bt2 bt3 bt4 bt5 bt6 bt7 bt8 bt9 bt0 btQ btA btNn btM btComa btPunto btGuion"))
        Pulsar("btQ", "btZ", "btShift", "btQ")
        Assert.Equal("QZq", campo.Text)
        Assert.Equal("MAYÚSCULAS|1|a", Textos("btShift bt1 btA"))
    End Sub

    <Fact>
    Public Sub Tilde_y_consonante_envia_el_apostrofo_y_la_tecla()
        Pulsar("btTilde")
        Assert.Equal("á|é|í|ó|ú", Textos("btA btE btI btO btU"))
        Pulsar("btS", "btA")
        Assert.Equal(3, recibidas)
        Assert.EndsWith("sa", campo.Text)
    End Sub

    <Fact>
    Public Sub Tilde_dos_veces_no_envia_nada()
        Pulsar("btTilde", "btTilde", "btE")
        Assert.Equal((1, "e"), (recibidas, campo.Text))
    End Sub

    <Fact>
    Public Sub Tilde_se_mantiene_al_cambiar_mayusculas_y_la_vocal_no_envia_apostrofo()
        Pulsar("btShift", "btTilde")
        Assert.Equal("Á", Tecla("btA").Texto)
        Pulsar("btShift")
        Assert.Equal("á", Tecla("btA").Texto)
        Pulsar("btShift")
        Assert.Equal("Á", Tecla("btA").Texto)
        Pulsar("btE")
        Assert.Equal((1, "E"), (recibidas, Tecla("btE").Texto))
    End Sub

    <Fact>
    Public Sub Borrar_quita_el_ultimo_caracter_y_la_tilde()
        Pulsar("btH", "btO", "btBorrar", "btTilde", "btBorrar", "btA")
        Assert.Equal((5, "a"), (recibidas, campo.Text))
    End Sub

    <Fact>
    Public Sub Enter_escribe_una_linea_nueva_y_quita_la_tilde()
        Pulsar("btH", "btTilde", "btEnter", "btO")
        Assert.Equal(3, recibidas)
        Assert.Equal({"h", "o"}, campo.Lines)
    End Sub

    <Fact>
    Public Sub Minimizar_deja_una_barra_que_muestra_el_teclado()
        Dim alto = teclado.Height, abajo = teclado.Bottom
        Pulsar("btMinimizar")
        Assert.Equal((50, abajo, "Mostrar teclado"), (teclado.Height, teclado.Bottom, Tecla("btMaximizar").Texto))
        Assert.True(Tecla("btMaximizar").Visible)
        Pulsar("btMaximizar")
        Assert.Equal((alto, abajo), (teclado.Height, teclado.Bottom))
        Assert.False(Tecla("btMaximizar").Visible)
    End Sub

    <Fact>
    Public Sub Las_teclas_quedan_en_el_centro()
        teclado.Width = 1400
        Dim panel = teclado.Controls(0)
        Assert.InRange(teclado.Width - panel.Right - panel.Left, -1, 1)
    End Sub
End Class
