Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' A new database from the shipped schema for each test, and the means to answer the modal
''' windows that a click opens.
''' </summary>
Public Module Ayudas

    Public ReadOnly Property Fichero As String
        Get
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stock.db")
        End Get
    End Property

    ''' <summary>
    ''' Makes stock.db anew from stock.sql and runs the extra statements given.
    ''' </summary>
    Public Sub NuevaBase(ByVal ParamArray sentencias As String())
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        SqliteConnection.ClearAllPools()
        IO.File.Delete(Fichero)
        Using conexion As New SqliteConnection("Data Source=" & Fichero)
            conexion.Open()
            Using orden As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stock.sql")) & String.Join(";", sentencias), conexion)
                orden.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Consulta(ByVal sql As String) As Object
        Using conexion As New SqliteConnection("Data Source=" & Fichero)
            conexion.Open()
            Using orden As New SqliteCommand(sql, conexion)
                Return orden.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' When a visible window that cumple selects is open, runs accion on it once.
    ''' </summary>
    Public Sub Cuando(ByVal cumple As Func(Of Form, Boolean), ByVal accion As Action(Of Form))
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso cumple(x))
                                   If f IsNot Nothing Then
                                       reloj.Stop()
                                       accion(f)
                                   End If
                               End Sub
        reloj.Start()
    End Sub

    Public Sub Cerrar(Of T As Form)(ByVal resultado As DialogResult)
        Cuando(Function(f) TypeOf f Is T, Sub(f) f.DialogResult = resultado)
    End Sub

    ''' <summary>
    ''' Answers the next message box and keeps its text in Mensajes.
    ''' </summary>
    Public Mensajes As New List(Of String)

    Public Sub AceptarMensaje()
        Cuando(Function(f) f.GetType().Name = "MessageBoxForm",
               Sub(f)
                   Mensajes.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                   f.DialogResult = DialogResult.OK
               End Sub)
    End Sub

    Public Function Abiertas(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T).ToList()
    End Function

    ''' <summary>
    ''' Raises a control's protected event method, as a key or a grid click would.
    ''' </summary>
    Public Sub Lanzar(ByVal control As Control, ByVal metodo As String, ByVal argumentos As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {argumentos.GetType()}, Nothing).Invoke(control, {argumentos})
    End Sub

End Module
