' Stand-in for the maker's PanelTactil library (not in the repository): a touch panel that lays out
' a list of ObjetoPanel buttons in pages, with arrows to move between the pages.
Namespace Global.PanelTactil

    Public Class PanelTactil
        Inherits UserControl

        Public Property ColorActivado As Boolean
        Public Property ColorPanel_1 As Color
        Public Property ColorPanel_2 As Color
        Public Property ColorPanel_3 As Color
        Public Property ColorVisible As Boolean
        Public Property MovimientoActivado As Boolean
        Public Property MovimientoVisible As Boolean
        Public Property NumFilasPanelInterno As Integer = 1
        Public Property NumColumnasPanelInterno As Integer = 1

        Friend WithEvents FlechaIzq As New Button With {.Text = "<", .Dock = DockStyle.Left, .Width = 30}
        Friend WithEvents FlechaDer As New Button With {.Text = ">", .Dock = DockStyle.Right, .Width = 30}
        Friend PanelInterno As New Panel With {.Dock = DockStyle.Fill}
        Private _lista As New List(Of Object)
        Private _pagina As Integer

        Public Sub New()
            Controls.Add(PanelInterno)
            Controls.Add(FlechaIzq)
            Controls.Add(FlechaDer)
        End Sub

        Public Property FlechaIzqVisible As Boolean
            Get
                Return FlechaIzq.Visible
            End Get
            Set(ByVal valor As Boolean)
                FlechaIzq.Visible = valor
            End Set
        End Property

        Public Property FlechaDerVisible As Boolean
            Get
                Return FlechaDer.Visible
            End Get
            Set(ByVal valor As Boolean)
                FlechaDer.Visible = valor
            End Set
        End Property

        Public Sub MostrarLista(ByVal lista As List(Of Object))
            _lista = lista
            _pagina = 0
            MostrarPagina()
        End Sub

        Private ReadOnly Property PorPagina As Integer
            Get
                Return Math.Max(1, NumFilasPanelInterno * NumColumnasPanelInterno)
            End Get
        End Property

        Private Sub MostrarPagina()
            PanelInterno.Controls.Clear()
            Dim ancho As Integer = PanelInterno.ClientSize.Width \ Math.Max(1, NumColumnasPanelInterno)
            Dim alto As Integer = PanelInterno.ClientSize.Height \ Math.Max(1, NumFilasPanelInterno)
            For i As Integer = 0 To PorPagina - 1
                Dim indice As Integer = _pagina * PorPagina + i
                If indice >= _lista.Count Then Exit For
                Dim objeto As ObjetoPanel = _lista(indice)
                objeto.SetBounds((i Mod NumColumnasPanelInterno) * ancho, (i \ NumColumnasPanelInterno) * alto, ancho, alto)
                PanelInterno.Controls.Add(objeto)
            Next
        End Sub

        Private Sub Retroceder(ByVal sender As Object, ByVal e As EventArgs) Handles FlechaIzq.Click
            If _pagina > 0 Then
                _pagina -= 1
                MostrarPagina()
            End If
        End Sub

        Private Sub Avanzar(ByVal sender As Object, ByVal e As EventArgs) Handles FlechaDer.Click
            If (_pagina + 1) * PorPagina < _lista.Count Then
                _pagina += 1
                MostrarPagina()
            End If
        End Sub

    End Class

    ''' <summary>
    ''' One button of the panel, with an optional label under it; a click raises ClickBoton with
    ''' the ObjetoPanel itself as its second argument.
    ''' </summary>
    Public Class ObjetoPanel
        Inherits UserControl

        Public Event ClickBoton(ByVal sender As Object, ByVal e As Object)

        Public Valor As Object
        Public ModoTamañoImagenPictureBox As PictureBoxSizeMode
        Friend WithEvents Boton As New Button With {.Dock = DockStyle.Fill, .FlatStyle = FlatStyle.Flat}
        Friend Etiqueta As New Label With {.Dock = DockStyle.Bottom, .Height = 18}

        Public Sub New()
            Controls.Add(Boton)
            Controls.Add(Etiqueta)
        End Sub

        Public Property VisibleLabel As Boolean
            Get
                Return Etiqueta.Visible
            End Get
            Set(ByVal valor As Boolean)
                Etiqueta.Visible = valor
            End Set
        End Property

        Public Property ColorMarcoBoton As Color
            Get
                Return Boton.FlatAppearance.BorderColor
            End Get
            Set(ByVal valor As Color)
                Boton.FlatAppearance.BorderColor = valor
            End Set
        End Property

        Public Property ColorBoton As Color
            Get
                Return Boton.BackColor
            End Get
            Set(ByVal valor As Color)
                Boton.BackColor = valor
            End Set
        End Property

        Public Property AlineacionTextoLabel As ContentAlignment
            Get
                Return Etiqueta.TextAlign
            End Get
            Set(ByVal valor As ContentAlignment)
                Etiqueta.TextAlign = valor
            End Set
        End Property

        Public Property ColorLetraLabel As Color
            Get
                Return Etiqueta.ForeColor
            End Get
            Set(ByVal valor As Color)
                Etiqueta.ForeColor = valor
            End Set
        End Property

        Public Property FuenteTextoBoton As Font
            Get
                Return Boton.Font
            End Get
            Set(ByVal valor As Font)
                Boton.Font = valor
            End Set
        End Property

        Public Property TextoBoton As String
            Get
                Return Boton.Text
            End Get
            Set(ByVal valor As String)
                Boton.Text = valor
            End Set
        End Property

        Private Sub PulsarBoton(ByVal sender As Object, ByVal e As EventArgs) Handles Boton.Click
            RaiseEvent ClickBoton(sender, Me)
        End Sub

    End Class

End Namespace
