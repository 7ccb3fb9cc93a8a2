''' <summary>
''' A short host for the keyboard: one form with a focused TextBox at the top and the Teclado along
''' the bottom, at its designer height and as wide as the form, so its keys are centred.
''' </summary>
Module Ejemplo
    Sub Main()
        Dim formulario As New Form With {.Text = "Teclado", .ClientSize = New Size(1200, 360)}
        Dim campo As New TextBox With {.Multiline = True, .AcceptsReturn = True, .Dock = DockStyle.Top, .Height = 90}
        Dim teclado As New Teclado.Teclado With {.Width = formulario.ClientSize.Width}
        teclado.Top = formulario.ClientSize.Height - teclado.Height
        teclado.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom
        formulario.Controls.Add(campo)
        formulario.Controls.Add(teclado)
        formulario.ActiveControl = campo
        Application.Run(formulario)
    End Sub
End Module
