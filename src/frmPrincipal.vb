' Main form that puts the database connection, utilities and employee permissions into AppGlobals,
' fits itself to the screen, colours itself and opens the stock form. Both constructors fill
' AppGlobals before InitializeComponent, because the colouring step reads the connection and
' utility fields from there. AppTitle is set last, from obtenerNombreBD. The shared instance
' reference is cleared when the form closes.
Imports App
Imports Utilidades

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A value of 1 makes OpenRegularization show the expiry notice instead of the stock form.
    ''' </summary>
    Private _expiryStatus As Integer
    Private _rutaMenu As String
    ''' <summary>
    ''' Reset to Nothing in ClearActiveInstance when the form closes.
    ''' </summary>
    Private Shared _activeInstance As frmPrincipal
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdDevolucionAProveedor As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents PanelGrati As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdHistoricoOT As System.Windows.Forms.Button

    ''' <summary>
    ''' Takes an already opened connection, utilities and permissions from the caller.
    ''' </summary>
    Public Sub New(_bd As ConexionBD.ConexionBD, _ut As Utilidades1, _empleadoAcceso As PermisosEmpleado.PermisosEmpleado)
        AppGlobals.Database = _bd
        AppGlobals.Utilities = _ut
        AppGlobals.Permissions = _empleadoAcceso
        InitializeComponent()

        Dim cambiarTamaño As New Redimensionar.Redimensionar
        ' Scales the form from its designed size to the primary screen's working area.
        cambiarTamaño.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        ' Needs AppGlobals.Database and AppGlobals.Utilities, which are set at the top of the
        ' constructor.
        Dim ColoresForm As New Redimensionar.Colorear(AppGlobals.Database.conexion, AppGlobals.Utilities.disco_num, AppGlobals.Utilities.proc)
        ColoresForm.ColorearFormulario(Me)

        AppGlobals.AppTitle = obtenerNombreBD()
    End Sub

    Public Sub New()
        ' Opens its own connection and builds utilities and permissions with a fixed code.
        AppGlobals.Database = ConexionBD.ConexionBD.AbrirConexion()
        AppGlobals.Utilities = New Utilidades1(AppGlobals.Database.conexion, Language.obtenerLiteral(16817), Language.obtenerLiteral(16838), AppGlobals.AppTitle, Application.StartupPath)
        AppGlobals.Permissions = New PermisosEmpleado.PermisosEmpleado("717", Language.obtenerLiteral(16859))

        InitializeComponent()

        Dim cambiarTamaño As New Redimensionar.Redimensionar
        cambiarTamaño.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        Dim ColoresForm As New Redimensionar.Colorear(AppGlobals.Database.conexion, AppGlobals.Utilities.disco_num, AppGlobals.Utilities.proc)
        ColoresForm.ColorearFormulario(Me)

        AppGlobals.AppTitle = obtenerNombreBD()
    End Sub

    Private Sub HandleBlankPaint(sender As Object, e As PaintEventArgs) Handles frFacturacion.Paint, Panel3.Paint
    End Sub

    Private Sub SetTransparentBackground(sender As Object, e As PaintEventArgs) Handles Label1.Paint, GroupBox1.Paint, GroupBox6.Paint, GroupBox5.Paint, GroupBox4.Paint, GroupBox3.Paint, GroupBox2.Paint
        ' sender is late-bound, so every listed control gets a transparent background on each
        ' paint.
        sender.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Hides frEntrada when it is visible, otherwise closes the form.
    ''' </summary>
    Private Sub ToggleEntradaPanel(sender As Object, e As EventArgs) Handles Button15.Click
        If frEntrada.Visible = True Then
            frEntrada.Visible = False
        Else
            Me.Close()
        End If
    End Sub

    Private Sub ClearActiveInstance(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        _activeInstance = Nothing
    End Sub

    Private Sub OpenRegularization(sender As Object, e As EventArgs) Handles Button1.Click, cmdRegularizacion.Click
        ' The expiry check runs before the permission check.
        If _expiryStatus = CInt(1) Then
            Dim frCaducado As New Avisos.frmModCaducado
            frCaducado.Show()
            Exit Sub
        End If

        ' The permission is looked up by the clicked control's name, so Button1 and
        ' cmdRegularizacion are checked separately.
        If CheckPermission(sender.Name) = True Then
            ' Button1's text is used as the caption even when cmdRegularizacion was clicked.
            Dim frmStock As New frmStockBase(1, Me.Button1.Text)
            frmStock.ShowDialog()
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            frmStock.Dispose()
        End If
    End Sub
End Class
