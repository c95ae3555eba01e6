' Looks up single values for a movement line by building a query from a stored text prefix plus
' the given id, running it through the shared database helper and reading only the first returned
' row. Three of the lookups narrow the query by the current client, and by store only when the
' client filter was added, both taken from the shared database globals. Each function starts from
' a default result, replaces it only when a row exists and the column is not null, and closes the
' reader before returning.
Imports Utilidades
Imports ConexionBD
Imports Comprobaciones
Imports System.Data.OleDb

Partial Public Class frmMovimientos
    Inherits Form

    ''' <summary>
    ''' Returns the empty string when no row is found or when none of the three text columns is
    ''' longer than its own length limit; otherwise the three values are joined with separator text
    ''' into one string, their slot positions set by the numeric literal table.
    ''' </summary>
    Private Function BuildMovementDescription(ByVal id_Linea As Long) As String
        BuildMovementDescription = ""
        Dim sql As String = App.StringTable.GetString(12517) & id_Linea
        ' The store filter is appended only inside the client branch, so a store value alone never
        ' narrows the query.
        If App.AppGlobals.Database.idCliente > App.NumericLiterals.GetInteger(6136) Then
            sql = sql & App.StringTable.GetString(12596) & App.AppGlobals.Database.idCliente
            If App.AppGlobals.Database.tienda > App.NumericLiterals.GetInteger(6140) Then
                sql = sql & App.StringTable.GetString(12629) & App.AppGlobals.Database.tienda
            End If
        End If
        Dim dr As DataTableReader
        dr = App.AppGlobals.Database.ConsultaBD_DataTableReader(sql)
        Dim ini As String, des As String, fin As String
        If dr.Read = True Then
            ini = IIf(IsDBNull(dr(App.StringTable.GetString(12656))), "", dr(App.StringTable.GetString(12656)))
            des = IIf(IsDBNull(dr(App.StringTable.GetString(12665))), "", dr(App.StringTable.GetString(12665)))
            fin = IIf(IsDBNull(dr(App.StringTable.GetString(12680))), "", dr(App.StringTable.GetString(12680)))
            ' Null columns were already turned into empty strings, so these length checks see no
            ' nulls; one field over its limit is enough to build the result.
            If ini.Length > App.NumericLiterals.GetInteger(6144) Or des.Length > App.NumericLiterals.GetInteger(6148) Or fin.Length > App.NumericLiterals.GetInteger(6152) Then
                ' The looked-up count is reduced by one because a Visual Basic array declaration
                ' gives the upper bound, not the size.
                Dim partes(App.NumericLiterals.GetInteger(6156) - 1) As String
                partes(App.NumericLiterals.GetInteger(6160)) = fin
                partes(App.NumericLiterals.GetInteger(6164)) = App.StringTable.GetString(12695)
                partes(App.NumericLiterals.GetInteger(6168)) = ini
                partes(App.NumericLiterals.GetInteger(6172)) = App.StringTable.GetString(12695)
                partes(App.NumericLiterals.GetInteger(6176)) = des
                BuildMovementDescription = String.Concat(partes)
            End If
        End If
        ' Closing here frees the reader whether or not a row was read.
        dr.Close()
    End Function

    ''' <summary>
    ''' Keeps the default from the numeric table when no row comes back; a null amount is replaced
    ''' by a separate integer default, widened to Double on assignment.
    ''' </summary>
    Private Function GetMovementAmount(ByVal id_Linea As Long) As Double
        GetMovementAmount = App.NumericLiterals.GetDouble(6180)
        Dim sql As String = App.StringTable.GetString(12698) & id_Linea
        If App.AppGlobals.Database.idCliente > App.NumericLiterals.GetInteger(6188) Then
            sql = sql & App.StringTable.GetString(12596) & App.AppGlobals.Database.idCliente
            If App.AppGlobals.Database.tienda > App.NumericLiterals.GetInteger(6192) Then
                sql = sql & App.StringTable.GetString(12629) & App.AppGlobals.Database.tienda
            End If
        End If
        Dim dr As DataTableReader
        dr = App.AppGlobals.Database.ConsultaBD_DataTableReader(sql)
        If dr.Read = True Then
            GetMovementAmount = IIf(IsDBNull(dr(App.StringTable.GetString(2177))), App.NumericLiterals.GetInteger(6196), dr(App.StringTable.GetString(2177)))
        End If
        dr.Close()
    End Function

    ''' <summary>
    ''' Maps a temporary id to the stored movement id, with the same client and store narrowing as
    ''' the description and amount lookups.
    ''' </summary>
    Private Function GetMovementId(ByVal idTemporal As Long) As Long
        GetMovementId = App.NumericLiterals.GetInteger(6200)
        Dim sql As String = App.StringTable.GetString(12785) & idTemporal
        If App.AppGlobals.Database.idCliente > App.NumericLiterals.GetInteger(6204) Then
            sql = sql & App.StringTable.GetString(12596) & App.AppGlobals.Database.idCliente
            If App.AppGlobals.Database.tienda > App.NumericLiterals.GetInteger(6208) Then
                sql = sql & App.StringTable.GetString(12629) & App.AppGlobals.Database.tienda
            End If
        End If
        Dim dr As DataTableReader
        dr = App.AppGlobals.Database.ConsultaBD_DataTableReader(sql)
        If dr.Read = True Then
            GetMovementId = IIf(IsDBNull(dr(App.StringTable.GetString(12894))), App.NumericLiterals.GetInteger(6212), dr(App.StringTable.GetString(12894)))
        End If
        dr.Close()
    End Function

    ''' <summary>
    ''' Unlike the other lookups, the query is narrowed by line and piece only, with no client or
    ''' store filter appended; a missing row or null column yields the empty string.
    ''' </summary>
    Private Function GetMovementCode(ByVal id_Linea As Long, ByVal Pieza As Long) As String
        GetMovementCode = ""
        Dim sql As String = App.StringTable.GetString(12917) & id_Linea & App.StringTable.GetString(13275) & Pieza
        Dim dr As DataTableReader
        dr = App.AppGlobals.Database.ConsultaBD_DataTableReader(sql)
        If dr.Read = True Then
            GetMovementCode = IIf(IsDBNull(dr(App.StringTable.GetString(8985))), "", dr(App.StringTable.GetString(8985)))
        End If
        dr.Close()
    End Function

End Class
