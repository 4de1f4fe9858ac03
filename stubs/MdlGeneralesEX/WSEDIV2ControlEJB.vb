' Stand-in for the customs EDI web service WSEDIV2ControlEJB (its proxy classes and the server
' itself): the server's work is done in process and its data is kept in an XML file next to the
' binaries (ArchivoDeDatos), so that a document saved in one run opens in the next.
Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB

    Public Class ClsValidaUsuario
        Public nidempresa As Integer
        Public nidusuario As Integer
    End Class

    Public Class ClsCifrado
        Public PCifrado As String
    End Class

    Public Class ClsUsuario
        Public nombre As String = ""
        Public apellido_Paterno As String = ""
        Public apellido_Materno As String = ""
    End Class

    Public Class ClsEmpresa
        Public razon_Social As String = ""
    End Class

    Public Class ClsArchivo
        Public nombre As String
        Public descripcion As String
        Public contenido As Byte()
    End Class

    Public Class ClsIncidencia
        Public fecha As String
        Public usuario As String
        Public descripcion As String
    End Class

    Public Class ClsAduanaMultipleVehiculos
        Public placa_de_Vehiculo As String
        Public marca_de_Vehiculo As String
        Public modelo_de_Vehiculo As String
        Public vehiculos_de_cargaPesada As String
    End Class

    Public Class ClsAduanaMultipleDespacho
        Public cantidad As String
        Public nidembalaje As String
        Public descripcion As String
        Public dimensiones As String
        Public nidviaje As String
        Public nombre_de_buque As String
        Public registrobuque As String
        Public fechaarribo As String
        Public justificacion As String
        Public pedimento As String
        Public conocimiento As String
        Public nidempresa As Integer
        Public lugar_de_Despacho As String
        Public numeroserie As String
        Public nidtipodespacho As String
        Public tipo_de_Embalaje As String = ""
    End Class

    Public Class ClsAduanaMultipleEmpresas
        Public nidempresa As Integer
    End Class

    Public Class ClsAduanaMultiple
        Public niddocumento As String
        Public nidempresadestino As Integer
        Public finicioOperacion As String
        Public ffinOperacion As String
        Public comentarios As String
        Public referencia As String = ""
        Public referenciaAduana As String
        Public observacionessupervisor As String
        Public tipomovimiento As Decimal
        Public regla_para_despacho As String
        Public nidtiporegladespacho As Decimal
        Public niddocumentoEntrada As Integer
        Public aduanaMultipleVehiculos As ClsAduanaMultipleVehiculos()
        Public aduanaMultipleDespacho As ClsAduanaMultipleDespacho()
        Public aduanaMultipleEmpresas As ClsAduanaMultipleEmpresas()
    End Class

    Public Class ClsDocumento
        Public nid As String = ""
        Public codigo_de_documento As String = ""
        Public fechacreacion As String
        Public estado_documento As String = ""
        Public descripcion_estado_documento As String = ""
        Public nidestado_documento As Integer
        Public descripcion As String
        Public asunto As String
        Public nidempresa As Integer
        Public nidusuario As Integer
        Public tipodocumento As Integer
        Public usuario_Solicitante As New ClsUsuario
        Public empresa_Solicitante As New ClsEmpresa
        Public relacion_Archivos As ClsArchivo()
        Public documentoAduanaMultiple As ClsAduanaMultiple()
    End Class

    ''' <summary>What the server keeps of a document besides what it hands out.</summary>
    Public Class DocumentoServidor
        Public Documento As ClsDocumento
        Public nidusuarioAsignado As Integer
        Public firma As String = ""
        Public historial As New List(Of ClsIncidencia)
    End Class

    Public Class AlmacenEDI
        Public CifradoDocumento As String
        Public CifradoDocumentoPlaneacion As String
        Public consecutivo As Integer
        Public documentos As New List(Of DocumentoServidor)
    End Class

    ''' <summary>The service: each call reads the store, does the server's work and writes it back.</summary>
    Public Class WSEDIV2ControlEJBService

        ''' <summary>The store; a missing file is a new, empty one.</summary>
        Public Shared ArchivoDeDatos As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "edicontrol_datos.xml")

        Private Shared ReadOnly serializador As New XmlSerializer(GetType(AlmacenEDI))

        Private Shared Function Leer() As AlmacenEDI
            If File.Exists(ArchivoDeDatos) Then
                Using lector As New FileStream(ArchivoDeDatos, FileMode.Open, FileAccess.Read)
                    Return CType(serializador.Deserialize(lector), AlmacenEDI)
                End Using
            End If
            Dim almacen As New AlmacenEDI
            almacen.CifradoDocumento = Guid.NewGuid().ToString("N")
            almacen.CifradoDocumentoPlaneacion = Guid.NewGuid().ToString("N")
            Guardar(almacen)
            Return almacen
        End Function

        Private Shared Sub Guardar(ByVal almacen As AlmacenEDI)
            Using escritor As New FileStream(ArchivoDeDatos, FileMode.Create, FileAccess.Write)
                serializador.Serialize(escritor, almacen)
            End Using
        End Sub

        Private Shared Function Buscar(ByVal almacen As AlmacenEDI, ByVal nid As String) As DocumentoServidor
            Dim registro As DocumentoServidor = almacen.documentos.Find(Function(d) d.Documento.nid = CStr(nid))
            If registro Is Nothing Then Throw New ApplicationException("El documento " & nid & " no existe")
            Return registro
        End Function

        Private Shared Sub Anotar(ByVal registro As DocumentoServidor, ByVal nidusuario As Integer, ByVal descripcion As String)
            Dim incidencia As New ClsIncidencia
            incidencia.fecha = Format(Now, "yyyy-MM-dd HH:mm:ss")
            incidencia.usuario = Usuarios.NombreCompleto(nidusuario)
            incidencia.descripcion = descripcion
            registro.historial.Add(incidencia)
        End Sub

        Private Shared Sub ValidarCifrado(ByVal clave As String, ByVal nid As String, ByVal cifrado As ClsCifrado)
            If cifrado Is Nothing OrElse cifrado.PCifrado <> mdlGenerales.Encriptado(clave, nid) Then
                Throw New System.Security.SecurityException("Credenciales de cifrado no validas para el documento " & nid)
            End If
        End Sub

        Private Shared Function DescripcionEstado(ByVal estado As Integer) As String
            Select Case estado
                Case 1 : Return "Rechazado"
                Case 2 : Return "Creado"
                Case 3 : Return "Aprobado"
                Case 4 : Return "Autorizado"
                Case 105 : Return "En Corrección"
                Case Else : Return "Estado " & estado
            End Select
        End Function

        ''' <summary>The keys of the encoding and the answer that means yes.</summary>
        Public Function ControlMensajes() As AlmacenEDI
            Return Leer()
        End Function

        ''' <summary>Registers a new document header: nid, a per-day code and state 2.</summary>
        Public Function RegistrarDocumento(ByVal documento As ClsDocumento, ByVal empresaDestino As String) As ClsDocumento
            Dim almacen As AlmacenEDI = Leer()
            Dim prefijo As String = "API-" & Format(Now, "yyMMdd") & "-"
            Dim delDia As Integer = almacen.documentos.FindAll(Function(d) d.Documento.codigo_de_documento.StartsWith(prefijo)).Count
            almacen.consecutivo += 1
            Dim nuevo As New ClsDocumento
            nuevo.nid = CStr(almacen.consecutivo)
            nuevo.codigo_de_documento = prefijo & Format(delDia + 1, "0000")
            nuevo.fechacreacion = documento.fechacreacion
            nuevo.nidestado_documento = 2
            nuevo.estado_documento = "2"
            nuevo.descripcion = documento.descripcion
            nuevo.asunto = documento.asunto
            nuevo.nidempresa = documento.nidempresa
            nuevo.nidusuario = documento.nidusuario
            nuevo.tipodocumento = documento.tipodocumento
            Dim registro As New DocumentoServidor
            registro.Documento = nuevo
            Anotar(registro, documento.nidusuario, "Documento creado para la empresa " & empresaDestino)
            almacen.documentos.Add(registro)
            Guardar(almacen)
            Return nuevo
        End Function

        ''' <summary>"I" stores a new dispatch part, "U" replaces it while the document may be edited.</summary>
        Public Function AduanaMultipleDocumento(ByVal aduanaMultiple As ClsAduanaMultiple, ByVal accion As String, ByVal validaUsuario As ClsValidaUsuario, ByVal cifrado As ClsCifrado) As String
            Dim almacen As AlmacenEDI = Leer()
            ValidarCifrado(almacen.CifradoDocumento, aduanaMultiple.niddocumento, cifrado)
            Dim registro As DocumentoServidor = Buscar(almacen, aduanaMultiple.niddocumento)
            Dim estado As Integer = registro.Documento.nidestado_documento
            If accion = "I" And registro.Documento.documentoAduanaMultiple IsNot Nothing Then Return "false"
            If accion = "U" And estado <> 2 And estado <> 105 Then Return "false"
            registro.Documento.documentoAduanaMultiple = New ClsAduanaMultiple() {aduanaMultiple}
            Anotar(registro, validaUsuario.nidusuario, IIf(accion = "I", "Despacho registrado", "Despacho actualizado"))
            Guardar(almacen)
            Return "true"
        End Function

        ''' <summary>The whole stored document, with its requester's names and its state's description.</summary>
        Public Function DocumentoConsulta(ByVal nid As Integer, ByVal validaUsuario As ClsValidaUsuario, ByVal cifrado As ClsCifrado) As ClsDocumento
            Dim almacen As AlmacenEDI = Leer()
            ValidarCifrado(almacen.CifradoDocumentoPlaneacion, CStr(nid), cifrado)
            Dim documento As ClsDocumento = Buscar(almacen, CStr(nid)).Documento
            documento.estado_documento = CStr(documento.nidestado_documento)
            documento.descripcion_estado_documento = DescripcionEstado(documento.nidestado_documento)
            documento.usuario_Solicitante = Usuarios.Usuario(documento.nidusuario)
            documento.empresa_Solicitante.razon_Social = Usuarios.RazonSocial(documento.nidempresa)
            If documento.documentoAduanaMultiple IsNot Nothing Then
                Dim ns As XNamespace = "http://tempuri.org/DS_Auxiliar.xsd"
                Dim unidades As List(Of XElement) = XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogos", "tipo_unidades.xml")).Root.Elements(ns + "TIPO_UNIDADES").ToList()
                For Each despacho As ClsAduanaMultipleDespacho In documento.documentoAduanaMultiple(0).aduanaMultipleDespacho
                    Dim buque As WSEDIV2Catalogos.Programados() = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(despacho.nidviaje, "V")
                    despacho.nombre_de_buque = If(buque Is Nothing, "", buque(0).nombuque)
                    ' The unit's name, from the units catalog that ships next to the binaries.
                    Dim unidad As XElement = unidades.FirstOrDefault(Function(u) u.Element(ns + "NID").Value = despacho.nidembalaje)
                    despacho.tipo_de_Embalaje = If(unidad Is Nothing, "", unidad.Element(ns + "DESCRIPCION").Value)
                Next
            End If
            Return documento
        End Function

        Public Function UsuarioAsignado(ByVal nid As String) As Integer
            Return Buscar(Leer(), nid).nidusuarioAsignado
        End Function

        Public Sub AsignarDocumento(ByVal nid As String, ByVal nidusuario As Integer)
            Dim almacen As AlmacenEDI = Leer()
            Dim registro As DocumentoServidor = Buscar(almacen, nid)
            registro.nidusuarioAsignado = nidusuario
            Anotar(registro, nidusuario, "Documento asignado a " & Usuarios.NombreCompleto(nidusuario))
            Guardar(almacen)
        End Sub

        ''' <summary>Records a signature of the document's state 2 by the user it is assigned to.</summary>
        Public Function FirmarDocumento(ByVal nid As String, ByVal nidusuario As Integer, ByVal firma As String) As Boolean
            Dim almacen As AlmacenEDI = Leer()
            Dim registro As DocumentoServidor = Buscar(almacen, nid)
            If registro.nidusuarioAsignado <> nidusuario Then Return False
            registro.firma = firma
            Anotar(registro, nidusuario, "Documento firmado")
            Guardar(almacen)
            Return True
        End Function

        Public Function Firma(ByVal nid As String) As String
            Return Buscar(Leer(), nid).firma
        End Function

        ''' <summary>The flow: a signed document in state 2 moves on to state 3.</summary>
        Public Function CambiarFlujo(ByVal nid As String, ByVal nidusuario As Integer) As Boolean
            Dim almacen As AlmacenEDI = Leer()
            Dim registro As DocumentoServidor = Buscar(almacen, nid)
            If registro.Documento.nidestado_documento <> 2 OrElse registro.firma = "" Then Return False
            registro.Documento.nidestado_documento = 3
            Anotar(registro, nidusuario, "Documento aprobado")
            Guardar(almacen)
            Return True
        End Function

        Public Function RechazarDocumento(ByVal nid As String, ByVal nidusuario As Integer) As Boolean
            Dim almacen As AlmacenEDI = Leer()
            Dim registro As DocumentoServidor = Buscar(almacen, nid)
            registro.Documento.nidestado_documento = 1
            Anotar(registro, nidusuario, "Documento rechazado")
            Guardar(almacen)
            Return True
        End Function

        ''' <summary>Stores an attachment; one of the same name is replaced.</summary>
        Public Sub AlmacenarArchivo(ByVal nid As String, ByVal archivo As ClsArchivo, ByVal nidusuario As Integer)
            Dim almacen As AlmacenEDI = Leer()
            Dim registro As DocumentoServidor = Buscar(almacen, nid)
            Dim archivos As New List(Of ClsArchivo)
            If registro.Documento.relacion_Archivos IsNot Nothing Then archivos.AddRange(registro.Documento.relacion_Archivos)
            archivos.RemoveAll(Function(a) a.nombre = archivo.nombre)
            archivos.Add(archivo)
            registro.Documento.relacion_Archivos = archivos.ToArray()
            Anotar(registro, nidusuario, "Archivo " & archivo.nombre & " almacenado")
            Guardar(almacen)
        End Sub

        Public Function Incidencias(ByVal nid As String) As ClsIncidencia()
            Return Buscar(Leer(), nid).historial.ToArray()
        End Function

        ''' <summary>The saved documents of a type.</summary>
        Public Function DocumentosPorTipo(ByVal tipodocumento As Integer) As ClsDocumento()
            Return Leer().documentos.ConvertAll(Function(d) d.Documento).FindAll(Function(d) d.tipodocumento = tipodocumento).ToArray()
        End Function

    End Class

End Namespace
