''' <summary>
''' Runs the entry point with no argument and with "solver", and records the type of the first
''' visible window the timer finds, closing it, to check which menu each start opens.
''' </summary>
Public Class ArranqueTests

    <Theory>
    <InlineData("", GetType(Stock.frmPrincipal))>
    <InlineData("solver", GetType(Stock.frmPrincipalSolver))>
    Public Sub CadaArranqueAbreSuMenu(ByVal argumento As String, ByVal menu As Type)
        NuevaBase()
        Dim abierto As Type = Nothing
        Cuando(Function(f) True, Sub(f)
                                     abierto = f.GetType()
                                     f.Close()
                                 End Sub)
        App.Programa.Main(If(argumento = "", New String() {}, {argumento}))
        Assert.Equal(menu, abierto)
    End Sub

End Class
