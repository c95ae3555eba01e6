' Stand-in for the maker's Redimensionar library (not in the repository): scales a form to the
' screen and gives it the suite's colours.
Imports Mono.Data.Sqlite

Namespace Global.Redimensionar

    Public Class Redimensionar

        ''' <summary>
        ''' Scales the form and every control in it from the designed size to the given screen size.
        ''' </summary>
        Public Sub CambiarTamaño(ByVal formulario As Form, ByVal ancho As Integer, ByVal alto As Integer, ByVal anchoPantalla As Integer, ByVal altoPantalla As Integer)
            formulario.Scale(New SizeF(CSng(anchoPantalla / ancho), CSng(altoPantalla / alto)))
        End Sub

    End Class

    Public Class Colorear

        Public ObtenercolorZoom1 As Color = Color.FromArgb(204, 228, 247)
        Public ObtenercolorZoom2 As Color = Color.FromArgb(221, 236, 250)
        Public ObtenercolorZoom3 As Color = Color.FromArgb(235, 243, 252)
        Public ObtenercolorZoom4 As Color = Color.FromArgb(246, 250, 254)

        Public Sub New(ByVal conexion As SqliteConnection, ByVal disco As String, ByVal procesador As String)
        End Sub

        ''' <summary>
        ''' Paints the form's background with the lightest colour of the set.
        ''' </summary>
        Public Sub ColorearFormulario(ByVal formulario As Form)
            formulario.BackColor = ObtenercolorZoom4
        End Sub

    End Class

End Namespace
