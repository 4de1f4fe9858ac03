' Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms): a viewer written from this
' project's callers, not the vendor's. It shows the report plainly: the parameter values, then
' the rows of the printed tables and of each subreport's; a Byte() value holding an image is
' shown as a picture.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits Control

        Private ReadOnly page As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True,
            .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.White}
        Private source As Object

        Public Sub New()
            Controls.Add(page)
        End Sub

        ''' <summary>The report shown; it is laid out when set.</summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                page.Controls.Clear()
                ' A value that is not a ReportDocument, such as the path of a report file, which
                ' Crystal's viewer would open, leaves the page empty in this stub.
                Dim report = TryCast(value, ReportDocument)
                If report IsNot Nothing Then AddReport(report, 0)
            End Set
        End Property

        Private Sub AddReport(report As ReportDocument, indent As Integer)
            Dim title = If(report.Name, TryCast(report, ReportClass)?.ResourceName)
            AddLine(If(title, report.GetType().Name), indent, True)
            For Each p In report.ParameterNames
                AddLine(p & ": " & Plain(report.ParameterValue(p)), indent, False)
            Next
            If report.DataSource IsNot Nothing Then
                For Each table As DataTable In report.DataSource.Tables
                    If report.TableNames Is Nothing OrElse Array.IndexOf(report.TableNames, table.TableName) >= 0 Then
                        AddLine(table.TableName & " (" & table.Rows.Count & ")", indent, True)
                        For Each row As DataRow In table.Rows
                            If row.RowState <> DataRowState.Deleted Then AddRow(row, indent + 16)
                        Next
                    End If
                Next
            End If
            For Each s In report.Subreports
                AddReport(s, indent + 24)
            Next
        End Sub

        Private Sub AddRow(row As DataRow, indent As Integer)
            Dim parts As New List(Of String)
            For Each col As DataColumn In row.Table.Columns
                Dim bytes = TryCast(row(col), Byte())
                If bytes Is Nothing Then
                    parts.Add(col.ColumnName & ": " & Plain(row(col)))
                Else
                    Try
                        Using ms As New MemoryStream(bytes), img = Image.FromStream(ms)
                            page.Controls.Add(New PictureBox With {.Image = New Bitmap(img), .SizeMode = PictureBoxSizeMode.AutoSize,
                                .Margin = New Padding(indent, 2, 2, 2)})
                        End Using
                    Catch ex As ArgumentException
                        parts.Add(col.ColumnName & ": (" & bytes.Length & " bytes)")
                    End Try
                End If
            Next
            If parts.Count > 0 Then AddLine(String.Join("   ", parts), indent, False)
        End Sub

        Private Sub AddLine(line As String, indent As Integer, bold As Boolean)
            page.Controls.Add(New Label With {.Text = line, .AutoSize = True, .MaximumSize = New Size(1100 - indent, 0),
                .Margin = New Padding(indent, If(bold, 8, 1), 2, 1), .Font = New Font(Font, If(bold, FontStyle.Bold, FontStyle.Regular))})
        End Sub

        Private Shared Function Plain(val As Object) As String
            Return If(val Is Nothing OrElse TypeOf val Is DBNull, "", val.ToString())
        End Function
    End Class
End Namespace
