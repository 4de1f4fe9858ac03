' Runs the dispatch document form's actions: creating, copying, saving, approving, rejecting and
' printing a document, plus the toolbar events that start them. Each action works on the shared
' gobjEJBDocumento and the state code gEstadoDocumentoActual, then calls
' habilitarDeshabilitarCaptura and habilitaBotonesPorEstado so that fields and buttons match the
' new state. Saving in state 101 creates the document and moves it to state 2, and approving moves
' it to state 3 only after validation, update, digital signature and flow change all succeed.
' Printing fills a Crystal report from DS_Auxiliar1, the vehicle control's data and the form's
' fields.
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports MdlGeneralesEX.WSControlEJB
Imports MdlGeneralesEX.Mod_valmelix
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports MdlGeneralesEX.mdlGenerales

Partial Public Class DocumentoDespachoXDistinto
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

#Region "Procedimientos Especificos"

    ''' <summary>
    ''' Copies the loaded document into the form; passing False leaves the code, creation date and
    ''' state boxes as they are. Any failure, such as a missing requesting user or an empty
    ''' documentoAduanaMultiple array, ends in the outer Catch and is shown as a message box.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim iTotal As Integer
        Dim iContador As Integer
        Try
            '*********** Mostrando los datos Generales del Documento *************************
            With gobjEJBDocumento
                If blnInicializaBloqueEncabezado Then
                    txtCodigo.Text = .codigo_de_documento
                    dtpFechaDeCreacion.Value = .fechacreacion
                    txtEstado.Text = .estado_documento
                End If

                ' Both descripcion and asunto are overwritten with the form caption every time the
                ' data is shown, so they are stored with that caption on the next save.
                .descripcion = Me.Text
                .asunto = Me.Text

                ' The issuer is the requesting user's name followed by both surnames, separated by
                ' single spaces; a Nothing part joins as empty text, but a Nothing
                ' usuario_Solicitante throws and reaches the outer Catch.
                txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & _
                                 gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & _
                                 gobjEJBDocumento.usuario_Solicitante.apellido_Materno

                ' Index 0 requires at least one customs entry on the document.
                txtReferenciaAduana.Text = .documentoAduanaMultiple(0).referencia
                txtReferenciaAduana.Text = .documentoAduanaMultiple(0).referenciaAduana

                Try
                    iTotal = gobjEJBDocumento.relacion_Archivos.Length
                    For iContador = 0 To iTotal - 1
                    Next
                Catch Problema As Exception
                End Try

                Try
                    If Not gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas Is Nothing Then
                        iTotal = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length

                        For iContador = 0 To iTotal - 1
                        Next
                    End If
                Catch Problema As Exception
                End Try
            End With
        Catch problemas As Exception
            MsgBox(problemas.Message)
        End Try
    End Sub
    'limpiar los din 4 bloques del sistema para dejar en estado inicial
    Protected Sub habilitarDeshabilitarCaptura()
        'Etapa 1 Documento Nuevo
        '--------------------------------------
        txtReferenciaAduana.ReadOnly = False
        ' These three boxes start editable, and the state branches below then lock or unlock them.
        txtobservacionessupervisor.ReadOnly = False
        txtDescripcion.ReadOnly = False

        ' Editing is offered only in states 101 (new) or 2 (saved, unsigned) and only when the
        ' user holds the document's role.
        If (gEstadoDocumentoActual = 101 Or gEstadoDocumentoActual = 2) And _
           tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            ' comparar el nid de empresa con nid empresa del documento si es distinto mantener deshabilitado

            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                ' Same company as the document: every control is enabled and the buttons for the
                ' state are set, then the customs reference and supervisor notes are locked again.
                habilitaDeshabilitaControles(Me, True)
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")
            Else
                ' Another company's user sees the fields enabled but read-only, so text can still
                ' be selected and copied; role 5 may still edit supervisor notes and role 4 the
                ' customs reference.
                txtDescripcion.Enabled = True
                txtDescripcion.ReadOnly = True
                txtReferenciaAduana.Enabled = True
                txtReferenciaAduana.ReadOnly = True
                txtobservacionessupervisor.Enabled = True
                txtobservacionessupervisor.ReadOnly = True
                gridDetalle.Enabled = True
                gridDetalle.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                If tieneElRolUsuario(5) Then
                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False
                End If
                If tieneElRolUsuario(4) Then
                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False
                End If
                ' The files and vehicles controls switch to view-only mode, and the side
                ' navigation buttons are turned off.
                UcArchivos1.paraVisualizar()
                UcVehiculos1.paraVisualizar()
                BarraSuperior1.tlbarBtnIzq.Enabled = False
                BarraSuperior1.tlbarBtnDer.Enabled = False
            End If
            ' * Fin de cuando el documento esta en estado Nuevo de Creacion. * 

        ElseIf gEstadoDocumentoActual = 4 Or _
               gEstadoDocumentoActual = 102 Or _
               gEstadoDocumentoActual = 3 Or _
               gEstadoDocumentoActual = 104 Or _
               gEstadoDocumentoActual = 2 Or _
               gEstadoDocumentoActual = 1 Or _
               gEstadoDocumentoActual = 103 Then

            '  Etapa 2 Esperando Firma del Estado
            '--------------------------------------

            UcArchivos1.Enabled = True
            ' Later states, or users without the role, get the same view-only layout: text boxes
            ' read-only and the grid refuses edits.
            UcArchivos1.paraVisualizar()
            UcVehiculos1.paraVisualizar()
            txtDescripcion.Enabled = True
            txtDescripcion.ReadOnly = True
            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = True
            txtobservacionessupervisor.Enabled = True
            txtobservacionessupervisor.ReadOnly = True
            gridDetalle.Enabled = True
            gridDetalle.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False


        ElseIf gEstadoDocumentoActual = 103 And _
               tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            UcArchivos1.paraVisualizar()
            UcVehiculos1.paraVisualizar()
            If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Then
            End If

        End If

        ' Whatever branch ran, printing is rechecked and the code, issuer, state, creation date
        ' and search button end up disabled.
        habilitaImprimir()
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtCodigoDocumentoEntrada.Enabled = False
        btnBuscarDocumento.Enabled = False
        txtCodigoDocumentoEntrada.Enabled = True
    End Sub
    ''' <summary>
    ''' Implements the MFB interface member by calling the protected routine, so callers through the
    ''' interface get the same rules.
    ''' </summary>
    Private Sub habilitarDeshabilitarCapturaMFB() Implements MdlGeneralesEX.MFB.habilitarDeshabilitarCaptura
        Call habilitarDeshabilitarCaptura()
    End Sub
    ''' <summary>
    ''' Turns printing on only for states other than 1, 101 and 105, and only for role 5 or state 4;
    ''' in every other case the button keeps its previous state.
    ''' </summary>
    Public Sub habilitaImprimir()
        Try


            If (gEstadoDocumentoActual <> 1 And _
                gEstadoDocumentoActual <> 101 And _
                gEstadoDocumentoActual <> 105) Then
                If pTipoRolDocumento = 5 Or gEstadoDocumentoActual = 4 Then
                    ' Both dates go through "yyyy-MM-dd" so only the day is compared: a start date
                    ' of today still allows printing, a start date of yesterday disables it.
                    If CDate(Format(Date.Now, "yyyy-MM-dd")) <= CDate(Format(fechaInicio.Value, "yyyy-MM-dd")) Then
                        BarraSuperior1.tlbarBtnImpresion.Enabled = True
                    Else
                        BarraSuperior1.tlbarBtnImpresion.Enabled = False
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Problemas al habilitar el boton de imprimir")
        End Try
    End Sub
    ''' <summary>
    ''' Starts a fresh document: a new ClsDocumento replaces the shared one, and creation is allowed
    ''' only if validaPermisoDeCreacion(16) returns True.
    ''' </summary>
    Public Sub Nuevo()

        Dim todoOk As Boolean = True
        gobjEJBDocumento = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsDocumento

        If validaPermisoDeCreacion(16) = True Then
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            habilitaDeshabilitaControles(Me, True)
            ' State 101 marks a document not yet stored, which Guardar uses to choose creation
            ' over update.
            gEstadoDocumentoActual = 101
            limpiarControles(Me)

            ' The recintos catalog is read after the controls are cleared, so the auxiliary
            ' dataset holds the catalog for the new document.
            DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\recintos.xml")

            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"

            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            If PAR_ValidaUsuario.patente.Equals("N/D") = False Then
            End If

            ' The start date may fall from today up to 15 days ahead; if today is day 1 of a
            ' month, day 16 is the last choice.
            fechaInicio.MinDate = Date.Today
            fechaInicio.MaxDate = DateAdd(DateInterval.Day, 15, Date.Today)

            fechaFin.MinDate = Date.Today


            todoOk = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            todoOk = False
        End If


        ' Controls are bound whether or not permission was granted.
        Call EnlazarControles()


    End Sub

    ''' <summary>
    ''' Every step must succeed before the next runs: data check, self-assignment check, update,
    ''' digital signature, then the flow change; the first failure shows its own message and leaves
    ''' the state unchanged.
    ''' </summary>
    Public Sub Aprobar()
        Dim Reporte As String = ""

        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If validaAutoAsignacion(False) Then 'Preguntar si el SUPERVISOR puede asignárselo
                If actualizacionDeDocumento() Then
                    If firmarDocumentoDigitalmente() Then
                        '-- Actualizacion de Estados
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                            ' Only after the flow change succeeds is the state moved to 3
                            ' (approved), both on the object and in the form's state variable,
                            ' before the controls are locked and re-evaluated.
                            gobjEJBDocumento.nidestado_documento = 3
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = 3


                            habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()
                            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & Reporte)

        End If

        ' The cursor is restored and the buttons refreshed on every path, successful or not.
        Me.Cursor = Cursors.Default
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub
    ''' <summary>
    ''' Saves according to the current state: 101 creates the document, 2 or 105 update it; any
    ''' other state saves nothing but still reloads.
    ''' </summary>
    Private Sub Guardar()
        Dim todoOk As Boolean
        Dim Reporte As String = ""

        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If gEstadoDocumentoActual = 101 Then



                ' After a failed creation the object's state is set to 0 while
                ' gEstadoDocumentoActual stays 101, so the next save tries to create again.
                todoOk = CrearDocumento()
                If todoOk Then
                    gobjEJBDocumento.nidestado_documento = 2
                    gEstadoDocumentoActual = 2
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True

                Else
                    gobjEJBDocumento.nidestado_documento = 0
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = 2 Or gEstadoDocumentoActual = 105 Then
                ' An update always leaves the document in state 2, so a state 105 document returns
                ' to state 2 and must be signed again.
                todoOk = actualizacionDeDocumento()
                If todoOk = True Then
                    gobjEJBDocumento.nidestado_documento = 2
                    gEstadoDocumentoActual = 2
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                End If
            End If

            ' The document is reloaded by its nid after either path, so the form shows what the
            ' server stored.
            obtenerDocumento(gobjEJBDocumento.nid)
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

        Else
            MsgBox("Debe llenar todos los campos " & Reporte)

        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Builds a new document from the one on screen: its data is shown first, then, with permission
    ''' 22, it is reset to state 101 with role 1 while the remaining fields are kept as the copy.
    ''' </summary>
    Public Sub Copiar()
        Dim todoOk As Boolean = True

        Try
            Call EnlazarControles()
            mostrarDatos(True)
            If validaPermisoDeCreacion(22) = True Then
                gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
                habilitaDeshabilitaControles(Me, True)
                gEstadoDocumentoActual = 101
                txtEmisor.Text = PAR_ValidaUsuario.NUsuario
                txtEstado.Text = "Nuevo"
                txtCodigo.Text = "En Elaboración"
                BarraSuperior1.tlbarBtnIzq.Visible = False
                BarraSuperior1.tlbarBtnDer.Visible = False
                pTipoRolDocumento = 1

                habilitarDeshabilitarCaptura()
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

                If PAR_ValidaUsuario.patente.Equals("N/D") = False Then
                End If

                ' Both dates restart at today; here the end date is limited to 15 days ahead.
                fechaInicio.Value = Date.Today
                fechaFin.Value = Date.Today
                fechaInicio.MinDate = Date.Today
                fechaFin.MinDate = Date.Today
                fechaFin.MaxDate = DateAdd(DateInterval.Day, 15, Date.Today)


                ' The customs reference and supervisor notes are not carried into the copy.
                txtReferenciaAduana.Clear()

                txtobservacionessupervisor.Clear()

                todoOk = True
            Else
                MsgBox("El Documento no debe ser creado por miembros de API")
                todoOk = False
            End If

        Catch oError As Exception
            ' Any exception during the copy is shown with a prompt to report it to the
            ' administrator.
            MessageBox.Show("COMUNICAR MENSAJE A ADMINISTRADOR:" & oError.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the report in memory and shows it in a preview window; any failure shows a single
    ''' generic message.
    ''' </summary>
    Public Sub imprimirDocumento()
        '//Creamos un nuevo objeto CrReporte

        Try
            Dim objFormaDeImpresion As MdlGeneralesEX.FormaDeImpresion = New MdlGeneralesEX.FormaDeImpresion
            Dim crNuevoReporte As CrReporte = New CrReporte

            crNuevoReporte.PrintOptions.PaperSize = PaperSize.PaperLetter
            crNuevoReporte.PrintOptions.PaperOrientation = PaperOrientation.Portrait
            ' The first subreport takes its rows from the vehicles control's dataset.
            crNuevoReporte.Subreports(0).SetDataSource(UcVehiculos1.Vehiculos1)

            PAR_DIRECTORIOROOT = System.Windows.Forms.Application.StartupPath

            ' Barcode data is generated into DS_Auxiliar1 before that dataset becomes the report's
            ' source.
            generarCodigoBarras(DS_Auxiliar1)

            crNuevoReporte.SetDataSource(DS_Auxiliar1)
            ' Accepting changes marks the dataset's rows as unchanged after the report has been
            ' given them.
            DS_Auxiliar1.AcceptChanges()
            crNuevoReporte.SetParameterValue("RecintoFiscalizado", gobjEJBDocumento.empresa_Solicitante.razon_Social)
            crNuevoReporte.SetParameterValue("FechaDeSolicitud", dtpFechaDeCreacion.Value)
            crNuevoReporte.SetParameterValue("ExpedienteFirma", firmaReportes())
            crNuevoReporte.SetParameterValue("codigoDocumentos", gobjEJBDocumento.codigo_de_documento)
            crNuevoReporte.SetParameterValue("fechaInicio", fechaInicio.Value)
            crNuevoReporte.SetParameterValue("fechaFin", fechaFin.Value)
            crNuevoReporte.SetParameterValue("tipoTramite", cmbTipoMovimiento.Text)
            ' The document id is wrapped in asterisks, the start and stop marks used by Code 39
            ' barcode text.
            crNuevoReporte.SetParameterValue("idDocumento", "*" & gobjEJBDocumento.nid & "*")

            crNuevoReporte.SetParameterValue("comentario1", txtDescripcion.Text)
            crNuevoReporte.SetParameterValue("comentario2", txtReferenciaAduana.Text)
            crNuevoReporte.SetParameterValue("comentario3", txtobservacionessupervisor.Text)
            crNuevoReporte.SetParameterValue("regla", cmbReglas.Text)

            objFormaDeImpresion.CrystalReportViewer1.ReportSource = crNuevoReporte
            ' This last setting wins, so the report opens in landscape although portrait was set
            ' first.
            crNuevoReporte.PrintOptions.PaperOrientation = PaperOrientation.Landscape
            objFormaDeImpresion.Show()


        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
    End Sub
    ''' <summary>
    ''' The document is updated first; RechazarDocumento then sets the state, and the form is
    ''' reloaded as rejected only if the state became 1.
    ''' </summary>
    Public Sub Rechazar()
        If actualizacionDeDocumento() Then
            RechazarDocumento()
            If gEstadoDocumentoActual = 1 Then
                habilitarDeshabilitarCaptura()
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                txtEstado.Text = "Rechazado"
            End If
        Else
            MessageBox.Show("Error el documento no puede ser actualizado")
        End If
        ' Buttons are refreshed on every path, including a failed update.
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub
#End Region

#Region "Eventos"

    ''' <summary>
    ''' Each toolbar event forwards to one of the procedures above.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click
    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click
        Copiar()
    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click

    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click

    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click

    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

#End Region

End Class
