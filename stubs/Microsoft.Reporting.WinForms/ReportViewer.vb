' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms): a report renderer is not
' rebuilt. RefreshReport reads the .rdlc at LocalReport.ReportPath and shows, in a grid, the rows of
' the data source whose name the .rdlc declares, with the .rdlc's fields as columns and the
' parameters' values above. A missing file, a data source not supplied under the declared name or a
' parameter the .rdlc does not declare shows as an error in the viewer instead.
Imports System.Collections.ObjectModel

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        ''' <summary>
        ''' Only the name-and-DataTable constructor is offered; the real ReportDataSource also has
        ''' constructors for other data objects such as a DataView or an IEnumerable.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataSourceValue As DataTable)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each parameter As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
                Me.Parameters.Add(parameter)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly header As New Label With {.Dock = DockStyle.Top, .AutoSize = True, .Padding = New Padding(6)}
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property DisplayMode As DisplayMode

        Public Sub New()
            Controls.Add(grid)
            Controls.Add(header)
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            ' The mode is only stored and the viewer keeps showing the same grid, whereas the real
            ' control switches to a print-layout page view.
            _DisplayMode = mode
        End Sub

        Public Sub RefreshReport()
            grid.DataSource = Nothing
            Try
                Dim report As XDocument = XDocument.Load(LocalReport.ReportPath)
                Dim declared = report.Descendants().Where(Function(x) x.Name.LocalName = "ReportParameter") _
                                     .Select(Function(x) CStr(x.Attribute("Name"))).ToList()
                For Each parameter As ReportParameter In LocalReport.Parameters
                    If Not declared.Contains(parameter.Name) Then
                        Throw New ArgumentException("The report parameter '" & parameter.Name & "' does not exist in the report.")
                    End If
                Next
                ' Only the first DataSet of the .rdlc is shown, and its layout, expressions,
                ' groups and totals are not evaluated; the real viewer renders every data region
                ' of the report.
                Dim dataSet As XElement = report.Descendants().First(Function(x) x.Name.LocalName = "DataSet")
                Dim dataSetName As String = CStr(dataSet.Attribute("Name"))
                Dim supplied As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = dataSetName)
                Dim source As DataTable = If(supplied Is Nothing, Nothing, TryCast(supplied.Value, DataTable))
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                End If
                grid.DataSource = ShowFields(dataSet, source)
                header.Text = String.Join("    ", LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value))
            Catch ex As Exception
                header.Text = "Error: " & ex.Message
            End Try
        End Sub

        ''' <summary>The source's rows as the .rdlc's fields: each field reads its DataField column.</summary>
        Private Shared Function ShowFields(ByVal dataSet As XElement, ByVal source As DataTable) As DataTable
            Dim rows As New DataTable(source.TableName)
            Dim fields = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "Field").ToList()
            Dim columns As New List(Of String)
            For Each field As XElement In fields
                Dim column As String = field.Elements().First(Function(x) x.Name.LocalName = "DataField").Value
                If Not source.Columns.Contains(column) Then
                    Throw New InvalidOperationException("The field '" & CStr(field.Attribute("Name")) & "' reads the column '" & column & "', which the data source does not have.")
                End If
                rows.Columns.Add(CStr(field.Attribute("Name")), source.Columns(column).DataType)
                columns.Add(column)
            Next
            For Each row As DataRow In source.Rows
                rows.Rows.Add(columns.Select(Function(c) row(c)).ToArray())
            Next
            Return rows
        End Function
    End Class
End Namespace
