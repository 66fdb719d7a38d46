Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Public Class frmLicence

    Dim DirCreateDate As Date

    Private Sub frmLicence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo L1

        txtDBName.Text = FileOf(DBPathFile)
        txtPath.Text = PathOf(DBPathFile)

        DirCreateDate = GetCreateDate(txtPath.Text)
        txtDirDate.Text = VB6.Format(DirCreateDate, "yyyy-mm-dd hh:mm:ss")
        txtDirDate.Text = txtDirDate.Text & " " & VolIDget(txtPath.Text)
        SetCompanyDetails()
        SetLicenseDetails()

L0:
        Exit Sub
L1:
        Msg = ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg

        MsgBox(Msg, vbExclamation, "Error in Sub frmLicence_Load in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub cboCubeAdd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCubeAdd.SelectedIndexChanged
        Dim Cube As Integer, Rate As Double
        Cube = CInt(Val(Replace(cboCubeAdd.Text, ",", "")))
        If Cube = 0 Then
            lblCubeAdd.Text = "R 0.00"
        Else
            Rate = Math.Round(10 - Math.Log(Cube, 10), 1) / 2
            lblCubeAdd.Text = "@ R" & VB6.Format(Rate, "#,##0.00") & " = R" & VB6.Format(Cube * Rate, "#,##0") & " + VAT"
        End If
    End Sub

    Private Sub cboTestAdd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTestAdd.SelectedIndexChanged
        Dim Cube As Integer, Rate As Double
        Cube = CInt(Val(Replace(cboTestAdd.Text, ",", "")))
        If Cube = 0 Then
            lblTestAdd.Text = "R 0.00"
        Else
            Rate = Math.Round(5 - 0.5 * Math.Log(Cube, 10), 1) / 2
            lblTestAdd.Text = "@ R" & VB6.Format(Rate, "#,##0.00") & " = R" & VB6.Format(Cube * Rate, "#,##0") & " + VAT"
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        On Error GoTo L1

        Dim ReturnVar As Integer
        Dim sUpdMessage, sReply As String

        ErrMsg = ""
        sUpdMessage = ""
        sReply = ""

        If Val(cboCubeAdd.Text) + Val(cboTestAdd.Text) = 0 Then
            Msg = "Please select number of Cube Results or Sample-Tests to add to your existing counts."
            MsgBox(Msg, vbExclamation, "Nothing to Do!")
            Exit Sub
        End If

        gSerialNo = LookupString("SELECT Licence1 FROM Setup")
        If gSerialNo > "" Then
            Msg = DecodeLic3(gSerialNo, gCntCubesLicensed, gCntTestsLicensed, "")
            If Msg > "" Then
                Msg = "This Labbie Database is not licenced!  Reason: " & vbLf & Msg
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "If you proceed, it will be set up with a NEW Serial Number." & vbLf
                Msg = Msg & vbLf & "Licence this database now?"
                ReturnVar = MsgBox(Msg, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel, "License Is About To Be Changed!  OK?")
                If ReturnVar = MsgBoxResult.Cancel Then
                    Exit Sub
                Else
                    gSerialNo = ""
                End If
            End If
        End If

        If gSerialNo = "" Then
            gCntCubesLicensed = 0
            gCntTestsLicensed = 0
            gSerialNo = EnCodeLic3(gCntCubesLicensed, gCntTestsLicensed, -1)
            If gSerialNo = "" Then Exit Sub

            SQL = "UPDATE Setup SET Licence1='" & gSerialNo & "'"
            Ad.Execute(SQL)

            txtSerial.Text = gSerialNo
        End If

        Msg = "This will create a Licence request e-mail for you to send."
        Msg = Msg & vbLf & "OK to proceed? (No to display only)"
        ReturnVar = MsgBox(Msg, MsgBoxStyle.Question Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.OkCancel, "Create e-mail?")
        If ReturnVar = MsgBoxResult.Cancel Then Exit Sub

        Msg = "Company: " & txtCompany.Text
        Msg = Msg & vbLf & "Tel No: " & txtTel.Text
        Msg = Msg & vbLf & "Fax No: " & txtFax.Text
        Msg = Msg & vbLf & "E-mail: " & txtEmail.Text
        Msg = Msg & vbLf
        Msg = Msg & vbLf & ("<").PadRight(11, "-") & " DO NOT EDIT THE SECTION BELOW! " & (">").PadLeft(11, "-")

        sUpdMessage = "Please increase our licence count as follows:"
        If Not (Val(cboCubeAdd.Text) = 0) Then
            sUpdMessage = sUpdMessage & vbLf & "Add Cube Results:" & vbTab & cboCubeAdd.Text & " " & lblCubeAdd.Text
        End If
        If Not (Val(cboTestAdd.Text) = 0) Then
            sUpdMessage = sUpdMessage & vbLf & "Add Sample-Tests:" & vbTab & cboTestAdd.Text & " " & lblTestAdd.Text
        End If
        sUpdMessage = sUpdMessage & vbLf
        sUpdMessage = sUpdMessage & vbLf & "Licensing Information:"
        sUpdMessage = sUpdMessage & vbLf & "Database: " & vbTab & txtDBName.Text
        sUpdMessage = sUpdMessage & vbLf & "Data Path: " & vbTab & txtPath.Text
        sUpdMessage = sUpdMessage & vbLf & "Key Data: " & vbTab & txtDirDate.Text
        sUpdMessage = sUpdMessage & vbLf & "Serial Number: " & vbTab & gSerialNo
        sReply = DecodeLic3(gSerialNo, gCntCubesLicensed, gCntTestsLicensed, "")
        sUpdMessage = sUpdMessage & vbLf & sReply
        sUpdMessage = sUpdMessage & vbLf & "Total Cubes: " & vbTab & txtCubeTot.Text & "."
        sUpdMessage = sUpdMessage & vbLf & "Cubes Used: " & vbTab & txtCubeUsed.Text & "."
        sUpdMessage = sUpdMessage & vbLf & "Sample-Tests: " & vbTab & txtTestTot.Text & "."
        sUpdMessage = sUpdMessage & vbLf & "Tests Used: " & vbTab & txtTestUsed.Text & "."
        sUpdMessage = sUpdMessage & vbLf
        sUpdMessage = sUpdMessage & vbLf & "Details of Individual Sample-Tests:"
        sUpdMessage = sUpdMessage & vbLf & "Asphalt Binder: " & vbTab & gCntAsphaltBinder
        sUpdMessage = sUpdMessage & vbLf & "Asphalt Sieve: " & vbTab & gCntAsphaltSieve
        sUpdMessage = sUpdMessage & vbLf & "Asphalt Other: " & vbTab & gCntAsphaltTests
        sUpdMessage = sUpdMessage & vbLf & "Atterberg Limits: " & vbTab & gCntAtterberg
        sUpdMessage = sUpdMessage & vbLf & "CBR: " & vbTab & vbTab & gCntCBR
        sUpdMessage = sUpdMessage & vbLf & "Classifications: " & vbTab & gCntClassifications
        sUpdMessage = sUpdMessage & vbLf & "DCP Tests: " & vbTab & gCntDCPTests
        sUpdMessage = sUpdMessage & vbLf & "Field Data: " & vbTab & gCntFieldData
        sUpdMessage = sUpdMessage & vbLf & "Hydro: " & vbTab & vbTab & gCntHydro
        sUpdMessage = sUpdMessage & vbLf & "Mech: " & vbTab & vbTab & gCntMech
        sUpdMessage = sUpdMessage & vbLf & "MDD: " & vbTab & vbTab & gCntMODs
        sUpdMessage = sUpdMessage & vbLf & "Sieve: " & vbTab & vbTab & gCntSieve
        sUpdMessage = sUpdMessage & vbLf & "UCS/ITS: " & vbTab & vbTab & gCntUCS
        sUpdMessage = sUpdMessage & vbLf & "Generic Tests: " & vbTab & gCntGeneric
        sUpdMessage = sUpdMessage & vbLf

        Msg = Msg & vbLf & sUpdMessage & "Checksum: " & vbTab & Checksum(sUpdMessage)
        Msg = Msg & vbLf & ("<").PadRight(11, "-") & " DO NOT EDIT THE SECTION ABOVE! " & (">").PadLeft(11, "-")

        If ReturnVar = MsgBoxResult.Yes Then
            Dim MailSubject As String
            MailSubject = "Licence Request from Labbie"
            Msg = Replace(Msg, vbLf, "%0D%0A")
            If SendAnyMail("MailTo", txtEmail.Text, "register@vendor.example", "", "", MailSubject, Msg, "", "", False) Then
                Msg = "Created and Displayed Licence Request. " & ErrMsg
                StatusBarSet(Msg)
                If InStr(ErrMsg, "Display") Then
                    Msg = "e-mail '" & MailSubject & "' should be Displaying ready to Send."
                Else
                    Msg = "Licence Request Created and Sent. Look for e-mail '" & MailSubject & "'" & vbLf & "in your Sent Items or Inbox."
                End If
                MsgBox(Msg, vbOKOnly Or vbInformation Or vbApplicationModal, "Created and Displayed Licence Request.")
            Else
                Msg = "Failed to Create and Display Licence Request. " & ErrMsg
                StatusBarSet(Msg)
            End If
        Else
            Msg = Msg & vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
            MsgBox(Msg, vbOKOnly Or vbInformation Or vbApplicationModal, "Copy and e-mail This Message!")
        End If

L0:
        ErrMsg = ""
        Exit Sub
L1:
        Msg = "Error " & Err.Number & ": " & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & "on " & ErrMsg
        MsgBox(Msg, vbOKOnly Or vbInformation Or vbApplicationModal, "Error in Sub cmdApply_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub txtTestUsed_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTestUsed.DoubleClick

        Msg = "Asphalt Binder = " & vbTab & gCntAsphaltBinder
        Msg = Msg & vbLf & "Asphalt Sieve = " & vbTab & gCntAsphaltSieve
        Msg = Msg & vbLf & "Asphalt Other = " & vbTab & gCntAsphaltTests
        Msg = Msg & vbLf & "Atterberg Limits = " & vbTab & gCntAtterberg
        Msg = Msg & vbLf & "CBR = " & vbTab & vbTab & gCntCBR
        Msg = Msg & vbLf & "Classifications = " & vbTab & gCntClassifications
        Msg = Msg & vbLf & "DCP Tests = " & vbTab & gCntDCPTests
        Msg = Msg & vbLf & "Field Data = " & vbTab & gCntFieldData
        Msg = Msg & vbLf & "Hydro = " & vbTab & vbTab & gCntHydro
        Msg = Msg & vbLf & "Mech = " & vbTab & vbTab & gCntMech
        Msg = Msg & vbLf & "MDD = " & vbTab & vbTab & gCntMODs
        Msg = Msg & vbLf & "Sieve = " & vbTab & vbTab & gCntSieve
        Msg = Msg & vbLf & "UCS/ITS = " & vbTab & gCntUCS
        Msg = Msg & vbLf & "Generic Tests = " & vbTab & gCntGeneric
        Msg = Msg & vbLf & "TOTAL = " & vbTab & vbTab & txtTestUsed.Text

        MsgBox(Msg, MsgBoxStyle.Information, "Detailed Count for Each Test")

    End Sub

    Function Checksum(ByVal Msg As String) As String
        Dim cr, cs, ch, tot As Integer

        cs = 0
        tot = 0
        For cr = 1 To Len(Msg)
            ch = Asc(Mid(Msg, cr, 1))
            If ch > 32 Then ' exclude spaces and cr/lf etc
                cs = cs + 1
                tot = tot + ch
            End If
        Next cr
        Checksum = CStr(cs) & Hex(tot)
    End Function

    Private Sub cmdCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompany.Click
        frmSetup.ShowDialog()
        SetCompanyDetails()
    End Sub

    Sub SetCompanyDetails()

        GetCompanyDetails()

        txtCompany.Text = gCompany
        txtTel.Text = gTel
        txtFax.Text = gFax
        txtEmail.Text = gEmail

    End Sub

    Sub SetLicenseDetails()

        txtSerial.Text = gSerialNo
        txtCubeTot.Text = gCntCubesLicensed
        txtTestTot.Text = gCntTestsLicensed
        txtCubeUsed.Text = gCntCubesUsed
        txtTestUsed.Text = gCntTestsUsed
        txtCubeLeft.Text = gCntCubesLicensed - gCntCubesUsed
        txtTestLeft.Text = gCntTestsLicensed - gCntTestsUsed
        Select Case Val(txtCubeLeft.Text)
            Case Is > 100
                txtCubeLeft.BackColor = Color.Green
            Case Is < -60
                txtCubeLeft.BackColor = Color.Red
            Case Is < -30
                txtCubeLeft.BackColor = Color.Orange
            Case Else
                txtCubeLeft.BackColor = Color.LightGray
        End Select
        Select Case Val(txtTestLeft.Text)
            Case Is > 100
                txtTestLeft.BackColor = Color.Green
            Case Is < -60
                txtTestLeft.BackColor = Color.Red
            Case Is < -30
                txtTestLeft.BackColor = Color.Orange
            Case Else
                txtTestLeft.BackColor = Color.LightGray
        End Select

    End Sub

    Private Sub cmdEnterKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnterKey.Click
        On Error GoTo L1


        Dim sInputKey, sKeyMessage, UserMsg, sDecodeMsg As String
        Dim iCntCubes, iCntTests As Integer

        sKeyMessage = "Processing Key Code"
        UserMsg = "Please enter the Key code:" & vbLf & vbLf & "If you copied it to the clipboard from an e-mail, you can now Paste it using Ctrl+V (safer than re-typing!)"
        sInputKey = Trim(InputBox(UserMsg, sKeyMessage))

        gSerialNo = DeMinus(sInputKey)
        If gSerialNo = "" Then
            sKeyMessage = "Error " & sKeyMessage
            UserMsg = "No Key code entered."
            MsgBox(UserMsg, vbExclamation, "Error " & sKeyMessage)
            GoTo L0
        End If

        If Len(gSerialNo) <> 32 Then
            UserMsg = "You have not entered the whole Key code."
            UserMsg = UserMsg & vbLf & "It must be 32 characters long excluding the dashes."
            UserMsg = UserMsg & vbLf & "You Entered " & Len(gSerialNo) & " non-dash chars: '" & sInputKey & "'"
            MsgBox(UserMsg, vbExclamation, "Error " & sKeyMessage)
            GoTo L0
        End If

        If sInputKey = txtSerial.Text Then
            UserMsg = "You have entered the Serial Number."
            UserMsg = UserMsg & vbLf & "Please enter the Key code instead."
            MsgBox(UserMsg, vbExclamation, "Error " & sKeyMessage)
            GoTo L0
        End If

        sDecodeMsg = DecodeLic3(gSerialNo, iCntCubes, iCntTests, "")
        If sDecodeMsg > "" Then
            UserMsg = "Invalid Key code: " & sInputKey & vbLf & sDecodeMsg
            MsgBox(UserMsg, vbExclamation, "Error " & sKeyMessage)
            GoTo L0
        End If
        If iCntCubes <= gCntCubesLicensed And iCntTests <= gCntTestsLicensed Then
            UserMsg = "Useless Key code: " & sInputKey
            UserMsg = UserMsg & vbLf & "That Key code is for  " & iCntCubes & " Cube results and " & iCntTests & " Sample-Tests."
            UserMsg = UserMsg & vbLf & "You already have have " & gCntCubesLicensed & " Cube results and " & gCntTestsLicensed & " Sample-Tests."
            UserMsg = UserMsg & vbLf & "New code will not be applied."
            MsgBox(UserMsg, vbExclamation, "Error " & sKeyMessage)
            GoTo L0
        End If

        If iCntCubes < gCntCubesLicensed Or iCntTests < gCntTestsLicensed Then
            UserMsg = "Problematic Key code: " & sInputKey
            UserMsg = UserMsg & vbLf & "That Key code is for  " & iCntCubes & " Cube results and " & iCntTests & " Sample-Tests."
            UserMsg = UserMsg & vbLf & "You already have have " & gCntCubesLicensed & " Cube results and " & gCntTestsLicensed & " Sample-Tests."
            UserMsg = UserMsg & vbLf & "New code will not be applied."
            MsgBox(UserMsg, vbExclamation, "Error " & sKeyMessage)
            GoTo L0
        End If

        gCntCubesLicensed = iCntCubes
        gCntTestsLicensed = iCntTests

        gSerialNo = EnCodeLic3(gCntCubesLicensed, gCntTestsLicensed, -1)

        SQL = "UPDATE Setup SET Licence1='" & gSerialNo & "'"
        Ad.Execute(SQL)

        SetLicenseDetails()

        UserMsg = "This Labbie Database is now licenced for"
        UserMsg = UserMsg & vbLf & Format(gCntCubesLicensed) & " Cube Results and "
        UserMsg = UserMsg & vbLf & Format(gCntTestsLicensed) & " Sample-Test Results."
        MsgBox(UserMsg, MsgBoxStyle.Information, "License Key OK!")


L0:
        ErrMsg = ""
        Exit Sub

L1:
        Msg = "Error " & Err.Number & ": " & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & "on " & ErrMsg
        MsgBox(Msg, vbOKOnly Or vbInformation Or vbApplicationModal, "Error in Sub cmdEnterKey_Click in " & Me.Name)
        Resume L0
        Resume

    End Sub
End Class
