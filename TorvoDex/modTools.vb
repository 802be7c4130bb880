' Holds shared helpers that turn database values into display text and back, plus small fixed
' lookup tables. The conversion functions treat missing data in two ways. The Fix functions test
' for DBNull, while the Currency and Percent functions test for empty text, so the report builders
' pass values through ToString first. Each lookup function builds a fresh single-column DataTable
' of fixed choices on every call.
Option Strict On
Option Explicit On

Imports System.Windows.Forms

Module modTools

    Public Function FixNull(ByVal dbvalue As Object) As String
        'Replaces DBNull with nothing
        If dbvalue Is DBNull.Value Then
            Return ""
        Else
            Return dbvalue.ToString
        End If

    End Function
    ''' <summary>
    ''' Non-empty text is converted with CInt, which rounds fractions to the nearest even integer.
    ''' For example, "2.5" gives 2 and "3.5" gives 4. Non-numeric text makes CInt throw.
    ''' </summary>
    Public Function FixNullInt(ByVal dbvalue As Object) As Integer
        'Replaces DBNull or empty with zero
        If dbvalue Is DBNull.Value Then
            Return 0
        Else
            If dbvalue.ToString = "" Then
                Return 0
            Else
                Return CInt(dbvalue.ToString)
            End If
        End If

    End Function
    ''' <summary>
    ''' Only DBNull becomes 0.000%; any other value comes back as its own text without percent
    ''' formatting.
    ''' </summary>
    Public Function FixNullPercent(ByVal dbvalue As Object) As String
        'Replaces DBNull with zero percent
        If dbvalue Is DBNull.Value Then
            Return "0.000%"
        Else
            Return dbvalue.ToString
        End If

    End Function
    ''' <summary>
    ''' Tests only for the DBNull.Value instance, so Nothing gives False.
    ''' </summary>
    Public Function IsDBNull(ByVal dbvalue As Object) As Boolean
        If dbvalue Is DBNull.Value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Strips a percent sign, divides by 100 and formats with three decimals, grouped digits and
    ''' parentheses for negatives. For example, "7.5%" becomes 0.075 and then "7.500%", and "-2"
    ''' becomes "(2.000%)". Empty text gives "0.000%" without parsing.
    ''' </summary>
    Public Function PercentToZero(ByVal dbvalue As Object) As String
        Dim sNewPercent As String
        Dim dMortBaseAmount As Double

        If CStr(dbvalue) = "" Then
            sNewPercent = "0.000%"
        Else
            dMortBaseAmount = CDbl(Replace(CStr(dbvalue), "%", ""))
            dMortBaseAmount = dMortBaseAmount / 100
            sNewPercent = FormatPercent(dMortBaseAmount, 3, TriState.UseDefault, TriState.True, TriState.True)
        End If

        Return sNewPercent

    End Function

    ''' <summary>
    ''' Returns 0.00 without a dollar sign, so the report builders can add the result to a Double
    ''' running total.
    ''' </summary>
    Public Function CurrencyNullToZero(ByVal dbvalue As Object) As String
        'Replaces empty with zero
        If CStr(dbvalue) = "" Then
            Return "0.00"
        Else
            Return dbvalue.ToString
        End If

    End Function
    ''' <summary>
    ''' Empty text becomes $0.00. Anything else goes through the Currency named format, whose symbol
    ''' and separators follow the current culture.
    ''' </summary>
    Public Function CurrencyToZero(ByVal dbvalue As Object) As String
        If CStr(dbvalue) = "" Then
            Return "$0.00"
        Else
            Return Format(dbvalue, "Currency")
        End If
    End Function
    ''' <summary>
    ''' For example, "$1,234.50" becomes 1234.5 and "7.5%" becomes 7.5. The percent value is not
    ''' divided by 100, unlike in PercentToZero.
    ''' </summary>
    Public Function FieldToDouble(ByVal dbvalue As Object) As Double
        'Replaces empty with zero and removes dollar signs, commas and percent signs
        If CStr(dbvalue) = "" Then
            Return CDbl(0)
        Else
            Return CDbl(CType(dbvalue, String).Replace("$", "").Replace(",", "").Replace("%", ""))
        End If
    End Function
    ''' <summary>
    ''' Wraps the text in double quotes, so abc becomes "abc". Quotes already inside the text are
    ''' left as they are.
    ''' </summary>
    Public Function GetQuotes(ByVal sString As String) As String
        sString = """" & sString
        sString += """"
        Return sString
    End Function
    ''' <summary>
    ''' Report files are written relative to this folder, the directory of the running executable.
    ''' </summary>
    Public Function AppPath() As String
        Return Application.StartupPath
    End Function
    ''' <summary>
    ''' Setting dt to Nothing only clears the local variable, and the table assigned to the function
    ''' name is what the caller receives. The lookup functions below repeat this pattern.
    ''' </summary>
    Public Function YesNo() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("YesNo")
        dt.Rows.Add(New Object() {"Yes"})
        dt.Rows.Add(New Object() {"No"})

        YesNo = dt
        dt = Nothing

    End Function
    Public Function NewUsed() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("New / Used")
        dt.Rows.Add(New Object() {"New"})
        dt.Rows.Add(New Object() {"Used"})

        NewUsed = dt
        dt = Nothing

    End Function
    ''' <summary>
    ''' Payment counts are stored as text in a String column, so a caller needing numbers must
    ''' convert them.
    ''' </summary>
    Public Function NoOfPayments() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Number of Payments")
        dt.Rows.Add(New Object() {"6"})
        dt.Rows.Add(New Object() {"12"})
        dt.Rows.Add(New Object() {"18"})
        dt.Rows.Add(New Object() {"24"})
        dt.Rows.Add(New Object() {"36"})
        dt.Rows.Add(New Object() {"48"})
        dt.Rows.Add(New Object() {"60"})
        dt.Rows.Add(New Object() {"72"})
        dt.Rows.Add(New Object() {"84"})
        dt.Rows.Add(New Object() {"96"})
        dt.Rows.Add(New Object() {"108"})
        dt.Rows.Add(New Object() {"120"})

        NoOfPayments = dt
        dt = Nothing

    End Function
    Public Function LoadLoanFreq() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Frequency")
        dt.Rows.Add(New Object() {"Monthly"})
        dt.Rows.Add(New Object() {"Semi-Monthly"})
        dt.Rows.Add(New Object() {"Weekly"})
        dt.Rows.Add(New Object() {"Semi-Weekly"})

        LoadLoanFreq = dt
        dt = Nothing

    End Function
    Public Function VehicleTypes() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Vehicle Type")
        dt.Rows.Add(New Object() {"Car"})
        dt.Rows.Add(New Object() {"Motorcycle"})
        dt.Rows.Add(New Object() {"Trailer"})
        dt.Rows.Add(New Object() {"RV"})
        dt.Rows.Add(New Object() {"Camper"})
        dt.Rows.Add(New Object() {"Van"})
        dt.Rows.Add(New Object() {"Truck"})

        VehicleTypes = dt
        dt = Nothing

    End Function
    Public Function InventoryTypes() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Inventory Type")
        dt.Rows.Add(New Object() {"Regular"})
        dt.Rows.Add(New Object() {"Consignment"})
        dt.Rows.Add(New Object() {"Trade"})
        dt.Rows.Add(New Object() {"Demo"})

        InventoryTypes = dt
        dt = Nothing

    End Function
    Public Function DealType() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Deal Type")
        dt.Rows.Add(New Object() {"Retail Finance"})
        dt.Rows.Add(New Object() {"Wholesale"})
        dt.Rows.Add(New Object() {"Retail Cash"})

        DealType = dt
        dt = Nothing

    End Function
    Public Function PaymentRounding() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Payment Rounding")
        dt.Rows.Add(New Object() {"Truncate Payment"})
        dt.Rows.Add(New Object() {"Round Off Payment"})

        PaymentRounding = dt
        dt = Nothing

    End Function
    Public Function InterestTypes() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Interest Types")
        dt.Rows.Add(New Object() {"Add-On"})
        dt.Rows.Add(New Object() {"APR"})
        InterestTypes = dt
        dt = Nothing

    End Function
    ''' <summary>
    ''' Empty text is first replaced by 0.000 and then follows the same path, yielding 0.000%. For
    ''' example, "12.5" becomes 0.125 and then "12.500%".
    ''' </summary>
    Public Function FieldToPercent(ByVal sFieldData As String) As String
        Dim dMortBaseAmount As Double

        If sFieldData = "" Then
            sFieldData = "0.000"
        End If
        sFieldData = Replace(sFieldData, "%", "")

        dMortBaseAmount = CDbl(Replace(sFieldData, "%", ""))
        dMortBaseAmount = dMortBaseAmount / 100
        Return FormatPercent(dMortBaseAmount, 3, TriState.UseDefault, TriState.True, TriState.True)

    End Function
    ''' <summary>
    ''' Empty text becomes 0.00, and any dollar sign is removed before the Currency format is
    ''' applied, so a leading symbol never reaches Format.
    ''' </summary>
    Public Function FieldToCurrency(ByVal sFieldData As String) As String

        'Displays as currency

        If sFieldData = "" Then
            sFieldData = "0.00"
        End If
        sFieldData = Replace(sFieldData, "$", "")

        Return Format(sFieldData, "Currency")

    End Function

End Module
