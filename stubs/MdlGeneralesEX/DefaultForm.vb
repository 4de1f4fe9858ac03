' Stand-in for DefaultForm, the base form of the documents of the shared framework library
' MdlGeneralesEX: its toolbar, its error provider, the current document's state and the steps of
' the document's life that it runs on the web service (stand-in in WSEDIV2ControlEJB.vb). The
' digital signature is a plain stand-in for the e-signature device: a keyed hash over the document
' and the user's certificate.
Imports System.IO

''' <summary>The interface that the document forms implement.</summary>
Public Interface MFB
    Sub habilitarDeshabilitarCaptura()
    Function ValidaCampos() As Integer
    Function actualizacionDeDocumento() As Boolean
    Sub EnlazarControles()
End Interface

''' <summary>The toolbar of the document forms.</summary>
Public Class BarraSuperior
    Inherits ToolStrip

    Public Event ApiNuevo_Click()
    Public Event ApiGrabar_Click()
    Public Event ApiAprobar_Click()
    Public Event ApiRechazar_Click()
    Public Event ApiCopiarDocumento_Click()
    Public Event ApiImpresion_Click()
    Public Event ApiIncidencias_Click()
    Public Event ApiAutoasignar_Click()
    Public Event ApiDesHacer_Click()
    Public Event ApiIzq_Click()
    Public Event ApiDer_Click()
    Public Event ApiCerrar_Click()

    Public tlbarBtnNuevo As ToolStripButton = Boton("Nuevo", Sub() RaiseEvent ApiNuevo_Click())
    Public tlbarBtnGrabar As ToolStripButton = Boton("Grabar", Sub() RaiseEvent ApiGrabar_Click())
    Public tlbarBtnAprobar As ToolStripButton = Boton("Aprobar", Sub() RaiseEvent ApiAprobar_Click())
    Public tlbarBtnRechazar As ToolStripButton = Boton("Rechazar", Sub() RaiseEvent ApiRechazar_Click())
    Public tlbarBtnCopiar As ToolStripButton = Boton("Copiar documento", Sub() RaiseEvent ApiCopiarDocumento_Click())
    Public tlbarBtnImpresion As ToolStripButton = Boton("Impresión", Sub() RaiseEvent ApiImpresion_Click())
    Public tlbarBtnIncidencias As ToolStripButton = Boton("Incidencias", Sub() RaiseEvent ApiIncidencias_Click())
    Public tlbarBtnAutoasignar As ToolStripButton = Boton("Autoasignar", Sub() RaiseEvent ApiAutoasignar_Click())
    Public tlbarBtnDeshacer As ToolStripButton = Boton("Deshacer", Sub() RaiseEvent ApiDesHacer_Click())
    Public tlbarBtnIzq As ToolStripButton = Boton("<", Sub() RaiseEvent ApiIzq_Click())
    Public tlbarBtnDer As ToolStripButton = Boton(">", Sub() RaiseEvent ApiDer_Click())
    Public tlbarBtnCerrar As ToolStripButton = Boton("Cerrar", Sub() RaiseEvent ApiCerrar_Click())

    Public Sub New()
        MyBase.New(New ToolStripItem() {})
        Font = New Font("Microsoft Sans Serif", 8.25!)
    End Sub

    Private Function Boton(ByVal texto As String, ByVal accion As Action) As ToolStripButton
        Dim btn As New ToolStripButton(texto)
        AddHandler btn.Click, Sub() accion()
        Items.Add(btn)
        Return btn
    End Function

End Class

Public Class DefaultForm
    Inherits Form

    Public WithEvents BarraSuperior1 As New BarraSuperior
    Public errorProviderForm As New ErrorProvider
    Public gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    Public gobjEJBDocumento As New WSEDIV2ControlEJB.ClsDocumento
    Public gobjParent As Object
    Public pTipoRolDocumento As Integer
    Public gblnHuboCambios As Boolean

    Public Sub New()
        BarraSuperior1.Dock = DockStyle.Top
        Controls.Add(BarraSuperior1)
    End Sub

    ''' <summary>Which toolbar buttons the document's state and the user's role allow.</summary>
    Public Sub habilitaBotonesPorEstado(ByVal estado As Integer, ByVal rol As Integer, ByVal tipo As Integer, ByVal documento As WSEDIV2ControlEJB.ClsDocumento)
        Dim guardado As Boolean = estado <> 101 AndAlso documento IsNot Nothing AndAlso documento.nid <> ""
        BarraSuperior1.tlbarBtnNuevo.Enabled = True
        BarraSuperior1.tlbarBtnCerrar.Enabled = True
        BarraSuperior1.tlbarBtnGrabar.Enabled = estado = 101 Or estado = 2 Or estado = 105
        BarraSuperior1.tlbarBtnAprobar.Enabled = estado = 2 AndAlso tieneElRolUsuario(rol)
        BarraSuperior1.tlbarBtnRechazar.Enabled = BarraSuperior1.tlbarBtnAprobar.Enabled
        BarraSuperior1.tlbarBtnCopiar.Enabled = guardado
        BarraSuperior1.tlbarBtnIncidencias.Enabled = guardado
        BarraSuperior1.tlbarBtnImpresion.Enabled = estado = 3 Or estado = 4
        BarraSuperior1.tlbarBtnAutoasignar.Enabled = estado = 2
    End Sub

    Public Function tieneElRolUsuario(ByVal rol As Integer) As Boolean
        Return PAR_ValidaUsuario.roles.Contains(rol)
    End Function

    ''' <summary>Whether the user may create that document type; the port authority's own members may not.</summary>
    Public Function validaPermisoDeCreacion(ByVal tipo As Integer) As Boolean
        Return PAR_ValidaUsuario.permisos.Contains(tipo) AndAlso Not PAR_ValidaUsuario.esAPI
    End Function

    ''' <summary>False when another user has the document; otherwise it is assigned to the user.</summary>
    Public Function validaAutoAsignacion(ByVal preguntar As Boolean) As Boolean
        Try
            Dim asignado As Integer = WS_WSEDIV2ControlEJB.UsuarioAsignado(gobjEJBDocumento.nid)
            If asignado <> 0 And asignado <> PAR_ValidaUsuario.nidusuario Then Return False
            If preguntar AndAlso MsgBox("¿Desea asignarse el documento?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False
            Autoasignar("", "")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Assigns the current document on the service; empty arguments mean the signed-in user.</summary>
    Public Sub Autoasignar(ByVal empresa As String, ByVal usuario As String)
        If usuario = "" Then usuario = PAR_ValidaUsuario.nidusuario
        If gobjEJBDocumento.nid <> "" Then WS_WSEDIV2ControlEJB.AsignarDocumento(gobjEJBDocumento.nid, usuario)
    End Sub

    ''' <summary>Registers the document's header; nid, code and state come back from the service.</summary>
    Public Sub obtenerCodigoDeDocumento(ByVal empresaDestino As String)
        Try
            Dim registrado As WSEDIV2ControlEJB.ClsDocumento = WS_WSEDIV2ControlEJB.RegistrarDocumento(gobjEJBDocumento, empresaDestino)
            gobjEJBDocumento.nid = registrado.nid
            gobjEJBDocumento.codigo_de_documento = registrado.codigo_de_documento
            gobjEJBDocumento.estado_documento = registrado.estado_documento
        Catch ex As Exception
            gobjEJBDocumento.nid = ""
        End Try
    End Sub

    Public Function firmarDocumentoDigitalmente() As Boolean
        If PAR_ValidaUsuario.certificado = "" Then Return False
        Dim sello As String = Encriptado(PAR_ValidaUsuario.certificado, gobjEJBDocumento.nid & "|" & gobjEJBDocumento.codigo_de_documento & "|" & PAR_ValidaUsuario.nidusuario)
        Try
            Return WS_WSEDIV2ControlEJB.FirmarDocumento(gobjEJBDocumento.nid, PAR_ValidaUsuario.nidusuario, _
                "Firmado por " & PAR_ValidaUsuario.NUsuario & " (" & PAR_ValidaUsuario.certificado & ") el " & Format(Now, "yyyy-MM-dd HH:mm:ss") & " sello " & sello)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function firmaReportes() As String
        Return WS_WSEDIV2ControlEJB.Firma(gobjEJBDocumento.nid)
    End Function

    Public Function ControlDeFlujos(ByVal empresa As Integer, ByVal usuario As Integer) As Boolean
        Try
            Return WS_WSEDIV2ControlEJB.CambiarFlujo(gobjEJBDocumento.nid, usuario)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub RechazarDocumento()
        Try
            If WS_WSEDIV2ControlEJB.RechazarDocumento(gobjEJBDocumento.nid, PAR_ValidaUsuario.nidusuario) Then gEstadoDocumentoActual = 1
        Catch ex As Exception
            MsgBox("No fue posible rechazar el documento: " & ex.Message)
        End Try
    End Sub

    ''' <summary>Stores that file, with its description, as an attachment of the current document.</summary>
    Public Sub almacenarArchivo(ByVal archivo As String, ByVal accion As String, ByVal descripcion As String)
        Dim adjunto As New WSEDIV2ControlEJB.ClsArchivo
        adjunto.nombre = Path.GetFileName(archivo)
        adjunto.descripcion = descripcion
        adjunto.contenido = File.ReadAllBytes(archivo)
        WS_WSEDIV2ControlEJB.AlmacenarArchivo(gobjEJBDocumento.nid, adjunto, PAR_ValidaUsuario.nidusuario)
    End Sub

    ''' <summary>Fills ds' CODEBAR table with a PNG of the document's nid as a Code 39 barcode.</summary>
    Public Sub generarCodigoBarras(ByVal ds As DataSet)
        Dim escritor As New ZXing.BarcodeWriter
        escritor.Format = ZXing.BarcodeFormat.CODE_39
        escritor.Options.Width = 300
        escritor.Options.Height = 60
        Using imagen As Bitmap = escritor.Write(gobjEJBDocumento.nid), flujo As New MemoryStream
            imagen.Save(flujo, Imaging.ImageFormat.Png)
            ds.Tables("CODEBAR").Clear()
            ds.Tables("CODEBAR").Rows.Add(flujo.ToArray())
        End Using
    End Sub

    Public Sub habilitaDeshabilitaControlesPorNombre(ByVal forma As Form, ByVal habilitar As Boolean, ByVal nombre As String)
        For Each c As Control In forma.Controls.Find(nombre, True)
            c.Enabled = habilitar
        Next
    End Sub

    Public Sub Salir()
        Close()
    End Sub

End Class
