' Checks the dispatch capture and then sends the edited customs document to the web service.
' validaDatos clears old error marks and runs ValidaCampos, which checks the header combos, the
' entry document when the movement is "Salida", and each grid row. actualizacionDeDocumento copies
' the form header, the vehicle control and the grid rows into the first element of
' gobjEJBDocumento.documentoAduanaMultiple. It then calls
' WS_WSEDIV2ControlEJB.AduanaMultipleDocumento with user credentials and an encrypted document
' key, and may store attached files. Finally it re-enables capture and reloads the document by its
' nid, so gobjEJBDocumento and the PAR_ session objects are the state these methods share.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports MdlGeneralesEX
Imports Infragistics.Win.UltraWinGrid

Partial Public Class DocumentoDespachoXDistinto
    Inherits DefaultForm
    Implements MFB

    ''' <summary>
    ''' Returns 0 when every check passes and 1 otherwise, marking the offending control on
    ''' errorProviderForm. Each header check always runs, so several header controls can be marked
    ''' at once. The grid loop stops at the first missing field of the first bad row, so the grid
    ''' carries at most one message.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements MFB.ValidaCampos
        Dim intError As Integer
        Dim i As Integer
        intError = 0

        If Me.cmbTipoMovimiento.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbTipoMovimiento, "Debe Seleccionar un tramite")
            intError = 1
        End If

        If Me.cmbReglas.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbReglas, "Debe Seleccionar una regla")
            intError = 1
        End If


        ' Equals is an exact, case-sensitive match on the combo text. The error mark goes on
        ' txtCodigoDocumentoEntrada even though the emptiness test reads txtNidDocEntrada.
        If Me.cmbTipoMovimiento.Text.Equals("Salida") Then
            If Me.txtNidDocEntrada.Text.Trim.Length = 0 Then
                Me.errorProviderForm.SetError(Me.txtCodigoDocumentoEntrada, "Debe Seleccionar el documento de entrada")
                intError = 1
            End If
        End If



        ' Rows are checked in order: goods fields first, then the vessel group, then the dispatch
        ' fields. For example, if row 0 is complete and row 1 lacks Cantidad, only the Cantidad
        ' message appears and rows after 1 are never inspected.
        For i = 0 To Me.gridDetalle.Rows.Count - 1
            ' Each cell is read through Value.ToString(), so every checked cell is expected to
            ' hold a value rather than Nothing.
            If Me.gridDetalle.Rows(i).Cells("Mercancia").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: Mercancia")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("Cantidad").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: Cantidad")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("UnidadMedida").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: UnidadMedidad")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("Caracteristicas").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: Caracteristicas")
                intError = 1
                Exit For
            End If
            ' The vessel fields are all-or-nothing. If any of Viaje, NombreBuque, RegistroBuque or
            ' FechaArribo has text, all four become required. For example, filling only
            ' NombreBuque yields the Viaje message first.
            If (Me.gridDetalle.Rows(i).Cells("Viaje").Value.ToString().Trim().Length() > 0 _
                Or Me.gridDetalle.Rows(i).Cells("NombreBuque").Value.ToString().Trim().Length() > 0 _
                Or Me.gridDetalle.Rows(i).Cells("RegistroBuque").Value.ToString().Trim().Length() > 0 _
                Or Me.gridDetalle.Rows(i).Cells("FechaArribo").Value.ToString().Trim().Length() > 0) Then

                ' With Option Strict Off the text is compared with the number 0, so a Viaje of "0"
                ' also counts as missing.
                If Me.gridDetalle.Rows(i).Cells("Viaje").Value.ToString().Trim().Length() = 0 _
                    OrElse Me.gridDetalle.Rows(i).Cells("Viaje").Value.ToString() = 0 Then
                    Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: Viaje")
                    intError = 1
                    Exit For
                ElseIf Me.gridDetalle.Rows(i).Cells("NombreBuque").Value.ToString().Trim().Length() = 0 Then
                    Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: NombreBuque")
                    intError = 1
                    Exit For
                ElseIf Me.gridDetalle.Rows(i).Cells("RegistroBuque").Value.ToString().Trim().Length() = 0 Then
                    Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: RegistroBuque")
                    intError = 1
                    Exit For
                ElseIf Me.gridDetalle.Rows(i).Cells("FechaArribo").Value.ToString().Trim().Length() = 0 Then
                    Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: FechaArribo")
                    intError = 1
                    Exit For
                End If
            End If

            ' These five fields are required on every row, whether or not the vessel group is
            ' used.
            If Me.gridDetalle.Rows(i).Cells("Justificacion").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: Justificacion")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("Pedimento").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: Pedimento")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("ConocimientoMaritimo").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: ConocimientoMaritimo")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("NoSerie").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: NoSerie")
                intError = 1
                Exit For
            ElseIf Me.gridDetalle.Rows(i).Cells("LugarDespacho").Value.ToString().Trim().Length() = 0 Then
                Me.errorProviderForm.SetError(Me.gridDetalle, "Faltan datos en el campo: LugarDespacho")
                intError = 1
                Exit For
            End If
        Next i
        Return intError
    End Function

    ''' <summary>
    ''' Clears marks left by a previous run, both through mdlGenerales.limpiarMensajeroDeError and
    ''' errorProviderForm.Clear, before validating. Only errors from this run remain visible. It
    ''' maps ValidaCampos' 0 to True and any other value to False.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim result As Boolean = False
        Dim intErr As Integer = 0

        mdlGenerales.limpiarMensajeroDeError(Me, Me.errorProviderForm)
        Me.errorProviderForm.Clear()

        intErr = ValidaCampos()

        If intErr = 0 Then
            result = True
        Else
            result = False
        End If

        Return result

    End Function

    ''' <summary>
    ''' Builds the payload in place on gobjEJBDocumento.documentoAduanaMultiple(0), so that element
    ''' must already exist. The vehicle and dispatch arrays are replaced on each call, not merged
    ''' with earlier contents.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements MFB.actualizacionDeDocumento
        Dim result As Boolean = False
        Dim resActualizacion As String = ""
        Dim cantidadDetalle As Integer
        Dim intRenglon As Integer
        Dim validaUsuario As WSEDIV2ControlEJB.ClsValidaUsuario
        Dim resPalabraClave As WSEDIV2ControlEJB.ClsCifrado
        Dim resNid As String


        ''Inicio de bloque de actualizacion
        Try
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
            ' Both operation dates are sent as 24-hour text in the "yyyy-MM-dd HH:mm:ss" pattern,
            ' the same pattern used later for FechaArribo.
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(Me.fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(Me.fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = Me.txtDescripcion.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = Me.txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = Me.txtobservacionessupervisor.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = Me.cmbTipoMovimiento.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).regla_para_despacho = Me.cmbReglas.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).nidtiporegladespacho = Me.cmbReglas.Value

            ' An empty entry-document box is sent as 0. Otherwise the text is assigned directly
            ' and converted implicitly under Option Strict Off.
            If (Me.txtNidDocEntrada.Text.Length() = 0) Then
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = 0
            Else
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = Me.txtNidDocEntrada.Text
            End If

            ' The upper bound is Cuantos() - 1. With 3 vehicles the array has slots 0..2, and with
            ' none the bound is -1, giving an empty array rather than Nothing.
            Dim vehiculos(Me.UcVehiculos1.Cuantos() - 1) As WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos = vehiculos
            If Me.UcVehiculos1.Cuantos() > 0 Then
                For cantidadDetalle = 0 To Me.UcVehiculos1.Cuantos() - 1

                    ' Array slots start as Nothing, so each one needs a new object before its
                    ' fields are set.
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(cantidadDetalle) = New WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos

                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(cantidadDetalle). _
                    placa_de_Vehiculo = Me.UcVehiculos1.Placa(cantidadDetalle)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(cantidadDetalle). _
                    marca_de_Vehiculo = Me.UcVehiculos1.Marca(cantidadDetalle)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(cantidadDetalle). _
                    modelo_de_Vehiculo = Me.UcVehiculos1.Modelo(cantidadDetalle)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(cantidadDetalle). _
                    vehiculos_de_cargaPesada = Me.UcVehiculos1.toneladas(cantidadDetalle)

                Next
            End If

            ' Sizes the dispatch array from the grid the same way, so an empty grid sends an empty
            ' array.
            cantidadDetalle = Me.gridDetalle.Rows.Count()
            Dim detalle(cantidadDetalle - 1) As WSEDIV2ControlEJB.ClsAduanaMultipleDespacho
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho = detalle

            For intRenglon = 0 To cantidadDetalle - 1
                ' One dispatch object is created per grid row, keeping grid row i aligned with
                ' array slot i.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon) = New WSEDIV2ControlEJB.ClsAduanaMultipleDespacho

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).cantidad = Me.gridDetalle.Rows.Item(intRenglon).Cells("Cantidad").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).nidembalaje = Me.gridDetalle.Rows.Item(intRenglon).Cells("UnidadMedida").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).descripcion = Me.gridDetalle.Rows.Item(intRenglon).Cells("Mercancia").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).dimensiones = Me.gridDetalle.Rows.Item(intRenglon).Cells("Caracteristicas").Value.ToString()

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).nidviaje = Me.gridDetalle.Rows.Item(intRenglon).Cells("Viaje").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).registrobuque = Me.gridDetalle.Rows.Item(intRenglon).Cells("RegistroBuque").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).fechaarribo = Format(Me.gridDetalle.Rows.Item(intRenglon).Cells("FechaArribo").Value, "yyyy-MM-dd HH:mm:ss")

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).justificacion = Me.gridDetalle.Rows.Item(intRenglon).Cells("Justificacion").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).pedimento = Me.gridDetalle.Rows.Item(intRenglon).Cells("Pedimento").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).conocimiento = Me.gridDetalle.Rows.Item(intRenglon).Cells("ConocimientoMaritimo").Value.ToString()
                ' The company comes from the logged-in user in PAR_ValidaUsuario, not from the
                ' document.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).nidempresa = PAR_ValidaUsuario.nidempresa
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).lugar_de_Despacho = Me.gridDetalle.Rows.Item(intRenglon).Cells("LugarDespacho").Value.ToString()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).numeroserie = Me.gridDetalle.Rows.Item(intRenglon).Cells("Noserie").Value.ToString()
                ' Every row is sent with nidtipodespacho "1".
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(intRenglon).nidtipodespacho = "1"
            Next

            ' The credentials object sent with the request is filled from PAR_ValidaUsuario's
            ' company and user.
            validaUsuario = New WSEDIV2ControlEJB.ClsValidaUsuario

            resActualizacion = ""

            resPalabraClave = New WSEDIV2ControlEJB.ClsCifrado
            resNid = ""


            Try

                validaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                validaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

                If Not validaUsuario Is Nothing Then

                    Try
                        resNid = gobjEJBDocumento.nid
                        ' The document nid is encrypted with mdlGenerales.Encriptado using
                        ' PAR_ControlMensajes.CifradoDocumento and passed as PCifrado. The service
                        ' call receives the first document element, the "U" flag, the credentials
                        ' and this key object, and its string reply is kept in resActualizacion.
                        resPalabraClave.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, resNid)
                        resActualizacion = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "U", validaUsuario, resPalabraClave)

                        ' Attached files are stored only when PAR_ClsValidaUsuario's company
                        ' equals the document's company. Each UcArchivos1 entry passes its
                        ' Descripcion in both name positions along with "N".
                        If PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) Then

                            If UcArchivos1.Cuantos() > 0 Then
                                For i As Integer = 0 To Me.UcArchivos1.Cuantos() - 1
                                    almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                                Next
                            End If
                        End If
                    Catch ex As Exception
                        ' A failure in the service call or the file storage only shows a message.
                        ' Execution still falls through to re-enabling capture and reloading the
                        ' document.
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" + vbCrLf + "Código:clDocumento(2)")
                    End Try

                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" + vbCrLf + "Código:clDocumento(2)")
                End If
            Catch ex As Exception
                MsgBox("Error en conversion de objetos" + vbCrLf + "Código:clDocumento(2)")
            End Try

            ' Runs after the inner blocks whatever their outcome. The reload by nid makes the form
            ' show what the server holds rather than what was typed.
            habilitarDeshabilitarCaptura()


            obtenerDocumento(gobjEJBDocumento.nid)
            ' The service's string reply is converted implicitly to Boolean. Any exception
            ' escaping the outer block makes the method return False.
            result = resActualizacion

        Catch ex As Exception
            result = False
        End Try

        Return result
    End Function

    Private Function ArchivosActualizaLista() As Boolean
    End Function


    ''' <summary>
    ''' Returns False only when gobjEJBDocumento.nid equals "", and True for any other nid.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean

        Dim result As Boolean = True

        If gobjEJBDocumento.nid = "" Then
            result = False
        End If

        Return result

    End Function


End Class
