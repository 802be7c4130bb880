' Builds three report data sets and writes each to an XML file in the DDReports folder under the
' application's startup path. The vehicle and deal reports fetch rows through CalvaLia.csReports
' and add string columns for values the query does not return. They sum money columns in a first
' pass. In a second pass they stamp every row with the same totals, report dates and title, and
' reformat money and date fields. The customer report fetches rows through CalvaLia.csBuyer and
' only adds today's date and a row count. All three rely on modTools for null and currency text
' handling and for the output folder.
Option Explicit On

Module modReportXML
    ''' <summary>
    ''' Returns True when at least one vehicle row was written. With no rows neither loop runs, the
    ''' XML still holds an empty Vehicles table, and control reaches End Function, so the Boolean
    ''' result is False. Active is passed straight through to the query call.
    ''' </summary>
    Public Function CreateVehReportXML(ByVal dBeginDate As String, ByVal dEndDate As String, ByVal sSort As String, _
                                    ByVal sTitle As String, Optional ByVal Active As Boolean = True) As Boolean
        Dim reports As New CalvaLia.csReports
        Dim oDataTable As DataTable = Nothing
        Dim dr As DataRow
        Dim oDS As New DataSet("VehReport")
        Dim iCount As Integer = 0
        Dim dTotalAsking As Double = 0
        Dim dVehicleCost As Double = 0
        Dim dRecon As Double = 0
        Dim sDate As String

        ' The result is read back from DataReturned, so this call must come first. The table is
        ' renamed so its rows appear as Vehicles elements in the XML.
        reports.FinanceVehReportXML(dBeginDate, dEndDate, sSort, Active)
        oDataTable = reports.DataReturned
        oDataTable.TableName = "Vehicles"
        'Add Column for items not returned in Stored Proc
        oDataTable.Columns.Add("FromDate")
        oDataTable.Columns.Add("ToDate")
        oDataTable.Columns.Add("TodaysDate")
        oDataTable.Columns.Add("TotalUnits")
        oDataTable.Columns.Add("TotalAsking")
        oDataTable.Columns.Add("ReportTitle")
        oDataTable.Columns.Add("VehAge")
        oDataTable.Columns.Add("TotalVehiclsCost")
        oDataTable.Columns.Add("TotalRecon")

        oDS.Tables.Add(oDataTable)
        'For totaling asking Price and vehicle cost 
        While iCount <> oDS.Tables(0).Rows.Count
            dr = oDS.Tables(0).Rows(iCount)
            dTotalAsking += modTools.CurrencyNullToZero(dr("AskingPrice").ToString())
            dVehicleCost += modTools.CurrencyNullToZero(dr("VehicleCost").ToString())
            dRecon += modTools.CurrencyNullToZero(dr("ROTotals").ToString())
            iCount += 1
        End While

        iCount = 0

        'Format dates
        dBeginDate = CDate(dBeginDate).ToLongDateString()
        dEndDate = CDate(dEndDate).ToLongDateString()

        While iCount <> oDS.Tables(0).Rows.Count

            dr = oDS.Tables(0).Rows(iCount)
            ' DateIn is overwritten with short date text, and VehAge below parses that text back,
            ' so the age counts whole days from the date alone. For example, a vehicle taken in
            ' ten days before today gets VehAge 10.
            sDate = CDate(dr("DateIn")).ToShortDateString

            dr("DateIn") = sDate
            ' The price is put through the Currency format and the dollar sign is then stripped,
            ' while the total columns below keep it.
            dr("AskingPrice") = Replace(modTools.CurrencyToZero(dr("AskingPrice").ToString()), "$", "")
            dr("TotalAsking") = modTools.CurrencyToZero(dTotalAsking.ToString())
            dr("TotalVehiclsCost") = modTools.CurrencyToZero(dVehicleCost.ToString())
            dr("TotalRecon") = modTools.CurrencyToZero(dRecon.ToString())
            dr("FromDate") = dBeginDate
            dr("ToDate") = dEndDate
            dr("TodaysDate") = Date.Today.ToLongDateString()
            ' Rows.Count is the same for every row, so each row repeats the report size.
            dr("TotalUnits") = oDS.Tables(0).Rows.Count()
            dr("ReportTitle") = sTitle
            dr("VehAge") = DateDiff(DateInterval.Day, CDate(dr("DateIn")), Date.Today(), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString()

            ' Floor dates are only rewritten when present, so a DBNull value is left as is rather
            ' than becoming empty text.
            If modTools.FixNull(dr("FloorDateDue")) <> "" Then
                sDate = CDate(dr("FloorDateDue")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("FloorDateDue") = sDate

            If modTools.FixNull(dr("FloorDatePaid")) <> "" Then
                sDate = CDate(dr("FloorDatePaid")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("FloorDatePaid") = sDate

            iCount += 1
        End While

        ' The DDReports folder must already exist for WriteXml to succeed, and an earlier file of
        ' the same name is replaced, so each run leaves only the latest vehicle report.
        oDS.WriteXml(modTools.AppPath() & "\DDReports\VehReport.xml")
        reports = Nothing
        If oDataTable.Rows.Count >= 1 Then
            Return True
        End If
    End Function
    ''' <summary>
    ''' Fills the table for one customer when CustomerID is non-zero and for all customers
    ''' otherwise. It returns True whether or not any rows came back.
    ''' </summary>
    Public Function CreateCustomerReportXML(ByVal dBeginDate As String, ByVal dEndDate As String, ByVal sSort As String, _
                                    Optional ByVal CustomerID As Long = 0) As Boolean
        Dim oDataTable As New DataTable
        Dim buyer As New CalvaLia.csBuyer
        Dim dr As DataRow
        Dim oDS As New DataSet("CustReport")
        Dim iCount As Integer = 0

        If CustomerID <> 0 Then
            'Selected Customer report only

            buyer.CustomerID = CustomerID
            buyer.FillCustomersTable()
        Else
            'All Customers

            buyer.FillAllCustomersTable()
        End If

        ' DataOut is read only after one of the fill calls above has run.
        oDataTable = buyer.DataOut
        oDataTable.TableName = "Customers"
        'Add Column for items not returned in Stored Proc
        oDataTable.Columns.Add("TodaysDate")
        oDataTable.Columns.Add("TotalCustomers")

        iCount = 0

        oDS.Tables.Add(oDataTable)

        While iCount <> oDS.Tables(0).Rows.Count

            dr = oDS.Tables(0).Rows(iCount)

            ' Unlike the other reports, today's date is written with Date.ToString, so the text
            ' includes a midnight time part.
            dr("TodaysDate") = Date.Today.ToString()
            dr("TotalCustomers") = oDS.Tables(0).Rows.Count()

            iCount += 1
        End While
        oDS.WriteXml(modTools.AppPath() & "\DDReports\CustReport.xml")
        buyer = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Follows the same two-pass pattern as the vehicle report, with more totals: sales, TFIProfit,
    ''' gross and net profit, commission and flooring amounts, plus per-deal averages. Returns True
    ''' when at least one deal row exists and otherwise falls through to False.
    ''' </summary>
    Public Function CreateFinDealXML(ByVal dBeginDate As String, ByVal dEndDate As String, ByVal sSort As String, _
                                    ByVal sTitle As String) As Boolean
        Dim reports As New CalvaLia.csReports
        Dim dTotalAsking As Double = 0
        Dim dVehicleCost As Double = 0
        Dim dTotalSalesProfit As Double = 0
        Dim dRecon As Double = 0
        Dim dTotalFIProfit As Double = 0
        Dim dTotalGrossProfit As Double = 0
        Dim dTotalNetProfit As Double = 0
        Dim oDataTable As DataTable = Nothing
        Dim dr As DataRow
        Dim oDS As New DataSet("DealReport")
        Dim iCount As Integer = 0
        Dim sDate As String
        Dim dblFloorAmt As Double = 0
        Dim dTotalCommPaid As Double = 0

        reports.FinanceDealXML(dBeginDate, dEndDate, sSort)
        oDataTable = reports.DataReturned
        oDataTable.TableName = "DealFin"

        ' Here the table joins the data set before the extra columns are added. This works the
        ' same because Tables(0) is this same table.
        oDS.Tables.Add(oDataTable)

        oDS.Tables(0).Columns.Add("FromDate")
        oDS.Tables(0).Columns.Add("ToDate")
        oDS.Tables(0).Columns.Add("TodaysDate")
        oDS.Tables(0).Columns.Add("TotalUnits")
        oDS.Tables(0).Columns.Add("TotalAsking")
        oDS.Tables(0).Columns.Add("ReportTitle")
        oDS.Tables(0).Columns.Add("VehAge")
        oDS.Tables(0).Columns.Add("TotalVehiclsCost")
        oDS.Tables(0).Columns.Add("TotalRecon")
        oDS.Tables(0).Columns.Add("TotalSalesProfit")
        oDS.Tables(0).Columns.Add("TotalFIProfit")
        oDS.Tables(0).Columns.Add("TotalGrossProfit")
        oDS.Tables(0).Columns.Add("TotalNetProfit")
        oDS.Tables(0).Columns.Add("TotalCommAmt")
        oDS.Tables(0).Columns.Add("AveGrossProfit")
        oDS.Tables(0).Columns.Add("AveCommAmount")
        oDS.Tables(0).Columns.Add("TotalFlooringAmt")

        'For totalling asking price, vehicle cost, etc...
        While iCount <> oDS.Tables(0).Rows.Count
            dr = oDS.Tables(0).Rows(iCount)
            dTotalAsking += modTools.CurrencyNullToZero(dr("AskingPrice").ToString())
            dVehicleCost += modTools.CurrencyNullToZero(dr("VehicleCost").ToString())
            dRecon += modTools.CurrencyNullToZero(dr("ROTotals").ToString())
            dTotalSalesProfit += modTools.CurrencyNullToZero(dr("TSalesProfit").ToString())
            dTotalFIProfit += modTools.CurrencyNullToZero(dr("TFIProfit").ToString())
            dTotalGrossProfit += modTools.CurrencyNullToZero(dr("TGrossAmt").ToString())
            dTotalNetProfit += modTools.CurrencyNullToZero(dr("TNetProfit").ToString())
            dTotalCommPaid += modTools.CurrencyNullToZero(dr("TCommAmt").ToString())

            dblFloorAmt += modTools.CurrencyNullToZero(dr("FloorAmount").ToString())

            iCount += 1
        End While

        iCount = 0

        'Format dates
        dBeginDate = CDate(dBeginDate).ToLongDateString()
        dEndDate = CDate(dEndDate).ToLongDateString()

        While iCount <> oDS.Tables(0).Rows.Count
            dr = oDS.Tables(0).Rows(iCount)
            dr("AskingPrice") = Replace(modTools.CurrencyToZero(dr("AskingPrice").ToString()), "$", "")
            dr("TotalAsking") = modTools.CurrencyToZero(dTotalAsking.ToString())
            dr("TotalVehiclsCost") = modTools.CurrencyToZero(dVehicleCost.ToString())
            dr("TotalRecon") = modTools.CurrencyToZero(dRecon.ToString())
            dr("FromDate") = dBeginDate
            dr("ToDate") = dEndDate
            dr("TodaysDate") = Date.Today.ToLongDateString()
            dr("TotalUnits") = oDS.Tables(0).Rows.Count()
            dr("ReportTitle") = sTitle
            ' VehAge is taken from the raw DateIn value before DateIn is reformatted further down,
            ' the reverse of the vehicle report's order.
            dr("VehAge") = DateDiff(DateInterval.Day, CDate(dr("DateIn")), Date.Today(), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString()
            ' Profit, commission and flooring totals are stored as plain numbers converted to
            ' text, without the Currency formatting used for the asking, cost and recon totals.
            dr("TotalSalesProfit") = dTotalSalesProfit
            dr("TotalFIProfit") = dTotalFIProfit
            dr("TotalGrossProfit") = dTotalGrossProfit
            dr("TotalNetProfit") = dTotalNetProfit
            dr("TotalCommAmt") = dTotalCommPaid
            ' The division runs only inside the loop, so Rows.Count is at least 1 here. For
            ' example, gross amounts of 900 and 1500 over two deals give AveGrossProfit 1200.
            dr("AveGrossProfit") = dTotalGrossProfit / oDS.Tables(0).Rows.Count
            dr("AveCommAmount") = dTotalCommPaid / oDS.Tables(0).Rows.Count
            dr("TotalFlooringAmt") = dblFloorAmt

            ' Each optional date is rewritten as short date text only when present, which leaves
            ' DBNull values untouched.
            If modTools.FixNull(dr("TitleInDate")) <> "" Then
                sDate = CDate(dr("TitleInDate")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("TitleInDate") = sDate


            If modTools.FixNull(dr("FloorDateDue")) <> "" Then
                sDate = CDate(dr("FloorDateDue")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("FloorDateDue") = sDate

            If modTools.FixNull(dr("FloorDatePaid")) <> "" Then
                sDate = CDate(dr("FloorDatePaid")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("FloorDatePaid") = sDate

            If modTools.FixNull(dr("SalesDate")) <> "" Then
                sDate = CDate(dr("SalesDate")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("SalesDate") = sDate

            If modTools.FixNull(dr("DateIn")) <> "" Then
                sDate = CDate(dr("DateIn")).ToShortDateString
            Else
                sDate = ""
            End If
            If sDate <> "" Then dr("DateIn") = sDate

            iCount += 1
        End While

        ' Overwrites any earlier DealFinReport.xml in the same folder.
        oDS.WriteXml(modTools.AppPath() & "\DDReports\DealFinReport.xml")
        reports = Nothing
        If oDataTable.Rows.Count >= 1 Then
            Return True
        End If

    End Function
End Module
