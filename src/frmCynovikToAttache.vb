' Loads a pipe-delimited stock master file, a discount matrix XML file and a special-prices file
' into data tables. It then either writes each stock item's price breaks to a KFI keystroke file
' or opens the discount amendment form. Load and Shown pick the mode from the "Export" argument.
' InitData runs first in both modes, and its order is fixed: GetListPrice reads the stock view
' that LoadStock fills, and the special prices need those list prices. The export walks the stock
' view sorted by code, and for each item ExportCustSP appends that item's special-price rows onto
' the shared KFILine before the line is written.
Option Explicit On
Imports System.IO
Public Class frmCynovikToAttache
    Dim dtPrices As dsBelnovexStock.custspprcDataTable
    Dim dsHydra As New DataSet
    Dim dvDiscMatrix As New DataView
    ''' <summary>
    ''' View over StkMasterPrice. GetListPrice changes its filter, and the export clears that filter
    ''' and sorts the view by StockCode.
    ''' </summary>
    Dim dvStock As New DataView
    Dim tsKFI As StreamWriter
    ''' <summary>
    ''' The output line for the current stock item. ExportStockSPAsKFI starts it and ExportCustSP
    ''' appends to it, so the two methods share this field instead of passing the text between them.
    ''' </summary>
    Dim KFILine As String

    Private Sub frmCynovikToAttache_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        StkMasterPriceDataGridView.Visible = False
        CustspprcDataGridView.Visible = False
        ' In Export mode the form only shows progress, so it is shrunk and centered here before
        ' Shown starts the export.
        If GetBoolArg("Export") Then
            Me.Height = 100 'to avoid flicker
            Me.Refresh()
            CenterForm()
            Application.DoEvents()
        End If
    End Sub
    Private Sub CenterForm()
        'center the form made this because it helps to set the height of the form before it jumps to the center.
        Dim x As Integer
        Dim y As Integer
        Dim screenX As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screeny As Integer = Screen.PrimaryScreen.Bounds.Height
        x = screenX - Width
        y = screeny - Height
        ' Halving the spare width and height centers the form, and the Double results are rounded
        ' to whole pixels. For example, a 301-wide form on a 1920 screen gives 1619 / 2 = 809.5,
        ' which becomes 810.
        Location = New Point(x / 2, y / 2)
    End Sub

    Private Sub frmCynovikToAttache_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Both modes load the data first. The export then runs inside this handler, with DoEvents
        ' in its loop keeping the progress bar painted, and the form closes when the export
        ' returns.
        If GetBoolArg("Export") Then
            InitData()
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True
            lblStatus.Text = "Exporting stock special price info."
            ExportStockSPAsKFI()
            ProgressBar1.Visible = False
            Me.Close()
        Else
            InitData()
            frmAmendDiscounts.Show()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' LoadStock must fill StkMasterPrice, and dvStock must point at it, before LoadSPPrices runs,
    ''' because each special price looks up its list price through dvStock.
    ''' </summary>
    Private Sub InitData()
        dsHydra.ReadXmlSchema(My.Settings.DiscMatrixFile)
        dsHydra.Tables(0).ReadXml(My.Settings.DiscMatrixFile)
        dvDiscMatrix = dsHydra.Tables(0).DefaultView
        LoadStock()
        dvStock = DsBelnovexStock.StkMasterPrice.DefaultView
        ' ExportCustSP reads the special prices through CustspprcBindingSource, so they are loaded
        ' into the table that it is bound to.
        dtPrices = DsBelnovexStock.custspprc
        LoadSPPrices(dtPrices, My.Settings.SPFile)
        CustspprcDataGridView.DataSource = dtPrices
    End Sub

    ''' <summary>
    ''' Returns DiscountPerc from the first matrix row with this code. If no row matches, the
    ''' function value is never set and comes back as 0.
    ''' </summary>
    Private Function GetDisc(intDiscCode As Integer) As Double
        Dim drv As DataRowView
        dvDiscMatrix.RowFilter = "DiscountMatrixCode = " & intDiscCode
        For Each drv In dvDiscMatrix
            GetDisc = drv.Item("DiscountPerc")
            Exit For
        Next
    End Function
    Private Sub LoadStock()
        Dim reader As StreamReader 'Declare a StreamReader object.
        Dim strSplitValue As String = "|"
        Dim strTemp As String
        Dim myArray() As Object
        Dim dtRow As DataRow
        Dim i As Integer
        Try
            reader = New StreamReader(My.Settings.StockMasterFile)
        Catch ex As Exception
            My.Application.Log.WriteEntry("Unable to read stock stream file " & My.Settings.StockMasterFile & vbCrLf & ex.ToString)
            Exit Sub
        End Try
        ' The first line is a header and is dropped. Field n of each later line goes into column n
        ' + 1. Numeric columns take Val of the text, which yields 0 for text that is not numeric.
        strTemp = reader.ReadLine
        Do While reader.EndOfStream = False
            strTemp = reader.ReadLine
            myArray = Split(strTemp, strSplitValue)
            dtRow = DsBelnovexStock.StkMasterPrice.NewRow

            For i = 0 To UBound(myArray)
                Select Case DsBelnovexStock.Tables("StkMasterPrice").Columns(i + 1).DataType.Name
                    Case "Float", "Currency", "Double", "Decimal", "Int32", "Int16"
                        dtRow(i + 1) = Val(myArray(i).ToString)
                    Case Else
                        dtRow(i + 1) = myArray(i).ToString
                End Select
            Next
            ' After the loop, i is one past the last field index, so dtRow(i) is the column
            ' holding the last field read, and that value is used as the discount code. For
            ' example, with 5 fields i ends at 5: column 5 holds the code, 6 the percentage and 7
            ' the net price.
            dtRow(i + 1) = GetDisc(dtRow(i))
            ' The 0.001 comes off before rounding, so a result on exactly half a cent goes down. For
            ' example, list 20.00 at 15% gives 20.00 - 3.001 = 16.999, which rounds to 17.00.
            dtRow(i + 2) = Decimal.Round(dtRow("ListPrice") - ((dtRow("ListPrice") / 100 * dtRow("PercDisc")) + 0.001), 2)
            DsBelnovexStock.StkMasterPrice.AddStkMasterPriceRow(dtRow)
        Loop
        reader.Close()
        StkMasterPriceDataGridView.Refresh()
    End Sub

    Private Sub LoadSPPrices(ByVal myTable As DataTable, ByVal strFilename As String, Optional ByVal bHasHeader As Boolean = True, Optional ByVal strDelimiter As String = "|")
        Dim reader As StreamReader 'Declare a StreamReader object.
        Dim strTemp As String
        Dim myArray As Object
        Dim aRow As DataRow
        Dim i As Integer
        Try
            If IO.File.Exists(strFilename) Then
                reader = New StreamReader(strFilename)
            Else
                My.Application.Log.WriteEntry("The SP Prices file could not be found " & strFilename)
                Exit Sub
            End If
        Catch ex As Exception
            My.Application.Log.WriteEntry("Unable to read Prices file " & strFilename & vbCrLf & ex.ToString)
            Exit Sub
        End Try
        ' The same parse as LoadStock, except that skipping the header is optional.
        If bHasHeader Then strTemp = reader.ReadLine
        Do While reader.EndOfStream = False
            strTemp = reader.ReadLine
            myArray = Split(strTemp, "|")
            aRow = myTable.NewRow
            For i = 0 To UBound(myArray)
                Select Case myTable.Columns(i + 1).DataType.Name
                    Case "Float", "Currency", "Double", "Decimal", "Int32", "Int16"
                        aRow(i + 1) = Val(myArray(i).ToString)
                    Case Else
                        aRow(i + 1) = myArray(i).ToString
                End Select
            Next
            ' A stock code missing from the stock view gives a list price of 0, because
            ' GetListPrice then returns its default.
            aRow("ListPrice") = GetListPrice(aRow("StockCode").ToString)
            ' For FlagType P, NetPrice is already the customer price. Otherwise NetPrice is a
            ' percentage off list, so a list price of 50.00 with NetPrice 10 gives 50.00 - 5.00 =
            ' 45.00.
            If aRow("FlagType").ToString = "P" Then
                aRow("CustPrice") = aRow("NetPrice")
            Else
                aRow("CustPrice") = Decimal.Round(aRow("ListPrice") - (aRow("ListPrice") / 100 * aRow("NetPrice")), 2)
            End If


            myTable.Rows.Add(aRow)
        Loop
        reader.Close()
    End Sub
    Private Function GetListPrice(StockCode As String) As Double
        Dim drv As DataRowView
        ' Single quotes are doubled for the RowFilter expression, so AB'C is filtered as 'AB''C'.
        ' The filter stays set after the call.
        dvStock.RowFilter = "StockCode = '" & StockCode.Replace("'", "''") & "'"
        For Each drv In dvStock
            GetListPrice = drv.Item("ListPrice")
            Exit For
        Next
    End Function

    ''' <summary>
    ''' The same parse for any table: an optional header line is skipped, and each field goes into
    ''' the column one past its index, with numeric columns set through Val.
    ''' </summary>
    Private Sub LoadTableDataFromCSV(ByVal myTable As DataTable, ByVal strFilename As String, ByVal bHasHeader As Boolean, ByVal strDelimiter As String)
        Dim reader As StreamReader 'Declare a StreamReader object.
        Dim myArray As Object
        Dim aRow As DataRow
        Dim i As Integer
        Try
            reader = New StreamReader(strFilename)
        Catch ex As Exception
            My.Application.Log.WriteEntry("Unable to read stream " & strFilename & vbCrLf & ex.ToString)
            Exit Sub
        End Try
        If bHasHeader Then myArray = Split(reader.ReadLine, "|")
        Do While reader.EndOfStream = False
            myArray = Split(reader.ReadLine, "|")
            aRow = myTable.NewRow
            For i = 0 To UBound(myArray)
                Select Case myTable.Columns(i + 1).DataType.Name
                    Case "Float", "Currency", "Double", "Decimal", "Int32", "Int16"
                        aRow(i + 1) = Val(myArray(i).ToString)
                    Case Else
                        aRow(i + 1) = myArray(i).ToString
                End Select
            Next
            myTable.Rows.Add(aRow)
        Loop
        reader.Close()
    End Sub
    Private Sub ExportStockSPAsKFI()
        'export the stock ranges in kfi format
        Dim drv As DataRowView
        Dim i As Integer
        Dim Disc As Decimal
        Dim DefaultSupplierCode As String
        Dim specialCode As String
        ' Clears the filter that GetListPrice left from the last special-price lookup, so the
        ' export covers every stock row.
        dvStock.RowFilter = ""
        DefaultSupplierCode = My.Settings.CynovikSupplierCode

        specialCode = ""
        Try
            tsKFI = New StreamWriter(My.Settings.SPKFIFile)
        Catch ex As Exception
            My.Application.Log.WriteEntry("Unable to write to SP KFI file " & My.Settings.SPKFIFile & vbCrLf & ex.ToString)
            Exit Sub
        End Try
        dvStock.Sort = "StockCode"
        For Each drv In dvStock
            ' Only the first line of the file gets the <Speed=100> prefix. i counts the lines
            ' written and starts at 0.
            If i = 0 Then KFILine = "<Speed=100>" Else KFILine = ""

            If My.Settings.LookupStockCode = False Then
                specialCode = drv.Item("StockCode")
            Else
                specialCode = drv.Item("StockCode")
            End If

            ' Line layout: supplier code, an empty location field when UseLocations is on, and the
            ' stock code. Then come the keystrokes: the code between two <F9> keys, eleven <F6>
            ' presses (the loop runs from 0 to 10) and <UP>. The price fields follow.
            KFILine = KFILine & DefaultSupplierCode & ","
            'LOCATION 
            If My.Settings.UseLocations = True Then
                KFILine = KFILine & "," 'etqLocation
            End If

            KFILine = KFILine & specialCode & ","

            KFILine = KFILine & "<F9>" 'stock code entry
            KFILine = KFILine & drv.Item("StockCode")
            KFILine = KFILine & "<F9>"
            For ii As Integer = 0 To 10
                KFILine = KFILine & "<F6>" 'delete to end of screen
            Next
            KFILine = KFILine & "<UP>" 'required to activate the mode selection section

            ' ExportCustSP appends onto KFILine. When the item has no special prices, it returns
            ' False and leaves the line unchanged, and the default block below is appended
            ' instead.
            If Not ExportCustSP(drv.Item("StockCode")) Then
                'write a default setting 'should never occur unless some weird quirk in the data or routine
                Disc = 99999999.9999D
                ' With StockDPs of 2, Decimal.Round turns this value into 100000000.00.
                KFILine = KFILine & Decimal.Round(Disc, Convert.ToInt32(My.Settings.StockDPs)).ToString
                KFILine = KFILine & ","
                KFILine = KFILine & "9"
                KFILine = KFILine & ","
                KFILine = KFILine & drv.Item("CustPrice").ToString
                KFILine = KFILine & ","
                KFILine = KFILine & "" 'in new KFI there is a field before last (surcharge) ignore as we are working with Attache
                KFILine = KFILine & ","
                KFILine = KFILine & "" 'in new KFI there is a field before last (surcharge) ignore as we are working with Attache
                KFILine = KFILine & ","

            End If
            tsKFI.WriteLine(KFILine)
            i += 1
            ' Percentage of rows written: for example, 25 of 50 rows gives 50, and the last row
            ' gives 100.
            ProgressBar1.Value = ((i / dvStock.Count) * 100)
            Windows.Forms.Application.DoEvents()
        Next
        tsKFI.Close()

    End Sub
    Private Function ExportCustSP(StockCode As String) As Boolean
        'loop round to write out the stock price structure
        Dim drv As DataRowView
        Dim dp As Integer
        dp = Convert.ToInt32(My.Settings.StockDPs)
        'filter the view to only this stockcode
        CustspprcBindingSource.Filter = "StockCode = '" & StockCode.Replace("'", "''") & "'"
        CustspprcBindingSource.Sort = "StockCode, MaxQtyBreak"
        If CustspprcBindingSource.Count > 0 Then
            For Each drv In CustspprcBindingSource
                'FlagType = "P" then price is not a discount but actually a net price.
                If drv.Item("FlagType") = "P" Then
                    ' Decimal.Round rounds halves to even, so a break of 10.5 with StockDPs of 0
                    ' is written as 10.
                    KFILine = KFILine & Decimal.Round(drv.Item("MaxQtyBreak"), dp).ToString
                    KFILine = KFILine & ","
                    KFILine = KFILine & "9"
                    KFILine = KFILine & ","
                    KFILine = KFILine & ","
                    KFILine = KFILine & drv.Item("NetPrice").ToString
                    KFILine = KFILine & ","
                Else
                    KFILine = KFILine & Decimal.Round(drv.Item("MaxQtyBreak"), dp).ToString
                    KFILine = KFILine & ","
                    KFILine = KFILine & "9"
                    KFILine = KFILine & ","
                    KFILine = KFILine & ","
                    KFILine = KFILine & ","
                    KFILine = KFILine & "9"
                    KFILine = KFILine & ","
                    KFILine = KFILine & drv.Item("NetPrice").ToString
                    KFILine = KFILine & ","
                End If
            Next
            Return True
        Else
            Return False
        End If

    End Function

End Class
