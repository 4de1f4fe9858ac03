Imports System.IO
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Xunit
Imports AduanaDespachoXDistinto.Tests.Ayudante

''' <summary>One test a job of ../shared/JOBS.md, through the real form as the host joins it.</summary>
Public Class TrabajosTests

    ''' <summary>
    ''' Hoy is computed once, when the class loads, as yyMMdd. Codes are expected as "API-" &amp;
    ''' Hoy &amp; "-000n", where n counts the documents in the fresh store file that each Ayudante
    ''' creates.
    ''' </summary>
    Private Shared ReadOnly Hoy As String = Format(Now, "yyMMdd")

    <Fact>
    Public Sub AbrirLaFormaMuestraEncabezadoPeriodoPestanasYUnidades()
        Using a As New Ayudante
            ' Opening with no action and nid 0 shows an empty form, which is enough to check its
            ' static layout.
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno)
            Assert.Equal("Encabezado del Documento", Ctl(Of Control)(f, "grpEncabezado").Text)
            Assert.Equal("Tipo de Solicitud y Vigencia", Ctl(Of Control)(f, "GpoPeriodo").Text)
            Assert.True(f.BarraSuperior1.Visible)
            ' The tab captions are read in order, so index 2 is "Archivos". ArchivosAgregados
            ' relies on that index.
            Dim pestanas = Ctl(Of TabControl)(f, "UltraTabControl1").TabPages.Cast(Of TabPage)().Select(Function(p) p.Text)
            Assert.Equal(New String() {"Mercancía", "Seguimiento", "Archivos"}, pestanas.ToArray())
            ' The grid is reached through its DataGridView base to get the UnidadMedida combo
            ' column. The column's items are read late-bound through DisplayText.
            Dim unidades = CType(CType(Rejilla(f), DataGridView).Columns("UnidadMedida"), DataGridViewComboBoxColumn)
            Dim textos = CType(unidades.DataSource, IEnumerable).Cast(Of Object)().Select(Function(i) CStr(i.DisplayText)).ToList()
            Assert.Contains("KILOGRAMOS", textos)
            Assert.Contains("TARIMAS", textos)
        End Using
    End Sub

    <Fact>
    Public Sub NuevoDaUnDocumentoVacioYNiegaAMiembrosDeAPI()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            ' A new document starts in state 101, shows "Nuevo" and "En Elaboración", and shows
            ' the default login's full name as the issuer.
            Assert.Equal(101, CInt(f.gEstadoDocumentoActual))
            Assert.Equal("Nuevo", Ctl(Of Control)(f, "txtEstado").Text)
            Assert.Equal("En Elaboración", Ctl(Of Control)(f, "txtCodigo").Text)
            Assert.Equal("Juan Pérez López", Ctl(Of Control)(f, "txtEmisor").Text)
            Assert.True(Ctl(Of Control)(f, "txtDescripcion").Enabled)
            Dim inicio = Ctl(Of UltraDateTimeEditor)(f, "fechaInicio")
            ' The start date may fall from today to today plus 15 days, and the end date may not
            ' fall before today.
            Assert.Equal(Date.Today, inicio.MinDate)
            Assert.Equal(Date.Today.AddDays(15), inicio.MaxDate)
            Assert.Equal(Date.Today, Ctl(Of UltraDateTimeEditor)(f, "fechaFin").MinDate)

            a.Usuario("lramirez")
            ' After switching to another login, the Nuevo button is refused. Its dialog is the
            ' only message recorded, since opening with nuevo raised none.
            f.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Assert.Equal({"El Documento no debe ser creado por miembros de API"}, a.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarUnDocumentoNuevoLoCreaYLoRecarga()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            Llenar(f, 2)
            ' Llenar fills everything, and then one header combo is cleared. This yields both the
            ' general dialog and the per-control error.
            Ctl(Of UltraComboEditor)(f, "cmbTipoMovimiento").Value = Nothing
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Equal({"Debe llenar todos los campos "}, a.Mensajes)
            Assert.Equal("Debe Seleccionar un tramite", f.errorProviderForm.GetError(Ctl(Of Control)(f, "cmbTipoMovimiento")))

            ' Tipo value 2 shows as "Exportaciòn". AbrirUnDocumento shows that value 1, the one
            ' Llenar sets, shows as "Importaciòn".
            Ctl(Of UltraComboEditor)(f, "cmbTipoMovimiento").Value = 2D
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Equal("Documento creado con éxito, No olvide Firmar", a.Mensajes.Last())
            Assert.Equal(2, CInt(f.gEstadoDocumentoActual))
            ' This is the first document in this test's store, so it gets suffix 0001. After
            ' saving, the form reloads in state 2, "Creado".
            Assert.Equal("API-" & Hoy & "-0001", Ctl(Of Control)(f, "txtCodigo").Text)
            Assert.Equal("Creado", Ctl(Of Control)(f, "txtEstado").Text)
            Assert.Equal("Juan Pérez López", Ctl(Of Control)(f, "txtEmisor").Text)
            Assert.Equal("Exportaciòn", Ctl(Of Control)(f, "cmbTipoMovimiento").Text)
            Assert.Equal(2, Rejilla(f).Rows.Count)
            ' AgregarRenglon never sets NombreBuque, so this value comes from the voyage 1001 that
            ' Llenar typed into the first row.
            Assert.Equal("ESTRELLA DEL GOLFO", Rejilla(f).Rows(0).Cells("NombreBuque").Value)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarCambiosActualizaElDocumentoEnElServicio()
        Using a As New Ayudante
            Dim nid = a.Crear()
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            Ctl(Of Control)(f, "txtDescripcion").Text = "CAMBIO DE PATIO"
            ' Both the header and a grid cell change before the save. A second form then reads
            ' them back from the store, which shows the save wrote through to the service.
            Rejilla(f).Rows(1).Cells("LugarDespacho").Value = "PATIO 7"
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Equal({"Documento actualizado, No olvide Firmar"}, a.Mensajes)

            Dim otra = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            Assert.Equal("CAMBIO DE PATIO", Ctl(Of Control)(otra, "txtDescripcion").Text)
            Assert.Equal("PATIO 7", Rejilla(otra).Rows(1).Cells("LugarDespacho").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AprobarFirmaYPasaAlEstadoAprobado()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno, a.Crear(), 2)
            ' In state 2 the creator's form has the approve button enabled. Approving records no
            ' dialog, moves to state 3 and makes the header read-only.
            Assert.True(f.BarraSuperior1.tlbarBtnAprobar.Enabled)
            f.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Empty(a.Mensajes)
            Assert.Equal(3, CInt(f.gEstadoDocumentoActual))
            Assert.Equal("Aprobado", Ctl(Of Control)(f, "txtEstado").Text)
            Assert.True(CType(Ctl(Of Control)(f, "txtDescripcion"), TextBox).ReadOnly)
            ' firmaReportes returns the signature text, which begins with "Firmado por " and the
            ' signer's full name.
            Assert.StartsWith("Firmado por Juan Pérez López", f.firmaReportes())
        End Using
    End Sub

    <Fact>
    Public Sub RechazarMarcaElDocumentoRechazado()
        Using a As New Ayudante
            Dim nid = a.Crear()
            ' The rechazar action in Init moves the document to state 1, "Rechazado". Reopening
            ' from the store with state 1 shows the same state.
            Dim f = a.Abrir(enumAccionesDeDocumento.rechazar, nid, 2)
            Assert.Equal(1, CInt(f.gEstadoDocumentoActual))
            Assert.Equal("Rechazado", Ctl(Of Control)(f, "txtEstado").Text)
            Assert.Equal("Rechazado", Ctl(Of Control)(a.Abrir(enumAccionesDeDocumento.ninguno, nid, 1), "txtEstado").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopiarHaceUnDocumentoNuevoQueSeGuardaConSuPropioCodigo()
        Using a As New Ayudante
            Dim nid = a.Crear()
            a.Usuario("rsoto")
            Dim aduana = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2, 4)
            ' A login with rol 4 saves a customs reference on the original, which is later
            ' approved so that it can be copied from state 3.
            Ctl(Of Control)(aduana, "txtReferenciaAduana").Text = "REF-ADUANA"
            aduana.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            a.Usuario("jperez")
            a.Abrir(enumAccionesDeDocumento.aprobar, nid, 2)
            Dim f = a.Abrir(enumAccionesDeDocumento.copiar, nid, 3)
            ' The original keeps its reference, but the copy starts as a new document: state 101,
            ' an editable grid, no code, today's start date and an empty reference.
            Assert.Equal("REF-ADUANA", a.Abrir(enumAccionesDeDocumento.ninguno, nid, 3).gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana)
            Assert.Equal(101, CInt(f.gEstadoDocumentoActual))
            Assert.Equal(Infragistics.Win.DefaultableBoolean.True, Rejilla(f).DisplayLayout.Override.AllowUpdate)
            Assert.Equal("En Elaboración", Ctl(Of Control)(f, "txtCodigo").Text)
            Assert.Equal(Date.Today, CDate(Ctl(Of UltraDateTimeEditor)(f, "fechaInicio").Value).Date)
            Assert.Equal("", Ctl(Of Control)(f, "txtReferenciaAduana").Text)
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Equal("Documento creado con éxito, No olvide Firmar", a.Mensajes.Last())
            ' The copy is the second document in the same store, so it is saved with suffix 0002
            ' and its own nid.
            Assert.Equal("API-" & Hoy & "-0002", Ctl(Of Control)(f, "txtCodigo").Text)
            Assert.Equal(2, Rejilla(f).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirMuestraElReporteConSusParametrosYRenglones()
        Using a As New Ayudante
            Dim nid = a.Crear()
            a.Abrir(enumAccionesDeDocumento.aprobar, nid, 2).Close()
            ' Opening an approved document with imprimir shows exactly one FormaDeImpresion, which
            ' Single enforces.
            Dim f = a.Abrir(enumAccionesDeDocumento.imprimir, nid, 3)
            Dim impresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
            Dim texto = Textos(impresion)
            ' The print form's texts hold "name: value" pairs, and the id is wrapped in asterisks.
            ' The second row's goods and unit name show that the rows are printed too.
            Assert.Contains("codigoDocumentos: API-" & Hoy & "-0001", texto)
            Assert.Contains("idDocumento: *" & nid & "*", texto)
            Assert.Contains("regla: 2.1.1", texto)
            Assert.Contains("ExpedienteFirma: Firmado por Juan Pérez López", texto)
            Assert.Contains("Mercancia: MERCANCIA 2", texto)
            Assert.Contains("nombreUM: KILOGRAMOS", texto)
            Assert.Equal(1, ContarImagenes(impresion))
        End Using
    End Sub

    ''' <summary>
    ''' Counts the PictureBox controls in the whole tree, the control itself included, by adding its
    ''' own 0 or 1 to the sum over its children.
    ''' </summary>
    Private Shared Function ContarImagenes(ByVal control As Control) As Integer
        Return If(TypeOf control Is PictureBox, 1, 0) + control.Controls.Cast(Of Control)().Sum(Function(c) ContarImagenes(c))
    End Function

    <Fact>
    Public Sub AbrirUnDocumentoGuardadoLlenaLaForma()
        Using a As New Ayudante
            ' Crear(3) runs Llenar with three rows, where row i holds "MERCANCIA i" and quantity
            ' 10*i. So the row at index 2 has "MERCANCIA 3" and 30.
            Dim nid = a.Crear(3)
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            Assert.Equal("API-" & Hoy & "-0001", Ctl(Of Control)(f, "txtCodigo").Text)
            Assert.Equal("Creado", Ctl(Of Control)(f, "txtEstado").Text)
            ' Crear leaves tipo and regla at 1, which show as "Importaciòn" and "2.1.1".
            Assert.Equal("Importaciòn", Ctl(Of Control)(f, "cmbTipoMovimiento").Text)
            Assert.Equal("2.1.1", Ctl(Of Control)(f, "cmbReglas").Text)
            Assert.Equal("MERCANCIA PARA DESPACHO EN PATIO", Ctl(Of Control)(f, "txtDescripcion").Text)
            Assert.Equal(3, Rejilla(f).Rows.Count)
            Assert.Equal("MERCANCIA 3", Rejilla(f).Rows(2).Cells("Mercancia").Value)
            Assert.Equal(30D, Rejilla(f).Rows(2).Cells("Cantidad").Value)
            Assert.True(Ctl(Of Control)(f, "txtDescripcion").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BuscarViajeLlenaElRenglonActivoOAvisaSinFechaDeArribo()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            ' An empty voyage makes AgregarRenglon skip Viaje, so the row starts without vessel
            ' data.
            AgregarRenglon(f, "MERCANCIA", 5, "")
            Dim grid = Rejilla(f)
            ' For each call, elegir answers only the dialog that holds a DataGridView: it puts the
            ' current cell on row fila and closes with OK. Other dialogs get False, so the timer
            ' records and closes them. The button column is clicked on row 0 through
            ' OnCellContentClick. Responder is reset afterwards so later dialogs are recorded.
            Dim elegir = Sub(fila As Integer)
                             a.Responder = Function(d)
                                               Dim busqueda = d.Controls.OfType(Of DataGridView)().SingleOrDefault()
                                               If busqueda Is Nothing Then Return False
                                               busqueda.CurrentCell = busqueda.Rows(fila).Cells(0)
                                               d.DialogResult = DialogResult.OK
                                               Return True
                                           End Function
                             Dim boton = CType(grid, DataGridView).Columns("botonViaje").Index
                             Disparar(grid, "OnCellContentClick", New DataGridViewCellEventArgs(boton, 0))
                             a.Responder = Nothing
                         End Sub
            ' Picking search row 1 fills the active row's voyage, vessel name and arrival date
            ' together.
            elegir(1)
            Assert.Equal(1002D, grid.Rows(0).Cells("Viaje").Value)
            Assert.Equal("OCEAN BRIDGE", grid.Rows(0).Cells("NombreBuque").Value)
            Assert.Equal(#12/22/2026 2:30:00 PM#, grid.Rows(0).Cells("FechaArribo").Value)

            ' Picking search row 3 brings the arrival-date warning, and the row is reset to Viaje
            ' 0 with FechaArribo DBNull.
            elegir(3)
            Assert.Equal({"Verifique la fecha de arribo..."}, a.Mensajes)
            Assert.Equal(0D, grid.Rows(0).Cells("Viaje").Value)
            Assert.Equal(DBNull.Value, grid.Rows(0).Cells("FechaArribo").Value)
        End Using
    End Sub

    <Fact>
    Public Sub ViajeTecleadoLlenaElBuqueOAvisaSiNoExiste()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            ' A voyage typed into the cell fills the vessel name and arrival date, with no search
            ' dialog.
            AgregarRenglon(f, "MERCANCIA", 5, "1003")
            Dim renglon = Rejilla(f).Rows(0)
            Assert.Equal("NORDIC CARRIER", renglon.Cells("NombreBuque").Value)
            Assert.Equal(#1/5/2027 6:00:00 AM#, renglon.Cells("FechaArribo").Value)
            ' An unknown voyage records a warning and sets Viaje back to 0.
            renglon.Cells("Viaje").Value = 4242
            Assert.Equal({"Verifique el Numero de Viaje..."}, a.Mensajes)
            Assert.Equal(0D, renglon.Cells("Viaje").Value)
        End Using
    End Sub

    <Fact>
    Public Sub FechaInicioMueveLaFechaFinYSuLimiteAlCerrarse()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            Dim inicio = Ctl(Of UltraDateTimeEditor)(f, "fechaInicio")
            Dim fin = Ctl(Of UltraDateTimeEditor)(f, "fechaFin")
            ' Moving the start to today plus 5 moves the end to the same value at once. The end's
            ' MinDate still stays at today.
            inicio.Value = Date.Today.AddDays(5)
            Assert.Equal(Date.Today.AddDays(5), CDate(fin.Value))
            Assert.Equal(Date.Today, fin.MinDate)
            ' Only after the drop-down opens and closes does the end's MinDate follow the start.
            ' Both events are raised through the control's own On methods.
            Disparar(inicio, "OnDropDown", EventArgs.Empty)
            Disparar(inicio, "OnCloseUp", EventArgs.Empty)
            Assert.Equal(Date.Today.AddDays(5), fin.MinDate)
            ' Moving the start earlier, to today plus 2, still drags the end with it.
            inicio.Value = Date.Today.AddDays(2)
            Assert.Equal(Date.Today.AddDays(2), CDate(fin.Value))
            Dim nid = a.Crear()
            a.Abrir(enumAccionesDeDocumento.aprobar, nid, 2)
            Dim copia = a.Abrir(enumAccionesDeDocumento.copiar, nid, 3)
            ' The copy is given a start 16 days ahead, one day past the today-plus-15 limit
            ' asserted for new documents. The save stores it as both the start and the end.
            Ctl(Of UltraDateTimeEditor)(copia, "fechaInicio").Value = Date.Today.AddDays(16)
            copia.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            ' The copy's nid is read after the save and reopened, so the dates are checked as
            ' stored by the service.
            Dim guardada = a.Abrir(enumAccionesDeDocumento.ninguno, CInt(copia.gobjEJBDocumento.nid), 2).gobjEJBDocumento.documentoAduanaMultiple(0)
            Assert.Equal(Date.Today.AddDays(16), CDate(guardada.finicioOperacion))
            Assert.Equal(Date.Today.AddDays(16), CDate(guardada.ffinOperacion))
        End Using
    End Sub

    <Fact>
    Public Sub IncidenciasMuestraLaHistoriaDelDocumento()
        Using a As New Ayudante
            Dim nid = a.Crear()
            Dim historia As String = Nothing
            ' Captures the incidence dialog's texts and column 2 of its single grid. Returning
            ' False lets the timer still record and close the dialog.
            a.Responder = Function(d)
                              historia = Textos(d) & String.Join(vbLf, d.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
                              Return False
                          End Function
            a.Abrir(enumAccionesDeDocumento.mostrarIncidencias, nid, 2)
            Assert.Contains("Incidencias del documento API-" & Hoy & "-0001", historia)
            Assert.Contains("Despacho registrado", historia)
            Assert.Contains("Documento asignado a Juan Pérez López", historia)
        End Using
    End Sub

    <Fact>
    Public Sub AutoasignarDejaFueraDeAprobarAOtroUsuario()
        Using a As New Ayudante
            Dim nid = a.Crear()
            ' After a different login self-assigns the document, approval by the creator is
            ' refused with one dialog, and the state stays 2.
            a.Usuario("mgarcia")
            a.Abrir(enumAccionesDeDocumento.autoasignar, nid, 2)
            a.Usuario("jperez")
            Dim f = a.Abrir(enumAccionesDeDocumento.aprobar, nid, 2)
            Assert.Equal({"El documento esta siendo operado por otro usuario"}, a.Mensajes)
            Assert.Equal(2, CInt(f.gEstadoDocumentoActual))
        End Using
    End Sub

    <Fact>
    Public Sub CerrarAvisaAlPadreQueRepitaSuConsulta()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno)
            ' Closing through the toolbar disposes the form and makes one call to the host's
            ' Ejecutarconsulta, which Anfitrion counts.
            f.BarraSuperior1.tlbarBtnCerrar.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.Equal(1, a.Principal.Consultas)
        End Using
    End Sub

    <Fact>
    Public Sub ArchivosAgregadosSeGuardanConElDocumento()
        Using a As New Ayudante
            ' A unique name in the temp folder keeps the file from clashing with another run. Only
            ' its name is expected in the reloaded list.
            Dim archivo = Path.Combine(Path.GetTempPath(), "factura_" & Guid.NewGuid().ToString("N") & ".txt")
            File.WriteAllText(archivo, "FACTURA 881")
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            Llenar(f, 2)
            Dim archivos = Ctl(Of ucArchivos)(f, "UcArchivos1")
            ' The path goes into the control's single TextBox, the Archivos tab (index 2) is
            ' selected, and the control's single Button adds the file before the document is
            ' saved.
            archivos.Controls.OfType(Of TextBox)().Single().Text = archivo
            Ctl(Of TabControl)(f, "UltraTabControl1").SelectedIndex = 2
            archivos.Controls.OfType(Of Button)().Single().PerformClick()
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Dim otra = a.Abrir(enumAccionesDeDocumento.ninguno, CInt(f.gobjEJBDocumento.nid), 2)
            Dim lista = Ctl(Of ucArchivos)(otra, "UcArchivos1").Controls.OfType(Of ListView)().Single()
            Assert.Equal(Path.GetFileName(archivo), lista.Items.Cast(Of ListViewItem)().Single().Text)
            File.Delete(archivo)
        End Using
    End Sub

    <Fact>
    Public Sub VehiculosDelDocumentoSeReenvianYSeImprimen()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            Llenar(f, 2)
            ' A vehicle row goes straight into the control's first table, with five values of
            ' which the fourth is empty.
            Ctl(Of ucVehiculos)(f, "UcVehiculos1").Vehiculos1.Tables(0).Rows.Add("XY-1234", "KENWORTH", "T800", "", "30")
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Dim nid = CInt(f.gobjEJBDocumento.nid)
            ' The guardar action in Init saves the reopened document, which records the update
            ' message. The vehicle read back shows it was stored and reloaded.
            Dim otra = a.Abrir(enumAccionesDeDocumento.guardar, nid, 2)
            Assert.Equal("Documento actualizado, No olvide Firmar", a.Mensajes.Last())
            Dim vehiculos = Ctl(Of ucVehiculos)(otra, "UcVehiculos1")
            Assert.Equal(1, vehiculos.Cuantos())
            Assert.Equal("KENWORTH", vehiculos.Marca(0))
            ' Printing this document puts the vehicle's plate into the print form's texts.
            otra.imprimirDocumento()
            Assert.Contains("Placa: XY-1234", Textos(Application.OpenForms.OfType(Of FormaDeImpresion)().Single()))
        End Using
    End Sub

    <Fact>
    Public Sub DocumentoDeEntradaSeBuscaYSeAbreEnConsulta()
        Using a As New Ayudante
            Dim nid = a.Crear()
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            Llenar(f, 1)
            ' Every dialog is accepted with OK, so the search keeps its default selection. The
            ' only document in the store is the one just created.
            a.Responder = Function(d)
                              d.DialogResult = DialogResult.OK
                              Return True
                          End Function
            Disparar(Ctl(Of Control)(f, "btnBuscarDocumento"), "OnClick", EventArgs.Empty)
            a.Responder = Nothing
            Dim entrada = Ctl(Of Control)(f, "txtCodigoDocumentoEntrada")
            Assert.Equal("API-" & Hoy & "-0001", entrada.Text)
            Assert.Equal(CStr(nid), Ctl(Of Control)(f, "txtNidDocEntrada").Text)
            ' A double click on the entry code opens a second instance of the form in
            ' consultation, with the description disabled.
            Disparar(entrada, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
            Dim consulta = Application.OpenForms.OfType(Of AduanaDespachoXDistinto.DocumentoDespachoXDistinto)().Last()
            Assert.NotSame(f, consulta)
            Assert.Equal("API-" & Hoy & "-0001", Ctl(Of Control)(consulta, "txtCodigo").Text)
            Assert.False(Ctl(Of Control)(consulta, "txtDescripcion").Enabled)
            ' Saving the new document writes the entry document's nid. The check reads the last
            ' niddocumentoEntrada element in the store file.
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Dim almacen = System.Xml.Linq.XDocument.Load(WSEDIV2ControlEJB.WSEDIV2ControlEJBService.ArchivoDeDatos)
            Assert.Equal(CStr(nid), almacen.Descendants("niddocumentoEntrada").Last().Value)
        End Using
    End Sub

End Class
