' Stand-in window shared by the forms of the maker's suite that are not in the repository (Avisos,
' Listados, Pedidos, Ventas): it shows what it was opened for and, for dialogs, OK and Cancel.
Public Class FormularioSuplente
    Inherits Form

    Public ReadOnly Mensaje As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
    Friend Botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}

    Public Sub New(ByVal titulo As String, ByVal texto As String, ByVal esDialogo As Boolean)
        Text = titulo
        Mensaje.Text = texto
        Size = New Size(460, 220)
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(Mensaje)
        Controls.Add(Botones)
        Dim aceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK}
        Botones.Controls.Add(aceptar)
        AcceptButton = aceptar
        If esDialogo Then
            Dim cancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
            Botones.Controls.Add(cancelar)
            CancelButton = cancelar
        Else
            AddHandler aceptar.Click, Sub() Close()
        End If
    End Sub

End Class
