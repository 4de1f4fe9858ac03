' The project's report CrReporte, in the form of the class the report designer generates, in its
' plainest working form (no .rpt file): its parameters, its vehicles subreport and the tables it
' prints are declared to the report engine by the overrides at the end.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

Public Class CrReporte
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CrReporte.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "AduanaDespachoXDistinto.CrReporte.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides ReadOnly Property ParameterNames() As String()
        Get
            Return New String() {"RecintoFiscalizado", "FechaDeSolicitud", "ExpedienteFirma", "codigoDocumentos",
                "fechaInicio", "fechaFin", "tipoTramite", "idDocumento", "comentario1", "comentario2", "comentario3", "regla"}
        End Get
    End Property

    ' Subreport 0 prints the vehicles.
    Public Overrides ReadOnly Property SubreportNames() As String()
        Get
            Return New String() {"Vehiculos"}
        End Get
    End Property

    ' Of DS_Auxiliar, the report prints the goods and the barcode.
    Public Overrides ReadOnly Property TableNames() As String()
        Get
            Return New String() {"RelacionDespacho", "CODEBAR"}
        End Get
    End Property
End Class
