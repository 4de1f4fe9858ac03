' Builds, sends and reloads a customs dispatch document, and keeps the dispatch grid's voyages and
' the operation dates consistent while the user edits them. CrearDocumento collects the header,
' the vehicle list and one dispatch line per grid row into a single customs record in the shared
' gobjEJBDocumento. It sends that record to the web service and then stores the attached files.
' obtenerDocumento does the reverse: it replaces gobjEJBDocumento with the stored document and
' fills the controls, the RelacionDespacho table, the vehicles and the attachments from it. Before
' each service call, the shared PAR_ClsValidaUsuario is refreshed from PAR_ValidaUsuario. Load
' binds the catalogs and sets gTipoDocumento, which the creation and the document search both read
' later.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales

Partial Public Class DocumentoDespachoXDistinto
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    ''' <summary>
    ''' Returns True only when a document id was obtained and every step through the file storage
    ''' finished without an exception. Any exception gives False with no message, for example a grid
    ''' cell whose value is Nothing failing at .ToString. The service call comes before file
    ''' storage, so a failure while storing files returns False after the record was already sent.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        CrearDocumento = False
        Dim buqueProgramado As String = ""
        Dim i As Integer = 0, j As Integer = 0
        Try
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")

            Call MyBase.obtenerCodigoDeDocumento("9")
            Call Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            ' An empty nid after the two calls above means no document id was obtained; the form
            ' state becomes edoNulo and nothing is sent.
            If gobjEJBDocumento.nid <> "" Then
                ' Exactly one customs record is built; index 0 is the one sent below and the one
                ' obtenerDocumento reads back.
                Dim ClsAduanaMultiple(0) As WSEDIV2ControlEJB.ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple = ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0) = New WSEDIV2ControlEJB.ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtDescripcion.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).regla_para_despacho = cmbReglas.Text

                ' Val turns the hidden entry-document id into a number. That field is cleared
                ' whenever the movement is not "Salida", so in that case 0 is sent.
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = Val(txtNidDocEntrada.Text)
                gobjEJBDocumento.documentoAduanaMultiple(0).nidtiporegladespacho = cmbReglas.Value

                ' The array is declared with upper bound Cuantos - 1, so with no vehicles it is an
                ' empty array rather than Nothing, and the loop is skipped.
                Dim clsAduanaVeh(UcVehiculos1.Cuantos - 1) As WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos = clsAduanaVeh
                If UcVehiculos1.Cuantos > 0 Then
                    For i = 0 To UcVehiculos1.Cuantos - 1
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i) = New WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).placa_de_Vehiculo = UcVehiculos1.Placa(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).marca_de_Vehiculo = UcVehiculos1.Marca(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).modelo_de_Vehiculo = UcVehiculos1.Modelo(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(i)
                    Next i
                End If

                Dim cuantosRegistros As Int32
                cuantosRegistros = gridDetalle.Rows.Count
                ' The same sizing is used for the grid: one dispatch line per row, and zero rows
                ' give an empty array. Cells are read by column key, so a renamed grid column
                ' throws and the whole creation returns False.
                Dim clsAduanaMultipleDesp(cuantosRegistros - 1) As WSEDIV2ControlEJB.ClsAduanaMultipleDespacho
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho = clsAduanaMultipleDesp
                For j = 0 To cuantosRegistros - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j) = New WSEDIV2ControlEJB.ClsAduanaMultipleDespacho
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).cantidad = gridDetalle.Rows(j).Cells("Cantidad").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).nidembalaje = gridDetalle.Rows(j).Cells("UnidadMedida").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).descripcion = gridDetalle.Rows(j).Cells("Mercancia").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).dimensiones = gridDetalle.Rows(j).Cells("Caracteristicas").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).nidviaje = gridDetalle.Rows(j).Cells("Viaje").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).registrobuque = gridDetalle.Rows(j).Cells("RegistroBuque").Value.ToString
                    ' FechaArribo is formatted rather than converted with ToString, so it travels
                    ' in the same pattern as the header dates.
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).fechaarribo = Format(gridDetalle.Rows(j).Cells("FechaArribo").Value, "yyyy-MM-dd HH:mm:ss")
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).justificacion = gridDetalle.Rows(j).Cells("Justificacion").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).pedimento = gridDetalle.Rows(j).Cells("Pedimento").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).conocimiento = gridDetalle.Rows(j).Cells("ConocimientoMaritimo").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).nidempresa = PAR_ValidaUsuario.nidempresa
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).lugar_de_Despacho = gridDetalle.Rows(j).Cells("LugarDespacho").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).numeroserie = gridDetalle.Rows(j).Cells("Noserie").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(j).nidtipodespacho = "1"
                Next j

                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                Dim ClsCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim pCifrado As String = ""
                Dim pResult As String = ""

                ' The document id is encrypted with the CifradoDocumento key. obtenerDocumento
                ' encrypts with CifradoDocumentoPlaneacion for its own call.
                pCifrado = gobjEJBDocumento.nid.ToString
                ClsCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, pCifrado)


                'ENVIAR A MEDIANTE WS
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                ' PAR_ClsValidaUsuario is shared, so it is refreshed from the signed-in user right
                ' before the call that reads it.
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                ' Only record 0 is sent, together with the operation flag "I", the user and the
                ' encrypted id.
                pResult = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, ClsCifrado)

                'ALMACENAR LOS ARCHIVOS RELACIONADOS CON EL DOCUMENTO
                If UcArchivos1.Cuantos > 0 Then
                    ' Each attachment's Descripcion is passed as both the first and the third
                    ' argument, with "N" between them.
                    For i = 0 To UcArchivos1.Cuantos - 1
                        almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                    Next i
                End If
                Call ArchivosActualizaLista()

                CrearDocumento = True
            Else
                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.edoNulo
                CrearDocumento = False
            End If
            Return CrearDocumento

        Catch ex As Exception
            CrearDocumento = False
            Return CrearDocumento
        End Try


    End Function


    ''' <summary>
    ''' Both catalogs are read into the same DS_Auxiliar1 dataset, each adding its own table. Each
    ''' binding source is reset and pointed at its table before its combo is bound, so the combo
    ''' binds to rows that are already loaded. A missing XML file throws out of this method, which
    ''' has no handler of its own.
    ''' </summary>
    Private Sub EnlazarControles() Implements MdlGeneralesEX.MFB.EnlazarControles

        DS_Auxiliar1.ReadXml(Application.StartupPath + "\catalogos\recintos.xml")
        Me.RECINTOSBindingSource.ResetBindings(False)
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        comboRecintos.DataBind()

        DS_Auxiliar1.ReadXml(Application.StartupPath + "\catalogos\tipo_unidades.xml")
        unidadesBinding.ResetBindings(False)
        unidadesBinding.DataMember = "TIPO_UNIDADES"
        cmbUnidades.DataBind()

    End Sub


    ''' <summary>
    ''' Loads a stored document by id and fills the form from it. Any exception shows its message
    ''' and leaves the form filled only up to that point, for example a document without a customs
    ''' record at index 0, or a Nothing field reached by .ToString.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim ClsCifrado As New WSEDIV2ControlEJB.ClsCifrado

        Try
            ClsCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)
            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
            ' The reply replaces the shared gobjEJBDocumento, so later work on this form starts
            ' from the loaded document.
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, ClsCifrado)
            fechaInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            fechaFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            Dim pEstadoDocumento As mdlGenerales.enumEstadoDeDocumento = gobjEJBDocumento.estado_documento
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            ' This value is overwritten just below by referenciaAduana, which is the field
            ' CrearDocumento writes.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtDescripcion.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios



            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            cmbTipoMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento
            cmbReglas.Value = gobjEJBDocumento.documentoAduanaMultiple(0).nidtiporegladespacho

            Dim cuantosDespachos As Integer = 0
            ' The count is taken before the table is cleared, so a Nothing dispatch array throws
            ' here and the grid keeps its previous rows.
            cuantosDespachos = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho.Length
            Dim iDespachos As Integer = 0
            'Limpiar el binding
            Me.DS_Auxiliar1.Tables("RelacionDespacho").Clear()

            'Se usa el binding para el grid, se carga informacion al binding y de ahi se enlaza con el grid
            For iDespachos = 0 To cuantosDespachos - 1
                ' Arguments follow the column order of the typed RelacionDespacho table.
                ' nombre_de_buque and tipo_de_Embalaje are shown in the grid, but they are not
                ' among the cells CrearDocumento reads back.
                Me.DS_Auxiliar1.RelacionDespacho.AddRelacionDespachoRow(
                                                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).descripcion.ToString,
                                                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).cantidad.ToString,
                                                     gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).nidembalaje.ToString,
                                                      gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).dimensiones.ToString,
                                                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).nidviaje.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).nombre_de_buque.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).registrobuque.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).fechaarribo.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).justificacion.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).pedimento.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).conocimiento.ToString,
                                               gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).numeroserie.ToString,
                                               gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).lugar_de_Despacho.ToString,
                                                  gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleDespacho(iDespachos).tipo_de_Embalaje.ToString)


            Next iDespachos

            ' AcceptChanges marks the loaded rows as unchanged, so only later edits count as
            ' changes in the dataset.
            Me.DS_Auxiliar1.AcceptChanges()
            Me.RelacionDespachoBindingSource.DataSource = Me.DS_Auxiliar1.RelacionDespacho


            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            'Cargar de Informacion de los Vehiculos, y de los Archivos relacionados
            UcVehiculos1.AgregarVehiculos(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos)
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub


    Private Sub BarraSuperior1_ApiIncidencias_Click() Handles BarraSuperior1.ApiIncidencias_Click

    End Sub

    Private Sub buscarAgenteAduanal(ByVal pTipoManiobra As String)
        Dim pResultado As New Collection
        pResultado = mdlGenerales.busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", "CATALOGOS")

    End Sub

    Private Sub btnBuscarDocumento_Click(sender As Object, e As EventArgs) Handles btnBuscarDocumento.Click

        Dim pResultado As New Collection
        ' Searches documents through the web service, filtered by the current document type and
        ' the chosen movement type. The returned Collection is 1-based: item 1 is the id kept in
        ' the hidden field and item 2 is the code shown to the user.
        pResultado = mdlGenerales.busquedaEnCatalogo("EJBDocumentos", "WS", gTipoDocumento, cmbTipoMovimiento.Value, "DS_EDICONTROL", "B")
        ' A Nothing result changes nothing and shows no message; only an empty collection warns
        ' the user.
        If Not pResultado Is Nothing Then
            If pResultado.Count > 0 Then
                txtCodigoDocumentoEntrada.Text = pResultado(2)
                txtNidDocEntrada.Text = pResultado(1)

            Else
                MsgBox("No existen Documentos de Entrada")
            End If
        End If
    End Sub

    Private Sub cmbTipoMovimiento_SelectionChanged(sender As Object, e As EventArgs) Handles cmbTipoMovimiento.SelectionChanged
        ' The test compares the displayed text and is case-sensitive. Any movement other than
        ' "Salida" also clears the entry code and its hidden id.
        If cmbTipoMovimiento.Text.Equals("Salida") Then
            btnBuscarDocumento.Enabled = True
            txtCodigoDocumentoEntrada.Enabled = True
        Else
            btnBuscarDocumento.Enabled = False
            txtCodigoDocumentoEntrada.Enabled = False
            txtCodigoDocumentoEntrada.Text = ""
            txtNidDocEntrada.Text = ""
        End If
    End Sub

    Private Sub DocumentoDespachoXDistinto_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing reruns the parent's query; a form opened without a parent skips this step.
        If objParent IsNot Nothing Then
            objParent.Ejecutarconsulta()
        End If
    End Sub

    Private Sub DocumentoDespachoXDistinto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Controls are bound first, and the document type is set before any user action that reads
        ' it.
        EnlazarControles()
        gTipoDocumento = 22

    End Sub

    Private Sub btnBuscaViaje_Click(sender As Object, e As EventArgs)

        buscarTodosLosViajesWS()

    End Sub

    Private Sub buscarTodosLosViajesWS()
        Dim pResultado As New Collection
        ' The result positions used are 1 for the voyage, 3 for the ship name and 4 for the
        ' arrival date. Both branches write to the active row, so without an active row the cell
        ' access throws, and nothing here catches it.
        pResultado = mdlGenerales.busquedaEnCatalogo("BUQUESPROGRAMADOS_ATRACADOS", "WS", "", "", "CATALOGOS")
        If Not pResultado Is Nothing Then
            If pResultado.Count > 0 Then
                If pResultado(4).Equals("") Then
                    MessageBox.Show("Verifique la fecha de arribo...")
                    gridDetalle.ActiveRow.Cells("Viaje").Value = 0
                    gridDetalle.ActiveRow.Cells("NombreBuque").Value = ""
                    gridDetalle.ActiveRow.Cells("FechaArribo").Value = ""
                Else
                    ' Writing Viaje can raise AfterCellUpdate. For a voyage above 0, that handler
                    ' queries the service again and overwrites the name and date just written.
                    gridDetalle.ActiveRow.Cells("Viaje").Value = pResultado(1)
                    gridDetalle.ActiveRow.Cells("NombreBuque").Value = pResultado(3)
                    gridDetalle.ActiveRow.Cells("FechaArribo").Value = pResultado(4)
                End If

            End If
        End If
    End Sub

    Private Sub gridDetalle_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles gridDetalle.AfterCellUpdate
        Dim pviaje As String = ""
        ' Runs only while the grid allows updates. The column is matched by its header caption,
        ' not its key.
        If gridDetalle.DisplayLayout.Override.AllowUpdate <> Infragistics.Win.DefaultableBoolean.False Then
            If e.Cell.Column.Header.Caption.Equals("Viaje") Then
                ' A cleared voyage cell holds DBNull, which is not compared with 0 either.
                If Not e.Cell.Value Is Nothing AndAlso Not IsDBNull(e.Cell.Value) Then
                    ' Worked case: entering 0 skips validation. Entering a voyage the service does
                    ' not know shows the message and writes 0; that write re-enters this handler
                    ' but stops at this test, so it does not loop.
                    If e.Cell.Value > 0 Then
                        If validaExistenciaDeViaje(e.Cell.Value) = False Then
                            MsgBox("Verifique el Numero de Viaje...")
                            gridDetalle.ActiveRow.Cells("Viaje").Value = 0
                        End If
                    End If
                End If


            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the service returns an array and its first element's ship name and
    ''' arrival date were written to the active row. An empty array fails at index 0; that and any
    ''' other exception are swallowed and give False.
    ''' </summary>
    Private Function validaExistenciaDeViaje(ByVal pViaje As Decimal) As Boolean
        Dim pBoolean As Boolean = False
        Try

            Dim buque As WSEDIV2Catalogos.Programados()
            ' The decimal voyage number is sent as text together with the "V" flag.
            buque = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(pViaje.ToString, "V")

            If Not buque Is Nothing Then
                gridDetalle.ActiveRow.Cells("NombreBuque").Value = buque(0).nombuque
                gridDetalle.ActiveRow.Cells("FechaArribo").Value = buque(0).feta
                pBoolean = True
            End If

        Catch ex As Exception

        End Try

        Return pBoolean
    End Function
    ''' <summary>
    ''' Any cell button in the editable grid opens the ship search, because the button's column is
    ''' not checked; the results go to the active row.
    ''' </summary>
    Private Sub gridDetalle_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles gridDetalle.ClickCellButton
        If gridDetalle.DisplayLayout.Override.AllowUpdate <> Infragistics.Win.DefaultableBoolean.False Then
            buscarTodosLosViajesWS()
        End If

    End Sub

    Private Sub fechaInicio_AfterCloseUp(sender As Object, e As EventArgs) Handles fechaInicio.AfterCloseUp
        ' The end date may not precede the start. MinDate is only raised when the dropdown
        ' closes; ValueChanged lowers it when the start moves earlier.
        fechaFin.MinDate = fechaInicio.Value
        ' The value is assigned after MinDate is raised, so the new end never lies below the bound
        ' just set.
        fechaFin.Value = fechaInicio.Value
    End Sub

    Private Sub fechaInicio_TextChanged(sender As Object, e As EventArgs) Handles fechaInicio.TextChanged

    End Sub


    Private Sub txtCodigoDocumentoEntrada_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCodigoDocumentoEntrada.MouseDoubleClick
        ' A blank or whitespace-only code opens nothing.
        If txtCodigoDocumentoEntrada.Text.Trim.Length > 0 Then
            ' A new instance of this same form opens as an MDI child in consult state for the id
            ' held in txtNidDocEntrada. TopMost is set after Show so the new window stays above
            ' the others.
            Dim frmDespacho As New DocumentoDespachoXDistinto
            frmDespacho.MdiParent = FPrincipal
            frmDespacho.Init(mdlGenerales.enumEstadoDeDocumento.edoConsulta, mdlGenerales.enumTipoDocumento.tdCargaAutorizada, mdlGenerales.enumRolesUsuario.Cliente, txtNidDocEntrada.Text, Nothing, mdlGenerales.enumAccionesDeDocumento.accNinguna)
            frmDespacho.Show()
            frmDespacho.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Every change of the start date overwrites the end date, so the end must be chosen after the
    ''' start. A start outside the end's bounds moves that bound first.
    ''' </summary>
    Private Sub fechaInicio_ValueChanged(sender As Object, e As EventArgs) Handles fechaInicio.ValueChanged
        ' Worked case: if the new start is two days before the end's MinDate, MinDate drops by
        ' those two days. The end value assigned below then equals the new bound instead of
        ' falling outside the range.
        If fechaFin.MinDate > fechaInicio.Value Then fechaFin.MinDate = fechaInicio.Value
        If fechaFin.MaxDate < fechaInicio.Value Then fechaFin.MaxDate = fechaInicio.Value
        fechaFin.Value = fechaInicio.Value
    End Sub
End Class
