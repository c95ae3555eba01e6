' Stand-in for the maker's Avisos library (not in the repository): the expired-licence notice, the
' denied-permission notice and the two confirmation dialogs of the stock screen.
Namespace Global.Avisos

    Public Class frmModCaducado
        Inherits FormularioSuplente

        Public Sub New()
            MyBase.New("Licencia", "La licencia de este módulo ha caducado.", False)
        End Sub
    End Class

    Public Class frmPermisoDenegado
        Inherits FormularioSuplente

        Public Sub New()
            MyBase.New("Permiso denegado", "No tiene permiso para abrir esta opción.", False)
        End Sub

        Public Sub New(ByVal desdeMenu As Boolean)
            Me.New()
        End Sub
    End Class

    ''' <summary>
    ''' Asks to confirm a stock movement of the product and units given, over the area given.
    ''' </summary>
    Public Class frmAviso
        Inherits FormularioSuplente

        Public Sub New(ByVal modo As Integer, ByVal mensaje As String, ByVal producto As String, ByVal unidades As Double, ByVal posicion As Point, ByVal tamaño As Size)
            MyBase.New("Aviso", mensaje & vbCrLf & producto & ": " & unidades, True)
            StartPosition = FormStartPosition.Manual
            Location = posicion
            Size = tamaño
        End Sub
    End Class

    Public Class frmAvisoInventario
        Inherits FormularioSuplente

        Public Sub New()
            MyBase.New("Inventario", "¿Comenzar el inventario?", True)
        End Sub
    End Class

End Namespace
