' Host example: plays the part of the customs EDI system's main program, whose MDI window is
' FPrincipal. It signs a user in (sign-in stand-in), creates DocumentoDespachoXDistinto as an MDI
' child, calls Init with the action named on the command line and shows it.
'   HostEjemplo.exe [accion [nid estado [rol]]] [--usuario=login]
' accion: nuevo, guardar, aprobar, rechazar, copiar, imprimir, mostrarIncidencias, autoasignar,
' ninguno; without a nid the document is a new one (estado borrador).
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales

Public Class FPrincipalEjemplo
    Inherits Form

    ''' <summary>The main program runs its query of documents again when a document form closes.</summary>
    Public Sub Ejecutarconsulta()
        Console.WriteLine("Ejecutarconsulta: la consulta de documentos se ejecuta de nuevo")
    End Sub

    Public Shared Sub Main(ByVal args As String())
        Dim usuario As String = "jperez"
        Dim valores As New List(Of String)
        For Each argumento As String In args
            If argumento.StartsWith("--usuario=") Then usuario = argumento.Substring(10) Else valores.Add(argumento)
        Next
        Dim accion As enumAccionesDeDocumento = [Enum].Parse(GetType(enumAccionesDeDocumento), If(valores.Count > 0, valores(0), "ninguno"))
        Dim nid As Integer = If(valores.Count > 1, CInt(valores(1)), 0)
        Dim estado As enumEstadoDeDocumento = If(valores.Count > 2, CInt(valores(2)), enumEstadoDeDocumento.borrador)
        Dim rol As enumRolesUsuario = If(valores.Count > 3, CInt(valores(3)), enumRolesUsuario.Cliente)

        IniciarSesion(usuario)
        Dim principal As New FPrincipalEjemplo
        principal.Text = "Sistema EDI Aduanal - " & PAR_ValidaUsuario.NUsuario
        principal.IsMdiContainer = True
        principal.Size = New Size(1000, 700)
        FPrincipal = principal
        AddHandler principal.Shown, Sub()
                                        Dim documento As New AduanaDespachoXDistinto.DocumentoDespachoXDistinto
                                        documento.MdiParent = FPrincipal
                                        documento.Init(estado, enumTipoDocumento.tdCargaAutorizada, rol, nid, principal, accion)
                                        documento.Show()
                                    End Sub
        Application.Run(principal)
    End Sub

End Class
