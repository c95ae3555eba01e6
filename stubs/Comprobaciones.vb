' Stand-in for the maker's Comprobaciones library (not in the repository): the key filter of the
' numeric text boxes and the status that means "no licence".
Namespace Global.Comprobaciones

    Public Class Comprobaciones

        Public Enum TiposNumeros
            Enteros = 1
            Decimales = 2
        End Enum

        ''' <summary>
        ''' Returns the key to keep: digits and control keys pass, one decimal separator passes for
        ''' Decimales when the box has none yet, and any other key becomes Chr(0).
        ''' </summary>
        Public Function textoNumerico(ByVal tecla As Char, ByVal caja As TextBox, ByVal tipo As TiposNumeros) As Char
            If Char.IsDigit(tecla) OrElse Char.IsControl(tecla) Then Return tecla
            If tipo = TiposNumeros.Decimales AndAlso (tecla = "."c OrElse tecla = ","c) AndAlso caja.Text.IndexOfAny({"."c, ","c}) < 0 Then Return tecla
            Return Chr(0)
        End Function

    End Class

    Public Module Licencias

        Public Function NoLicencia() As Integer
            Return 1
        End Function

    End Module

End Namespace
