Namespace Global.Tecla

    ''' <summary>
    ''' One key of the keyboard. It shows its Texto centred in the panel's font and raises ButtonClick
    ''' with that Texto on every click, however quick. It never takes the focus, so SendKeys still
    ''' types into the host form's focused control. A Texto of "&amp;&amp;" shows as "&amp;".
    ''' </summary>
    Public Class Tecla
        Inherits Button

        Public Event ButtonClick(ByVal Texto As String)

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            BackColor = Color.Gainsboro
        End Sub

        Public Property Texto() As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ButtonClick(Texto)
        End Sub
    End Class

End Namespace
