Imports System.IO
Imports System.Reflection
Imports System.Xml.Linq
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports Infragistics.Win.UltraWinGrid
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Joins the real form as the host example does (signed-in user, MDI window FPrincipal, Init, Show)
''' on a fresh service data file, and answers every modal dialog: Responder may act on it (return
''' True when it did), otherwise its text is recorded in Mensajes and it is closed.
''' </summary>
Public Class Ayudante
    Implements IDisposable

    Public ReadOnly Mensajes As New List(Of String)
    Public Responder As Func(Of Form, Boolean)
    Public ReadOnly Principal As New Anfitrion
    Private WithEvents reloj As New Timer

    Public Class Anfitrion
        Inherits HostEjemplo.FPrincipalEjemplo
        Public Consultas As Integer
        Public Shadows Sub Ejecutarconsulta()
            Consultas += 1
        End Sub
    End Class

    ''' <summary>
    ''' The form reads its catalogs next to the executable (Application.StartupPath), which under the
    ''' test runner is the test host's folder: the catalogs built next to the tests are put there.
    ''' </summary>
    Shared Sub New()
        Dim destino As String = Path.Combine(Application.StartupPath, "catalogos")
        Directory.CreateDirectory(destino)
        For Each catalogo As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogos"))
            File.Copy(catalogo, Path.Combine(destino, Path.GetFileName(catalogo)), True)
        Next
    End Sub

    Public Sub New(Optional ByVal usuario As String = "jperez")
        WSEDIV2ControlEJB.WSEDIV2ControlEJBService.ArchivoDeDatos = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        IniciarSesion(usuario)
        Principal.IsMdiContainer = True
        Principal.Size = New Size(1000, 700)
        FPrincipal = Principal
        Principal.Show()
        reloj.Interval = 50
        reloj.Start()
    End Sub

    Public Sub Usuario(ByVal login As String)
        IniciarSesion(login)
    End Sub

    Public Function Abrir(ByVal accion As enumAccionesDeDocumento, Optional ByVal nid As Integer = 0, Optional ByVal estado As Integer = enumEstadoDeDocumento.borrador, Optional ByVal rol As Integer = 1) As AduanaDespachoXDistinto.DocumentoDespachoXDistinto
        Dim forma As New AduanaDespachoXDistinto.DocumentoDespachoXDistinto
        forma.MdiParent = FPrincipal
        forma.Init(estado, enumTipoDocumento.tdCargaAutorizada, rol, nid, Principal, accion)
        forma.Show()
        Application.DoEvents()
        Return forma
    End Function

    ''' <summary>Creates a document with complete data through the form, closes it and gives its nid.</summary>
    Public Function Crear(Optional ByVal renglones As Integer = 2) As Integer
        Dim forma As AduanaDespachoXDistinto.DocumentoDespachoXDistinto = Abrir(enumAccionesDeDocumento.nuevo)
        Llenar(forma, renglones)
        forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
        Crear = CInt(forma.gobjEJBDocumento.nid)
        forma.Close()
        Mensajes.Clear()
    End Function

    ''' <summary>Sets a document's state on the service's store, as another part of the system would.</summary>
    Public Shared Sub EstadoEnServidor(ByVal nid As Integer, ByVal estado As Integer)
        Dim archivo As String = WSEDIV2ControlEJB.WSEDIV2ControlEJBService.ArchivoDeDatos
        Dim almacen As XDocument = XDocument.Load(archivo)
        almacen.Descendants("Documento").First(Function(d) d.<nid>.Value = CStr(nid)).<nidestado_documento>.Value = CStr(estado)
        almacen.Save(archivo)
    End Sub

    ''' <summary>The texts of a control and of all its children.</summary>
    Public Shared Function Textos(ByVal control As Control) As String
        Return control.Text & vbLf & String.Join(vbLf, control.Controls.Cast(Of Control)().Select(Function(c) Textos(c)))
    End Function

    Public Shared Function Ctl(Of T As Control)(ByVal padre As Control, ByVal nombre As String) As T
        For Each c As Control In padre.Controls
            If c.Name = nombre Then Return CType(c, T)
            Dim hallado As T = Ctl(Of T)(c, nombre)
            If hallado IsNot Nothing Then Return hallado
        Next
        Return Nothing
    End Function

    Public Shared Function Rejilla(ByVal forma As Form) As UltraGrid
        Return Ctl(Of UltraGrid)(forma, "gridDetalle")
    End Function

    ''' <summary>Raises what the user's action raises, through the control's own On… method.</summary>
    Public Shared Sub Disparar(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {e.GetType()}, Nothing).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>Fills a new document's header and goods rows with complete data.</summary>
    Public Shared Sub Llenar(ByVal forma As Form, ByVal renglones As Integer)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbTipoMovimiento").Value = 1D
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbReglas").Value = 1D
        Ctl(Of Control)(forma, "txtDescripcion").Text = "MERCANCIA PARA DESPACHO EN PATIO"
        For i As Integer = 1 To renglones
            AgregarRenglon(forma, "MERCANCIA " & i, 10 * i, "100" & i)
        Next
    End Sub

    ''' <summary>Puts the current cell in row i, as the user's click does.</summary>
    Public Shared Sub Activar(ByVal grid As UltraGrid, ByVal i As Integer)
        Dim rejillaBase As DataGridView = grid
        rejillaBase.CurrentCell = rejillaBase.Rows(i).Cells("Mercancia")
    End Sub

    Public Shared Sub AgregarRenglon(ByVal forma As Form, ByVal mercancia As String, ByVal cantidad As Decimal, ByVal viaje As String)
        Dim grid As UltraGrid = Rejilla(forma)
        CType(grid.DataSource, BindingSource).AddNew()
        CType(grid.DataSource, BindingSource).EndEdit()
        Activar(grid, grid.Rows.Count - 1)
        Dim renglon As UltraGridRow = grid.ActiveRow
        renglon.Cells("Mercancia").Value = mercancia
        renglon.Cells("Cantidad").Value = cantidad
        renglon.Cells("UnidadMedida").Value = 2D
        renglon.Cells("Caracteristicas").Value = "CAJAS DE MADERA"
        If viaje <> "" Then renglon.Cells("Viaje").Value = viaje
        renglon.Cells("RegistroBuque").Value = "MX-4471"
        renglon.Cells("Justificacion").Value = "CARGA SOBREDIMENSIONADA"
        renglon.Cells("Pedimento").Value = 3471000 + cantidad
        renglon.Cells("ConocimientoMaritimo").Value = "BL-" & cantidad
        renglon.Cells("NoSerie").Value = "S-" & cantidad
        renglon.Cells("LugarDespacho").Value = "PATIO 3"
    End Sub

    Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
        For Each forma As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not forma.Modal Then Continue For
            If Responder IsNot Nothing AndAlso Responder(forma) Then Continue For
            Dim texto As FieldInfo = forma.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Mensajes.Add(If(texto Is Nothing, forma.Text, CStr(texto.GetValue(forma))))
            forma.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Stop()
        For Each forma As Form In Application.OpenForms.Cast(Of Form)().ToList()
            forma.Dispose()
        Next
        File.Delete(WSEDIV2ControlEJB.WSEDIV2ControlEJBService.ArchivoDeDatos)
    End Sub

End Class
