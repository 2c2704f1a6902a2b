' Loads the discount matrix XML from the configured folder into a dataset when the form opens,
' lets the user edit it in a bound grid, and writes it back on save. A missing file is skipped,
' and a read failure is logged rather than raised. The form also fills text boxes from file and
' folder pickers, and opens the reports form.
Imports System.IO

Public Class frmAmendDiscounts

    ''' <summary>
    ''' Built once per form instance from ConfigPath, so editing txtConfigPath here does not move
    ''' it.
    ''' </summary>
    Dim DataFilename As String = My.Settings.ConfigPath & "\" & "CynovikDiscMatrix.XML"

    Private Sub frmAmendDiscounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Populate Dataset from Discount matrix file
        If File.Exists(DataFilename) Then
            Try
                ' IgnoreSchema reads rows into the dataset's existing tables, dropping any data
                ' that does not fit them.
                CynovikDiscMatrix.ReadXml(DataFilename, XmlReadMode.IgnoreSchema)
            Catch ex As Exception
                ' Logs the inner exception when present, otherwise the whole one, and the form
                ' still opens.
                My.Application.Log.WriteEntry("Unable to read XML file " & DataFilename & vbNewLine & If(ex.InnerException IsNot Nothing, ex.InnerException.ToString, ex.ToString))
            End Try
        End If

    End Sub

    Private Sub DiscountMatrixBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountMatrixBindingNavigatorSaveItem.Click
        ' Both EndEdit calls commit the cell being edited, so it is not left out of the file.
        DiscountMatrixDataGridView.EndEdit()
        DiscountMatrixBindingSource.EndEdit()
        ' Written with its schema, since InitData reads the schema first. The export and the report
        ' read the matrix under DiscMatrixFile, so that is pointed at the file written.
        CynovikDiscMatrix.WriteXml(DataFilename, XmlWriteMode.WriteSchema)
        My.Settings.DiscMatrixFile = DataFilename
    End Sub

    Private Sub btnChooseSPIncoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseSPIncoming.Click
        With OpenFileDialog1
            If File.Exists(txtSPFile.Text) Then
                .FileName = txtSPFile.Text
                .InitialDirectory = My.Computer.FileSystem.GetParentPath(txtSPFile.Text)
            End If
            ' The dialog result is ignored, because the FileOk handler copies the chosen name.
            .ShowDialog()
        End With

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        txtSPFile.Text = OpenFileDialog1.FileName

    End Sub

    Private Sub btnChooseConfigPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseConfigPath.Click
        With FolderBrowserDialog1

            If Directory.Exists(txtConfigPath.Text) Then
                .SelectedPath = txtConfigPath.Text

            End If

            ' Cancelling leaves the text box unchanged.
            If .ShowDialog() = DialogResult.OK Then txtConfigPath.Text = .SelectedPath
        End With


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmReports.Show()
    End Sub
End Class
