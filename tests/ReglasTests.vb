Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Xunit
Imports AduanaDespachoXDistinto.Tests.Ayudante

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class ReglasTests

    ''' <summary>
    ''' Looks the named control up anywhere in the form's control tree through Ctl and reads the
    ''' text the form's ErrorProvider attached to it. An empty string means that control carries no
    ''' error after the last save attempt.
    ''' </summary>
    Private Shared Function ErrorDe(ByVal f As AduanaDespachoXDistinto.DocumentoDespachoXDistinto, ByVal nombre As String) As String
        Return f.errorProviderForm.GetError(Ctl(Of Control)(f, nombre))
    End Function

    <Fact>
    Public Sub ValidaCamposMarcaEncabezadoPrimerRenglonFaltanteYDatosDeBuqueCompletos()
        Using a As New Ayudante
            Dim f = a.Abrir(enumAccionesDeDocumento.nuevo)
            ' Each save goes through the toolbar button's PerformClick, so the same handler as a
            ' user's click runs. The lambda lets every step below repeat it after changing data.
            Dim grabar = Sub() f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            AgregarRenglon(f, "MERCANCIA 1", 10, "1001")
            AgregarRenglon(f, "MERCANCIA 2", 20, "1002")
            ' Only the second row is emptied, and both Pedimento and NoSerie are blank. The grid
            ' error names Pedimento alone, so the check reports one missing field at a time.
            Dim segundo = Rejilla(f).Rows(1)
            segundo.Cells("Pedimento").Value = ""
            segundo.Cells("NoSerie").Value = ""
            grabar()
            Assert.Equal("Debe Seleccionar un tramite", ErrorDe(f, "cmbTipoMovimiento"))
            Assert.Equal("Debe Seleccionar una regla", ErrorDe(f, "cmbReglas"))
            Assert.Equal("Faltan datos en el campo: Pedimento", ErrorDe(f, "gridDetalle"))

            ' The combos are set with Decimal values, the same way Llenar sets them. After this
            ' the header errors clear and only grid checks remain.
            Ctl(Of UltraComboEditor)(f, "cmbTipoMovimiento").Value = 1D
            Ctl(Of UltraComboEditor)(f, "cmbReglas").Value = 1D
            segundo.Cells("Pedimento").Value = 3471555
            segundo.Cells("NoSerie").Value = "S-2"
            ' A Viaje of 0 counts as missing, just like an empty cell.
            segundo.Cells("Viaje").Value = 0
            grabar()
            Assert.Equal("", ErrorDe(f, "cmbTipoMovimiento"))
            Assert.Equal("Faltan datos en el campo: Viaje", ErrorDe(f, "gridDetalle"))

            ' With a nonzero voyage the row gets past Viaje, and the check moves on to
            ' FechaArribo.
            segundo.Cells("Viaje").Value = 1004
            grabar()
            Assert.Equal("Faltan datos en el campo: FechaArribo", ErrorDe(f, "gridDetalle"))

            ' Without any vessel data the row passes the check, but the document can't be created.
            For Each campo In New String() {"Viaje", "NombreBuque", "RegistroBuque", "FechaArribo"}
                ' All four vessel fields are cleared together, so the row holds no vessel data at
                ' all.
                segundo.Cells(campo).Value = ""
            Next
            grabar()
            Assert.Equal("", ErrorDe(f, "gridDetalle"))
            ' Index 3 assumes that each of the three earlier failed saves recorded exactly one
            ' dialog. This fourth dialog comes from the failed create, not from the field check.
            Assert.Equal("Problemas al Crear el Documento, Verifique el Numero de Viaje", a.Mensajes(3))
            ' The document stays in state 101, the state TrabajosTests shows for a new, unsaved
            ' document.
            Assert.Equal(101, CInt(f.gEstadoDocumentoActual))
        End Using
    End Sub

    <Fact>
    Public Sub CapturaSegunEstadoRolYEmpresa()
        Using a As New Ayudante
            ' Crear saves as the default login with rol 1. Reopening in state 2 as that same login
            ' keeps the header and grid editable, while txtReferenciaAduana stays disabled.
            Dim nid = a.Crear()
            Dim propio = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            Assert.False(Ctl(Of TextBox)(propio, "txtDescripcion").ReadOnly)
            Assert.False(Ctl(Of Control)(propio, "txtReferenciaAduana").Enabled)
            Assert.Equal(DefaultableBoolean.True, Rejilla(propio).DisplayLayout.Override.AllowUpdate)

            ' The same document opened by a different login with the same rol becomes read-only,
            ' and its grid refuses updates.
            a.Usuario("aortiz")
            Dim ajeno = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            Assert.True(Ctl(Of TextBox)(ajeno, "txtDescripcion").ReadOnly)
            Assert.True(Ctl(Of TextBox)(ajeno, "txtobservacionessupervisor").ReadOnly)
            Assert.Equal(DefaultableBoolean.False, Rejilla(ajeno).DisplayLayout.Override.AllowUpdate)
            Assert.False(ajeno.BarraSuperior1.tlbarBtnIzq.Enabled)

            a.Usuario("lramirez")
            ' With rol 5 only txtobservacionessupervisor opens for writing. With rol 4, below,
            ' only txtReferenciaAduana does, so each role writes its own field.
            Dim supervisor = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2, 5)
            Assert.False(Ctl(Of TextBox)(supervisor, "txtobservacionessupervisor").ReadOnly)
            Assert.True(Ctl(Of TextBox)(supervisor, "txtReferenciaAduana").ReadOnly)

            a.Usuario("rsoto")
            Dim aduana = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2, 4)
            Assert.False(Ctl(Of TextBox)(aduana, "txtReferenciaAduana").ReadOnly)
            Assert.True(Ctl(Of TextBox)(aduana, "txtobservacionessupervisor").ReadOnly)

            a.Usuario("jperez")
            ' Opening with the aprobar action approves the document during Init. The form is then
            ' closed, and the document is reopened in state 3, where nothing can be edited or
            ' saved.
            a.Abrir(enumAccionesDeDocumento.aprobar, nid, 2).Close()
            Dim aprobado = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 3)
            Assert.True(Ctl(Of TextBox)(aprobado, "txtDescripcion").ReadOnly)
            Assert.Equal(DefaultableBoolean.False, Rejilla(aprobado).DisplayLayout.Override.AllowUpdate)
            Assert.False(aprobado.BarraSuperior1.tlbarBtnGrabar.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirSeHabilitaHastaLaFechaDeInicio()
        Using a As New Ayudante
            Dim nid = a.Crear()
            a.Usuario("lramirez")
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2, 5)
            Assert.True(f.BarraSuperior1.tlbarBtnImpresion.Enabled)
            ' Setting the start to yesterday at 18:00 and calling habilitaImprimir directly turns
            ' printing off, because the start date has already passed.
            Ctl(Of UltraDateTimeEditor)(f, "fechaInicio").Value = Date.Today.AddDays(-1).AddHours(18)
            f.habilitaImprimir()
            Assert.False(f.BarraSuperior1.tlbarBtnImpresion.Enabled)

            ' The same document opened with rol 1 never has printing enabled.
            Dim nuevo = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2, 1)
            Assert.False(nuevo.BarraSuperior1.tlbarBtnImpresion.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarCambiosRechazadosPorElServicioNoAvisaActualizacion()
        Using a As New Ayudante
            Dim nid = a.Crear()
            Dim f = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            ' The state on the store changes under the open form, from 2 to 3. The save that
            ' follows records no dialog: neither the success message nor an error.
            EstadoEnServidor(nid, 3)
            f.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Empty(a.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub AprobarSeDetieneEnCadaPasoQueFalla()
        Using a As New Ayudante
            Dim incompleto = a.Abrir(enumAccionesDeDocumento.ninguno, a.Crear(), 2)
            ' Clearing the rule makes the document incomplete, so Aprobar stops at its first
            ' check.
            Ctl(Of UltraComboEditor)(incompleto, "cmbReglas").Value = Nothing
            incompleto.Aprobar()
            Assert.StartsWith("El documento debe estar completo", a.Mensajes.Last())

            Dim nid = a.Crear()
            Dim desactualizado = a.Abrir(enumAccionesDeDocumento.ninguno, nid, 2)
            ' The store now says state 3 while the form still holds state 2, so Aprobar fails at
            ' the update step done before signing.
            EstadoEnServidor(nid, 3)
            desactualizado.Aprobar()
            Assert.Equal("Error en la Actualización Antes del Firmado", a.Mensajes.Last())

            ' With this login the signing step fails during the aprobar action of Init.
            a.Usuario("pnava")
            Dim sinFirma = a.Abrir(enumAccionesDeDocumento.aprobar, a.Crear(), 2)
            Assert.Equal("Error al firmar digitalmente el documento", a.Mensajes.Last())

            a.Usuario("jperez")
            nid = a.Crear()
            ' State 105 is written to the store and also passed to Abrir, and the approval then
            ' stops at the flow change.
            EstadoEnServidor(nid, 105)
            Dim enCorreccion = a.Abrir(enumAccionesDeDocumento.aprobar, nid, 105)
            Assert.Equal("Problema con el Cambio de Flujo", a.Mensajes.Last())

            ' None of the four failed approvals leaves its form in state 3.
            For Each f In New AduanaDespachoXDistinto.DocumentoDespachoXDistinto() {incompleto, desactualizado, sinFirma, enCorreccion}
                Assert.NotEqual(3, CInt(f.gEstadoDocumentoActual))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ImprimirSinDocumentoGuardadoAvisaElProblema()
        Using a As New Ayudante
            ' With the default nid of 0 there is no saved document. The only dialog recorded is
            ' the print problem, and no FormaDeImpresion is opened.
            a.Abrir(enumAccionesDeDocumento.imprimir)
            Assert.Equal({"Problemas en la información de Impresión, Comunique a la API para verificar"}, a.Mensajes)
            Assert.Empty(Application.OpenForms.OfType(Of FormaDeImpresion)())
        End Using
    End Sub

End Class
