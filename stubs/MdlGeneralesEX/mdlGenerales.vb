' Stand-in for the module mdlGenerales of the shared framework library MdlGeneralesEX: the enums,
' the globals of the signed-in session, the helpers over the form's controls, the keyed encoding,
' the history and catalog-search dialogs, and a plain sign-in stand-in (IniciarSesion) that reads
' the user from datos/usuarios.xml.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml.Linq

Public Module mdlGenerales

    Public Enum enumEstadoDeDocumento
        edoNulo = 0
        borrador = 100
        edoConsulta = 200
    End Enum

    Public Enum enumTipoDocumento
        tdCargaAutorizada = 22
    End Enum

    Public Enum enumRolesUsuario
        Cliente = 1
    End Enum

    Public Enum enumAccionesDeDocumento
        ninguno
        nuevo
        guardar
        aprobar
        rechazar
        copiar
        imprimir
        mostrarIncidencias
        autoasignar
        Buscar
        accNinguna
    End Enum

    Public PAR_ValidaUsuario As New clValidaUsuario
    Public PAR_ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
    Public PAR_ControlMensajes As clControlMensajes
    Public PAR_DIRECTORIOROOT As String = ""
    Public gTipoDocumento As Integer
    Public FPrincipal As Form
    Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJB.WSEDIV2ControlEJBService
    Public WS_WSEDIV2Catalogos As New WSEDIV2Catalogos.WSEDIV2CatalogosService

    ''' <summary>Sign-in stand-in: the user of that login in datos/usuarios.xml becomes the session's user.</summary>
    Public Sub IniciarSesion(ByVal login As String)
        Dim u As XElement = Usuarios.Datos().Elements("usuario").First(Function(x) x.@login = login)
        PAR_ValidaUsuario = New clValidaUsuario
        PAR_ValidaUsuario.nidusuario = CInt(u.@nid)
        PAR_ValidaUsuario.nidempresa = CInt(u.@nidempresa)
        PAR_ValidaUsuario.NUsuario = Usuarios.NombreCompleto(PAR_ValidaUsuario.nidusuario)
        PAR_ValidaUsuario.patente = u.@patente
        PAR_ValidaUsuario.certificado = u.@certificado
        PAR_ValidaUsuario.roles = Usuarios.Lista(u.@roles)
        PAR_ValidaUsuario.permisos = Usuarios.Lista(u.@permisos)
        PAR_ValidaUsuario.esAPI = Usuarios.Empresa(PAR_ValidaUsuario.nidempresa).@api = "S"
        PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
        PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
    End Sub

    Private Function EsContenedor(ByVal control As Control) As Boolean
        Return TypeOf control Is GroupBox OrElse TypeOf control Is Panel OrElse TypeOf control Is TabControl OrElse TypeOf control Is TabPage
    End Function

    ''' <summary>Empties the text boxes and combos inside control; date editors go back to now.</summary>
    Public Sub limpiarControles(ByVal control As Control)
        For Each c As Control In control.Controls
            If EsContenedor(c) Then
                limpiarControles(c)
            ElseIf TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = -1
                c.Text = ""
            ElseIf TypeOf c Is TextBoxBase Then
                c.Text = ""
            ElseIf TypeOf c Is DateTimePicker Then
                CType(c, DateTimePicker).Value = Now
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables every control inside control, and lets the grids be edited again when
    ''' enabling; the toolbar stays usable.
    ''' </summary>
    Public Sub habilitaDeshabilitaControles(ByVal control As Control, ByVal habilitar As Boolean)
        For Each c As Control In control.Controls
            If EsContenedor(c) Then
                habilitaDeshabilitaControles(c, habilitar)
            ElseIf Not TypeOf c Is ToolStrip Then
                c.Enabled = habilitar
                If habilitar AndAlso TypeOf c Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    CType(c, Infragistics.Win.UltraWinGrid.UltraGrid).DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True
                End If
            End If
        Next
    End Sub

    Public Sub limpiarMensajeroDeError(ByVal control As Control, ByVal errorProvider As ErrorProvider)
        For Each c As Control In control.Controls.Cast(Of Control)().ToList()
            If Not TypeOf c Is TabPage Then errorProvider.SetError(c, "")
            limpiarMensajeroDeError(c, errorProvider)
        Next
    End Sub

    ''' <summary>A keyed encoding (HMAC-SHA256 of texto under clave, in hexadecimal).</summary>
    Public Function Encriptado(ByVal clave As String, ByVal texto As String) As String
        Using hmac As New HMACSHA256(Encoding.UTF8.GetBytes(clave))
            Return BitConverter.ToString(hmac.ComputeHash(Encoding.UTF8.GetBytes(texto))).Replace("-", "")
        End Using
    End Function

    ''' <summary>A dialog listing the document's history from the service.</summary>
    Public Sub mostrarIncidencias(ByVal documento As WSEDIV2ControlEJB.ClsDocumento)
        Dim tabla As New DataTable
        tabla.Columns.Add("Fecha")
        tabla.Columns.Add("Usuario")
        tabla.Columns.Add("Incidencia")
        For Each incidencia As WSEDIV2ControlEJB.ClsIncidencia In WS_WSEDIV2ControlEJB.Incidencias(documento.nid)
            tabla.Rows.Add(incidencia.fecha, incidencia.usuario, incidencia.descripcion)
        Next
        MostrarTabla("Incidencias del documento " & documento.codigo_de_documento, tabla)
    End Sub

    ''' <summary>
    ''' A search dialog over the named catalog's rows; the chosen row's fields as a 1-based
    ''' Collection, Nothing when cancelled or for a catalog it doesn't know.
    ''' </summary>
    Public Function busquedaEnCatalogo(ByVal catalogo As String, ByVal origen As String, Optional ByVal filtro1 As Object = "", Optional ByVal filtro2 As Object = "", Optional ByVal fuente As String = "", Optional ByVal modo As String = "") As Collection
        Dim tabla As New DataTable
        Select Case catalogo
            Case "BUQUESPROGRAMADOS_ATRACADOS"
                tabla.Columns.Add("Viaje")
                tabla.Columns.Add("Registro")
                tabla.Columns.Add("Buque")
                tabla.Columns.Add("ETA")
                For Each buque As WSEDIV2Catalogos.Programados In WS_WSEDIV2Catalogos.Programados()
                    tabla.Rows.Add(buque.viaje, buque.registro, buque.nombuque, buque.feta)
                Next
            Case "EJBDocumentos"
                tabla.Columns.Add("Nid")
                tabla.Columns.Add("Código")
                For Each documento As WSEDIV2ControlEJB.ClsDocumento In WS_WSEDIV2ControlEJB.DocumentosPorTipo(filtro1)
                    tabla.Rows.Add(documento.nid, documento.codigo_de_documento)
                Next
            Case Else
                Return Nothing
        End Select
        Dim fila As DataRow = MostrarTabla("Búsqueda en catálogo", tabla, True)
        If fila Is Nothing Then Return Nothing
        Dim resultado As New Collection
        For Each valor As Object In fila.ItemArray
            resultado.Add(CStr(valor))
        Next
        Return resultado
    End Function

    ''' <summary>Shows tabla in a modal dialog; with elegir, the row accepted by the user.</summary>
    Private Function MostrarTabla(ByVal titulo As String, ByVal tabla As DataTable, Optional ByVal elegir As Boolean = False) As DataRow
        Using dialogo As New Form, rejilla As New DataGridView, aceptar As New Button
            dialogo.Text = titulo
            dialogo.Size = New Size(560, 320)
            dialogo.StartPosition = FormStartPosition.CenterParent
            rejilla.Dock = DockStyle.Fill
            rejilla.ReadOnly = True
            rejilla.AllowUserToAddRows = False
            rejilla.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            rejilla.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            rejilla.DataSource = tabla
            aceptar.Text = IIf(elegir, "Aceptar", "Cerrar")
            aceptar.Dock = DockStyle.Bottom
            aceptar.DialogResult = DialogResult.OK
            AddHandler rejilla.CellDoubleClick, Sub() dialogo.DialogResult = DialogResult.OK
            dialogo.Controls.Add(rejilla)
            dialogo.Controls.Add(aceptar)
            dialogo.AcceptButton = aceptar
            If dialogo.ShowDialog() = DialogResult.OK AndAlso elegir AndAlso rejilla.CurrentRow IsNot Nothing Then
                Return CType(rejilla.CurrentRow.DataBoundItem, DataRowView).Row
            End If
            Return Nothing
        End Using
    End Function

End Module

''' <summary>The signed-in user, with the roles and permissions that the checks read.</summary>
Public Class clValidaUsuario
    Public nidempresa As Integer
    Public nidusuario As Integer
    Public NUsuario As String = ""
    Public patente As String = "N/D"
    Public certificado As String = ""
    Public esAPI As Boolean
    Public roles As New List(Of Integer)
    Public permisos As New List(Of Integer)
End Class

''' <summary>The users and companies of datos/usuarios.xml, for the sign-in and the service stand-ins.</summary>
Friend Module Usuarios

    Function Datos() As XElement
        Return XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos", "usuarios.xml")).Root
    End Function

    Function Lista(ByVal valores As String) As List(Of Integer)
        Return valores.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) CInt(v)).ToList()
    End Function

    Function Empresa(ByVal nidempresa As Integer) As XElement
        Return Datos().Elements("empresa").FirstOrDefault(Function(x) CInt(x.@nid) = nidempresa)
    End Function

    Function RazonSocial(ByVal nidempresa As Integer) As String
        Dim e As XElement = Empresa(nidempresa)
        Return If(e Is Nothing, "", e.@razon_Social)
    End Function

    Function Usuario(ByVal nidusuario As Integer) As WSEDIV2ControlEJB.ClsUsuario
        Dim resultado As New WSEDIV2ControlEJB.ClsUsuario
        Dim u As XElement = Datos().Elements("usuario").FirstOrDefault(Function(x) CInt(x.@nid) = nidusuario)
        If u IsNot Nothing Then
            resultado.nombre = u.@nombre
            resultado.apellido_Paterno = u.@apellido_Paterno
            resultado.apellido_Materno = u.@apellido_Materno
        End If
        Return resultado
    End Function

    Function NombreCompleto(ByVal nidusuario As Integer) As String
        Dim u As WSEDIV2ControlEJB.ClsUsuario = Usuario(nidusuario)
        Return u.nombre & " " & u.apellido_Paterno & " " & u.apellido_Materno
    End Function

End Module
