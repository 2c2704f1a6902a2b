Imports Microsoft.Reporting.WinForms

''' <summary>
''' Drives frmAmendDiscounts and frmReports in this process against the files that PointSettingsAt
''' writes. Both screens are read as rows of cell values joined by "|". Edits made on the setup
''' screen are then checked through My.Settings, the report screen and a full export.
''' </summary>
Public Class SetupTests

    Private Shared Function GridRows(grid As DataGridView) As String()
        ' Joins each row's cell values with "|", so matrix code 1 at 15 % reads "1|15".
        Return grid.Rows.Cast(Of DataGridViewRow)().
            Select(Function(row) String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value))).ToArray()
    End Function

    ' The rows that the report screen shows, read as the report opens them.
    Private Shared Function ReportRows() As String()
        Using report As New frmReports
            ' The rows are only there once the form is shown. The viewer holds exactly one grid,
            ' so Single finds it.
            report.Show()
            Return GridRows(report.ReportViewer1.Controls.OfType(Of DataGridView)().Single())
        End Using
    End Function

    <Fact>
    Public Sub StartInSetupMode_LeavesSetupScreenOpenWithTheMatrixRows()
        ' Matrix rows: code 1 at 15 %, code 2 at 25 %.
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
        Using setup As New frmAmendDiscounts
            setup.Show()
            ' Each control writes straight into My.Settings with no save step. NumericUpDown gives
            ' StockDPs as the Decimal 3.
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
        Assert.Equal({"1|15", "2|25"}, ReportRows())
    End Sub

    <Fact>
    Public Sub SaveData_KeepsTheGridRowsForTheReportAndTheExport()
        PointSettingsAt({"A1|G|Item|1|1|20.00|1", "A2|G|Item|1|1|10.00|2"}, {})
        Settings.ConfigPath = NewFolder()
        Using setup As New frmAmendDiscounts
            setup.Show()
            ' Adds three rows, filling each one after moving to the last row. The delete then
            ' removes the current row, code 3, before the save.
            For Each codeAndPerc In {({1, 15}), ({2, 25}), ({3, 5})}
                setup.BindingNavigatorAddNewItem.PerformClick()
                setup.BindingNavigatorMoveLastItem.PerformClick()
                Dim added = CType(setup.DiscountMatrixBindingSource.Current, DataRowView)
                added("DiscountMatrixCode") = codeAndPerc(0)
                added("DiscountPerc") = codeAndPerc(1)
            Next
            setup.BindingNavigatorDeleteItem.PerformClick()
            setup.DiscountMatrixBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"1|15", "2|25"}, ReportRows())
        ' Cutting each line at "<UP>" drops the speed prefix and stock code, leaving only the
        ' breaks. A1 (code 1) gives 20.00 less 15 % = 17, and A2 (code 2) gives 10.00 less 25 % =
        ' 7.5.
        Dim breaks = Export().Lines.Select(Function(line) line.Substring(line.IndexOf("<UP>")))
        Assert.Equal({"<UP>100000000.00,9,17,,,", "<UP>100000000.00,9,7.5,,,"}, breaks)
    End Sub

    <Fact>
    Public Sub UnreadableMatrixFile_GridOpensEmpty()
        PointSettingsAt({}, {}, 1, 15)
        ' The matrix file is overwritten with text that is not XML, so the grid has to open with
        ' no rows.
        File.WriteAllText(Settings.DiscMatrixFile, "not a matrix")
        Using setup As New frmAmendDiscounts
            setup.Show()
            Assert.Empty(GridRows(setup.DiscountMatrixDataGridView))
        End Using
    End Sub
End Class
