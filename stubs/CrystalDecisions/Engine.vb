' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine and CrystalDecisions.Shared):
' a plain report holder written from this project's callers, not the vendor's engine. A report
' declares its parameters, subreports and printed tables through the overridable properties below.
Namespace CrystalDecisions.Shared
    Public Enum PaperSize
        PaperLetter
    End Enum

    Public Enum PaperOrientation
        Portrait
        Landscape
    End Enum
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class PrintOptions
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize
        Public Property PaperOrientation As CrystalDecisions.Shared.PaperOrientation
    End Class

    ''' <summary>A report: its data source, parameter values, subreports and print options.</summary>
    Public Class ReportDocument
        Private ReadOnly values As New Dictionary(Of String, Object)
        Private subs As List(Of ReportDocument)

        ''' <summary>The parameters the report defines; SetParameterValue refuses any other name.</summary>
        Public Overridable ReadOnly Property ParameterNames As String()
            Get
                Return New String() {}
            End Get
        End Property

        ''' <summary>The names of the report's subreports, in order.</summary>
        Public Overridable ReadOnly Property SubreportNames As String()
            Get
                Return New String() {}
            End Get
        End Property

        ''' <summary>The tables of the data source that the report prints; Nothing prints them all.</summary>
        Public Overridable ReadOnly Property TableNames As String()
            Get
                Return Nothing
            End Get
        End Property

        Public Property Name As String
        Public ReadOnly Property DataSource As DataSet
        Public ReadOnly Property PrintOptions As New PrintOptions

        Public ReadOnly Property Subreports As List(Of ReportDocument)
            Get
                If subs Is Nothing Then subs = SubreportNames.Select(Function(n) New ReportDocument With {.Name = n}).ToList()
                Return subs
            End Get
        End Property

        Public Sub SetDataSource(dataSet As DataSet)
            _DataSource = dataSet
        End Sub

        ''' <summary>Sets a parameter's value; throws ArgumentException if the report does not define it.</summary>
        Public Sub SetParameterValue(name As String, val As Object)
            If Array.IndexOf(ParameterNames, name) < 0 Then
                Throw New ArgumentException("The report defines no parameter named '" & name & "'.", NameOf(name))
            End If
            values(name) = val
        End Sub

        Friend Function ParameterValue(name As String) As Object
            Dim val As Object = Nothing
            values.TryGetValue(name, val)
            Return val
        End Function
    End Class

    ''' <summary>Base of the classes the report designer generates.</summary>
    Public Class ReportClass
        Inherits ReportDocument
        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class
End Namespace
