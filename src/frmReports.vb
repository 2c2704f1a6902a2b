''' <summary>
''' Form that, on load, reads CynovikDiscMatrix from the XML file path in settings, then refreshes
''' ReportViewer1.
''' </summary>
Public Class frmReports

    Private Sub frmReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.CynovikDiscMatrix.ReadXml(My.Settings.DiscMatrixFile)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
