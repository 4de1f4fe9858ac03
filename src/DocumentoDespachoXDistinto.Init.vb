' Initializes the dispatch-by-different-place document form in one fixed sequence. It refreshes
' the message control and records the parent, state, type and role in shared fields. It loads the
' document when the state is not a draft, locks the controls, enables the buttons that fit the
' state, role and document, and sets the capture mode. It then optionally runs one starting
' action, and any exception in that sequence is reported with the document code.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Imports Infragistics.Win.UltraWinGrid

Partial Public Class DocumentoDespachoXDistinto
    Inherits MdlGeneralesEX.DefaultForm

    Public Sub Init(ByVal penumEstadoDoc As MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento, _
        ByVal pTipoDocumento As MdlGeneralesEX.mdlGenerales.enumTipoDocumento, _
        ByVal pTipoRolDocumento As MdlGeneralesEX.mdlGenerales.enumRolesUsuario, _
               Optional ByVal pObjDocumento As Integer = 0, _
                  Optional ByVal pParent As Object = Nothing, _
                   Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.ninguno)

        PAR_ControlMensajes = New MdlGeneralesEX.clControlMensajes
        ' The new instance is replaced by whatever ActualizaControlMensajes returns, so the field
        ' ends up holding that result.
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes

        objParent = pParent

        Me.Text = "Documento despacho por lugar distinto"

        Try

            mdlGenerales.limpiarControles(Me)

            'Variables block
            gEstadoDocumentoActual = penumEstadoDoc
            gobjParent = pParent
            ' Me. is needed because the parameter has the same name as the member; without it the
            ' parameter would be assigned to itself.
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento

            'deshabilita controles.

            If penumEstadoDoc = enumEstadoDeDocumento.borrador Then
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Else
                ' Both branches load the document, and only a zero identifier also calls
                ' mostrarDatos(True).
                If pObjDocumento = 0 Then
                    Me.obtenerDocumento(pObjDocumento)
                    Me.mostrarDatos(True)
                Else
                    Me.obtenerDocumento(pObjDocumento)
                End If
            End If
            ' This runs after loading, so the controls end up disabled in every state, drafts
            ' included.
            mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            habilitarDeshabilitarCaptura()

            ' This runs last, after the buttons and capture mode are set; ninguno and Buscar do
            ' nothing.
            Select Case penumAccionInicialDeDocumento
                Case mdlGenerales.enumAccionesDeDocumento.aprobar
                    Me.Aprobar()
                Case mdlGenerales.enumAccionesDeDocumento.autoasignar
                    Me.Autoasignar("", "")
                Case mdlGenerales.enumAccionesDeDocumento.copiar
                    Me.Copiar()
                Case mdlGenerales.enumAccionesDeDocumento.guardar
                    Me.Guardar()
                Case mdlGenerales.enumAccionesDeDocumento.imprimir
                    Me.imprimirDocumento()
                Case mdlGenerales.enumAccionesDeDocumento.mostrarIncidencias
                    mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case mdlGenerales.enumAccionesDeDocumento.nuevo
                    Me.Nuevo()
                Case mdlGenerales.enumAccionesDeDocumento.rechazar
                    Me.Rechazar()
                Case mdlGenerales.enumAccionesDeDocumento.ninguno

                Case mdlGenerales.enumAccionesDeDocumento.Buscar

            End Select

        Catch ex As Exception
            ' The message reads codigo_de_documento from gobjEJBDocumento as it stands when the
            ' failure occurs.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try

    End Sub

End Class
