''' <summary>
''' Each test writes stock, special-price and matrix files through PointSettingsAt, then either runs
''' ValviRa.exe as its own process with Export=True and compares the KFI lines it writes, or runs
''' the setup start in this process. Every expected line runs as supplier code, stock code, Keys,
''' then the quantity breaks. Only the first line starts with "&lt;Speed=100&gt;".
''' </summary>
Public Class ExportTests

    Private Const Keys = "<F9><F6><F6><F6><F6><F6><F6><F6><F6><F6><F6><F6><UP>"

    <Fact>
    Public Sub Export_WritesEachStockCodeWithItsBreaksInOrder()
        ' B2 has matrix code 2 at 25 %, so 10.00 comes out as 7.5 under the 100000000.00 break.
        ' C3's code 9 has no matrix row, so it keeps its list price of 8. A1's special prices are
        ' written 5 first, then 10. D gives the percentage 12.5 and P gives the net price 11.2.
        PointSettingsAt({"B2|G|No special price|1|4|10.00|2", "A1|G|Two breaks|1|4|20.00|1", "C3|G|No matrix row|1|4|8.00|9"},
                        {"D1|A1|10|11.20|P", "D1|A1|5|12.5|D"}, 1, 15, 2, 25)
        Assert.Equal({"<Speed=100>HYDRA,,A1,<F9>A1" & Keys & "5,9,,,9,12.5,10,9,,11.2,",
                      "HYDRA,,B2,<F9>B2" & Keys & "100000000.00,9,7.5,,,",
                      "HYDRA,,C3,<F9>C3" & Keys & "100000000.00,9,8,,,"}, Export().Lines)
    End Sub

    <Fact>
    Public Sub Export_SupplierCodeLocationsAndDecimalPlacesShapeTheLines()
        ' B2's code 1 at 15 % gives 10.00 less 15 %, which is 8.5.
        PointSettingsAt({"A1|G|Item|1|4|20.00|1", "B2|G|Item|1|4|10.00|1"}, {"D1|A1|10.12345|11.20|P"}, 1, 15)
        Settings.CynovikSupplierCode = "ACME"
        Settings.UseLocations = False
        Settings.StockDPs = 3
        ' Without locations the empty field after the supplier code goes. Three decimal places
        ' turn 10.12345 into 10.123.
        Assert.Equal({"<Speed=100>ACME,A1,<F9>A1" & Keys & "10.123,9,,11.2,",
                      "ACME,B2,<F9>B2" & Keys & "100000000.000,9,8.5,,,"}, Export().Lines)
    End Sub

    <Fact>
    Public Sub LoadingTheFiles_AppliesThePriceRules()
        PointSettingsAt({"A1|G|Item|1|4|10.00|1"}, {"D1|A1|10|11.20|P", "D1|A1|20|12.5|D", "D1|ZZ9|5|12.5|D"}, 1, 4.25)
        ' The look action is empty, so the setup screen just closes and the loaded stock is read
        ' from the first form.
        Dim loaded = StartSetup(Sub(setup)
                                End Sub).DsBelnovexStock
        ' 10.00 less 4.25 % is 9.575; the 0.001 taken off first makes it round down.
        Assert.Equal({4.25, 9.57}, {loaded.StkMasterPrice(0).PercDisc, loaded.StkMasterPrice(0).CustPrice})
        ' P is a net price, any other flag a percentage off list, and an unknown stock code lists at 0.
        Assert.Equal({"A1 10 11.2", "A1 10 8.75", "ZZ9 0 0"},
                     loaded.custspprc.Select(Function(price) $"{price.StockCode} {price.ListPrice} {price.CustPrice}"))
    End Sub

    <Fact>
    Public Sub ExportFalse_OpensTheSetupScreenInsteadOfExporting()
        PointSettingsAt({"A1|G|Item|1|4|20.00|1"}, {}, 1, 15)
        Dim program = StartProgram("Export=False").Process
        ' The setup screen keeps the process alive, so an exit within 5 seconds counts as a
        ' failure.
        Dim ended = program.WaitForExit(5000)
        If Not ended Then program.Kill()
        Assert.False(ended, "the program ended without the setup screen")
        Assert.False(File.Exists(Settings.SPKFIFile))
    End Sub

    <Fact>
    Public Sub MissingSpecialPriceFile_IsLoggedAndTheDefaultBreaksAreWritten()
        PointSettingsAt({"A1|G|Item|1|4|20.00|1"}, {}, 1, 15)
        Settings.SPFile = Path.Combine(Settings.ConfigPath, "missing.txt")
        Dim result = Export()
        ' Without special prices A1 gets only the default break: 20.00 less 15 % gives 17.
        Assert.Equal({"<Speed=100>HYDRA,,A1,<F9>A1" & Keys & "100000000.00,9,17,,,"}, result.Lines)
        Dim log = File.ReadAllText(Path.Combine(result.Home, "ValviRa", "ValviRa", "1.0.0", "ValviRa.log"))
        Assert.Contains("The SP Prices file could not be found " & Settings.SPFile, log)
    End Sub
End Class
