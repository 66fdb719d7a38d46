' Builds a columnar soil or asphalt test report in Crystal Reports for the samples that match the
' current criteria. It offers the matching sample IDs for editing, loads Setup, Clients, Projects
' and Jobs for those samples into LabbieDataSet2, and clears tblSoilColumnar. The samples are then
' split into sheets of up to six from one job. For each sheet, DisplaySoilColumns is called once
' per fixed table section and once per general test found in GenResults. ChooseReport then
' supplies the report document, which is bound to the data set and shown in the viewer; text
' comparison mode makes string tests such as the gReportType checks case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports ADODB
Partial Public Class frmReports
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the globals gWhere and gReportType and uses SQL as a shared query buffer. Before each
    ''' data-set fill it records the current step in ErrMsg, so the handler at L1 can show which
    ''' query failed.
    ''' </summary>
    Public Sub DisplaySoilColumnar()

        ' Any run-time error jumps to L1, which shows the error text with ErrMsg and then leaves
        ' through L0.
        On Error GoTo L1

        Dim JobIX, SampleIX As Integer
        Dim Ctr, Ctr2, TestCode As Integer
        Dim SqlJobs, SqlClients, SqlProjects, TableHeading, ColumnHeader As String
        Dim TableCols, TestIX As String
        Dim SoilColumnarL, TempL, TempL2 As String
        Dim RealPass, NewSheet As Integer
        Dim SamplesL, ColumnL, SheetSamples As String
        Dim SamplesList As String
        Dim Samples(6) As String
        Dim ClientDataAdapter As OleDbDataAdapter
        Dim ClientConn As OleDbConnection
        Dim LoopCounter As Integer
        Dim rs2, rs3 As Recordset
        Dim TRH, COLTO As String
        Dim UninCl, ClassSamples As String
        SoilColumnarL = ""
        TRH = ""
        COLTO = ""
        ClassSamples = ""
        Dim CReportDocument As ReportDocument

        '**Get a list of Samples:
        StatusBarSet("Columnar Soil Report: Selecting Samples")
        'First, get the clients in the normal way...
        ClientConn = New OleDbConnection(ConStr)
        ' This adapter fills the Setup table over its own connection before any sample selection
        ' takes place.
        ClientDataAdapter = New OleDbDataAdapter
        ClientDataAdapter.SelectCommand = New OleDbCommand("SELECT * FROM Setup", ClientConn)
        ClientDataAdapter.Fill(LabbieDataSet2, "Setup")

        SQL = "SELECT SampleIX"
        SQL += " FROM Jobs"
        SQL += " INNER JOIN Samples ON Jobs.JobID = Samples.JobID"
        ' Both Jobs and Samples have a JobID column, so the criteria are prefixed with the table
        ' name to keep the column unambiguous in the join.
        If gWhere > "" Then SQL += " WHERE " & Replace(gWhere, "JobID", "Jobs.JobID")
        SQL += " ORDER BY Jobs.JobID,SampleIX"
        ' If gWhere already said Jobs.JobID, the Replace above produced Jobs.Jobs.JobID; this line
        ' undoes that. For example, Jobs.JobID=12 becomes Jobs.Jobs.JobID=12 and then returns to
        ' Jobs.JobID=12.
        SQL = Replace(SQL, "Jobs.Jobs.JobID", "Jobs.JobID")
        ' The ListValues result is the starting list offered for editing. If it is empty, the sub
        ' stops before the data set is changed.
        SamplesList = ListValues(SQL)
        If SamplesList = "" Then
            MsgBox("No Samples found matching your criteria!", MsgBoxStyle.Exclamation, "Nothing to Do!")
            Exit Sub
        End If

        '**Edit the samples list:
        Msg = "Edit the List of Samples if necessary:"
        Msg += " Change comma (,) to semicolon (;) to force a new page."
        Msg += vbLf & vbLf & "A new page will occur naturally every six samples, and for each Job."
        ' The user's edits decide the sheets, and a semicolon forces a new page. Pressing Cancel
        ' or clearing the box gives an empty string, which ends the sub at the check below.
        SamplesList = InputBox(Msg, "Edit Sample List:", SamplesList)
        ' Spaces are removed so that entries typed as A1, A2 still split cleanly on commas and
        ' match SampleIX values exactly.
        SamplesList = Replace(SamplesList, " ", "")
        If SamplesList = "" Then Exit Sub

        '**Empty the table that WILL be filled with relevant data:
        LabbieDataSet2.tblSoilColumnar.Clear()

        '**Get a list of JobIDs, in case more than one job passed in ReportCriteria:
        SQL = "SELECT DISTINCT JobID FROM Samples WHERE SampleIX IN('"
        ' Builds a quoted IN list from the edited samples, doubling any single quotes first. For
        ' example, A1,A2;B1 becomes A1','A2','B1, and the surrounding quotes complete it as
        ' IN('A1','A2','B1').
        TableCols = Replace(Replace(Replace(SamplesList, "'", "''"), ",", "','"), ";", "','")
        SQL = SQL & TableCols & "')"
        SqlJobs = ListValues(SQL)
        ' The job list from ListValues goes into IN(...) unquoted. This same WHERE clause is
        ' reused for the client/project query and for filling Jobs.
        SqlJobs = " WHERE JobID IN(" & SqlJobs & ")"

        '**Now we have a semicolon delimited list of ClientIXs and another of ProjectIXs, so we can get the individual clients and projects to use in table:
        SQL = "SELECT DISTINCT ClientIX,ProjectNo FROM Jobs" & SqlJobs
        SQL += " ORDER BY ClientIX,ProjectNo"
        SqlProjects = ""
        SqlClients = ""
        rs2 = New Recordset
        rs2.Open(SQL, Ad)
        ' Each distinct client/project pair adds one OR term to the Projects filter. Each client
        ' is added to the Clients list only once, because the InStr test on its quoted value skips
        ' clients already present.
        Do Until rs2.EOF
            SqlProjects &= " OR (ClientIX='" & Replace(rs2.Fields(0).Value, "'", "''")
            ' ProjectNo is inserted without quotes, so the filter compares it as a number.
            SqlProjects &= "' AND ProjectNo=" & rs2.Fields(1).Value & ")"
            If InStr(SqlClients, "'" & Replace(rs2.Fields(0).Value, "'", "''") & "'") = 0 Then _
                SqlClients &= ",'" & Replace(rs2.Fields(0).Value, "'", "''") & "'"
            rs2.MoveNext()
        Loop
        rs2.Close()
        rs2 = Nothing
        ' Mid from position 5 drops the leading " OR " (four characters) of the first term. For
        ' example, " OR (ClientIX='X' AND ProjectNo=5) OR (...)" becomes "(ClientIX='X' AND
        ' ProjectNo=5) OR (...)".
        SqlProjects = " WHERE " & Mid(SqlProjects, 5)
        ' Mid from position 2 drops the leading comma, which gives IN('X','Y').
        SqlClients = " WHERE ClientIX IN(" & Mid(SqlClients, 2) & ")"

        '**Now execute the SQLs in the normal way to fill...
        'First, the Setup table:
        SQL = "SELECT * FROM Setup"
        ' One adapter serves the next three fills by changing only its command text. ErrMsg is set
        ' before each fill so that a failure reports the exact SQL.
        ClientDataAdapter = New OleDbDataAdapter(SQL, ConStr)
        ErrMsg = "Filling DataSet.Setup using DataAdapter, SQL$ = " & SQL
        ClientDataAdapter.Fill(LabbieDataSet2, "Setup")
        'Next, the Clients table:
        SQL = "SELECT * FROM Clients " & SqlClients
        ClientDataAdapter.SelectCommand.CommandText = SQL
        ErrMsg = "Filling DataSet.Clients using DataAdapter, SQL$ = " & SQL
        ClientDataAdapter.Fill(LabbieDataSet2, "Clients")
        'Next, the Projects table:
        SQL = "SELECT * FROM Projects " & SqlProjects
        ClientDataAdapter.SelectCommand.CommandText = SQL
        ErrMsg = "Filling DataSet.Projects using DataAdapter, SQL$ = " & SQL
        ClientDataAdapter.Fill(LabbieDataSet2, "Projects")
        'Now the Jobs table:
        SQL = "SELECT * FROM Jobs " & SqlJobs
        ClientDataAdapter.SelectCommand.CommandText = SQL
        ErrMsg = "Filling DataSet.Jobs using DataAdapter, SQL$ = " & SQL
        ClientDataAdapter.Fill(LabbieDataSet2, "Jobs")
        ' The adapter is disposed only after the last of the four fills that share it.
        ClientDataAdapter.Dispose()

        ' LoopCounter numbers sheets across the whole report and appears in the status bar.
        ' RealPass stays 0 here and is only passed on to DisplaySoilColumns.
        LoopCounter = 0 'used to track number of sheets...
        RealPass = 0
        ' The outer loop takes one semicolon-separated segment at a time through Parse, so each
        ' segment starts on a fresh sheet. The inner loop keeps making sheets until that segment
        ' is empty.
        Do While SamplesList > ""
            SamplesL = Parse(SamplesList, ";")
            Do While SamplesL > ""
                LoopCounter += 1
                ' NewSheet is set to 1 for every sheet, and the same variable is passed to each
                ' section call on that sheet.
                NewSheet = 1
                StatusBarSet("Columnar Soil Report: Getting Data - Sheet " & LoopCounter)
                Ctr = 0
                JobIX = 0
                SheetSamples = ""
                ' Fills at most Samples(1) to Samples(6); Samples(0) is not set here. The first
                ' sample fixes JobIX, and a sample from a different job ends the sheet.
                Do While SamplesL > "" And Ctr < 6
                    Ctr += 1
                    Samples(Ctr) = Parse(SamplesL, ",")
                    SQL = "SELECT JobID FROM Samples WHERE SampleIX='" & Replace(Samples(Ctr), "'", "''") & "'"
                    ' Despite its name, SampleIX here holds the sample's JobID as returned by
                    ' LookupInt.
                    SampleIX = LookupInt(SQL, 0)
                    If JobIX = 0 Then
                        JobIX = SampleIX
                    Else
                        If JobIX <> SampleIX Then
                            'Put the last sample back on the list and decrement the sample counter...
                            SamplesL = Samples(Ctr) & "," & SamplesL
                            Ctr -= 1
                            Exit Do
                        End If
                    End If
                Loop
                ' SheetSamples becomes the comma list of this sheet's samples only, such as A1,A2,
                ' for the GenResults query below.
                For Ctr2 = 1 To Ctr
                    SheetSamples &= "," & Samples(Ctr2)
                Next
                SheetSamples = Mid(SheetSamples, 2)

                If gReportType = "SoilColumnar" Then

                    TableHeading = "Sample Data for Job " & JobIX
                    TableCols = "Samples"
                    ' ColumnHeader and ColumnL are parallel comma lists: the nth header labels the
                    ' nth field. Text after a pipe in a ColumnL entry, such as a date format or
                    ' the 0=No;1=On Site list, is passed along with that field.
                    ColumnHeader = "Sample Number:,Client Ref,Road,CH,Layer,Description,% Cement,Cement Mix Type,Stabilised?," & _
                        "              Truck No,Lane,Date Made,           Reason Not Acceptable,Temperature C"
                    ColumnL = "SampleIX,      ClientRef, Road,CH,Layer,Description,CemPerc, CemMixType,LabSite|0=No;1=On Site;2=In Lab,TruckNo,Lane,DateMade|dd/mm/yyyy, WhyNotOK,TempC"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "Sieve Analysis (Wet Preparation) TMH1 - Method A1 (a) - Percent Passing Sieve Size"
                    TableCols = "Sieve"
                    ColumnHeader = "75.0,     63.0,     53.0,     37.5,     26.5,     19.0,     13.2,     4.75,     2.0,      0.425"
                    ColumnL = "Pass75000|0,Pass63000|0,Pass53000|0,Pass37500|0,Pass26500|0,Pass19000|0,Pass13200|0,Pass04750|0,Pass02000|0,Pass00425|0"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, True, "", "")

                    TableHeading = "Mechanical analysis - TMH1 - Method A5 - Percent Passing Sieve Size"
                    TableCols = "Mech"
                    ColumnHeader = "Coarse Sand (0.425 – 2.0 mm),Coarse-Fine Sand (0.250 – 0.425),Medium-Fine Sand (0.150 – 0.250),Fine-Fine Sand (0.075 – 0.150),Silt and Clay (< 0.075 mm), Grading Modulus"
                    ColumnL = "Pass02000|0,  Pass00425|0,       Pass00250|0,       Pass00150|0,     Pass00075|0,      GM|0.00"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "Hydrometer Analysis (ASTM - D422) - Grain Size"
                    TableCols = "Hydro"
                    ColumnHeader = "0.060,0.050,0.026,0.015,0.010,0.0074,0.0050,0.0036,0.0020,0.0015"
                    ColumnL = "Pass00600|0,Pass00500|0,Pass00260|0,Pass00150|0,Pass00100|0,Pass00074|0,Pass00050|0,Pass00036|0,Pass00020|0,Pass00015|0"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "Atterberg Limits TMH 1 - Methods A2, A3, A4 on <0.425 mm fraction"
                    TableCols = "Atterberg"
                    ColumnHeader = "Liquid Limit,Plastic Limit,Plasticity Index,Linear Shrinkage"
                    ColumnL = "LL,PL,PI,LS"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "MOD AASHTO - Maximum Dry Density and Optimum Moisture Content - TMH1 - Method A7"
                    TableCols = "MODs"
                    ColumnHeader = "OMC (%),MDD (kg/m³)"
                    ColumnL = "OMC,MDD"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "California Bearing Ratio - TMH1 - Method A8"
                    TableCols = "CBR"
                    ColumnHeader = "100%,98%,97%,95%,93%,90%,% Swell"
                    ColumnL = "CBR100,CBR98,CBR97,CBR95,CBR93,CBR90,Swell"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "Unconfined Compressive Strength (kPa) at % Compaction"
                    TableCols = "UCS"
                    ColumnHeader = "100%,98%,97%,95%,93%,90%,ITS~100%,Comp~100%,ITS~90%,Comp~90%"
                    ColumnL = "UCS100,UCS98,UCS97,UCS95,UCS93,UCS90,ITS1,ITSComp1,ITS2,ITSComp2"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")


                    TableHeading = "Soil Classifications"
                    TableCols = "Classifications"
                    ColumnHeader = "AASHTO (Group Index) (HRB),Unified Classification,Crush strength 10% FACT (kN),Weighted Ave Flakiness Index (%)," & _
                        "Desired TRH 14 Material,TRH 14 Material Type (1985),Desired COLTO Material,Limited COLTO Type of Material (1998)"
                    ColumnL = "AASHTO,Unified,FACT,Flakiness,ReqTRH14,TRH14,ReqCOLTO,COLTO"
                    'Before we add that table, let's get the COLTOType into SoilColumnarL for later calculation of the > 20 COLTO class. (SK3058)
                    ClassSamples = ""
                    For Ctr2 = 0 To Ctr
                        If Samples(Ctr2) > "" Then ClassSamples = ClassSamples & ",'" & Replace(Samples(Ctr2), "'", "''") & "'"
                    Next
                    ' The TRH14, COLTO and Unified values of the sheet's samples are fetched only
                    ' to look for the marker characters that decide which footnotes appear.
                    SQL = "SELECT TRH14 FROM Classifications WHERE SampleIX IN(" & Mid(ClassSamples, 2) & ")"
                    TRH = ListValues(SQL)
                    SQL = "SELECT COLTO FROM Classifications WHERE SampleIX IN(" & Mid(ClassSamples, 2) & ")"
                    COLTO = ListValues(SQL)
                    UninCl = ""
                    SQL = "SELECT Unified FROM Classifications WHERE SampleIX IN(" & Mid(ClassSamples, 2) & ")"
                    UninCl = ListValues(SQL)
                    ' The † note is always included. Each other note, ending in a line break, is
                    ' appended only when its marker occurs in the fetched values; for example, a
                    ' COLTO value containing # adds the layer-thickness note.
                    SoilColumnarL = " † Limited COLTO uses only: Atterberg Limits (-0.425 mm fraction; not arithmetic mean), Nominal."
                    SoilColumnarL &= " Max Size, Grading Curve, Coarse Sand Ratio, Grading Modulus, Strength (CBR), and Swell." & vbCrLf
                    If InStr(UninCl, "‡") <> 0 Then SoilColumnarL &= "‡ Unified: If LL(oven dried) / LL(not dried) < 0.75 then use O-symbol (Organic Material)." & vbCrLf
                    If InStr(TRH, "*") <> 0 Then SoilColumnarL &= " * Subject to further testing as required by TRH14." & vbCrLf
                    If InStr(COLTO, "#") <> 0 Then SoilColumnarL &= " # COLTO: Max Size must be <= 2/3 of compacted layer thickness." & vbCrLf
                    If InStr(COLTO, "¥") <> 0 Then SoilColumnarL &= " ¥ COLTO: Treat with lime until pH > 10." & vbCrLf
                    If InStr(COLTO, "$") <> 0 Then SoilColumnarL &= " $ Warning: G7 accepted for non-Stabilised Material - Please check if suitable!." & vbCrLf
                    ' Only this section receives the footnote text, in the last argument; every
                    ' other fixed section passes an empty string there.
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", SoilColumnarL)

                    TableCols = "GenResults"
                    ' Quotes the sheet list the same way as above, so A1,A2 becomes A1','A2 inside
                    ' IN ('...').
                    SheetSamples = Replace(Replace(SheetSamples, "'", "''"), ",", "','")
                    ' DISTINCTROW returns each matching Prices row once even when several
                    ' GenResults rows join to it. As a result, each general test gets one section,
                    ' ordered by its description.
                    SQL = "SELECT DISTINCTROW Prices.PrIX, Prices.TestCode, Prices.Description"
                    SQL += " FROM Prices INNER JOIN GenResults ON Prices.PrIX = GenResults.PrIX"
                    SQL += " WHERE GenResults.SampleIX IN ('" & SheetSamples & "')"
                    SQL += " ORDER BY Prices.Description"
                    rs2 = New Recordset
                    rs2.Open(SQL, Ad)
                    Do Until rs2.EOF
                        TestIX = rs2.Fields(0).Value
                        TableHeading = rs2.Fields(1).Value & " " & rs2.Fields(2).Value
                        ' TestIX is inserted inside quotes, so PrIX is compared as text.
                        SQL = "SELECT * FROM GenFields WHERE PrIX='" & TestIX & "'"
                        rs3 = New Recordset
                        rs3.Open(SQL, Ad)
                        If Not rs3.EOF Then
                            ColumnHeader = "" : ColumnL = ""
                            ' Only Num and Text slots with a non-empty name become columns, in
                            ' slot order. For example, Num1Name Mass and Num3Name Volume give the
                            ' headers Mass,Volume and the fields Num1,Num3; Num2 is left out
                            ' because its name is empty or null.
                            For TestCode = 1 To 8 ' to include Grit Size tests..
                                TempL = "Num" & TestCode & "Name"
                                TempL2 = NoNullStr(rs3.Fields(TempL).Value, "")
                                If TempL2 > "" Then
                                    ColumnHeader &= "," & TempL2
                                    ColumnL &= ",Num" & TestCode
                                End If
                            Next
                            For TestCode = 1 To 4 ' no Text1 tests at moment, but welll.
                                TempL = "Text" & TestCode & "Name"
                                TempL2 = NoNullStr(rs3.Fields(TempL).Value, "")
                                If TempL2 > "" Then
                                    ColumnHeader &= "," & TempL2
                                    ColumnL &= ",Text" & TestCode
                                End If
                            Next
                            rs3.Close()
                            rs3 = Nothing
                            ' Both lists begin with a comma, which Mid from position 2 removes.
                            ColumnL = Mid(ColumnL, 2)
                            ColumnHeader = Mid(ColumnHeader, 2)
                            ' TestIX is passed so this section is tied to its test; the fixed
                            ' sections pass an empty string in this position.
                            DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, TestIX, "")
                        Else
                            ' A test without a GenFields row has no column names, so no section is
                            ' added for it.
                            rs3.Close()
                            rs3 = Nothing
                        End If
                        rs2.MoveNext()
                    Loop
                    rs2.Close()
                    rs2 = Nothing

                ElseIf gReportType = "AsphaltColumnar" Or gReportType = "OtherColumnar" Then

                    TableHeading = "Sample Data for Job " & JobIX
                    TableCols = "Samples"
                    ColumnHeader = "Sample Number:,Client Ref,Road,Lane,CH,Description,Truck No,Date Made,Reason Not Acceptable,Temperature °C"
                    ColumnL = "SampleIX       ,ClientRef ,Road,Lane,CH,Description,TruckNo ,DateMade, WhyNotOK,             TempC"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")

                    TableHeading = "Sieve Analysis - Percent Passing mm Sieve Size"
                    TableCols = "AsphaltSieve"
                    ColumnHeader = "26.5,19.0,13.2,9.5,6.7,4.75,2.36,1.18,0.60,0.30,0.150,0.075"
                    ColumnL = "Pass26500,Pass19000,Pass13200,Pass09500,Pass06700,Pass04750,Pass02360,Pass01180,Pass00600,Pass00300,Pass00150,Pass00075"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, True, "", "")


                    TableHeading = "Asphalt Tests"
                    TableCols = "AsphaltBinder"
                    ColumnHeader = "Binder Content (%)"
                    ColumnL = "PercBinder|#0.0"
                    ' Wrapping RealPass in parentheses passes a temporary copy. If the parameter
                    ' is ByRef, any change the callee makes is lost for this call only.
                    DisplaySoilColumns((RealPass), LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")
                    TableHeading = ""
                    TableCols = "AsphaltTests"
                    ' Headers and fields are appended in step so that each header keeps its
                    ' matching field and format; additions must be paired the same way.
                    ColumnHeader = "BRD (C3) Marshall"
                    ColumnL = "BRD|#0.000"
                    ColumnHeader &= ",MTRD (C4) Rice’s Method,Marshall Voids %"
                    ColumnL &= ",MTRD|#0.000,Voids|#0.0"
                    ColumnHeader &= ",Ave Marshall Stability (Group 1) kN,Ave Marshall Stability (Group 2) kN"
                    ColumnL &= ",StabS1|#0.0,StabS2|#0.0"
                    ColumnHeader &= ",Stability / Flow Ratio (Group 1),Stability / Flow Ratio (Group 2),Immersion Index (C5)"
                    ColumnL &= ",StabFlow1|#0.0,StabFlow2|#0.0,ImmIdxC5|#0.0"
                    ColumnHeader &= ",ITS kPa"
                    ColumnL &= ",ITS"
                    DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, "", "")


                    TableCols = "GenResults"
                    ' Same quoting and per-test section building as the soil branch, applied to
                    ' this sheet's samples.
                    SheetSamples = Replace(Replace(SheetSamples, "'", "''"), ",", "','")
                    SQL = "SELECT DISTINCTROW Prices.PrIX, Prices.TestCode, Prices.Description"
                    SQL += " FROM Prices INNER JOIN GenResults ON Prices.PrIX = GenResults.PrIX"
                    SQL += " WHERE GenResults.SampleIX IN ('" & SheetSamples & "')"
                    SQL += " ORDER BY Prices.Description"
                    rs2 = New Recordset
                    rs2.Open(SQL, Ad)
                    Do Until rs2.EOF
                        TestIX = rs2.Fields(0).Value
                        TableHeading = rs2.Fields(1).Value & " " & rs2.Fields(2).Value
                        SQL = "SELECT * FROM GenFields WHERE PrIX='" & TestIX & "'"
                        rs3 = New Recordset
                        rs3.Open(SQL, Ad)
                        If Not rs3.EOF Then
                            ColumnHeader = "" : ColumnL = ""
                            For TestCode = 1 To 8 ' to include Grit Size tests..
                                TempL = "Num" & TestCode & "Name"
                                TempL2 = NoNullStr(rs3.Fields(TempL).Value, "")
                                If TempL2 > "" Then
                                    ColumnHeader &= "," & TempL2
                                    ColumnL &= ",Num" & TestCode
                                End If
                            Next
                            For TestCode = 1 To 4 ' no Text1 tests at moment, but welll.
                                TempL = "Text" & TestCode & "Name"
                                TempL2 = NoNullStr(rs3.Fields(TempL).Value, "")
                                If TempL2 > "" Then
                                    ColumnHeader &= "," & TempL2
                                    ColumnL &= ",Text" & TestCode
                                End If
                            Next
                            rs3.Close()
                            rs3 = Nothing
                            ColumnL = Mid(ColumnL, 2)
                            ColumnHeader = Mid(ColumnHeader, 2)
                            DisplaySoilColumns(RealPass, LoopCounter, NewSheet, Ctr, JobIX, TableHeading, TableCols, ColumnL, ColumnHeader, Samples, False, TestIX, "")
                        Else
                            rs3.Close()
                            rs3 = Nothing
                        End If
                        rs2.MoveNext()
                    Loop
                    rs2.Close()
                    rs2 = Nothing
                Else ' no such report...
                    ' An unknown report type produces this message once per sheet, because the
                    ' check sits inside the sheet loop, and no sections are added.
                    Msg = "Program Error: Report " & gReportType & " not programmed for!" & vbLf & ErrMsg
                    Msg += vbLf & "Please report this Program Error to help@labdesk.example!"
                    Msg += vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilColumnar in " & Me.Name)
                End If
            Loop ' loop for another sheet...
        Loop

        'Now ready to display the report...
        StatusBarSet(Msg & " - ChooseReport")
        ' Msg still holds the edit-prompt text unless the error message above replaced it, and
        ' that text prefixes each status step. The chosen report is then bound to the whole
        ' LabbieDataSet2.
        CReportDocument = ChooseReport()
        StatusBarSet(Msg & " - SetDataSource")
        CReportDocument.SetDataSource(LabbieDataSet2)
        myCrystalReportViewer.ShowGroupTreeButton = True

        StatusBarSet(Msg & " - ReportSource")
        myCrystalReportViewer.ReportSource = CReportDocument
        StatusBarSet(Msg & " - Complete")

L0:
        ' Normal completion and the error path both end here. ErrMsg is cleared so the next report
        ' does not start with a stale step description.
        ErrMsg = ""
        Exit Sub
L1:
        ' ErrMsg holds the last step recorded before the failure, such as the SQL of a fill, and
        ' is shown under the error text.
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilColumnar in " & Me.Name)
        ' Resume L0 clears the error state and continues at L0, so an error also exits through the
        ' same cleanup.
        Resume L0
        Resume
    End Sub

End Class
