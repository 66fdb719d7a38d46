''' <summary>
''' Calculations and date ranges used by the tests, the search and the invoices.
''' </summary>
Module clsProc

    ''' <summary>Exchanges the two values.</summary>
    Public Sub Swap(Of T)(ByRef A As T, ByRef B As T)
        Dim C As T = A
        A = B
        B = C
    End Sub

    ''' <summary>
    ''' The size at which Passing % passes, interpolated on a log scale of size between the two
    ''' sieves (Pass1 % at Size1, Pass2 % at Size2).
    ''' </summary>
    Public Function InterpolateLog(ByVal Passing As Double, ByVal Pass1 As Double, ByVal Pass2 As Double, _
                                   ByVal Size1 As Double, ByVal Size2 As Double) As Double
        If Pass1 = Pass2 Then Return Size1
        Return 10 ^ (Math.Log10(Size1) + (Passing - Pass1) / (Pass2 - Pass1) * (Math.Log10(Size2) - Math.Log10(Size1)))
    End Function

    ''' <summary>Easter Sunday of the year (Gregorian calendar).</summary>
    Public Function F_easter_date(ByVal Yr As Integer) As Date
        Dim A As Integer = Yr Mod 19, B As Integer = Yr \ 100, C As Integer = Yr Mod 100
        Dim D As Integer = B \ 4, E As Integer = B Mod 4, F As Integer = (B + 8) \ 25
        Dim G As Integer = (B - F + 1) \ 3, H As Integer = (19 * A + B - D - G + 15) Mod 30
        Dim I As Integer = C \ 4, K As Integer = C Mod 4
        Dim L As Integer = (32 + 2 * E + 2 * I - H - K) Mod 7
        Dim M As Integer = (A + 11 * H + 22 * L) \ 451
        Dim Mth As Integer = (H + L - 7 * M + 114) \ 31
        Return New Date(Yr, Mth, ((H + L - 7 * M + 114) Mod 31) + 1)
    End Function

    ''' <summary>The first day of the date's month.</summary>
    Public Function MonthStart(ByVal Dt As Date) As Date
        Return New Date(Dt.Year, Dt.Month, 1)
    End Function

    ''' <summary>The last day of the date's month.</summary>
    Public Function MonthEnd(ByVal Dt As Date) As Date
        Return MonthStart(Dt).AddMonths(1).AddDays(-1)
    End Function

    ''' <summary>
    ''' A short text for a date range, leaving out what both dates share: "5 Mar 2024",
    ''' "5 - 9 Mar 2024", "5 Mar - 9 Apr 2024" or "5 Mar 2023 - 9 Apr 2024".
    ''' </summary>
    Public Function DateRangeX(ByVal DateFrom As Date, ByVal DateTo As Date) As String
        If DateFrom.Date = DateTo.Date Then Return Format(DateFrom, "d MMM yyyy")
        If DateFrom.Year <> DateTo.Year Then Return Format(DateFrom, "d MMM yyyy") & " - " & Format(DateTo, "d MMM yyyy")
        If DateFrom.Month <> DateTo.Month Then Return Format(DateFrom, "d MMM") & " - " & Format(DateTo, "d MMM yyyy")
        Return Format(DateFrom, "%d") & " - " & Format(DateTo, "d MMM yyyy")
    End Function

    ''' <summary>
    ''' Recalculates the invoice's totals from its items: TotalExcl is the sum of Qty * Rate, and
    ''' VATAmt (shown as the total including VAT) adds the invoice's VAT rate.
    ''' </summary>
    Public Sub SaveInvoiceCalculations(ByVal InvNo As Integer)
        Dim Total As Double = NoNull(QueryColumn("SELECT Sum([Qty]*[Rate]) FROM InvoiceItems WHERE InvNo=?", InvNo).FirstOrDefault())
        Dim Rate As Double = NoNull(QueryColumn("SELECT VATRate FROM Invoices WHERE InvNo=?", InvNo).FirstOrDefault())
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = Ad
        Cmd.CommandText = "UPDATE Invoices SET TotalExcl=?, VATAmt=? WHERE InvNo=?"
        Cmd.Execute(, New Object() {Math.Round(Total, 2), Math.Round(Total * (1 + Rate), 2), InvNo})
    End Sub

End Module
