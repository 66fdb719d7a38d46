' Splits the open Labbie back-end database at the start of the year: the current file keeps
' earlier years and a new file keeps only the current year. A single Click handler does all the
' work, using shared module state: DBPathFile, the connection Ad, BackendOpen, the licence
' counters and the scratch strings Msg, Ms2, Hed, SQL and TMP. It runs its checks in a fixed
' order: confirmation, an open back end, the licence allowance, the Administrator login and no
' other users. It then asks for the new file name, makes a backup copy and a working copy, and
' prunes each database through Ad in turn. Because of Option Compare Text, every string `=`/`<>`
' comparison in the file ignores case.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class MDImain
	Inherits System.Windows.Forms.Form
	
	Private Sub mnuFileSplitDatabase_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileSplitDatabase.Click
		On Error GoTo ErrHandler
		' ErrMsg is overwritten before each step, so the error handler can report the last step
		' that was reached.
		ErrMsg = "mnuFileSplitDatabase_Click - Start"
		
		Dim k, i As Integer
		Dim DBName As String
		Dim DBFileName As String
		Dim DBPath As String
		Dim NewDBName As String
		Dim NY1 As String
		Dim NY2 As String
		' NY1 is last year and NY2 is this year, as four-digit strings, both taken from today's
		' date.
		NY1 = VB6.Format(Today.AddYears(-1), "yyyy")
		NY2 = VB6.Format(Today, "yyyy")
		
		Msg = "Splitting the database:"
		Msg = Msg & vbLf & "- should be done in end-January to mid-February,"
		Msg = Msg & vbLf & "- need only be done if the database is getting too big (or slow),"
		Msg = Msg & vbLf & "- should be done after some cubes and samples have been entered for the new year,"
		Msg = Msg & vbLf & "- can only be done by the Administrator"
		Msg = Msg & vbLf & "- while no-one else is logged on."
		Msg = Msg & vbLf
		Msg = Msg & vbLf & "The database is split into this year (a new database for " & NY2 & ")"
		Msg = Msg & vbLf & "and previous years (the current database): " & DBPathFile
		Msg = Msg & vbLf & "No NEW batches, cubes, jobs or samples can be registered in the old Database,"
		Msg = Msg & " but results can still be added for already-registered cubes and samples."
		Msg = Msg & vbLf & "You may optionally delete Projects not used in the last year, or"
		Msg = Msg & vbLf & "Inactive Projects (set already or during the process), from the new Database."
		Msg = Msg & vbLf
		Msg = Msg & vbLf & "Do you want to Split this database?"
		
		' DefaultButton2 makes No the default, so pressing Enter cancels the split.
		If MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Splitting a Labbie Database: Proceed?") = MsgBoxResult.No Then Exit Sub
		
		If Not BackendOpen Then
			Msg = "You do not have an Open Database to Split."
			Msg = Msg & vbLf & "To proceed, Please Open a Labbie database.  Do it now?"
			If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Open a Labbie Database now?") = MsgBoxResult.Cancel Then Exit Sub
			' The split goes ahead only if the open dialog actually left a back end open.
			Call mnuFileOpen_Click(eventSender, eventArgs)
			If Not BackendOpen Then Exit Sub
		End If
		
		' A margin of 100 is allowed over each licensed count. For example, with 500 cubes
		' licensed, 600 used passes and 601 used blocks the split.
		If gCntCubesUsed > (gCntCubesLicensed + 100) Or gCntTestsUsed > (gCntTestsLicensed + 100) Then
			Msg = "To Split the Labbie database, your licence must be up to date."
			Msg = Msg & vbLf
			Msg = Msg & vbLf & "This Labbie Database is licenced for"
			Msg = Msg & vbLf & gCntCubesLicensed & " Cube Results (" & gCntCubesUsed & " used) and "
			Msg = Msg & vbLf & gCntTestsLicensed & " Sample-Tests (" & gCntTestsUsed & " used)."
			Msg = Msg & vbLf
			Msg = Msg & vbLf & "Open the Licensing form now?"
			' The split stops here whether or not the licensing form is opened, so the user must
			' start again.
			If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Upgrade your licence now?") = MsgBoxResult.Ok Then Call mnuSetupLicense_Click(eventSender, eventArgs)
			Exit Sub
		End If
		
		' The logged-on user name is read from the fourth status bar panel; the comparison ignores
		' case.
		If StatusBar1.Items.Item(3).Text <> "Administrator" Then
			Msg = "To Split the Labbie database, you must be logged on as ""Administrator""."
			Msg = Msg & vbLf & "Do it now?"
			Msg = Msg & vbLf & "(Everyone else must be logged off)"
			If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Log on as Administrator now?") = MsgBoxResult.Cancel Then Exit Sub
			Call mnuFileLogIn_Click(eventSender, eventArgs)
			If StatusBar1.Items.Item(3).Text <> "Administrator" Then Exit Sub
		End If
		
		Hed = "All Other Users Must be Logged Off Labbie!  Check Again?"
		' The loop reads the user count back through i and keeps prompting while it exceeds 1, so
		' it relies on WhosOn updating i on each call.
		Msg = WhosOn(i)
		Do While i > 1
			Msg = Msg & vbLf
			Msg = Msg & vbLf & "To proceed to Split the Labbie database, all other users must be logged off."
			If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Hed) = MsgBoxResult.Cancel Then Exit Sub
			Msg = WhosOn(i)
		Loop 
		
		
		'Generate the names for the database files
		DBName = Replace(DBPathFile, ".mdb", ".OLD", , , CompareMethod.Text)
		
		' If the path has no ".mdb" extension, the Replace leaves it unchanged and ".OLD" is
		' appended. For example, "Lab.mdb" becomes "Lab.OLD", and "Lab.dat" becomes "Lab.dat.OLD".
		If InStr(DBName, ".OLD", CompareMethod.Text) = 0 Then DBName = DBName & ".OLD"
		' This guards against a backup name equal to the live file, which would make the FileCopy
		' below copy the file onto itself.
		If DBPathFile = DBName Then DBName = DBName & ".OLD"
		DBPath = PathOf(DBPathFile)
		
		DBFileName = FileOf(DBPathFile)
		Do 
			'generate new database name
			NewDBName = Replace(DBFileName, NY1, NY2, , , CompareMethod.Text)
			
			If InStr(NewDBName, NY2, CompareMethod.Text) = 0 Then NewDBName = Replace(NewDBName, ".mdb", NY2 & ".MDB", , , CompareMethod.Text)
			If InStr(NewDBName, NY2, CompareMethod.Text) = 0 Then NewDBName = NewDBName & NY2 & ".MDB"
			
			Msg = "Splitting the database into present year (new database for " & NY2 & ")"
			Msg = Msg & vbLf & "and previous years (current database): " & DBFileName
			Msg = Msg & vbLf & "on Path: " & DBPath
			Msg = Msg & vbLf
			Msg = Msg & vbLf & "What File Name do you want to give the NEW Database?"
			Msg = Msg & vbLf & "(you will be asked to confirm)"
			Do 
				NewDBName = InputBox(Msg, "NEW Database File Name?", NewDBName)
				' An empty or cancelled InputBox abandons the whole split before anything has been
				' changed.
				If NewDBName = "" Then Exit Sub
				' The warning is appended on each retry, so it repeats in the prompt once per
				' rejected name.
				Msg = Msg & vbLf & "NEW File Name Must NOT BE the Same as the OLD ONE!"
			Loop Until NewDBName <> DBFileName
			TMP = PathOf(NewDBName)
			' A bare file name is put in the current database's folder and accepted without
			' further questions.
			If TMP = "" Then
				NewDBName = DBPath & NewDBName
				Exit Do 
			End If
			Hed = "Move the new database!  Really?"
			Ms2 = "You are putting the new database on a different path."
			Ms2 = Ms2 & vbLf & "Old: " & DBPath
			Ms2 = Ms2 & vbLf & "New: " & TMP
			Ms2 = Ms2 & vbLf
			Ms2 = Ms2 & vbLf & "This is NOT RECOMMENDED because every user will have to find the new database."
			Ms2 = Ms2 & vbLf
			' Answering No to the path warning restarts the outer loop and asks for the name
			' again.
			Ms2 = Ms2 & vbLf & "Are you SURE?"
		Loop While MsgBox(Ms2, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Hed) = MsgBoxResult.No
		
		'check last chance 
		Msg = "Do you really want to Split the database: " & DBPathFile
		Msg = Msg & vbLf & "and MOVE all cubes and samples registered in " & NY2
		Msg = Msg & vbLf & "to a NEW Database: " & NewDBName
		Msg = Msg & vbLf & "(this will take several minutes)?"
		Msg = Msg & vbLf
		Msg = Msg & vbLf & "NB: This is your LAST CHANCE to stop the process!"
		Msg = Msg & vbLf & "Make SURE you have a BACKUP of the database FIRST!"
		' No is the default button here as well; nothing on disk has changed before this point.
		If MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "CONFIRM (Last Chance): Split Database?") = MsgBoxResult.No Then
			Msg = "You cancelled Splitting the database.  Try again some other time."
			MsgBox(Msg, MsgBoxStyle.Exclamation, "Did Not Split Database.")
			Exit Sub
		Else
			ErrMsg = "Closing database " & DBPathFile
			Call LogUserOff()
			Call LogSetStatus(0, ErrMsg, 0)
			
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			' The connection must be closed before the file copies, so that both copies are taken
			' from a closed file.
			Ad.Close()
			BackendOpen = False
			ErrMsg = "Copying database " & DBPathFile & " to Backup " & DBName
			Call LogSetStatus(0, ErrMsg, 0)
			FileCopy(DBPathFile, DBName)
			ErrMsg = "Copying database " & DBPathFile & " to new " & NewDBName
			Call LogSetStatus(0, ErrMsg, 0)
			' The old file, the backup and the new file start identical. Each of the old and new
			' databases is then pruned separately.
			FileCopy(DBPathFile, NewDBName)
			ErrMsg = "Opening old database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			' OpenDatabase opens whatever DBPathFile names, which here is still the old file.
			OpenDatabase()
			ErrMsg = "Removing Job entries for " & NY2 & " from old database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			' The Jet date literal with >= keeps 1 January in the deleted range, so the old
			' database loses every job from this year on.
			SQL = "DELETE * FROM Jobs WHERE DateGotSamples>=#1 Jan " & NY2 & "#"
			Ad.Execute(SQL)
			ErrMsg = "Removing Cube Batch entries for " & NY2 & " from old database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			SQL = "DELETE * FROM CubeBatches WHERE DateGotCubes>=#1 Jan " & NY2 & "#"
			Ad.Execute(SQL)
			
			ErrMsg = "Locking OLD database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			TMP = FileOf(NewDBName)
			' NewDB records the new file's name in the old database, with single quotes doubled
			' for the SQL literal.
			SQL = "UPDATE Setup SET NewDB='" & Replace(TMP, "'", "''", , , CompareMethod.Text) & "'"
			Ad.Execute(SQL)
			
			ErrMsg = "Licensing OLD database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			Call GetCompanyDetails()
			' The licence left over for the new database is the licensed count minus the used
			' count, with negatives clamped to 0. For example, 1000 licensed and 1100 used gives
			' -100, which becomes 0.
			Dim LicCubes As Integer = gCntCubesLicensed - gCntCubesUsed
			Dim LicTests As Integer = gCntTestsLicensed - gCntTestsUsed
			If LicCubes < 0 Then LicCubes = 0
			If LicTests < 0 Then LicTests = 0
			' The old database's licence is encoded from the used counts, not from the licensed
			' counts.
			gSerialNo = EnCodeLic3(gCntCubesUsed, gCntTestsUsed, -1)
			SQL = "UPDATE Setup SET Licence1='" & gSerialNo & "'"
			Ad.Execute(SQL)
			
			ErrMsg = "Closing OLD database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			Ad.Close()
			
			' From here on DBPathFile names the new file, so OpenDatabase, SaveSetting and the
			' final reopen all target it.
			DBPathFile = NewDBName
			ErrMsg = "Opening New database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			OpenDatabase()
			ErrMsg = "Removing Cube Batch entries prior to " & NY1 & " from New database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			SQL = "DELETE * FROM CubeBatches WHERE DateGotCubes<#1 Jan " & NY1 & "#"
			Ad.Execute(SQL)
			ErrMsg = "Removing Job entries prior to " & NY1 & " from New database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			SQL = "DELETE * FROM Jobs WHERE DateGotSamples<#1 Jan " & NY1 & "#"
			Ad.Execute(SQL)
			
			'Projects not used in the last year:
			ErrMsg = "Checking Projects not used in last year"
			Call LogSetStatus(0, ErrMsg, 0)
			
			'Find out how many projects without data, older than last year
			SQL = "SELECT Count([Projects.Project])"
			' The two LEFT JOINs keep every project. A project with no remaining cube batch and no
			' remaining job has both joined dates Null, and only such projects are counted.
			SQL = SQL & " FROM (Projects LEFT JOIN CubeBatches ON (Projects.ProjectNo = CubeBatches.ProjectNo) AND (Projects.ClientIX = CubeBatches.ClientIX))"
			SQL = SQL & " LEFT JOIN Jobs ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX)"
			SQL = SQL & " WHERE (CubeBatches.DateGotCubes Is Null) AND (Jobs.DateGotSamples Is Null)"
			i = LookupValue(SQL, 0)
			If i <> 0 Then 'anything to delete
				Hed = "New Database: Delete " & i & " Projects not used since 1 Jan " & NY1 & "?"
				SQL = "SELECT [Projects.Project]"
				SQL = SQL & " FROM (Projects LEFT JOIN CubeBatches ON (Projects.ProjectNo = CubeBatches.ProjectNo) AND (Projects.ClientIX = CubeBatches.ClientIX))"
				SQL = SQL & " LEFT JOIN Jobs ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX)"
				SQL = SQL & " WHERE (CubeBatches.DateGotCubes Is Null) AND (Jobs.DateGotSamples Is Null)"
				SQL = SQL & " ORDER BY Project"
				Ms2 = ListValues(SQL)
				Msg = "Do you want to Delete ALL the following Projects not used last year?"
				Msg = Msg & vbLf & "Yes" & vbTab & "= Delete them Now"
				Msg = Msg & vbLf & "No " & vbTab & "= Just Mark them as Inactive"
				Msg = Msg & vbLf & "Cancel" & vbTab & "= Ignore this option, proceed to Inactive Projects"
				Msg = Msg & vbLf
				Msg = Msg & vbLf & Replace(Ms2, ",", ", ") & "."
				' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the Yes/No/Cancel button style,
				' which matches the Yes and No cases tested below. Cancel matches neither case, so
				' nothing changes.
				Select Case MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, Hed)
					Case MsgBoxResult.Yes
						ErrMsg = "Marking " & i & " Projects not used in last year."
						Call LogSetStatus(0, ErrMsg, 0)
						' The projects are renamed first, so that the following delete works on
						' the Projects table alone rather than through the join.
						SQL = "UPDATE (Projects LEFT JOIN CubeBatches ON (Projects.ProjectNo = CubeBatches.ProjectNo) AND (Projects.ClientIX = CubeBatches.ClientIX)) LEFT JOIN Jobs ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX) SET Projects.Project = 'To DELETE'"
						SQL = SQL & " WHERE (CubeBatches.DateGotCubes Is Null) AND (Jobs.DateGotSamples Is Null)"
						Ad.Execute(SQL)
						ErrMsg = "Deleting " & i & " Projects not used in last year."
						Call LogSetStatus(0, ErrMsg, 0)
						SQL = "DELETE * FROM Projects WHERE Project='To DELETE'"
						Ad.Execute(SQL)
						
					Case MsgBoxResult.No
						ErrMsg = "Deactivating " & i & " Projects not used in last year."
						Call LogSetStatus(0, ErrMsg, 0)
						SQL = "UPDATE (Projects LEFT JOIN CubeBatches ON (Projects.ProjectNo = CubeBatches.ProjectNo) AND (Projects.ClientIX = CubeBatches.ClientIX)) LEFT JOIN Jobs ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX) SET Projects.[Active?] = False"
						SQL = SQL & " WHERE (CubeBatches.DateGotCubes Is Null) AND (Jobs.DateGotSamples Is Null)"
						Ad.Execute(SQL)
						
				End Select
			End If
			
			' The loop repeats only while the user chooses No. Each pass recounts and relists the
			' inactive projects after the activation or deactivation changes.
			Do
				ErrMsg = "Checking Inactive Projects"
				Call LogSetStatus(0, ErrMsg, 0)
				SQL = "SELECT Count([Project]) FROM Projects WHERE [Active?] = False"
				i = LookupValue(SQL, 0)
				Hed = "New Database: Delete " & i & " Inactive Projects?"
				SQL = "SELECT [Projects.Project] FROM Projects WHERE [Active?] = False"
				SQL = SQL & " ORDER BY Project"
				Ms2 = ListValues(SQL)
				Msg = "Do you want to Delete ALL the following Inactive Projects?"
				Msg = Msg & vbLf & "Yes" & vbTab & "= Delete them NOW"
				Msg = Msg & vbLf & "No " & vbTab & "= Let me Activate or Deactivate more first."
				Msg = Msg & vbLf & "Cancel" & vbTab & "= Ignore this option, proceed."
				Msg = Msg & vbLf
				Msg = Msg & vbLf & Replace(Ms2, ",", ", ") & "."
				' The same button value 3 as above produces Yes/No/Cancel; the answer is kept in k
				' for the loop test.
				k = MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, Hed)
				Select Case k
					Case MsgBoxResult.Yes
						ErrMsg = "Deleting " & i & " Inactive Projects."
						Call LogSetStatus(0, ErrMsg, 0)
						SQL = "DELETE * FROM Projects WHERE [Active?] = False"
						Ad.Execute(SQL)
					Case MsgBoxResult.No
						'offer to activate/deactivate more projects
						Hed = "Activate or Deactivate Projects?"
						Msg = "Activate Projects?"
						Msg = Msg & vbLf & "No " & vbTab & "= Deactivate."
						If MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Hed) = MsgBoxResult.Yes Then
							Hed = "Projects to Activate?"
							Msg = "Comma-separated List of Project Refs to Activate?"
							Msg = InputBox(Msg, Hed)
							ErrMsg = "Activating Project Refs: " & Msg
							Call LogSetStatus(0, ErrMsg, 0)
							SQL = "UPDATE Projects SET [Active?] = True"
							' Quotes are doubled and then each comma becomes "','", so "A1,B2"
							' gives IN ('A1','B2'). Spaces after commas are kept as part of the
							' reference.
							SQL = SQL & " WHERE ProjectRef IN ('" & Replace(Replace(Msg, "'", "''"), ",", "','") & "')"
							Ad.Execute(SQL)
						Else
							Hed = "Projects to Deactivate?"
							Msg = "Comma-separated List of Project Refs to Deactivate?"
							Msg = InputBox(Msg, Hed)
							ErrMsg = "Deactivating Project Refs: " & Msg
							Call LogSetStatus(0, ErrMsg, 0)
							SQL = "UPDATE Projects SET [Active?] = False"
							SQL = SQL & " WHERE ProjectRef IN ('" & Replace(Replace(Msg, "'", "''"), ",", "','") & "')"
							Ad.Execute(SQL)
						End If
				End Select
			Loop Until k <> MsgBoxResult.No
			
			'need to delete things left from last year...
			ErrMsg = "Removing Cube Batch entries prior to " & NY2 & " from New database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			' The new database now keeps only this year's batches and jobs, which matches the
			' split described to the user.
			SQL = "DELETE * FROM CubeBatches WHERE DateGotCubes<#1 Jan " & NY2 & "#"
			Ad.Execute(SQL)
			ErrMsg = "Removing Job entries prior to " & NY2 & " from New database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			SQL = "DELETE * FROM Jobs WHERE DateGotSamples<#1 Jan " & NY2 & "#"
			Ad.Execute(SQL)
			
			ErrMsg = "Checking Invoices issued earlier than last year"
			Call LogSetStatus(0, ErrMsg, 0)
			' Invoices sent last year stay in the new database; only older ones are offered for
			' deletion.
			SQL = "SELECT Count(InvNo) FROM Invoices WHERE DateSent<#1 Jan " & NY1 & "#"
			i = LookupValue(SQL, 0)
			If i <> 0 Then
				Hed = "Delete " & Plural(i, " Invoice", "") & " posted earlier than 1 Jan " & NY1 & "?"
				Msg = "Do you want to Delete  " & Plural(i, " Invoice", "") & " issued earlier than last year?"
				If MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Hed) = MsgBoxResult.Yes Then
					ErrMsg = "Deleting " & i & " Invoices issued earlier than last year."
					Call LogSetStatus(0, ErrMsg, 0)
					SQL = "DELETE * FROM Invoices WHERE DateSent<#1 Jan " & NY1 & "#"
					Ad.Execute(SQL)
				End If
			End If
			
			'change the year in the company name
			ErrMsg = "Updating Company for New Year"
			Call LogSetStatus(0, ErrMsg, 0)
			SQL = "SELECT Company FROM Setup"
			gCompany = LookupString(SQL)
			' The year in the company name is rolled forward, or NY2 is appended if there was no
			' year to replace.
			gCompany = Replace(gCompany, NY1, NY2, , , CompareMethod.Text)
			If InStr(gCompany, NY2, CompareMethod.Text) = 0 Then gCompany = gCompany & " " & NY2
			SQL = "UPDATE Setup SET Company = '" & Replace(gCompany, "'", "''") & "'"
			Ad.Execute(SQL)
			Me.Text = "Labbie " & gProgVer & " - NEW " & gCompany
			
			'save the setting for the new year
			ErrMsg = "SaveSetting Settings, BackEndDB, " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			' The new file is stored as the saved back-end path, so it is the one opened next
			' time.
			SaveSetting("Labbie", "Settings", "BackEndDB", DBPathFile)
			
			'recalculate new db licence
			ErrMsg = "Licensing NEW database " & DBPathFile
			Call LogSetStatus(0, ErrMsg, 0)
			
			' LicCubes and LicTests were computed from the counters read from the old database
			' before it was closed.
			gSerialNo = EnCodeLic3(LicCubes, LicTests, -1)
			SQL = "UPDATE Setup SET Licence1='" & gSerialNo & "'"
			Ad.Execute(SQL)
			Call GetCompanyDetails()
			
			ErrMsg = "Finishing Split Database"
			Call LogSetStatus(0, ErrMsg, 0)
			Msg = "The database: " & DBPathFile
			Msg = Msg & vbLf & "has been successfully split."
			Msg = Msg & vbLf & "Labbie MOVED all cubes and samples registered in " & NY2
			Msg = Msg & vbLf & "to this NEW Database: " & NewDBName
			Msg = Msg & vbLf & "for Company: " & gCompany
			Msg = Msg & vbLf & "TELL EVERYONE TO ADD NEW SAMPLES/CUBES TO THIS ONE IN FUTURE!"
			Msg = Msg & vbLf
			Msg = Msg & vbLf & "A Backup was made to: " & DBName
			Msg = Msg & vbLf & "This can be deleted once you are happy with the split."
			MsgBox(Msg, MsgBoxStyle.Information, "Database was Split!")
			' The new database is reopened through the normal checked path. Login and menu setup
			' run only if that open succeeds.
			BackendOpen = OpenAndCheckBackend()
			If BackendOpen Then
				frmLogin.ShowDialog()
				CustomiseMenus()
			End If
		End If
' Both normal completion and the error handler end here, which resets the cursor and logs the
' exit.
ExitHere:
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		ErrMsg = "mnuFileSplitDatabase_Click - Exit"
		Call LogMessage(0, ErrMsg)
		ErrMsg = ""
		Exit Sub
ErrHandler:
		' ErrMsg still holds the label of the step that failed, so the message names both the
		' error and where it happened.
		Ms2 = ErrorToString() & vbLf & ErrMsg
		MsgBox(Ms2, MsgBoxStyle.Exclamation, "Error in Sub mnuFileSplitDatabase_Click in " & Name)
		Resume ExitHere
		Resume
		
	End Sub
End Class
