' Stand-in for the maker's ConexionBD library (not in the repository): the program's connection,
' running its SQL for real on the SQLite file that the setting BaseDatos of the config file names.
Imports System.Configuration
Imports Mono.Data.Sqlite

Namespace Global.ConexionBD

    Public Class ConexionBD

        Public conexion As SqliteConnection
        Public idCliente As Long
        Public tienda As Long

        ''' <summary>
        ''' Opens the file named by BaseDatos (relative to the program's folder) and attaches it
        ''' again as GLOBAL, the shared base that the menus read with that prefix.
        ''' </summary>
        Public Shared Function AbrirConexion() As ConexionBD
            Dim fichero As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings("BaseDatos"))
            Dim bd As New ConexionBD
            bd.conexion = New SqliteConnection("Data Source=" & fichero)
            bd.conexion.Open()
            bd.Ejecutar("ATTACH DATABASE @p0 AS GLOBAL", fichero)
            Return bd
        End Function

        ''' <summary>
        ''' An empty statement runs nothing and gives an empty table.
        ''' </summary>
        Public Function ConsultaBD_DataTable(ByVal consulta As String) As DataTable
            Dim tabla As New DataTable
            If String.IsNullOrWhiteSpace(consulta) Then Return tabla
            Using orden As New SqliteCommand(consulta, conexion)
                Using lector As SqliteDataReader = orden.ExecuteReader()
                    tabla.Load(lector)
                End Using
            End Using
            Return tabla
        End Function

        Public Function ConsultaBD_DataTableReader(ByVal consulta As String) As DataTableReader
            Return ConsultaBD_DataTable(consulta).CreateDataReader()
        End Function

        ''' <summary>
        ''' Values come joined with commas (a trailing one included) and fill, in order, the
        ''' table's last columns, or those that campos names.
        ''' </summary>
        Public Function Insert_BD_Local(ByVal tabla As String, ByVal valores As String, ByVal campos As String) As Integer
            Dim datos As String() = Separar(valores)
            Dim columnas As String() = If(campos = "", ColumnasDe(tabla, datos.Length), campos.Split(","c))
            Dim marcas As New List(Of String)
            For i As Integer = 0 To datos.Length - 1
                marcas.Add("@p" & i)
            Next
            Return Ejecutar("INSERT INTO " & tabla & " (" & String.Join(", ", columnas, 0, datos.Length) & ") VALUES (" & String.Join(", ", marcas) & ")", datos)
        End Function

        ''' <summary>
        ''' Sets the table's last columns, in order, to the comma-joined values on the rows that
        ''' condicion selects.
        ''' </summary>
        Public Function Update_BD_Local(ByVal tabla As String, ByVal valores As String, ByVal condicion As String) As Integer
            Dim datos As String() = Separar(valores)
            Dim columnas As String() = ColumnasDe(tabla, datos.Length)
            Dim asignaciones As New List(Of String)
            For i As Integer = 0 To datos.Length - 1
                asignaciones.Add(columnas(i) & " = @p" & i)
            Next
            Return Ejecutar("UPDATE " & tabla & " SET " & String.Join(", ", asignaciones) & " WHERE " & condicion, datos)
        End Function

        ''' <summary>
        ''' Deletes the rows that a WHERE clause selects. A second argument that is not a WHERE
        ''' clause names a local database file beside the program, whose table is emptied when the
        ''' file is there.
        ''' </summary>
        Public Function Delete_BD_Local(ByVal tabla As String, ByVal condicion As String) As Integer
            If condicion.TrimStart().StartsWith("WHERE", StringComparison.OrdinalIgnoreCase) Then
                Return Ejecutar("DELETE FROM " & tabla & " " & condicion)
            End If
            Dim fichero As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, condicion)
            If Not IO.File.Exists(fichero) Then Return 0
            Using local As New SqliteConnection("Data Source=" & fichero)
                local.Open()
                Using orden As New SqliteCommand("DELETE FROM " & tabla, local)
                    Return orden.ExecuteNonQuery()
                End Using
            End Using
        End Function

        Public Function GrabacionBD(ByVal instruccion As String) As Long
            Return Ejecutar(instruccion)
        End Function

        Private Function Ejecutar(ByVal instruccion As String, ByVal ParamArray valores As String()) As Integer
            If String.IsNullOrWhiteSpace(instruccion) Then Return 0
            Using orden As New SqliteCommand(instruccion, conexion)
                For i As Integer = 0 To valores.Length - 1
                    orden.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                Return orden.ExecuteNonQuery()
            End Using
        End Function

        Private Function ColumnasDe(ByVal tabla As String, ByVal cuantas As Integer) As String()
            Dim nombres As New List(Of String)
            For Each fila As DataRow In ConsultaBD_DataTable("PRAGMA table_info(" & tabla & ")").Rows
                nombres.Add(fila("name").ToString)
            Next
            Return nombres.Skip(nombres.Count - cuantas).ToArray()
        End Function

        Private Shared Function Separar(ByVal valores As String) As String()
            If valores.EndsWith(",") Then valores = valores.Substring(0, valores.Length - 1)
            Return valores.Split(","c)
        End Function

    End Class

End Namespace
