' Maps the columns of a comma-delimited file onto the fields of the database table named by
' gWhere, then adds or updates that table's records from the file's rows. Form_Load fills the
' parallel 1-based Field and Friendly arrays and lists every target field in lstFields2, with each
' item's data set to its field index. PopulateFromFields reads the file's heading row or rows into
' lstFields1 and guesses matches. Add, Remove and a saved .LBI setup change the mapping, where an
' lstFields1 item's data holds the mapped field index, or 0 when the column is unmapped.
' cmdImport_Click reads that item data for each column position of each data row.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.FileIO
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmImport
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Number of target fields; Field and Friendly hold them in elements 1 to Flds, so index 0 is
	''' free to mean "not mapped" in list item data.
	''' </summary>
	Private Flds As Integer
	''' <summary>
	''' Each entry is a type letter, one separator character, then the column name, so Mid(..., 3)
	''' gives the name; "N Rate" is a number field stored in column Rate.
	''' </summary>
	Private Field() As String
	''' <summary>
	''' Display names parallel to Field; while headings are matched a leading "*" marks a name that
	''' is already taken.
	''' </summary>
	Private Friendly() As String
	Private SQL As String
	Private Msg As String
	Private Hed As String
	''' <summary>
	''' Scratch text for list items, shared by several methods.
	''' </summary>
	Private L As String
	''' <summary>
	''' Data file path, Nothing until a file is picked; PopulateFromFields returns early while it is
	''' Nothing.
	''' </summary>
	Private InPath As String
	''' <summary>
	''' Last setup file path, offered again as the default by both Load and Save.
	''' </summary>
	Private OutPath As String
	Private Table As String
	''' <summary>
	''' Column searched for an existing record; the import does nothing while it is empty.
	''' </summary>
	Private KeyFld As String

	Private Declare Function SendMessage Lib "User32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer

	Private Sub frmImport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo Error_Renamed

		' The table named by gWhere decides which field set below is built.
		Table = gWhere
		Me.Text = "Import " & Table

		If Table = "Prices" Then
			Flds = 10
			ReDim Field(Flds)
			ReDim Friendly(Flds)
			KeyFld = "PrIX"

			' K marks the key column, whose value is matched against KeyFld to choose between
			' update and insert.
			Field(1) = "K PrIX"
			Friendly(1) = "Item No"
			Field(2) = "T PrIXnew"
			Friendly(2) = "New PrIX"
			Field(3) = "N JobType"
			Friendly(3) = "Job Type No"
			Field(4) = "T Test"
			Friendly(4) = "Test Type"
			Field(5) = "T TestCode"
			Friendly(5) = "Test Code"
			Field(6) = "T Description"
			Friendly(6) = "Description"
			Field(7) = "T Unit"
			Friendly(7) = "Unit"
			Field(8) = "N Rate"
			Friendly(8) = "Rate"
			Field(9) = "N RateNew"
			Friendly(9) = "New Rate"
			Field(10) = "T BillingCode"
			Friendly(10) = "Billing Code"
		ElseIf Table = "Clients" Then
			Flds = 26
			ReDim Field(Flds)
			ReDim Friendly(Flds)
			KeyFld = "ClientIX"

			Field(1) = "K ClientIX"
			Friendly(1) = "Client ID"
			' An A field is stored as a normal value but also becomes the row's key when Key is
			' still empty at that column.
			Field(2) = "A PastelAcc"
			Friendly(2) = "Client ID + Pastel a/c"
			Field(3) = "T Client"
			Friendly(3) = "Client Name"
			Field(4) = "T Postal1"
			Friendly(4) = "Postal Address 1"
			Field(5) = "T Postal2"
			Friendly(5) = "Postal Address 2"
			' A field containing <add> is appended to the field listed just before it, here
			' Postal2, instead of being a column of its own.
			Field(6) = "T Postal <add>"
			Friendly(6) = "Postal Address +"
			Field(7) = "T PostOffice"
			Friendly(7) = "Post Office"
			Field(8) = "T Postcode"
			Friendly(8) = "Postcode"
			Field(9) = "T Tel"
			Friendly(9) = "Telephone"
			Field(10) = "T Fax"
			Friendly(10) = "Fax"
			Field(11) = "T Contact"
			Friendly(11) = "Contact Name"
			Field(12) = "B VATable?"
			Friendly(12) = "VATable? (1/0/Y/N)"
			Field(13) = "T Physical1"
			Friendly(13) = "Physical Address 1"
			Field(14) = "T Physical2"
			Friendly(14) = "Physical Address 2"
			Field(15) = "T Physical3"
			Friendly(15) = "Physical Address 3"
			Field(16) = "T Physical <add>"
			Friendly(16) = "Physical Address +"
			Field(17) = "T PhysicalCity"
			Friendly(17) = "Physical City"
			Field(18) = "B Blocked?"
			Friendly(18) = "Blocked? (1/0/Y/N)"
			Field(19) = "N DiscountRate"
			Friendly(19) = "Discount Rate"
			Field(20) = "N CreditLimit"
			Friendly(20) = "Credit Limit"
			Field(21) = "T VATNum"
			Friendly(21) = "VAT Number"
			Field(22) = "T Cell"
			Friendly(22) = "Cell"
			Field(23) = "T email"
			Friendly(23) = "e-mail Address"
			Field(24) = "B Active?"
			Friendly(24) = "Active? (1/0/Y/N)"
			Field(25) = "N CreditStatus"
			Friendly(25) = "Credit Status (0-)"
			Field(26) = "T Notes"
			Friendly(26) = "Notes"
		ElseIf Table = "LookupTins" Then
			Flds = 2
			ReDim Field(Flds)
			ReDim Friendly(Flds)
			KeyFld = "TinNo"

			Field(1) = "K TinNo"
			Friendly(1) = "Tin Number"
			Field(2) = "N Mass"
			Friendly(2) = "Mass"
		ElseIf Table = "LookupMoulds" Then
			Flds = 3
			ReDim Field(Flds)
			ReDim Friendly(Flds)
			KeyFld = "MouldNo"

			Field(1) = "K MouldNo"
			Friendly(1) = "Mould Number"
			Field(2) = "N Mass"
			Friendly(2) = "Mass"
			Field(3) = "N Volume"
			Friendly(3) = "Volume"
		ElseIf Table = "Pastel Invoice Header" Then
			Flds = 18
			ReDim Field(Flds)
			ReDim Friendly(Flds)

			Field(1) = ">TText"
			Friendly(1) = "User-Input Text"
			Field(2) = ">NNumber"
			Friendly(2) = "User-Input Number"

		Else
			' An unknown table clears Table and disables import, and cmdImport_Click also returns
			' while Table is empty.
			MsgBox("Import cannot handle " & Table & " yet!", MsgBoxStyle.Critical, "Missing or Unknown Import!")
			Table = ""
			cmdImport.Enabled = False
			Exit Sub
		End If

		' Each target is listed with its field index as item data, so RemoveFriendlyNo and
		' AddFriendlyNo can find it and put it back in order.
		lstFields2.Items.Clear()

		For I = 1 To Flds
			lstFields2.Items.Add(New VB6.ListBoxItem(Friendly(I), I))
		Next I

		' The tab stops line up the "column<TAB>= >  field" text that mapped items show.
		SetListBoxTabStops(lstFields1)
		SetCaptions()

		Me.StartPosition = FormStartPosition.CenterParent
		Me.Show()
		If Table = "Pastel Invoice Header" Then
			'   These values are entered in the Pastel-to-Labbie importer
			Dim sDefaultPrefill As String = _
						"Order No," & _
"Inc / Exc," & _
"Discount," & _
"Invoice Message 1," & _
"Invoice Message 2," & _
"Invoice Message 3," & _
"Delivery Address 1," & _
"Delivery Address 2," & _
"Delivery Address 3," & _
"Delivery Address 4," & _
"Delivery Address 5," & _
"Sales Analysis Code," & _
"Settlement Terms," & _
"Telephone," & _
"Fax," & _
"Contact Person," & _
"Freight Method," & _
"Ship / Deliver"

			' Source names come from this fixed list rather than from a file's headings.
			PopulateFromFieldList(sDefaultPrefill)
			lblColHead0.Text = "Pastel Field"
			lblColHead1.Text = "<= Labbie Field"
		Else
			' Otherwise a data file is picked, and its headings fill lstFields1.
			GetImportFileName()
			lblColHead0.Text = "From Field"
			lblColHead1.Text = "=> To Field"
		End If
Cleanup:
		Exit Sub

Error_Renamed:
		Hed = "Error in Sub Form_Load in " & Me.Name
		' Abort goes to Cleanup, Retry runs the failing line again and Ignore carries on with the
		' line after it.
		Select Case MsgBox(ErrorToString, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
			Case MsgBoxResult.Abort
				Resume Cleanup
			Case MsgBoxResult.Retry
				Resume
			Case MsgBoxResult.Ignore
				Resume Next
		End Select
	End Sub

	Public Sub GetImportFileName()
		Dim oImportDlg As New OpenFileDialog
		On Error GoTo ErrorHandler

		With oImportDlg
			.Title = "Import Price List Text File"
			.DefaultExt = "CSV"

			' Starts the dialog in the database's folder when one is known, otherwise in the
			' program's folder.
			If DBPathFile > "" Then
				.FileName = PathOf(DBPathFile) & "*.csv"
			Else
				.FileName = My.Application.Info.DirectoryPath & "\*.csv"
			End If
		End With

		ErrMsg = "Setting flgFile.Filter"
		oImportDlg.Filter = "Comma-Separated Variable File (*.CSV)|*.CSV|Text File (*.TXT)|*.TXT|All Files (*.*)|*.*"
		oImportDlg.ShowReadOnly = False
		oImportDlg.CheckFileExists = True
		oImportDlg.CheckPathExists = True
		Dim eImportResult As DialogResult
		eImportResult = oImportDlg.ShowDialog
		' On Cancel, InPath keeps its old value and the lists are not rebuilt.
		If eImportResult = Windows.Forms.DialogResult.Cancel Then
			MsgBox("Import Cancelled!")
			Exit Sub
		Else
			InPath = oImportDlg.FileName
		End If

		PopulateFromFields()
Cleanup:
		Exit Sub

ErrorHandler:
		Hed = "Error in Sub GetImportFileName in " & Me.Name
		Select Case MsgBox(ErrorToString, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)

			Case MsgBoxResult.Abort
				'User chose Abort
				Resume Cleanup
			Case MsgBoxResult.Retry
				'User chose Retry
				Resume
			Case MsgBoxResult.Ignore
				'User chose Ignore
				Resume Next
		End Select
	End Sub

	Public Sub PopulateFromFields()
		Dim R() As String ' For storing multi-line field headings
		Dim N, K, M As Integer
		Dim nHeadingRows As Integer ' Number of heading rows in the import file (for multi-line headers)
		If InPath Is Nothing Then Exit Sub
		' With two heading rows, each second-row cell is joined to the first-row cell above it
		' with " | ".
		If chkHeadgRow2.Checked Then
			nHeadingRows = 2
		Else
			nHeadingRows = 1
		End If


		LogSetStatus(1, "Opening " & InPath)
		Using TextField As New Microsoft.VisualBasic.FileIO.TextFieldParser(InPath)
			Dim currentRow As String()
			Dim currentField As String
			M = 0
			With lstFields1
				.Items.Clear()
				lstFields2.Items.Clear()
				' Every target field is restored to lstFields2 because all guesses are made again
				' from scratch.
				For I = 1 To Flds
					lstFields2.Items.Add(New VB6.ListBoxItem(Friendly(I), I))
				Next I
				TextField.TextFieldType = FileIO.FieldType.Delimited
				TextField.SetDelimiters(",")
				LogSetStatus(1, "Reading " & InPath)
				' R is used 1-based so R(N) is the heading of column N.
				ReDim Preserve R(1)
				R(1) = ""
				' Only the heading rows are read here; data rows are left for cmdImport_Click.
				While Not TextField.EndOfData And M < nHeadingRows
					Try
						currentRow = TextField.ReadFields()
						M = M + 1
						N = 0
						For Each currentField In currentRow
							N = N + 1
							If M = 1 Then
								ReDim Preserve R(N)
								R(N) = currentField
							Else
								R(N) = R(N) & " | " & currentField
							End If
							' Matching waits until the last heading row has been merged into R(N).
							If M = nHeadingRows Then
								L = R(N)
								K = 0
								For I = 1 To Flds
									' InStr follows Option Compare Text, so these tests ignore
									' case, and Or on the positions is nonzero when any test
									' matches. With headings "Rate" then "New Rate", the first
									' takes field 8. The second also contains "Rate", but field 8
									' is starred, so it goes on to field 9 through Friendly "New
									' Rate". If "New Rate" were the only heading, it would take
									' field 8.
									If L <> "" AndAlso ( _
InStr(L, Mid(Field(I), 3)) Or _
InStr(Field(I), L) Or _
InStr(L, Friendly(I)) Or _
InStr(Friendly(I), L)) _
Then
										If Strings.Left(Friendly(I), 1) <> "*" Then
											L = L & vbTab & "= >  " & Friendly(I)
											RemoveFriendlyNo(I)
											cmdImport.Enabled = True
											' The star stops later headings from claiming the same
											' field, and it is removed after the loop.
											Friendly(I) = "*" & Friendly(I) ' Mark this as used and exit loop
											K = I
											Exit For
										End If
									End If
								Next I
								' The item data is the matched field index, or 0 when no field
								' matched.
								.Items.Add(New VB6.ListBoxItem(L, K))
							End If
						Next
					Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
						' ReadFields throws before M is increased, so the line after a malformed
						' one is read as that heading row.
						MsgBox("Line " & ex.Message & " is not valid and will be skipped.")
					Catch ex As Exception
						MsgBox(ex.Message & " on Line " & M & " (will be skipped).")
					End Try
				End While
			End With
		End Using
		' The stars are removed so the names display plainly when AddFriendlyNo puts them back.
		For I = 1 To Flds
			If Strings.Left(Friendly(I), 1) = "*" Then Friendly(I) = Mid(Friendly(I), 2)
		Next I

		Exit Sub

	End Sub

	Public Sub PopulateFromFieldList(ByVal List As String)
		Dim N As Integer
		Dim C As String

		While List > ""
			C = Parse(List, ",")
			N = N + 1
			' The item data here is the running position in the list, not an index into Field.
			lstFields1.Items.Add(New VB6.ListBoxItem(C, N))
		End While

	End Sub

	Private Sub frmImport_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.F1 Then GoToHelp()
	End Sub

	Private Sub frmImport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		On Error GoTo ErrorHandler

		LogSetStatus(9, "")
Cleanup:
		ErrMsg = ""
		Exit Sub

ErrorHandler:
		Hed = "Error in Sub frmImport_FormClosing in " & Me.Name
		Msg = ErrorToString()
		MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
		Resume Cleanup
		Resume
	End Sub

	Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
		GoToHelp()
	End Sub

	Public Sub GoToHelp()
		' The "::/" prefix names a topic inside the compiled HTML help file.
		ShowHelp((Me), "::/02.07 Importing Data.htm")
	End Sub

	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		Dim asF1 As Short
		Dim asF2 As Short
		asF1 = lstFields1.SelectedIndex
		asF2 = lstFields2.SelectedIndex

		If asF1 >= 0 And asF2 >= 0 Then
			' A column that is already mapped is unmapped first, which returns its old field to
			' lstFields2. The change to that list is why its selection is read again.
			If VB6.GetItemData(lstFields1, asF1) Then
				cmdRemove_Click(cmdRemove, New System.EventArgs())
				asF2 = lstFields2.SelectedIndex
			End If
			' The tab before the arrow is what cmdRemove_Click uses to get the bare column name
			' back.
			L = VB6.GetItemString(lstFields1, asF1) & vbTab & "= >  " & VB6.GetItemString(lstFields2, asF2)
			lstFields1.Items.RemoveAt(asF1)
			' The column keeps the chosen field's index as item data, and the field leaves
			' lstFields2 so it cannot be mapped twice.
			lstFields1.Items.Insert(asF1, New VB6.ListBoxItem(L, VB6.GetItemData(lstFields2, asF2)))
			lstFields2.Items.RemoveAt(asF2)
		End If
		lstFields1.Focus()
		cmdAdd.Enabled = False
	End Sub

	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub

	Private Sub cmdRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemove.Click
		Dim I As Integer
		Dim asF As Integer
		asF = lstFields1.SelectedIndex
		If asF >= 0 Then
			I = VB6.GetItemData(lstFields1, asF)
			' Item data 0 means the column is not mapped, so there is nothing to undo.
			If I Then
				L = VB6.GetItemString(lstFields1, asF)
				' Text without a tab, such as a prefilled name, is left as it is.
				If InStr(L, vbTab) = 0 Then Exit Sub
				' "Rate<TAB>= >  Rate" becomes "Rate".
				L = Strings.Left(L, InStr(L, vbTab) - 1)
				AddFriendlyNo(I)
				lstFields1.Items.RemoveAt(asF)
				lstFields1.Items.Insert(asF, New VB6.ListBoxItem(L, 0))
			End If
		End If
		lstFields1.Focus()
		cmdRemove.Enabled = False
	End Sub

	Private Sub cmdLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLoad.Click
		Dim I As Integer
		Dim LoadDlg1 As New OpenFileDialog

		On Error GoTo ErrorHandler

		With LoadDlg1
			.Title = "Recall Import Setup File for " & Table
			.DefaultExt = "LBI"
			If OutPath = "" Then
				OutPath = My.Application.Info.DirectoryPath & "\*.LBI"
			End If
			.FileName = OutPath
		End With

		LoadDlg1.Filter = "Import Setup File (*.LBI)|*.LBI|All Files (*.*)|*.*"
		With LoadDlg1
			.CheckFileExists = True
			.CheckPathExists = True

		End With

		' Display dialog
		Select Case LoadDlg1.ShowDialog
			Case Windows.Forms.DialogResult.Cancel
				MsgBox("Import Cancelled!")
				GoTo Cleanup
			Case Else
				OutPath = LoadDlg1.FileName

		End Select

		' File number 2 is also used by cmdSave_Click, and both close it in Cleanup.
		FileOpen(2, OutPath, OpenMode.Input)
		If EOF(2) Then
			MsgBox("This File is empty!", MsgBoxStyle.Exclamation, "Wrong Import File?")
			GoTo Cleanup
		End If
		Dim FileTable As String = ""
		Input(2, FileTable)

		' Under Option Compare Text this check ignores case.
		If FileTable <> Table Then
			MsgBox("This Import File is for " & FileTable & ", not " & Table & "!", MsgBoxStyle.Exclamation, "Wrong Import File!")
			GoTo Cleanup
		End If
		' Both lists are rebuilt only from the setup file, not from the data file's headings.
		lstFields1.Items.Clear()
		lstFields2.Items.Clear()
		For I = 1 To Flds
			lstFields2.Items.Add(New VB6.ListBoxItem(Friendly(I), I))
		Next I


		Dim sOldLabbieField As String
		Dim iOldPastelFieldNo As Integer
		Do While Not EOF(2)
			Input(2, sOldLabbieField)
			Input(2, iOldPastelFieldNo)
			lstFields1.Items.Add(New VB6.ListBoxItem(sOldLabbieField, iOldPastelFieldNo))
			' A saved index of 0 has no field to take out of lstFields2.
			If iOldPastelFieldNo Then
				RemoveFriendlyNo(iOldPastelFieldNo)
			End If
			cmdImport.Enabled = True
		Loop

Cleanup:
		' FileClose may run when no file was opened, for example after Cancel, so errors are
		' ignored here.
		On Error Resume Next
		FileClose(2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		Msg = ErrorToString()
		Hed = "Error in Sub cmdLoad_Click in " & Me.Name
		Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)

			Case MsgBoxResult.Abort
				'User chose Abort
				Resume Cleanup
			Case MsgBoxResult.Retry
				'User chose Retry
				Resume
			Case MsgBoxResult.Ignore
				'User chose Ignore
				Resume Next
		End Select
	End Sub

	Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
		Dim asF As Integer
		Dim C As Integer
		Dim I As Integer
		Dim saveDlg1 As New SaveFileDialog

		On Error GoTo ErrorHandler

		With saveDlg1
			.Title = "Save Import Setup File"
			.DefaultExt = "LBI"
			If OutPath = "" Then
				' The default name is the table name with .LBI in the program's folder.
				OutPath = My.Application.Info.DirectoryPath & "\" & Table & ".LBI"
			End If
			.FileName = OutPath
		End With
		saveDlg1.Filter = "Import Setup File (*.LBI)|*.LBI|All Files (*.*)|*.*"

		' Display dialog
		Select Case saveDlg1.ShowDialog()
			Case Windows.Forms.DialogResult.Cancel
				MsgBox("Save Cancelled!")
			Case Else
				On Error GoTo ErrorHandler
				OutPath = saveDlg1.FileName
				C = 0
				' Mapped columns are counted first so that an empty setup is never written.
				For I = 0 To lstFields1.Items.Count - 1
					If VB6.GetItemData(lstFields1, I) Then C = C + 1
				Next I
				If C = 0 Then
					Msg = "Please Select Fields to use, or Cancel."
					MsgBox(Msg, MsgBoxStyle.Exclamation, "No Fields Chosen!")
					GoTo Cleanup
				End If
				FileOpen(2, OutPath, OpenMode.Output)

				C = 0
				' WriteLine quotes strings and separates values with commas, which is the form
				' Input reads back in cmdLoad_Click.
				WriteLine(2, Table)
				For I = 0 To lstFields1.Items.Count - 1
					asF = VB6.GetItemData(lstFields1, I)
					L = VB6.GetItemString(lstFields1, I)
					' Unmapped columns are left out of the file.
					If asF Then
						WriteLine(2, L, CObj(asF))
						C = C + 1
					End If
				Next I
		End Select

Cleanup:
		Me.Cursor = System.Windows.Forms.Cursors.Default
		On Error Resume Next
		FileClose(2)
		Exit Sub

ErrorHandler:
		Msg = ErrorToString
		Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, "Error in Sub cmdSave_Click in " & Me.Name)
			Case MsgBoxResult.Abort
				'User chose Abort
				Resume Cleanup
			Case MsgBoxResult.Retry
				'User chose Retry
				Resume
			Case MsgBoxResult.Ignore
				'User chose Ignore
				Resume Next
		End Select
	End Sub

	Private Sub lstFields_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstFields.SelectedIndexChanged
		Dim Index As Short = lstFields.GetIndex(CType(eventSender, System.Windows.Forms.ListBox))
		On Error Resume Next
		' Add needs a column and a field to be selected, and Remove needs a mapped column.
		cmdAdd.Enabled = lstFields1.SelectedIndex >= 0 And lstFields2.SelectedIndex >= 0
		If lstFields1.SelectedIndex < 0 Then
			cmdRemove.Enabled = False
		Else
			cmdRemove.Enabled = (VB6.GetItemData(lstFields1, lstFields1.SelectedIndex) > 0)
		End If
	End Sub

	Private Sub lstFields_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstFields.DoubleClick
		Dim Index As Short = lstFields.GetIndex(CType(eventSender, System.Windows.Forms.ListBox))
		On Error Resume Next
		' Double-clicking in member 2 maps the pair and then moves down one column for the next
		' pick. Past the last item, the error from the out-of-range index is passed over by On
		' Error Resume Next.
		If Index = 2 Then
			cmdAdd_Click(cmdAdd, New System.EventArgs())
			lstFields1.SelectedIndex = lstFields1.SelectedIndex + 1
		End If
	End Sub

	Public Sub AddFriendlyNo(ByRef N As Short)
		Dim I As Integer
		Dim K As Integer
		' The field goes before the first item with a higher index. For indices 1, 3, 5, index 4
		' lands between 3 and 5, and with no higher index it goes at the end.
		K = lstFields2.Items.Count
		For I = 0 To lstFields2.Items.Count - 1
			If VB6.GetItemData(lstFields2, I) > N Then
				K = I
				Exit For
			End If
		Next I
		lstFields2.Items.Insert(K, New VB6.ListBoxItem(Friendly(N), N))

	End Sub
	Public Sub RemoveFriendlyNo(ByRef N As Short)
		' Remove N from System.Windows.Forms.ListBox lstFields2
		Dim I As Integer
		Dim K As Integer
		' K stays -1 when N is not listed, so removing an absent field does nothing.
		K = -1
		For I = 0 To lstFields2.Items.Count - 1
			If VB6.GetItemData(lstFields2, I) = N Then
				K = I
				Exit For
			End If
		Next I
		If K >= 0 Then lstFields2.Items.RemoveAt(K)
	End Sub

	Private Sub SetListBoxTabStops(ByRef List1 As ListBox)
		' iTab(0) is unused. UBound gives a count of 5, and passing iTab(1) by reference gives the
		' address of the first of five stops, measured in dialog units.
		Dim iTab(5) As Integer
		iTab(1) = 72
		iTab(2) = 75
		iTab(3) = 85
		iTab(4) = 100
		iTab(5) = 120

		Dim R As Integer = SendMessage(List1.Handle.ToInt32(), LB_SETTABSTOPS, UBound(iTab), iTab(1))
		List1.Refresh()
	End Sub

	Public Sub SetCaptions()
		ToolTip1.SetToolTip(cmdLoad, "Load a previously-saved Field Setup")
		ToolTip1.SetToolTip(cmdSave, "Save the Field Setup")
		ToolTip1.SetToolTip(cmdAdd, "Add To Fields")
		ToolTip1.SetToolTip(cmdRemove, "Remove Field")
		ToolTip1.SetToolTip(cmdImport, "Do the Import!")
		ToolTip1.SetToolTip(cmdClose, "Abort the Import")

	End Sub

	Private Sub chkHeadgRow1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHeadgRow1.CheckedChanged
		' The two boxes exclude each other, and each change rereads the headings, which discards
		' any manual mapping. With both unchecked, one heading row is used.
		If chkHeadgRow1.Checked Then chkHeadgRow2.Checked = False
		PopulateFromFields()
	End Sub

	Private Sub chkHeadgRow2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHeadgRow2.CheckedChanged
		If chkHeadgRow2.Checked Then chkHeadgRow1.Checked = False
		PopulateFromFields()
	End Sub
	''' <summary>
	''' Imports the rows of the file into the table: each mapped column goes to its field (K the key,
	''' T text, N number, B 1/0/Y/N, A also the key when no key column is mapped; a "&lt;add&gt;" field
	''' is added to the field listed before it). A row whose key exists updates that record, any
	''' other row is added.
	''' </summary>
	Private Sub cmdImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim Added, Updated, N, F As Integer
		Dim Key, Nm, V As String
		Dim Values As Dictionary(Of String, Object)
		On Error GoTo ErrorHandler
		' A table with no key column, or no chosen file, has nothing to import.
		If Table = "" Or KeyFld = "" Or InPath = "" Then Exit Sub
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		Using Conn As New OleDb.OleDbConnection(ConStr)
			Conn.Open()
			Using TextField As New Microsoft.VisualBasic.FileIO.TextFieldParser(InPath)
				TextField.TextFieldType = FileIO.FieldType.Delimited
				TextField.SetDelimiters(",")
				' The same number of heading rows is skipped as PopulateFromFields read.
				For N = 1 To IIf(chkHeadgRow2.Checked, 2, 1)
					If Not TextField.EndOfData Then TextField.ReadFields()
				Next
				While Not TextField.EndOfData
					Dim Row() As String = TextField.ReadFields()
					Values = New Dictionary(Of String, Object)
					Key = ""
					' File column N uses item N of lstFields1, and columns beyond the list are
					' ignored.
					For N = 0 To Math.Min(Row.Length, lstFields1.Items.Count) - 1
						F = VB6.GetItemData(lstFields1, N)
						If F < 1 Then Continue For
						V = Trim(Row(N))
						Nm = Mid(Field(F), 3)
						' This merges only with a value already stored, so the base column must
						' come earlier in the row; Postal2 "Box 5" plus "Suite 2" becomes "Box 5,
						' Suite 2".
						If InStr(Nm, "<add>") > 0 Then
							' An extra address line is added to the line before it.
							Nm = Mid(Field(F - 1), 3)
							If V = "" Then Continue For
							If Values.ContainsKey(Nm) AndAlso Values(Nm) > "" Then V = Values(Nm) & ", " & V
						End If
						Select Case Strings.Left(Field(F), 1)
							Case "K"
								Key = V
							Case "A"
								If Key = "" Then Key = V
								Values(Nm) = V
							Case "N"
								' Empty becomes Null; Val reads the leading number, so "12.5kg"
								' gives 12.5 and "abc" gives 0.
								Values(Nm) = If(V = "", DBNull.Value, CObj(Val(V)))
							Case "B"
								' Option Compare Text makes "y", "yes" and "TRUE" count too;
								' anything else, including empty, is False.
								Values(Nm) = (V = "1" Or V = "Y" Or V = "Yes" Or V = "True")
							Case Else
								Values(Nm) = V
						End Select
					Next
					' Rows without a key are skipped and not counted.
					If Key = "" Then Continue While
					' OleDb parameters are positional, so values must be added in the order of the
					' question marks.
					Dim Cmd As New OleDb.OleDbCommand("SELECT Count(*) FROM [" & Table & "] WHERE [" & KeyFld & "]=?", Conn)
					Cmd.Parameters.AddWithValue("@Key", Key)
					If CInt(Cmd.ExecuteScalar()) > 0 Then
						' An existing record with no mapped values is skipped and not counted.
						If Values.Count = 0 Then Continue While
						' With values Rate and Unit this gives "UPDATE [Prices] SET [Rate]=?,
						' [Unit]=? WHERE [PrIX]=?".
						Cmd.CommandText = "UPDATE [" & Table & "] SET [" & String.Join("]=?, [", Values.Keys) & "]=? WHERE [" & KeyFld & "]=?"
						Updated += 1
					Else
						' With two values this gives "INSERT INTO [Prices] ([Rate], [Unit],
						' [PrIX]) VALUES (?, ?, ?)"; Space(2) turns into "?, ?, " and the final
						' "?)" is for the key.
						Cmd.CommandText = "INSERT INTO [" & Table & "] ([" & String.Join("], [", Values.Keys) & IIf(Values.Count > 0, "], [", "") & KeyFld & "])"
						Cmd.CommandText &= " VALUES (" & Replace(Space(Values.Count), " ", "?, ") & "?)"
						Added += 1
					End If
					' The lookup's key parameter is cleared. Values then follow in dictionary
					' order, which matches the order of Keys, and the key goes last, which fits
					' both statements.
					Cmd.Parameters.Clear()
					For Each Value As Object In Values.Values
						Cmd.Parameters.AddWithValue("@Value", Value)
					Next
					Cmd.Parameters.AddWithValue("@Key", Key)
					' Each row runs on its own, so rows written before a failure stay written.
					Cmd.ExecuteNonQuery()
				End While
			End Using
		End Using
		Msg = "Imported into " & Table & ": " & Plural(Added, "record added", "records added") & ", " & Plural(Updated, "record updated", "records updated") & "."
		LogSetStatus(1, Msg)
		MsgBox(Msg, MsgBoxStyle.Information, "Import Complete")
Cleanup:
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub

ErrorHandler:
		Hed = "Error in Sub cmdImport_Click in " & Me.Name
		' The key is shown so the failing row can be found.
		Select Case MsgBox(ErrorToString() & vbLf & Key, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
			Case MsgBoxResult.Abort
				Resume Cleanup
			Case MsgBoxResult.Retry
				Resume
			Case MsgBoxResult.Ignore
				Resume Next
		End Select
	End Sub
End Class
