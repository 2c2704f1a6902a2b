' Stand-in for Microsoft.Reporting.WinForms, the ReportViewer report renderer, which no package
' registry here serves. It holds only the members that frmReports uses. RefreshReport reads the
' report definition named by ReportEmbeddedResource from the program's assembly and shows, under
' DisplayName, one row for each row of the data source that the definition names, with the fields
' that the definition lists.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Private ReadOnly lblDisplayName As New Label With {.Dock = DockStyle.Top}
        Private ReadOnly grdReport As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(grdReport)
            Controls.Add(lblDisplayName)
        End Sub

        Public Sub RefreshReport()
            Dim definition As XDocument
            Using stream = GetType(ReportViewer).Assembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
                definition = XDocument.Load(stream)
            End Using
            lblDisplayName.Text = LocalReport.DisplayName
            grdReport.Columns.Clear()
            For Each dataSet In definition.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim source = LocalReport.DataSources.Find(Function(s) s.Name = dataSet.@Name)
                If source Is Nothing Then Continue For
                Dim fields = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "DataField").Select(Function(x) x.Value).ToList()
                For Each field In fields
                    grdReport.Columns.Add(field, field)
                Next
                For Each item In ListBindingHelper.GetList(source.Value)
                    Dim properties = ComponentModel.TypeDescriptor.GetProperties(item)
                    grdReport.Rows.Add(fields.Select(Function(field) properties(field).GetValue(item)).ToArray())
                Next
            Next
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property DisplayName As String
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
