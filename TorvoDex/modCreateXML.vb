Option Strict On
Option Explicit On 
''' <summary>
''' Each public Sub loads records through the CalvaLia objects and flattens the first row of every
''' loaded table into a one-row table named Results. It then writes that table with DataSet.WriteXml
''' to a fixed file under the DDReports folder beneath AppPath(), overwriting any earlier file.
''' </summary>
Module modCreateXML

    ''' <summary>
    ''' Loads the customer, its extended record and MCI setup 1, then writes one Results row to
    ''' CustomerInfo.xml. Each output column is named table name plus source column name.
    ''' </summary>
    Public Sub CreateCustomerXML(ByVal iCustID As Integer)

        Dim oMCI As New CalvaLia.csMCI
        Dim oCust As New CalvaLia.csBuyer
        Dim oCustExtended As New CalvaLia.csBuyerExtended

        Dim dr1 As DataRow
        Dim dr2 As DataRow
        Dim dtMCI As New DataTable("MCI")
        Dim dtBuyer As New DataTable("Buyer")
        Dim dtBuyerExt As New DataTable("BuyerExt")
        Dim ds As New DataSet("Structure")
        Dim ds2 As New DataSet("CustomerInfo")

        ' SetupID 1 picks the MCI record that all three writers and CheckVersion use. Each ID
        ' property is assigned before the Select or Load call that follows it.
        oMCI.SetupID = 1
        oCust.CustomerID = iCustID
        oCustExtended.CustomerID = iCustID

        oMCI.SelectMCI()
        oCust.LoadCustomer()
        oCustExtended.SelectCustomersExtended()

        dtMCI = oMCI.DataOut
        dtBuyer = oCust.DataOut
        dtBuyerExt = oCustExtended.DataOut

        ' The tables are renamed after loading because their names become the column prefixes
        ' below. The names must differ from each other, since DataSet.Tables.Add rejects a
        ' duplicate table name.
        dtMCI.TableName = "MCI"
        dtBuyer.TableName = "Customer"
        dtBuyerExt.TableName = "CustomerExt"

        ' Order matters: Customer goes first so that its key column creates the Results row before
        ' any CustomerExt or MCI value is copied.
        ds.Tables.Add(dtBuyer)
        ds.Tables.Add(dtBuyerExt)
        ds.Tables.Add(dtMCI)

        Dim dt1 As New DataTable("Results")
        Dim col As Integer = 0
        Dim tbl As Integer = 0
        Dim colname As String
        Dim id As String
        ' Walks every table, and inside it every column, by index. Only row 0 of each table is
        ' read, so further rows are not written, and a table with no rows adds no columns at all.
        While tbl <> ds.Tables.Count
            If ds.Tables(tbl).Rows.Count <> 0 Then
                dr2 = ds.Tables(tbl).Rows(0)
                ' Example: table Customer with column CustomerID gives CustomerCustomerID, the key
                ' tested below. Columns.Add(name) creates String columns, so each copied value is
                ' stored in its string form.
                While col <> ds.Tables(tbl).Columns.Count

                    'put together the column name
                    colname = ds.Tables(tbl).TableName.ToString & ds.Tables(tbl).Columns(col).ToString


                    'put together the column
                    dt1.Columns.Add(colname)

                    'assign value to column from data table.
                    If colname = "CustomerCustomerID" Then
                        'assign primary key
                        id = CStr(dr2(ds.Tables(tbl).Columns(col)))
                        ' Creates the single Results row holding only the key; every later value
                        ' fills this same row 0.
                        dt1.Rows.Add(New Object() {id})

                    Else
                        ' A value met before the key row exists, such as a Customer column ordered
                        ' ahead of CustomerID, is skipped. Its column is still added but stays
                        ' DBNull, and WriteXml leaves DBNull columns out.
                        If dt1.Rows.Count <> 0 Then
                            dr1 = dt1.Rows(0)
                            dr1(colname) = dr2(ds.Tables(tbl).Columns.Item(col))
                        End If
                    End If

                    col = col + 1
                End While
            End If
            ' The counters are shared across tables, so col is reset for the next table to start
            ' at its first column.
            col = 0
            tbl = tbl + 1

        End While

        'add it to the dataset
        ds2.Tables.Add(dt1)
        ' Output is a CustomerInfo root holding one Results element, with one child element per
        ' column name. The DDReports folder must already exist or the write throws.
        ds2.WriteXml(AppPath() & "\DDReports\CustomerInfo.xml")

        oMCI = Nothing
        oCust = Nothing
        oCustExtended = Nothing

    End Sub
    ''' <summary>
    ''' Uses the same flattening as CreateCustomerXML for a vehicle, its accessories and MCI setup
    ''' 1, and writes the result to VehicleInfo.xml. Only the first accessory row makes it into the
    ''' output.
    ''' </summary>
    Public Sub CreateVehicleXML(ByVal iVehID As Integer)

        Dim oMCI As New CalvaLia.csMCI
        Dim oVehicle As New CalvaLia.csVehicle
        Dim oAccd As New CalvaLia.csVehAccessories

        Dim dr1 As DataRow
        Dim dr2 As DataRow
        Dim dt1 As DataTable = Nothing
        Dim dt2 As DataTable = Nothing
        Dim dtCompany As DataTable = Nothing
        Dim ds As New DataSet("Structure")
        Dim ds2 As New DataSet("Vehicle")

        oMCI.SetupID = 1
        oMCI.SelectMCI()
        dtCompany = oMCI.DataOut

        oVehicle.VehicleID = iVehID
        oVehicle.LoadVehicle()
        dt1 = oVehicle.DataOut

        oAccd.VehID = iVehID
        oAccd.SelectVehAccessories()
        dt2 = oAccd.DataOut


        dtCompany.TableName = "CompanyInformation"
        dt1.TableName = "VehicleInfo"
        dt2.TableName = "VehicleAccessories"

        ' VehicleInfo is added first so that VehicleInfoVehicleID creates the Results row before
        ' the accessory and company values arrive.
        ds.Tables.Add(dt1)
        ds.Tables.Add(dt2)
        ds.Tables.Add(dtCompany)

        Dim dt5 As New DataTable("Results")
        Dim col As Integer = 0
        Dim tbl As Integer = 0
        Dim colname As String
        Dim id As String

        Do While tbl <> ds.Tables.Count
            If ds.Tables(tbl).Rows.Count <> 0 Then
                dr2 = ds.Tables(tbl).Rows(0)
                Do While col <> ds.Tables(tbl).Columns.Count


                    'put together the column name
                    colname = ds.Tables(tbl).TableName.ToString & ds.Tables(tbl).Columns(col).ToString


                    'put together the column
                    dt5.Columns.Add(colname)

                    'assign value to column from data table.
                    If colname = "VehicleInfoVehicleID" Then
                        'assign primary key
                        id = CStr(dr2(ds.Tables(tbl).Columns(col)))
                        dt5.Rows.Add(New Object() {id})

                    Else
                        ' There is no row-count check here, so the first column copied must be
                        ' VehicleInfoVehicleID. Otherwise Rows(0) throws IndexOutOfRangeException
                        ' and no file is written.
                        dr1 = dt5.Rows(0)
                        dr1(colname) = dr2(ds.Tables(tbl).Columns.Item(col))

                    End If

                    col = col + 1
                Loop
            End If
            col = 0
            tbl = tbl + 1

        Loop
        'add it to the dataset
        ds2.Tables.Add(dt5)
        ' The root element is Vehicle, holding one Results element.
        ds2.WriteXml(AppPath() & "\DDReports\VehicleInfo.xml")

        oMCI = Nothing
        oVehicle = Nothing
        oAccd = Nothing

    End Sub

    ''' <summary>
    ''' Builds DealData.xml from the deal, every related record the deal references by a nonzero ID,
    ''' the accessory totals and MCI setup 1. It then appends derived columns: one per mileage
    ''' digit, one per VIN character, the split sale date and today's date.
    ''' </summary>
    Public Sub CreateDealXML(ByVal iDealID As Integer)

        Dim ds1 As New DataSet("Structure")
        Dim ds2 As New DataSet("DealInfo")
        Dim oDeal As CalvaLia.csDealMain
        Dim dtDeal As DataTable = Nothing
        Dim oVehicle As CalvaLia.csVehicle
        Dim dtVehicle As DataTable = Nothing
        Dim oBuyer As CalvaLia.csBuyer
        Dim dtBuyer As DataTable = Nothing
        Dim oBuyer2 As CalvaLia.csBuyerExtended
        Dim dtBuyer2 As DataTable = Nothing
        Dim oAccd As CalvaLia.csDealAccessories
        Dim dtAccd As DataTable = Nothing
        Dim oCore As CalvaLia.csMCI
        Dim dtCore As DataTable
        Dim dt As DataTable


        oDeal = New CalvaLia.csDealMain
        oDeal.DealID = iDealID
        ' The deal loads first because its ID properties decide which tables follow. DealData is
        ' also added first so its DealID column creates the Results row.
        oDeal.SelectDealMain()
        dtDeal = oDeal.DataOut
        dtDeal.TableName = "DealData"
        ds1.Tables.Add(dtDeal)


        ' A zero ID means there is no linked record, so that table and all its prefixed columns
        ' are absent from the output.
        If oDeal.CustomerID <> 0 Then

            oBuyer = New CalvaLia.csBuyer
            dtBuyer = Nothing
            oBuyer.CustomerID = oDeal.CustomerID
            oBuyer.LoadCustomer()
            dtBuyer = oBuyer.DataOut
            dtBuyer.TableName = "BuyerInfo"
            ds1.Tables.Add(dtBuyer)
            oBuyer = Nothing

            oBuyer2 = New CalvaLia.csBuyerExtended
            dtBuyer2 = Nothing
            oBuyer2.CustomerID = oDeal.CustomerID
            oBuyer2.SelectCustomersExtended()
            dtBuyer2 = oBuyer2.DataOut
            dtBuyer2.TableName = "BuyerInfoExtended"
            ds1.Tables.Add(dtBuyer2)
            oBuyer2 = Nothing
        End If

        ' The co-buyer reuses the buyer classes. Its tables get the CoBuyerInfo names so their
        ' table names and column prefixes do not collide with the buyer's.
        If oDeal.CoCustomerID <> 0 Then

            oBuyer = New CalvaLia.csBuyer
            dtBuyer = Nothing
            oBuyer.CustomerID = oDeal.CoCustomerID
            oBuyer.LoadCustomer()
            dtBuyer = oBuyer.DataOut
            dtBuyer.TableName = "CoBuyerInfo"
            ds1.Tables.Add(dtBuyer)
            oBuyer = Nothing

            oBuyer2 = New CalvaLia.csBuyerExtended
            dtBuyer2 = Nothing
            oBuyer2.CustomerID = oDeal.CoCustomerID
            oBuyer2.SelectCustomersExtended()
            dtBuyer2 = oBuyer2.DataOut
            dtBuyer2.TableName = "CoBuyerInfoExtended"
            ds1.Tables.Add(dtBuyer2)
            oBuyer2 = Nothing
        End If

        If oDeal.VehID <> 0 Then

            oVehicle = New CalvaLia.csVehicle
            dtVehicle = Nothing
            oVehicle.VehicleID = oDeal.VehID
            oVehicle.LoadVehicle()
            dtVehicle = oVehicle.DataOut
            dtVehicle.TableName = "VehicleInfo"
            ds1.Tables.Add(dtVehicle)
            oVehicle = Nothing
        End If


        ' Trade-in vehicles use the same loader as the sale vehicle. Their columns carry the
        ' VehicleTrade1Info or VehicleTrade2Info prefix, so the mileage and VIN split below, which
        ' reads only VehicleInfo columns, ignores them.
        If oDeal.Trade1VehID <> 0 Then

            oVehicle = New CalvaLia.csVehicle
            dtVehicle = Nothing
            oVehicle.VehicleID = oDeal.Trade1VehID
            oVehicle.LoadVehicle()
            dtVehicle = oVehicle.DataOut
            dtVehicle.TableName = "VehicleTrade1Info"
            ds1.Tables.Add(dtVehicle)
            oVehicle = Nothing
        End If

        If oDeal.Trade2VehID <> 0 Then

            oVehicle = New CalvaLia.csVehicle
            dtVehicle = Nothing
            oVehicle.VehicleID = oDeal.Trade2VehID
            oVehicle.LoadVehicle()
            dtVehicle = oVehicle.DataOut
            dtVehicle.TableName = "VehicleTrade2Info"
            ds1.Tables.Add(dtVehicle)
            oVehicle = Nothing
        End If

        If oDeal.CreditDisabilityID <> 0 Then
            Dim oCreditLife As New CalvaLia.csDealCreditLife
            Dim dtCreditLife As DataTable = Nothing
            oCreditLife.CreditDisabilityID = oDeal.CreditDisabilityID
            oCreditLife.SelectDealCreditLife()
            dtCreditLife = oCreditLife.DataOut
            dtCreditLife.TableName = "CreditDisability"
            ds1.Tables.Add(dtCreditLife)
            oCreditLife = Nothing
        End If

        ' Both service contracts come from csDealWarranties and are told apart only by table name.
        If oDeal.ServiceCon1ID <> 0 Then
            Dim oWarranty As New CalvaLia.csDealWarranties
            Dim dtWarranty As DataTable = Nothing
            oWarranty.WarrantyID = oDeal.ServiceCon1ID
            oWarranty.SelectDealWarranty()
            dtWarranty = oWarranty.DataOut
            dtWarranty.TableName = "ServiceContract1"
            ds1.Tables.Add(dtWarranty)
            oWarranty = Nothing
        End If

        If oDeal.ServiceCon2ID <> 0 Then
            Dim oWarranty As New CalvaLia.csDealWarranties
            Dim dtWarranty As DataTable = Nothing
            oWarranty.WarrantyID = oDeal.ServiceCon2ID
            oWarranty.SelectDealWarranty()
            dtWarranty = oWarranty.DataOut
            dtWarranty.TableName = "ServiceContract2"
            ds1.Tables.Add(dtWarranty)
            oWarranty = Nothing
        End If

        If oDeal.SellerFeeID <> 0 Then
            Dim oSeller As New CalvaLia.csDealSellerFees
            Dim dtSeller As DataTable = Nothing
            oSeller.DealSellerID = oDeal.SellerFeeID
            oSeller.SelectDealSellerFees()
            dtSeller = oSeller.DataOut
            dtSeller.TableName = "SellerFees"
            ds1.Tables.Add(dtSeller)
            oSeller = Nothing
        End If

        If oDeal.OffialFeeID <> 0 Then
            Dim oOffical As New CalvaLia.csDealOfficialFees
            Dim dtOffical As DataTable = Nothing
            oOffical.DealOfficeID = oDeal.OffialFeeID
            oOffical.SelectDealOffialFees()
            dtOffical = oOffical.DataOut
            dtOffical.TableName = "OfficialFees"
            ds1.Tables.Add(dtOffical)
            oOffical = Nothing
        End If

        If oDeal.InsuranceID <> 0 Then
            Dim oInsurance As New CalvaLia.csDealInsurance
            Dim dtInsurance As DataTable = Nothing
            oInsurance.DealInsuranceID = oDeal.InsuranceID
            oInsurance.SelectDealInsurance()
            dtInsurance = oInsurance.DataOut
            dtInsurance.TableName = "Insurance"
            ds1.Tables.Add(dtInsurance)
            oInsurance = Nothing
        End If

        If oDeal.TradeInID <> 0 Then
            Dim oTrade As New CalvaLia.csDealTradeIns
            Dim dtTrade As DataTable = Nothing
            oTrade.TradeInID = oDeal.TradeInID
            oTrade.SelectDealTradeIns()
            dtTrade = oTrade.DataOut
            dtTrade.TableName = "TradeInValues"
            ds1.Tables.Add(dtTrade)
            oTrade = Nothing
        End If

        ' Accessory totals and MCI are added whatever the deal's IDs are, after all the optional
        ' tables.
        oAccd = New CalvaLia.csDealAccessories
        dtAccd = Nothing
        oAccd.DealID = oDeal.DealID
        oAccd.SelectDealAccessoryTotals()
        dtAccd = oAccd.DataOut
        dtAccd.TableName = "Accessories"
        ds1.Tables.Add(dtAccd)
        oAccd = Nothing

        oCore = New CalvaLia.csMCI
        dtCore = New DataTable("MCI")
        oCore.SetupID = 1
        oCore.SelectMCI()
        dtCore = oCore.DataOut
        dtCore.TableName = "MCI"
        ds1.Tables.Add(dtCore)
        oCore = Nothing

        oDeal = Nothing

        dt = New DataTable("Results")

        Dim col As Integer = 0
        Dim tbl As Integer = 0
        Dim tblcol As String
        Dim sDealID As String
        Dim Row As DataRow

        ' Same flattening loop as the other writers. Here the first column copied must be
        ' DealDataDealID, since the Else branch reads dt.Rows(0) without checking that the row
        ' exists.
        While tbl <> ds1.Tables.Count
            If ds1.Tables(tbl).Rows.Count <> 0 Then
                Row = ds1.Tables(tbl).Rows(0)
                While col <> ds1.Tables(tbl).Columns.Count

                    'put together the column name
                    tblcol = ds1.Tables(tbl).TableName.ToString & ds1.Tables(tbl).Columns(col).ToString

                    'put together the column
                    dt.Columns.Add(tblcol)

                    If tblcol = "DealDataDealID" Then
                        'assign primary key
                        sDealID = CStr(Row(ds1.Tables(tbl).Columns(col)))
                        dt.Rows.Add(New Object() {sDealID})

                    Else
                        Dim dtRow As DataRow = dt.Rows(0)
                        dtRow(tblcol) = Row(ds1.Tables(tbl).Columns.Item(col))

                    End If

                    col = col + 1
                End While
            End If
            col = 0
            tbl = tbl + 1

        End While
        ' These derived columns are appended after the loop, so they are present whether or not
        ' their source columns are; they are filled below from row 0.
        dt.Columns.Add("VehicleInfoMileage6")
        dt.Columns.Add("VehicleInfoMileage5")
        dt.Columns.Add("VehicleInfoMileage4")
        dt.Columns.Add("VehicleInfoMileage3")
        dt.Columns.Add("VehicleInfoMileage2")
        dt.Columns.Add("VehicleInfoMileage1")
        dt.Columns.Add("DealSaleMonth")
        dt.Columns.Add("DealSaleDay")
        dt.Columns.Add("DealSaleYear")
        dt.Columns.Add("VehicleInfoVin17")
        dt.Columns.Add("VehicleInfoVin16")
        dt.Columns.Add("VehicleInfoVin15")
        dt.Columns.Add("VehicleInfoVin14")
        dt.Columns.Add("VehicleInfoVin13")
        dt.Columns.Add("VehicleInfoVin12")
        dt.Columns.Add("VehicleInfoVin11")
        dt.Columns.Add("VehicleInfoVin10")
        dt.Columns.Add("VehicleInfoVin9")
        dt.Columns.Add("VehicleInfoVin8")
        dt.Columns.Add("VehicleInfoVin7")
        dt.Columns.Add("VehicleInfoVin6")
        dt.Columns.Add("VehicleInfoVin5")
        dt.Columns.Add("VehicleInfoVin4")
        dt.Columns.Add("VehicleInfoVin3")
        dt.Columns.Add("VehicleInfoVin2")
        dt.Columns.Add("VehicleInfoVin1")
        dt.Columns.Add("TodaysDate")

        ' Row 0 exists because DealDataDealID created it in the loop.
        Dim dtrow2 As DataRow = dt.Rows(0)
        Dim sPadded As String
        Dim iyear As Date
        ' A deal with no vehicle row has no vehicle columns; its mileage and VIN boxes stay empty.
        If dt.Columns.Contains("VehicleInfoVinNumber") Then
            ' Mileage is left-padded with zeros to six characters and split one character per
            ' column, with Mileage6 the leftmost. Example: 1234 becomes 001234, giving Mileage6 =
            ' 0, Mileage4 = 1 and Mileage1 = 4. A DBNull value gives 000000, and a value longer
            ' than six characters keeps only its first six.
            sPadded = dtrow2("VehicleInfoMileageOut").ToString
            While Len(sPadded) < 6
                sPadded = "0" & sPadded
            End While
            dtrow2("VehicleInfoMileage6") = sPadded.Substring(0, 1)
            dtrow2("VehicleInfoMileage5") = sPadded.Substring(1, 1)
            dtrow2("VehicleInfoMileage4") = sPadded.Substring(2, 1)
            dtrow2("VehicleInfoMileage3") = sPadded.Substring(3, 1)
            dtrow2("VehicleInfoMileage2") = sPadded.Substring(4, 1)
            dtrow2("VehicleInfoMileage1") = sPadded.Substring(5, 1)

            ' The VIN is left-padded with spaces to 17 characters, so Vin17 holds the first
            ' character and Vin1 the last. Example: a 15-character value gets two leading spaces,
            ' leaving Vin17 and Vin16 blank. Characters past the seventeenth are dropped.
            sPadded = dtrow2("VehicleInfoVinNumber").ToString
            While Len(sPadded) < 17
                sPadded = " " & sPadded
            End While
            dtrow2("VehicleInfoVin17") = sPadded.Substring(0, 1)
            dtrow2("VehicleInfoVin16") = sPadded.Substring(1, 1)
            dtrow2("VehicleInfoVin15") = sPadded.Substring(2, 1)
            dtrow2("VehicleInfoVin14") = sPadded.Substring(3, 1)
            dtrow2("VehicleInfoVin13") = sPadded.Substring(4, 1)
            dtrow2("VehicleInfoVin12") = sPadded.Substring(5, 1)
            dtrow2("VehicleInfoVin11") = sPadded.Substring(6, 1)
            dtrow2("VehicleInfoVin10") = sPadded.Substring(7, 1)
            dtrow2("VehicleInfoVin9") = sPadded.Substring(8, 1)
            dtrow2("VehicleInfoVin8") = sPadded.Substring(9, 1)
            dtrow2("VehicleInfoVin7") = sPadded.Substring(10, 1)
            dtrow2("VehicleInfoVin6") = sPadded.Substring(11, 1)
            dtrow2("VehicleInfoVin5") = sPadded.Substring(12, 1)
            dtrow2("VehicleInfoVin4") = sPadded.Substring(13, 1)
            dtrow2("VehicleInfoVin3") = sPadded.Substring(14, 1)
            dtrow2("VehicleInfoVin2") = sPadded.Substring(15, 1)
            dtrow2("VehicleInfoVin1") = sPadded.Substring(16, 1)
        End If

        ' The sale date is parsed from its string form using the current culture. A DBNull value,
        ' which gives an empty string, or text that is not a date throws InvalidCastException
        ' before any file is written. Month and day are written without leading zeros.
        iyear = CType(dtrow2("DealDataSalesDate").ToString, Date)
        dtrow2("DealSaleMonth") = iyear.Month.ToString
        dtrow2("DealSaleDay") = iyear.Day.ToString
        dtrow2("DealSaleYear") = iyear.Year.ToString
        ' Date.Today has a zero time of day, so this string holds the date followed by a midnight
        ' time, in the current culture's general format.
        dtrow2("TodaysDate") = Date.Today.ToString

        'add it to the dataset
        ds2.Tables.Add(dt)
        ' The root element is DealInfo, holding one Results element.
        ds2.WriteXml(AppPath() & "\DDReports\DealData.xml")

    End Sub

End Module
