Imports Microsoft.Reporting.WinForms

Public Class SetupTests

    Private Shared Function GridRows(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).
            Select(Function(row) String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value))).ToArray()
    End Function

    <Fact>
    Public Sub StartInSetupMode_LeavesSetupScreenOpenWithTheMatrixRows()
        PointSettingsAt({}, {}, 1, 15, 2, 25)
        Dim title = "", rows As String() = Nothing
        StartSetup(Sub(setup)
                       title = setup.Text
                       rows = GridRows(setup.DiscountMatrixDataGridView)
                   End Sub)
        Assert.Equal("Cynovik Pricing Setup", title)
        Assert.Equal({"1|15", "2|25"}, rows)
    End Sub

    <Fact>
    Public Sub SetUpTab_ChangesReachMySettings()
        PointSettingsAt({}, {})
        Settings.UseLocations = True
        Using setup As New frmAmendDiscounts
            setup.Show()
            setup.TabControl1.SelectedTab = setup.TabPage1
            setup.txtSupplierCode.Text = "ACME"
            setup.chkUseLocations.Checked = False
            setup.NumericUpDown1.Value = 3
            Assert.Equal("ACME", Settings.CynovikSupplierCode)
            Assert.False(Settings.UseLocations)
            Assert.Equal(3D, Settings.StockDPs)
        End Using
    End Sub

    <Fact>
    Public Sub ReportScreen_ShowsTheMatrixRows()
        PointSettingsAt({}, {}, 1, 15, 2, 25)
        Using report As New frmReports
            report.Show()
            Dim grid = report.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
            Assert.Equal({"1|15", "2|25"}, GridRows(grid))
        End Using
    End Sub
End Class
