' Stand-in for the customs EDI catalog web service WSEDIV2Catalogos: the scheduled vessels come
' from the data file datos/buques_programados.xml shipped with the stand-in.
Imports System.IO
Imports System.Xml.Linq

Namespace WSEDIV2Catalogos

    Public Class Programados
        Public viaje As String
        Public registro As String
        Public nombuque As String
        Public feta As String
    End Class

    Public Class WSEDIV2CatalogosService

        Public Function Programados() As Programados()
            Dim archivo As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos", "buques_programados.xml")
            Dim buques As New List(Of Programados)
            For Each b As XElement In XDocument.Load(archivo).Root.Elements("buque")
                Dim buque As New Programados
                buque.viaje = b.@viaje
                buque.registro = b.@registro
                buque.nombuque = b.@nombuque
                buque.feta = b.@feta
                buques.Add(buque)
            Next
            Return buques.ToArray()
        End Function

        ''' <summary>"V": the scheduled vessel of that voyage; Nothing when there is none.</summary>
        Public Function buquesProgramadosPorBuque(ByVal viaje As String, ByVal tipo As String) As Programados()
            Dim encontrados As Programados() = Array.FindAll(Programados(), Function(b) tipo = "V" AndAlso b.viaje = viaje)
            Return If(encontrados.Length = 0, Nothing, encontrados)
        End Function

    End Class

End Namespace
