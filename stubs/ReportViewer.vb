' Stand-in for the report viewer control Microsoft.Reporting.WinForms (no ReportViewer package is served
' here). It does not lay out or print RDLC: RefreshReport reads the report definition at ReportPath and,
' for each DataSet that it declares, shows the rows of the data source of the same name under that
' DataSet's fields in a grid. A missing data source, or a definition that can't be read, is shown as a
' message in the viewer's area instead.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Microsoft.Reporting.WinForms
    Public Enum DisplayMode
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        ' A DataTable, a BindingSource or any other list.
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True,
            .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

        Public Sub New()
            Controls.Add(pages)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport

        ' Drops the report, its path and its data sources.
        Public Sub Reset()
            _LocalReport = New LocalReport
        End Sub

        ' The grids have one layout, whatever the mode.
        Public Sub SetDisplayMode(ByVal value As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            pages.Controls.Clear()
            Dim definition As XDocument
            Try
                definition = XDocument.Load(LocalReport.ReportPath)
            Catch ex As Exception
                ShowMessage("ReportMessage", "The report definition could not be read. " & ex.Message)
                Return
            End Try
            For Each dataSet In definition.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim name As String = dataSet.Attribute("Name").Value
                Dim source = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = name)
                If source Is Nothing Then
                    ShowMessage(name, "No data source was given for the data set '" & name & "'.")
                Else
                    pages.Controls.Add(New Label With {.Text = name, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold)})
                    pages.Controls.Add(MakeGrid(name, dataSet, source.Value))
                End If
            Next
        End Sub

        Private Sub ShowMessage(ByVal name As String, ByVal text As String)
            pages.Controls.Add(New Label With {.Name = name, .Text = text, .AutoSize = True, .ForeColor = Color.DarkRed})
        End Sub

        ' One column per Field of the data set, filled from the source's column named by its DataField.
        Private Function MakeGrid(ByVal name As String, ByVal dataSet As XElement, ByVal value As Object) As DataGridView
            Dim fields = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "Field").ToList()
            Dim rows As IList = ListBindingHelper.GetList(value)
            Dim properties As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(value)
            Dim columns = fields.Select(Function(f) properties.Find(f.Elements().First(Function(x) x.Name.LocalName = "DataField").Value, True)).ToList()
            Dim grid As New DataGridView With {.Name = name, .ReadOnly = True, .AllowUserToAddRows = False,
                .RowHeadersVisible = False, .Width = Math.Max(pages.ClientSize.Width - 25, 200)}
            For Each field In fields
                grid.Columns.Add(field.Attribute("Name").Value, field.Attribute("Name").Value)
            Next
            For Each item In rows
                grid.Rows.Add(columns.Select(Function(c) c?.GetValue(item)).ToArray())
            Next
            grid.Height = grid.ColumnHeadersHeight + grid.RowTemplate.Height * (rows.Count + 1)
            Return grid
        End Function
    End Class
End Namespace
