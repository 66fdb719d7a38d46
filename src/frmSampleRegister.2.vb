Option Compare Text

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    Private Sub form_Activated(ByVal sender As Object, _
                                ByVal e As System.EventArgs) _
                           Handles Me.Activated

        ErrMsg = "Starting form_Activated"
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search" & Text
        gSearchType = "JobSamples"
        fLoading = False

        MDImain.mnuViewResetColumnWidths.Enabled = True

        SetStatus("Activated Sample Register form")

        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)

        Text = Parse(Text, ":") & ": " & myFormNo & " - " & _
                        "Job " & txtJobID.Text

    End Sub

    Private Sub form_Load(ByVal sender As Object, _
                           ByVal e As System.EventArgs) _
                      Handles MyBase.Load

        ErrMsg = "Starting form_Load"
        On Error GoTo Err_Handler

        Cursor.Current = Cursors.AppStarting

        fLoading = True

        ReDim SaveList(0)

        cboClient.Focus()

        ' The format gives a two-digit year followed by a slash.
        SampleYr = VB6.Format(Today, "yy/")

        ErrMsg = "Setting the Connections"

        'Setup the Database Connection needed for the DataSet
        Me.ClientsTableAdapter.Connection.ConnectionString = ConStr
        Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
        Me.ProjectsTableAdapter.Connection.ConnectionString = ConStr
        Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
        Me.SetupTableAdapter.Connection.ConnectionString = ConStr
        Me.SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)
        Me.InvoiceItemsTableAdapter.Connection.ConnectionString = ConStr
        Me.InvoiceItemsTableAdapter.Fill(LabbieDataSet2.InvoiceItems)
        Me.PricesTableAdapter.Connection.ConnectionString = ConStr
        Me.PricesTableAdapter.Fill(Me.LabbieDataSet2.Prices)
        Me.JobsTableAdapter.Connection.ConnectionString = ConStr

        ErrMsg = "BillingGridSetup: Add Columns to dgvBilling DataGridView"
        BillingGridSetup()

        ErrMsg = "Setting Default Values"
        ' The DateGotSamples and DateOnSite defaults are date-only, while JobDate and Created also
        ' carry the time. All of these are fixed when the form loads, not when a row is added.
        LabbieDataSet2.Jobs.DateGotSamplesColumn.DefaultValue = Today
        LabbieDataSet2.Jobs.DateOnSiteColumn.DefaultValue = Today
        ' Yes/No fields are never Null (Mono's CheckState binding cannot show a Null): the others start No.
        For Each col As DataColumn In LabbieDataSet2.Jobs.Columns
            If col.DataType Is GetType(Boolean) Then col.DefaultValue = False
        Next
        LabbieDataSet2.Jobs._Printed_Column.DefaultValue = True
        LabbieDataSet2.Jobs.JobDateColumn.DefaultValue = Date.Now
        LabbieDataSet2.Jobs.CreatedColumn.DefaultValue = Date.Now
        LabbieDataSet2.Jobs.CreatedByColumn.DefaultValue = gUser
        With LabbieDataSet2.Jobs.JobIDColumn
            .AutoIncrement = True
            .AutoIncrementStep = 1
            ' New rows in the dataset take JobIDs counting up by 1 from the seed given by
            ' NextKeyID, so their keys start where the Jobs table leaves off.
            I = NextKeyID("Jobs", "JobID", "")
            .AutoIncrementSeed = I
        End With

        LabbieDataSet2.Samples._OK2Test_Column.DefaultValue = 1
        'e.g. Register: Soil: 2

        tmp = gReportType
        ' The full string is kept in tmp because gReportType is overwritten here. Val reads only
        ' leading digits, so a string without a leading number gives a JobType of 0, and
        ' SetJobTypeCombos then does nothing.
        gReportType = Parse(tmp, " ")
        RefID = Val(Parse(tmp, ":"))
        JobType = Val(tmp)

        List = "2,Soil,3,Aggregate,4,Asphalt,5,Bitumen,6,Rubber," & _
                "7,Cores,8,Other"
        SetComboListInt(cboJobType, List, True)
        ' Filling the list chose its first type (cboJobType_SelectedIndexChanged): this register's stands.
        JobType = Val(tmp)

        ' These defaults must be set before AddNew below, so the new job row takes the RefID and
        ' JobType parsed from gReportType.
        LabbieDataSet2.Jobs.RefIDColumn.DefaultValue = RefID
        LabbieDataSet2.Jobs.JobTypeColumn.DefaultValue = JobType

        ' Passing True forces the lists to fill even when LastJobType already equals JobType.
        SetJobTypeCombos(True)

        If InStr(gReportType, "Enter") Then
            JobsBindingSource.AddNew()
            ' Mono raises no CurrentChanged for the first row of a list: the samples and billing lists follow the new job here.
            JobsBindingSource.CurrencyManager.Refresh()
            cboClient.Text = Nothing
            cboProject.Text = Nothing
            cboProject.Enabled = False
        Else
            'Existing Job
            LoadData()
        End If

        fLoading = False

        SamplesTableAdapter.Connection.ConnectionString = ConStr
        On Error Resume Next
        LabbieDataSet2.Samples.Clear()
        SamplesTableAdapter.Fill(LabbieDataSet2.Samples)
        ' Mono maps a grid's columns to the list's fields only as it is bound: bound before any job
        ' was current it found none, and its cells kept their values to themselves. Bound again here.
        dgvSamples.DataSource = Nothing : dgvSamples.DataSource = SamplesBindingSource
        dgvBilling.DataSource = Nothing : dgvBilling.DataSource = InvoiceItemsBindingSource

        On Error GoTo Err_Handler

        ErrMsg = "Setting Default Ref Formats"
        ' This needs at least one Setup row; with none, control passes to Err_Handler.
        ProjectFormat = Trim(LabbieDataSet2.Setup(0).ProjectRef)
        ParseProjectFormat()

        BindNavSaveItem.Enabled = False
        dgvBilling.AutoGenerateColumns = False

        ErrMsg = "Initializing Grid"
        'initialise the column names
        SetGridColNames()

        CustomizeDataGridCombo()

        ' Setting SelectedIndex to 0 needs the list to hold at least one item. A nonzero RefID on
        ' the next line then overrides this choice.
        If cboSampleRef.SelectedValue = Nothing Then cboSampleRef.SelectedIndex = 0

        If RefID Then cboSampleRef.SelectedValue = RefID

        CustomizeSampleGrid()

        CenID = LookupInt("SELECT InCentre FROM RefNumbers " & _
                                "WHERE RefID=" & RefID, 0)

        ' A cost centre is selected only when the lookup gives a nonzero InCentre.
        If CenID Then cboCostCentRef.SelectedValue = CenID

        ErrMsg = "Setting Column Widths & Window State"

        SetColumnWidths(Name, dgvSamples, SamplesWidths)
        SetColumnWidths(Name, dgvBilling, BillingWidths)

        ' 445 is used when no saved width exists for this form.
        SplitContainer1.SplitterDistance = GetSetting("Labbie", Me.Name,
                                                      "SplitWidth", 445)

        Debug.Print("SplitContainer1.SplitterDistance1 = " & SplitContainer1.SplitterDistance)

        Cnt = 0
        ' Moves the splitter left 10 pixels at a time until the right panel is at least a fifth of
        ' the container; with a 1000-pixel container, Panel2 must reach 200 pixels.
        While SplitContainer1.Panel2.Width < SplitContainer1.Width * 0.2
            SplitContainer1.SplitterDistance -= 10
            Msg = "SplitterDistance:" & SplitContainer1.SplitterDistance
            Msg &= ", Panel2.Width:" & SplitContainer1.Panel2.Width
            Debug.Print(Msg)
        End While

        Debug.Print("SplitContainer1.SplitterDistance2 = " & SplitContainer1.SplitterDistance)

        ' A locked database blocks adding jobs and sample rows, but editing is still allowed.
        BindNavNewItem.Enabled = Not gDBLocked

        dgvSamples.AllowUserToAddRows = Not gDBLocked

Resume_Next:
        ErrMsg = ""

        Cursor.Current = Cursors.Default

        Exit Sub

Err_Handler:

        Hed = "Error in Sub form_Load in " & Name
        Msg = "Error " & Err.Number & ": " & ErrorToString() & vbLf & _
              ErrMsg
        ' Abort jumps to cleanup, which restores the cursor. Retry runs the failing statement
        ' again. Ignore carries on with the statement after it.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume Resume_Next
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) _
                             Handles Me.Deactivate

        ' These globals are cleared so the search button and report type do not act for other
        ' forms while this one is inactive. form_Load reads gReportType before any deactivation.
        MDImain.tsbSearch.Enabled = False
        gSearchType = ""
        gReportType = ""

        MDImain.mnuViewResetColumnWidths.Enabled = False

        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub ClosingForm(sender As Object, _
                            e As System.Windows.Forms.FormClosingEventArgs) _
                       Handles Me.FormClosing

        On Error GoTo Err_Handler

        fLoading = True

        ' SaveAsk is True after Yes too, so the form stays open only while the Save button is still
        ' enabled (a failed save). The prompt appears only while the Save button is enabled, and
        ' form_Load starts it disabled.
        If BindNavSaveItem.Enabled Then e.Cancel = SaveAsk("Closing the Form", False) AndAlso BindNavSaveItem.Enabled

        If Not e.Cancel Then Me.Dispose()

Resume_Next:

        Exit Sub

Err_Handler:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub ClosingForm on " & Name)

        Resume Resume_Next

        Resume

    End Sub

    Private Sub SetJobTypeCombos(ByVal fForce As Boolean)
        'This sub will set the Combo Box (Drop down) lists of Sample Types,
        'Sample Refs and Cost Centre Refs.

        'e.g. the sample types will depend on JobType, this can be;
        '   Soil Testing where the jobtype = 2
        '   Aggregate Testing (3)
        '   Asphalt (4)
        '   Other (8)
        'Each Job Type will have a different Sample Reference & Cost Centre

        'Interrogate the relationship tables to determine if they are Soil Samples,
        'Aggregates, Asphalts or Others.

        If (LastJobType = JobType) And Not fForce Then Exit Sub
        'This will keep the SetJobTypeCombos procedure from running more then it needs to.
        'So if the JobType does not change, this procedure will not refresh the
        'Combos.
        If JobType < 1 Then Exit Sub
        'Will have to select a JobType so exit if we don't have one.

        ErrMsg = "Setting Title and Combo Box Lists for Sample Type"
        ' Job types 3, 5, 6 and 7 fall to Case Else and list every ref that has a cost centre.
        Select Case JobType
            Case 2
                Text = "Soil Sample Register"
                SQL = "WHERE [Soil?] = TRUE"
            Case 4
                Text = "Asphalt Sample Register"
                SQL = "WHERE [Asph?] = TRUE"
            Case 8
                Text = "Other Sample Register"
                SQL = "WHERE [Othr?] = TRUE"
            Case Else
                Text = "Sample Register"
                SQL = "WHERE InCentre IS NOT Null"
        End Select

        ' The Access & operator joins each row into "RefID,RefName", which is the form
        ' SetComboListInt receives.
        SQL = "SELECT RefID &','& RefName FROM RefNumbers " & SQL & _
                           " ORDER BY RefName"
        List = ListValues(SQL)
        SetComboListInt(cboSampleRef, List, True)

        ' Reuses the same WHERE clause and swaps only the select list, so the cost centres listed
        ' are the InCentre values of exactly the sample refs chosen above.
        SQL = Replace(SQL, "RefID &','& RefName", "InCentre")
        List = ListValues(SQL)

        SQL = "SELECT RefID &','& RefName FROM RefNumbers WHERE RefID IN(" & List & ")"
        SQL = SQL & " ORDER BY RefName"

        List = ListValues(SQL)

        SetComboListInt(cboCostCentRef, List, True)
        ' The filled list chose its first centre while loading: none, so that choosing it reads its job format.
        cboCostCentRef.SelectedIndex = -1

        ' Stores the type just loaded, so a later call without fForce skips reloading while the
        ' type is unchanged.
        LastJobType = JobType

    End Sub

    Private Sub CheckList()
        'Load the SampleTests available to be selected for a Client on 
        'a particular Project as a Dynamic CheckboxList

        Try
            ErrMsg = "Specifying connection string = " & ConStr
            Dim connectionString As String = ConStr

            Dim connection As New OleDbConnection(connectionString)

            ErrMsg = "Creating a DataSet"
            Dim dataset1 As New DataSet

            dataset1.Locale = System.Globalization.CultureInfo.InvariantCulture

            Static GetClient As String = ""
            Static GetProject As Integer = -1
            GetClient = cboClient.SelectedValue
            GetProject = cboProject.SelectedValue
            conn = New OleDbConnection(ConStr)

            'This code will fill the checkboxlist.

            Dim GetData As String = "SELECT Prices.PrIX & '  ' & Prices.Description "
            GetData = GetData & " FROM (ProjectPrices INNER JOIN Prices ON ProjectPrices.PrIX = Prices.PrIX)"
            GetData = GetData & " WHERE ClientIX=? AND ProjectNo=" & GetProject

            ErrMsg = "Creating New OleDbDataAdapter(" & GetData & ")"
            Dim TempAdapter As New OleDbDataAdapter(GetData, connection)
            ' OleDb matches the ? placeholder by position, not by name. An unselected client is
            ' sent as an empty string rather than Nothing.
            TempAdapter.SelectCommand.Parameters.AddWithValue("ClientIX", If(GetClient, ""))

            ErrMsg = "Filling DataSet using DataAdapter, GetData$ = " & GetData
            TempAdapter.Fill(dataset1, "SampleTest1")

            For I = 0 To dataset1.Tables("SampleTest1").Columns.Count - 1
                For Each r As DataRow In dataset1.Tables("SampleTest1").Rows
                    CheckBoxListTests.Items.Add(r(I))
                Next
            Next

        Catch conException As Exception

            Msg = conException.Message & vbLf & ErrMsg
            Msg &= vbLf & vbLf & "No Data can be Shown!"

            If Not IsNothing(conException.InnerException) Then
                Msg &= vbLf & vbLf & _
                        "Inner Exception: " & conException.InnerException.Message
                Msg &= vbLf & "at: " & conException.InnerException.Source
            End If

            MsgBox(Msg, MsgBoxStyle.Critical, "Sub GetData failed")

        End Try

    End Sub

    Private Sub SetGridColNames()
        ErrMsg = "Sub SetGridColNames"
        ' Each column is renamed to its bound field so it can be looked up by field name. A column
        ' with no DataPropertyName ends up with an empty Name.
        For Co = 0 To dgvSamples.Columns.Count - 1
            tmp = dgvSamples.Columns(Co).DataPropertyName
            dgvSamples.Columns(Co).Name = tmp
        Next
        dgvSamples.RowTemplate.Height = 18

        For Co = 0 To dgvBilling.Columns.Count - 1
            tmp = dgvBilling.Columns(Co).DataPropertyName
            dgvBilling.Columns(Co).Name = tmp
        Next
        dgvBilling.RowTemplate.Height = 18

        tmp = ""

    End Sub

End Class
