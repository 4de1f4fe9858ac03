' Stand-in for the user controls, the print form and the small classes of the shared framework
' library MdlGeneralesEX: ucArchivos (attachments), ucVehiculos (vehicles), FormaDeImpresion,
' and clControlMensajes.
Imports System.IO

''' <summary>The encoding keys and the answer that means yes, from the service.</summary>
Public Class clControlMensajes
    Public CifradoDocumento As String
    Public CifradoDocumentoPlaneacion As String
    Public RespuestaCorrecta As Boolean = True

    Public Function ActualizaControlMensajes() As clControlMensajes
        Dim claves As WSEDIV2ControlEJB.AlmacenEDI = WS_WSEDIV2ControlEJB.ControlMensajes()
        Dim control As New clControlMensajes
        control.CifradoDocumento = claves.CifradoDocumento
        control.CifradoDocumentoPlaneacion = claves.CifradoDocumentoPlaneacion
        Return control
    End Function
End Class

''' <summary>The form that shows a report in its viewer.</summary>
Public Class FormaDeImpresion
    Inherits Form
    Public CrystalReportViewer1 As New CrystalDecisions.Windows.Forms.CrystalReportViewer

    Public Sub New()
        Text = "Impresión"
        Size = New Size(900, 700)
        CrystalReportViewer1.Dock = DockStyle.Fill
        Controls.Add(CrystalReportViewer1)
    End Sub
End Class

''' <summary>
''' The attachments of a document: the stored ones, and the files the user adds (a path typed in,
''' or chosen in a file dialog when none is typed) until they are stored.
''' </summary>
Public Class ucArchivos
    Inherits UserControl
    Private lista As New ListView
    Private txtArchivo As New TextBox
    Private WithEvents btnAgregar As New Button
    Private nuevos As New List(Of String)

    Public Sub New()
        lista.View = View.Details
        lista.Columns.Add("Archivo", 200)
        lista.Columns.Add("Descripción", 380)
        lista.Dock = DockStyle.Fill
        txtArchivo.Dock = DockStyle.Bottom
        btnAgregar.Text = "Agregar archivo"
        btnAgregar.Dock = DockStyle.Bottom
        Controls.AddRange(New Control() {lista, txtArchivo, btnAgregar})
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAgregar.Click
        If txtArchivo.Text = "" Then
            Using dialogo As New OpenFileDialog
                If dialogo.ShowDialog() = DialogResult.OK Then txtArchivo.Text = dialogo.FileName
            End Using
        End If
        If File.Exists(txtArchivo.Text) Then
            nuevos.Add(txtArchivo.Text)
            lista.Items.Add(Path.GetFileName(txtArchivo.Text)).SubItems.Add("Por almacenar")
        End If
        txtArchivo.Text = ""
    End Sub

    ''' <summary>How many added files wait to be stored.</summary>
    Public Function Cuantos() As Integer
        Return nuevos.Count
    End Function

    Public Function Descripcion(ByVal i As Integer) As String
        Return nuevos(i)
    End Function

    ''' <summary>Lists the document's stored attachments.</summary>
    Public Sub agregarArchivos(ByVal archivos As WSEDIV2ControlEJB.ClsArchivo())
        nuevos.Clear()
        lista.Items.Clear()
        If archivos Is Nothing Then Return
        For Each archivo As WSEDIV2ControlEJB.ClsArchivo In archivos
            lista.Items.Add(archivo.nombre).SubItems.Add(archivo.descripcion)
        Next
    End Sub

    Public Sub paraVisualizar()
        txtArchivo.Enabled = False
        btnAgregar.Enabled = False
    End Sub
End Class

''' <summary>The vehicles of a document; Vehiculos1 feeds the print subreport.</summary>
Public Class ucVehiculos
    Inherits UserControl
    Public Vehiculos1 As New DataSet("Vehiculos")
    Private tabla As DataTable = Vehiculos1.Tables.Add("vehiculos")
    Private rejilla As New DataGridView

    Public Sub New()
        For Each columna As String In New String() {"Placa", "Marca", "Modelo", "Serie", "Toneladas"}
            tabla.Columns.Add(columna)
        Next
        rejilla.Dock = DockStyle.Fill
        rejilla.DataSource = tabla
        Controls.Add(rejilla)
    End Sub

    Public Function Cuantos() As Integer
        Return tabla.Rows.Count
    End Function

    Public Function Placa(ByVal i As Integer) As String
        Return tabla.Rows(i)("Placa").ToString()
    End Function

    Public Function Marca(ByVal i As Integer) As String
        Return tabla.Rows(i)("Marca").ToString()
    End Function

    Public Function Modelo(ByVal i As Integer) As String
        Return tabla.Rows(i)("Modelo").ToString()
    End Function

    Public Function toneladas(ByVal i As Integer) As String
        Return tabla.Rows(i)("Toneladas").ToString()
    End Function

    Public Sub AgregarVehiculos(ByVal vehiculos As WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos())
        tabla.Clear()
        If vehiculos Is Nothing Then Return
        For Each v As WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos In vehiculos
            tabla.Rows.Add(v.placa_de_Vehiculo, v.marca_de_Vehiculo, v.modelo_de_Vehiculo, "", v.vehiculos_de_cargaPesada)
        Next
    End Sub

    Public Sub paraVisualizar()
        rejilla.ReadOnly = True
    End Sub
End Class
