' A single shared instance of this stock form is built on first request through Instance and only
' reactivated on later requests. The constructor builds the controls and then calls
' lanzarPrincipal to scale and colour the form. It then stores Tipo and shows, hides or moves
' labels according to Tipo's offset from a base value in the application's numeric table. Finally
' it sets the title label and the window caption.
Imports PermisosEmpleado
Imports Utilidades.cCadenas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmStockBase
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmdYoutube As Button
    Friend WithEvents lblObservaciones As Label
    Friend WithEvents txtObservaciones As TextBox
    Friend WithEvents cbProveedor As ComboBox
    Friend WithEvents txtUbicacion As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Nombre As DataGridViewTextBoxColumn
    Friend WithEvents Ubicacion As DataGridViewTextBoxColumn
    Friend WithEvents Stock As DataGridViewTextBoxColumn
    Friend WithEvents CodigoCliente As DataGridViewTextBoxColumn
    Friend WithEvents codprod As DataGridViewTextBoxColumn
    Friend WithEvents codprov As DataGridViewTextBoxColumn
    Friend WithEvents nomprov As DataGridViewTextBoxColumn
    Friend WithEvents codsec As DataGridViewTextBoxColumn
    Friend WithEvents nomsec As DataGridViewTextBoxColumn
    Friend WithEvents coste As DataGridViewTextBoxColumn
    Friend WithEvents precio As DataGridViewTextBoxColumn
    Friend WithEvents codigoExtra As DataGridViewTextBoxColumn
    Friend WithEvents codHijo As DataGridViewTextBoxColumn
    Friend WithEvents objpanel_Prov As PanelTactil.ObjetoPanel
    Friend WithEvents objpanel_Secc As PanelTactil.ObjetoPanel

#Region "declaraciones"
    Private _stockFactor As Double

    Private _costFactor As Double
    Private _tipo As Integer


    ''' <summary>
    ''' These initial values are read from the application's numeric and string tables. Field
    ''' initializers run before the constructor body, so they are already set when
    ''' InitializeComponent runs.
    ''' </summary>
    Dim _codigoProducto As Long = App.NumericLiterals.GetValue(14164)
    Dim _operacion As String = App.StringTable.GetString(3511)
    Dim _stockRecordId As Long = App.NumericLiterals.GetValue(14168)
    ''' <summary>
    ''' Any nonzero table value gives True.
    ''' </summary>
    Dim _isEditing As Boolean = App.NumericLiterals.GetValue(14172) <> 0
    Dim _codigoProveedor As String = ""
    Dim _codigoEmpresa As Integer = App.NumericLiterals.GetValue(14176)
    Dim _searchText As String = ""


#End Region

#Region "Singleton"
    ''' <summary>
    ''' This one instance is shared by every caller of Instance.
    ''' </summary>
    Private Shared _instance As frmStockBase
    ''' <summary>
    ''' Tipo and titulo are only used when the instance is first created. Later calls ignore them
    ''' and just activate the existing form, so it keeps the layout and title from its first
    ''' request.
    ''' </summary>
    Public Shared ReadOnly Property Instance(ByVal Tipo As Integer, titulo As String) As frmStockBase
        Get
            If _instance Is Nothing Then
                _instance = New frmStockBase(Tipo, titulo)
            Else
                _instance.Activate()
            End If
            Return _instance
        End Get
    End Property
#End Region


#Region "Nuevo"
    Public Sub New(ByVal Tipo As Integer, ByVal titulo As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' lanzarPrincipal runs before _tipo is assigned, so during that call _tipo still
        ' holds its default of 0.
        lanzarPrincipal()
        ' Add any initialization after the InitializeComponent() call.
        _tipo = Tipo

        ' Only offsets 0, 2, 3 and 4 are handled. Any other offset, including 1, leaves the
        ' designer layout unchanged.
        Select Case Tipo - App.NumericLiterals.GetValue(14180)
            Case 0
                lblUd.Visible = App.NumericLiterals.GetValue(14184) <> 0
                ' lblEntrada takes over lblUd's position, and lblUd's own visibility is set from
                ' the table.
                lblEntrada.Location = lblUd.Location
                lblEntrada.Visible = App.NumericLiterals.GetValue(14188) <> 0
            Case 3
                cmdComenzarInventario.Visible = App.NumericLiterals.GetValue(14192) <> 0
            Case 2
                ' Offsets 2 and 4 apply the same layout steps, but each case reads its own table
                ' entries for visibility.
                Label12.Location = lblUd.Location
                lblUd.Visible = App.NumericLiterals.GetValue(14196) <> 0
                Label12.Visible = App.NumericLiterals.GetValue(14200) <> 0
                lblObservaciones.Visible = App.NumericLiterals.GetValue(14204) <> 0
                txtObservaciones.Visible = App.NumericLiterals.GetValue(14208) <> 0
            Case 4
                Label12.Location = lblUd.Location
                lblUd.Visible = App.NumericLiterals.GetValue(14212) <> 0
                Label12.Visible = App.NumericLiterals.GetValue(14216) <> 0
                lblObservaciones.Visible = App.NumericLiterals.GetValue(14220) <> 0
                txtObservaciones.Visible = App.NumericLiterals.GetValue(14224) <> 0
        End Select
        ' The title is set last, so it applies for every Tipo, including unmatched offsets.
        Me.lblTitulo.Text = titulo
        Me.Text = titulo

    End Sub

    ''' <summary>
    ''' Scales the form to the screen and colours it.
    ''' </summary>
    Private Sub lanzarPrincipal()
        ' The form is resized from its design size to the primary screen's working area, which
        ' excludes the taskbar.
        Dim objRedimensionar As New Redimensionar.Redimensionar
        objRedimensionar.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        ' Colouring uses the shared database connection and utility values from the application
        ' globals.
        Dim objColorear As New Redimensionar.Colorear(App.AppGlobals.Database.conexion, App.AppGlobals.Utilities.disco_num, App.AppGlobals.Utilities.proc)
        objColorear.ColorearFormulario(Me)
    End Sub

#End Region


End Class
