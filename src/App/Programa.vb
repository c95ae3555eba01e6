Namespace Global.App

    Module Programa

        ''' <summary>
        ''' Opens the main menu, or the solver menu when the first argument is "solver".
        ''' </summary>
        Sub Main(ByVal args As String())
            Application.EnableVisualStyles()
            If args.Length > 0 AndAlso LCase(args(0)) = "solver" Then
                Application.Run(New Global.Stock.frmPrincipalSolver)
            Else
                Application.Run(New Global.Stock.frmPrincipal)
            End If
        End Sub

    End Module

End Namespace
