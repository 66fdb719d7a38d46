' Builds Crystal Reports from Access data read through OleDb and shows them in this form's viewer:
' invoices, asphalt exceptions, a single cube batch, soil MDD results and soil field results. The
' routines share module-level state set elsewhere (gReportType, gWhere, gInvTyp, SQL, SQ2, Msg,
' ErrMsg). Most of them fill tables in LabbieDataSet2, bind a report object to that dataset and
' assign it to myCrystalReportViewer. GetInvoiceData also fills a navigation list behind
' NaviBindingSource, and DisplayInvoice filters the report to that list's current row, so the list
' must be loaded first. Errors are shown in message boxes and are not passed to callers.
Option Compare Text
Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the Client column of BlockedBindingSource in a modal form built on the spot. The form
    ''' is disposed explicitly because a form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub cmdViewBlockedClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewBlockedClients.Click
        Dim ListBox As New ListBox
        Dim myForm As New Form
        myForm.Controls.Add(ListBox)
        ListBox.DataSource = BlockedBindingSource
        ListBox.DisplayMember = "Client"
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    ''' <summary>
    ''' Runs two queries with the same gWhere: a one-row-per-invoice navigation list, then
    ''' line-level rows for the report. Because the filter is shared, the toolbar steps through
    ''' exactly the invoices the report holds.
    ''' </summary>
    Sub GetInvoiceData(Optional ByVal InvNos As String = "")

        On Error GoTo ErrorL1

        ' Option Compare Text makes InStr ignore case here. gWhere is global, so the change
        ' persists after this call; "Invoices.ClientIX=5" becomes "Invoices.ClientIX=5 AND
        ' DateSent IS NOT Null".
        If gReportType = "ClosedInvoices" And InStr(gWhere, "DateSent") = 0 Then
            If gWhere > "" Then gWhere = gWhere & " AND "
            gWhere = gWhere & "DateSent IS NOT Null"
        End If

        StatusBarSet("Getting Invoice Navigation Data - SQL$")
        ' The trailing numbers give each column's position in the result row; inserting a column
        ' earlier in the list shifts every later position.
        SQL = "SELECT Invoices.ProjectNo, Invoices.InvNo, Invoices.ClientIX, Invoices.DateFirst, Invoices.DateLast" '0-4
        SQL = SQL & ", Clients.Client, Clients.PastelAcc" '5,6
        SQL = SQL & ", Clients.Postal1, Clients.Postal2, Clients.PostOffice, Clients.PostCode, Clients.[VATable?]"  '7-11
        SQL = SQL & ", Clients.DiscountRate, Clients.CreditLimit, Clients.PhysicalCity"  '12-14
        SQL = SQL & ", Projects.Project, Projects.ProjectRef, Projects.Status, Projects.ContactName" '15-18
        SQL = SQL & ", Projects.Email, Projects.ContactCell, Projects.ContactTel, Projects.Fax" '19-22

        SQL = SQL & " FROM ((Invoices INNER JOIN Clients ON Invoices.ClientIX = Clients.ClientIX)"
        ' Projects are matched on both ClientIX and ProjectNo; joining on ProjectNo alone would
        ' pair an invoice with every project of that number under any client.
        SQL = SQL & " INNER JOIN Projects ON Invoices.ClientIX = Projects.ClientIX"
        SQL = SQL & " AND Invoices.ProjectNo = Projects.ProjectNo)"
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
        ' This order sets the sequence the toolbar arrows walk through.
        SQL = SQL & " ORDER BY Invoices.InvNo"

        StatusBarSet("Getting Invoice Navigation Data - DataAdapter connection")
        connection = New OleDb.OleDbConnection(ConStr)
        myDataSet = New System.Data.DataSet
        ' The invariant culture keeps the dataset's sorting and string comparisons the same on
        ' every machine's regional settings.
        myDataSet.Locale = System.Globalization.CultureInfo.InvariantCulture
        myDataAdapter = New System.Data.OleDb.OleDbDataAdapter(SQL, connection)
        StatusBarSet("Getting Invoice Navigation Data - DataAdapter Fill")
        ' Fill opens the closed connection for the query and closes it again afterwards.
        myDataAdapter.Fill(myDataSet, "InvoiceClientProject")

        StatusBarSet("Getting Invoice Navigation Data - Invoice Binding Source")
        NaviBindingSource.DataSource = myDataSet
        NaviBindingSource.DataMember = "InvoiceClientProject"

        StatusBarSet("Getting Invoice Report Data - SQL$")
        SQ2 = "SELECT Invoices.InvNo, Invoices.RefOur, Invoices.PastelNo, Invoices.[Select?], Invoices.ClientIX, Invoices.ProjectNo, Invoices.DateFirst, Invoices.DateLast, "
        SQ2 &= " Invoices.DateSent, Invoices.TotalExcl, Invoices.VATRate, Invoices.VATAmt, Invoices.TotalExcl * Invoices.VATRate AS Rst, Invoices.PaymentNote, "
        SQ2 &= " Invoices.OurBank, Invoices.InvoiceNote, Invoices.ModifiedBy, Invoices.ModifiedOn, Clients.Client, Projects.Project, InvoiceItems.Description, "
        SQ2 &= " InvoiceItems.Unit, InvoiceItems.Qty, InvoiceItems.Rate, Clients.Contact, Clients.Physical1, Clients.Physical2, Clients.Physical3, Clients.PhysicalCity, "
        SQ2 &= " Clients.Postal1, Clients.Postal2, Clients.PostOffice, Clients.Tel, Clients.Fax, Clients.Cell, Clients.email, Setup.Logo, Setup.Logo1, "
        SQ2 &= " InvoiceItems.Qty * InvoiceItems.Rate * Invoices.VATRate AS InvImsVATTotl, InvoiceItems.Qty * InvoiceItems.Rate AS InvItmsTotal, InvoiceItems.PrIX, "
        SQ2 &= " Projects.ContactName, Projects.Status, Projects.ProjectRef,"
        ' gInvTyp 0 takes batch details from CubeBatches; any other value takes them from Jobs,
        ' aliased to the same column names so the report's fields resolve either way.
        If gInvTyp = 0 Then
            SQ2 &= " InvoiceItems.BatchID, CubeBatches.RefOur AS BatchRefOur,"
            SQ2 &= " CubeBatches.DateCast, CubeBatches.DateGotCubes, CubeBatches.DateReported"
        Else
            SQ2 &= " InvoiceItems.JobID AS BatchID, Jobs.RefOur AS BatchRefOur,"
            SQ2 &= " Jobs.DateOnSite" & vbTab & "AS DateCast, Jobs.DateGotSamples AS DateGotCubes, Jobs.DateReported"
        End If

        ' Access needs each extra join wrapped in parentheses. The trailing ", Setup" is a cross
        ' join, so every item row carries the Setup logos, and each row repeats once per Setup
        ' record.
        SQ2 &= " FROM ((((Invoices INNER JOIN"
        SQ2 &= " Clients ON Invoices.ClientIX = Clients.ClientIX) INNER JOIN"
        SQ2 &= " Projects ON Invoices.ClientIX = Projects.ClientIX AND Invoices.ProjectNo = Projects.ProjectNo) INNER JOIN"
        SQ2 &= " InvoiceItems ON Invoices.InvNo = InvoiceItems.InvNo) INNER JOIN"
        If gInvTyp = 0 Then
            SQ2 &= " CubeBatches ON InvoiceItems.BatchID = CubeBatches.BatchID), Setup"
        Else
            SQ2 &= " Jobs ON InvoiceItems.JobID = Jobs.JobID), Setup"
        End If

        ' The same gWhere as the navigation query, so every column it names must resolve in both
        ' FROM clauses.
        If gWhere > "" Then SQ2 = SQ2 & " WHERE " & gWhere

        StatusBarSet("Getting Invoice Report Data - DataAdapter connection")
        Dim ReportAdapter As OleDb.OleDbDataAdapter
        ReportAdapter = New OleDb.OleDbDataAdapter(SQ2, connection)
        StatusBarSet("Getting Invoice Report Data - DataAdapter Fill")
        ' Fill adds to whatever InvoiceRptQry already holds rather than clearing it first.
        ReportAdapter.Fill(LabbieDataSet2, "InvoiceRptQry")
        Debug.Print(LabbieDataSet2.InvoiceRptQry.Rows.Count & " InvoiceRptQry Rows")

        StatusBarSet("Setting Invoice Report - Invoice Items create")
        InvoiceItems = New rptInvoiceSubtots
        ' Points the report's stored connection at DBPathFile before the dataset is attached.
        InvoiceItems.DataSourceConnections.Item(0).SetConnection("", DBPathFile, False)
        StatusBarSet("Setting Invoice Report - InvoiceItems SetDataSource")
        InvoiceItems.SetDataSource(LabbieDataSet2)
        StatusBarSet("Setting Invoice Report - Set Report Source")
        myCrystalReportViewer.ReportSource = InvoiceItems
        ' DisplayInvoice narrows the viewer to the invoice at the navigation list's current
        ' position, which is the first row after a fresh load.
        DisplayInvoice()
        If gReportType = "InvoiceItems" Then
            MDImain.ToolStrip.Visible = True
            MDImain.mnuViewToolBar.Checked = True
            Msg = "You can walk through your Invoices using the Arrow buttons on the top Toolbar." & vbLf & vbLf
            Dim InvoiceCount As Integer = NaviBindingSource.Count
            ' With a single invoice the arrow-button hint is dropped, and only the Envelope
            ' instruction is shown.
            If InvoiceCount = 1 Then Msg = ""
            Msg = Msg & "To do Invoicing (and Export if set), click the 'Envelope' button on the top Toolbar."
            MsgBox(Msg, vbInformation, "Previewing " & Plural(InvoiceCount, "Selected Invoice", ""))
        End If
L0:
        Exit Sub

' Resume L0 clears the error and leaves through the normal exit.
ErrorL1:
        ErrMsg = "Message Not sent.  Error: " & ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Labbie Error in Sub GetInvoiceData in " & Me.Name)
        Resume L0
        Resume

    End Sub

    ''' <summary>
    ''' Shows the invoice at NaviBindingSource's current position and sets the toolbar to match; it
    ''' is called after the list is filled and after each move. Position is zero-based, so position
    ''' 0 of 3 reads "Loading Invoice 1 of 3", with Back disabled and Next enabled.
    ''' </summary>
    Sub DisplayInvoice()
        Const Reporting As String = "Display Invoice"
        Dim Position As Integer, Count As Integer

        Try
            StatusBarSet(Reporting & " - ToolStrip Buttons")
            Position = NaviBindingSource.Position + 1
            Count = NaviBindingSource.Count
            MDImain.tsbMoveBack.Enabled = (Position > 1)
            MDImain.tsbMoveNext.Enabled = (Position < Count)
            MDImain.tslblPosition.Text = "Loading Invoice " & Position & " of " & Count

            ' With an empty list Current is Nothing, so this read throws and control goes to the
            ' Catch.
            InvNo = NaviBindingSource.Current("InvNo")

            StatusBarSet(Reporting & " - Refresh Report")
            ' InvNo is written unquoted as a number, for example "{InvoiceRptQry.InvNo}= 1042".
            myCrystalReportViewer.SelectionFormula = "{InvoiceRptQry.InvNo}= " & InvNo
            myCrystalReportViewer.RefreshReport()
            ' "Loading" becomes "Viewing" only after the refresh succeeds, so a failed refresh
            ' leaves the label reading "Loading".
            MDImain.tslblPosition.Text = Replace(MDImain.tslblPosition.Text, "Loading", "Viewing")
        Catch Ex As Exception
            MsgBox(Ex.Message, vbExclamation, "Labbie Error in Sub DisplayInvoice in " & Me.Name)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the data for the exceptions report named by gReportType. ErrMsg holds the report name,
    ''' which prefixes each status message and is added to any error text.
    ''' </summary>
    Sub DisplayExceptions()
        Dim myDataAdapter As OleDb.OleDbDataAdapter
        Dim Report As ReportDocument

        On Error GoTo ErrorL1

        ErrMsg = "Exceptions report"

        If gReportType = "SoilExceptions" Then
            ErrMsg = "Soil Exceptions report"
            Sorry("This feature is not available yet.")
            Exit Sub
        End If

        ' Each LEFT JOIN keeps samples with no matching row. Requiring all three SampleIX columns
        ' to be Null keeps only samples with no sieve, test or binder results at all.
        If gReportType = "AsphaltExceptions" Then
            ErrMsg = "Asphalt Exceptions report"
            SQL = "SELECT Samples.*"
            SQL = SQL & " FROM ((Samples LEFT JOIN AsphaltSieve ON Samples.SampleIX = AsphaltSieve.SampleIX)"
            SQL = SQL & " LEFT JOIN AsphaltTests ON Samples.SampleIX = AsphaltTests.SampleIX)"
            SQL = SQL & " LEFT JOIN AsphaltBinder ON Samples.SampleIX = AsphaltBinder.SampleIX"
            SQL = SQL & " WHERE AsphaltBinder.SampleIX Is Null AND AsphaltTests.SampleIX Is Null AND AsphaltSieve.SampleIX Is Null"
            SQ2 = "SELECT * FROM Jobs WHERE Jobs.JobType=3" ' hardcode is bad but we cant do date<Now-14 in Access
            ' Takes jobs whose samples arrived more than 14 days before today, passing the date to
            ' Access as a #dd mmm yyyy# literal.
            SQ2 = SQ2 & " AND Jobs.DateGotSamples<#" & VB6.Format(Today.AddDays(-14), "dd mmm yyyy") & "#"
        Else
            Sorry("Unknown report type " & gReportType & " called in Sub DisplayExceptions")
            Exit Sub
        End If

        StatusBarSet(ErrMsg & " - DataAdapter connection & SQL$")
        ' One adapter is reused by changing CommandText between fills. Projects and Clients are
        ' loaded whole so the report can link them to the samples and jobs.
        myDataAdapter = New System.Data.OleDb.OleDbDataAdapter(SQL, ConStr)
        StatusBarSet(ErrMsg & " - DataAdapter Fill Samples SQL$")
        myDataAdapter.Fill(LabbieDataSet2, "Samples")
        StatusBarSet(ErrMsg & " - DataAdapter Fill Jobs SQ2$")
        myDataAdapter.SelectCommand.CommandText = SQ2
        myDataAdapter.Fill(LabbieDataSet2, "Jobs")
        StatusBarSet(ErrMsg & " - DataAdapter Fill Projects and Clients")
        myDataAdapter.SelectCommand.CommandText = "SELECT * FROM Projects"
        myDataAdapter.Fill(LabbieDataSet2, "Projects")
        myDataAdapter.SelectCommand.CommandText = "SELECT * FROM Clients"
        myDataAdapter.Fill(LabbieDataSet2, "Clients")

        myCrystalReportViewer.ShowGroupTreeButton = False

        StatusBarSet(ErrMsg & " - ChooseReport")
        Report = ChooseReport()

        StatusBarSet(ErrMsg & " - SetDataSource")
        Report.SetDataSource(LabbieDataSet2)

        StatusBarSet(ErrMsg & " - ReportSource")
        myCrystalReportViewer.ReportSource = Report

        StatusBarSet(ErrMsg & " - Complete")

L0:
        ' Clearing ErrMsg keeps this report's name out of the next routine's error text.
        ErrMsg = ""
        Exit Sub

ErrorL1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplayExceptions in " & Me.Name)
        Resume L0
        Resume

    End Sub

    ''' <summary>
    ''' Shows one cube batch. No dataset is filled; the report reads through its own connection set
    ''' to DBPathFile and is filtered by BatchID. The arrow buttons are hidden because there is
    ''' nothing to step through.
    ''' </summary>
    Sub DisplayCubeDiary(ByVal CubeBatch As Integer)
        On Error GoTo ErrorL1

        MDImain.tsbSearch.Enabled = True
        MDImain.tsbMoveBack.Visible = False
        MDImain.tsbMoveNext.Visible = False

        CubeStrengthNoLtrHead = New rptCubeStrengthNoLttrHead
        CubeStrengthNoLtrHead.DataSourceConnections.Item(0).SetConnection("", DBPathFile, False)


        myCrystalReportViewer.ShowGroupTreeButton = False
        myCrystalReportViewer.SelectionFormula = "{CubeBatches.BatchID}=" & CubeBatch & ""
        myCrystalReportViewer.ReportSource = CubeStrengthNoLtrHead


L0:
        ErrMsg = ""
        Exit Sub


ErrorL1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplayCubeDiary in " & Me.Name)
        Resume L0
        Resume

    End Sub

    Sub DisplaySoilMDD()
        Dim myDataAdapter As OleDb.OleDbDataAdapter

        On Error GoTo ErrorL1

        StatusBarSet("MOD Report: Fixing Missing Logo")
        ' Clients with no CoID get 1, so the LEFT JOIN to Setup below finds logos for them. This
        ' writes to the database every time the report runs.
        SQL = "UPDATE Clients SET Clients.CoID = 1 WHERE Clients.CoID Is Null"
        Ad.Execute(SQL)

        StatusBarSet("Getting MOD Report Data - SQL$")
        SQL = "SELECT Clients.Client, Projects.Project, Jobs.JobID AS JobNo,"
        SQL = SQL & " Jobs.RefYour, Jobs.RefOur, Jobs.DateGotSamples AS JobDate,"
        SQL = SQL & " Samples.SampleIX,"
        SQL = SQL & " MODs.Tester, MODs.TestDate, MODs.NatStab,"
        SQL = SQL & " MODs.Description, MODs.CompEffort,"
        SQL = SQL & " MODs.MDD, MODs.OMC, MODs.MDDChart,"
        SQL = SQL & " Setup.Logo, Setup.Logo1"
        SQL = SQL & " FROM (((Clients LEFT JOIN Setup ON Clients.CoID = Setup.CoID)"
        SQL = SQL & " INNER JOIN Projects ON Clients.ClientIX = Projects.ClientIX)"
        SQL = SQL & " INNER JOIN (Jobs INNER JOIN Samples ON Jobs.JobID=Samples.JobID)"
        SQL = SQL & " ON (Projects.ProjectNo=Jobs.ProjectNo) AND (Projects.ClientIX=Jobs.ClientIX))"
        SQL = SQL & " LEFT JOIN MODs ON Samples.SampleIX=MODs.SampleIX"

        ' The order matters: the second Replace turns an existing "Jobs.JobID" into
        ' "Jobs.Jobs.JobID", which the third collapses back. "JobID=7" becomes "Jobs.JobID=7", and
        ' "Jobs.JobID=7" ends up unchanged.
        gWhere = Replace(gWhere, "Projects.Projects.", "Projects.") ' fixes old saved searches
        gWhere = Replace(gWhere, "JobID", "Jobs.JobID") ' fixes old saved searches
        gWhere = Replace(gWhere, "Jobs.Jobs.", "Jobs.") ' fixes old saved searches

        ' Only samples with an MDD result are kept, and any saved filter is ANDed on after this
        ' condition.
        SQL = SQL & " WHERE MDD Is Not Null"
        If gWhere > "" Then SQL = SQL & " AND " & gWhere

        StatusBarSet("Getting MOD Report Data - DataAdapter connection & SQL$")
        connection = New OleDb.OleDbConnection(ConStr)
        myDataAdapter = New System.Data.OleDb.OleDbDataAdapter(SQL, connection)
        StatusBarSet("Getting MOD Report Data - DataAdapter Fill")
        ' The hint is appended before Fill, so it appears in the message if the query fails.
        ErrMsg = ErrMsg & vbLf & "Programmer Check: is SQL$ up to date?"
        myDataAdapter.Fill(LabbieDataSet2, "qrySoilMOD")

        StatusBarSet("MOD Report - Showing Report")
        MDImain.tsbSearch.Enabled = True
        MDImain.tsbMoveBack.Visible = False
        MDImain.tsbMoveNext.Visible = False
        myCrystalReportViewer.ShowGroupTreeButton = True

        StatusBarSet("MOD Report - Create report")
        SoilMDD = New rptSoilMDD()
        StatusBarSet("MOD Report - Set Data Source")
        SoilMDD.SetDataSource(LabbieDataSet2)
        StatusBarSet("MOD Report - Set Report Source")
        myCrystalReportViewer.ReportSource = SoilMDD
        ' Appends the row count to the caption on every call, so repeated runs keep extending the
        ' caption.
        Text = Text & ": " & Plural(LabbieDataSet2.qrySoilMOD.Rows.Count, "page", "")


L0:
        ErrMsg = ""
        Exit Sub


ErrorL1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilMDD in " & Me.Name)
        Resume L0
        Resume

    End Sub

    ''' <summary>
    ''' Turns the SQL filter in gWhere into a Crystal selection formula and shows the report chosen
    ''' by ChooseReport over whatever LabbieDataSet2 already holds; nothing is fetched here. Msg is
    ''' used as the status prefix, so it shows whatever text Msg last held.
    ''' </summary>
    Sub DisplaySoilField()
        Dim Report As ReportDocument

        On Error GoTo ErrorL1


        StatusBarSet(Msg & " - SelectionFormula")
        ' After FixCrystalBatchSQL runs, each remaining SQL column is replaced by its braced
        ' Crystal field, for example "[DateDone]" becomes "{Samples.DateDone}". A column not
        ' listed here passes through unchanged.
        gWheCR = FixCrystalBatchSQL(gWhere)
        gWheCR = Replace(gWheCR, "Jobs.ClientIX", "{Jobs.ClientIX}")
        gWheCR = Replace(gWheCR, "Jobs.ProjectNo", "{Jobs.ProjectNo}")
        gWheCR = Replace(gWheCR, "[DateDone]", "{Samples.DateDone}")
        gWheCR = Replace(gWheCR, "[DateMade]", "{Samples.DateMade}")
        gWheCR = Replace(gWheCR, "[DateReported]", "{Samples.DateReported}")
        gWheCR = Replace(gWheCR, "[DateDue]", "{Samples.DateDue}")
        gWheCR = Replace(gWheCR, "[Printed?]", "{Samples.Printed?}")
        myCrystalReportViewer.SelectionFormula = gWheCR

        myCrystalReportViewer.ShowGroupTreeButton = True

        StatusBarSet(Msg & " - ChooseReport")
        Report = ChooseReport()

        StatusBarSet(Msg & " - SetDataSource")
        Report.SetDataSource(LabbieDataSet2)

        StatusBarSet(Msg & " - ReportSource")
        myCrystalReportViewer.ReportSource = Report

        StatusBarSet(Msg & " - Complete")

L0:
        ErrMsg = ""
        Exit Sub


ErrorL1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilField in " & Me.Name)
        Resume L0
        Resume

    End Sub

End Class
