Option Compare Text
Option Explicit On

Imports System.IO
Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Sending methods for e-mail and fax. Each mail routine reports failure in a message box and
''' returns False rather than raising an error.
''' </summary>
Module modComms
    ' Module to manage Internet e-Mail

    Function SendAnyMail(ByVal SendHow As String, ByVal From As String, ByVal _
    [To] As String, ByVal CC As String, ByVal BCC As String, ByVal Subject As String, _
    ByVal Body As String, ByVal AttachMe As String, _
    Optional ByVal DelivNotific As String = "3", Optional ByVal DelAttach As Boolean = False) As Boolean
        ' Multi-purpose routine to send an e-mail using SMTP (with optional attachment), or any
        '   MAPI compliant client (with optional attachment) e.g. Outlook, Lotus Notes or ZeroWinP
        ' SendHow    : SMTP Server to use OR type of MAPI client software to use, e.g. "Outlook" OR "Send:Outlook"
        '                "Send" = email and save to Outbox, "Display" = display message and let user fire it off
        ' From       : Name and address of sender ("Name <Address>)" OR just "Address" e.g. "server@domain.example"  (used with SMTP emails)
        '                but just "Address" is used by MAPI emails)
        '                > if blank with SMTP method - use Users.SenderADD
        ' To,CC,BCC  : Recipients names and addresses stated as "Name <Address>)" or just "Address" e.g. "user@domain.example"
        '                multiple recipients are separated by semi-colons e.g. "Bob;James <Name1@dom.example;Name2@dom.example;..."
        ' Subject,Body   : normal mailing stuff
        ' AttachMe   : name of attachment (can have just the filename if in the current directory)
        '                multiple attachments are separated by semi-colons e.g. "Attach1;Attach2;..."
        ' DelivNotific(optional)
        '            : used only with SMTP e-mail;
        '               = "0"  to not send delivery notification(s) [default is to send a success and failure reports]
        '               = "1"  to stat failure reports
        '               = "2"  to stat success reports
        '               = "3"  to stat success and failure reports
        '               > defaults to Users.DeliReports [gblUserID] - converted to this convention
        ' DelAttach  : True = delete the attachment file (provided that the email is successfully sent)
        Dim Attacher As String
        ' Static, so the chosen method lasts for the life of the process. It is cleared whenever a
        ' caller names a method, so the next blank call reads the saved setting again.
        Static ClientKnown As String = ""
        Dim Client As String
        Dim Sendit As Boolean = True

        On Error GoTo ErrFunc
        If SendHow > "" Then
            ClientKnown = ""
        ElseIf ClientKnown > "" Then
            SendHow = ClientKnown
        Else
            ' GetSetting reads the per-user Visual Basic settings area of the registry.
            SendHow = GetSetting("Labbie", "Comms", "e-mail", "")
            If SendHow = "" Then
                SQL = "SELECT ServerADD from SetUp"
                ' Fallback when nothing is saved: SMTP through the server held in SetUp, in the
                ' form "SMTP:server".
                SendHow = "SMTP:" & ListValues(SQL)
            End If
            ClientKnown = SendHow ' Name of Mail Client ':' send or display
        End If
        Client = Parse(SendHow, ":") ' Name of Mail Client part
        ' InStr inside a list means a client name that is a fragment of "MAPI,Outlook" also passes
        ' this test.
        If InStr("MAPI,Outlook", Client, vbTextCompare) Then Sendit = (SendHow = "Send")

        Attacher = ""
        If AttachMe > "" Then Attacher = " with Attachment " & AttachMe
        ' Option Compare Text makes these cases case-insensitive. A client name that matches no
        ' case sends nothing and returns False without any message.
        Select Case Client
            Case "SMTP"
                ErrMsg = "Sending SMTP e-mail" & Attacher & " via " & SendHow : StatusBarSet(ErrMsg)
                SendAnyMail = SendSMTPmail(From, [To], CC, BCC, Subject, Body, True, SendHow, AttachMe, DelivNotific)
            Case "MAPI"
                ErrMsg = IIf(Sendit, "Sending", "Displaying") & " MAPI e-mail" & Attacher : StatusBarSet(ErrMsg)
                SendAnyMail = SendMAPImail([To], CC, BCC, Subject, Body, Sendit, AttachMe)
            Case "Outlook"
                ErrMsg = IIf(Sendit, "Sending", "Displaying") & " Outlook e-mail" & Attacher : StatusBarSet(ErrMsg)
                SendAnyMail = SendOutlookMail([To], CC, BCC, Subject, Body, Sendit, AttachMe)
            Case "MailTo"
                ErrMsg = "Displaying 'MailTo' e-mail" & Attacher : StatusBarSet(ErrMsg)
                SendAnyMail = SendMailTo([To], CC, BCC, Subject, Body, AttachMe)
                DelAttach = False
        End Select
        ' The file is deleted only when the chosen method reported success. With MailTo, success
        ' only means the mail window opened, so DelAttach is forced off there.
        If SendAnyMail And DelAttach And AttachMe > "" Then File.Delete(AttachMe)

EndFunc:
        ErrMsg = ""
        Exit Function

ErrFunc:
        Msg = "Error: " & ErrorToString()
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Function SendAnyMail in modComms")
        ErrMsg = Msg & " in Function SendAnyMail in modComms!"
        Resume EndFunc
        Resume
    End Function

    ''' <summary>
    ''' Builds and sends one message synchronously. Returns True only after Send completes.
    ''' </summary>
    Private Function SendSMTPmail(ByVal From As String, ByVal [To] As String, ByVal CC As String, ByVal BCC As String, ByVal Subject As String, ByVal Body As String, ByVal IsBodyHtml As Boolean, ByVal ServerAdds As String, ByVal AttachMe As String, ByVal DelivNotific As String) As Boolean
        ' This function sends a SMTP Mail Message to a recipient.
        ' SMTP Server Address: this can be a network address or name.

        ' Parameters:
        ' From : Name and address of sender stated as "Name <Address>)" or just "Address"
        '        > if blank - use Users.SenderADD
        ' To,CC,BCC  : Recipients names and addresses stated as "Name <Address>)" or just "Address"
        '            : multiple recipients are separated by semi-colons e.g. "Bob;James <Name1@dom.example;Name2@dom.example;..."
        ' Subject,Body  : normal mailing stuff
        ' IsBodyHtml  : True = send body as html
        ' ServerAdds  : See SMTP Server Address above
        ' AttachMe    : name of attachment (can have just the filename if in the current directory)
        ' DelivNotific: > used only with SMTP e-mail;
        '               = "0"  to not send delivery notification(s) [default is to send a success and failure reports]
        '               = "1"  to stat failure reports
        '               = "2"  to stat success reports
        '               = "3"  to stat success and failure reports
        '               > defaults to Users.DeliReports [gblUserID] - converted to this convention
        Dim SMTPclient         As SmtpClient
        Dim OutMail            As MailMessage
        Dim Attachment         As Mail.Attachment
        Dim AttachMeTxt As String = ""

        On Error GoTo ErrFunc
        If From = "" Then
            SQL = "SELECT SenderADD FROM Users WHERE UserID=" & gUserID
            tmp = LookupString(SQL)
            If From = "" Then
                Msg = "e-mail Address to Send from?"
                Msg = Msg & vbLf & "This Address will be set in Setup > Users for " & gUser
                From = Trim(InputBox(Msg, "e-mail Address to Save?", tmp))
                If InStr(From, "@") = 0 Then
                    MsgBox("SMTP e-mail Cancelled!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    Return False
                Else
                    SQL = "UPDATE Users SET SenderADD='" & Replace(From, "'", "''") & "' WHERE UserID=" & gUserID
                    Ad.Execute(SQL)
                End If
            End If
        End If

        ' Addresses are parsed by the framework. One it cannot parse raises an error, which goes
        ' to the handler and returns False.
        OutMail = New MailMessage(From, [To], Subject, Body)
        If CC > "" Then OutMail.CC.Add(CC)
        If BCC > "" Then OutMail.Bcc.Add(BCC)
        ' This lookup runs only when a caller passes "" explicitly, since SendAnyMail defaults
        ' this argument to "3".
        If DelivNotific = "" Then
            SQL = "SELECT DeliReports FROM Users WHERE UserID=" & gUserID
            DelivNotific = ListValues(SQL)
        End If
        ' Values other than "0" to "3" leave the message at the framework default, which is no
        ' notification.
        If DelivNotific = "0" Or DelivNotific = "" Then
            OutMail.DeliveryNotificationOptions = DeliveryNotificationOptions.None
        ElseIf DelivNotific = "1" Then
            ' "1" also asks for delay notices, not just failure reports.
            OutMail.DeliveryNotificationOptions = DeliveryNotificationOptions.OnFailure Or DeliveryNotificationOptions.Delay
        ElseIf DelivNotific = "2" Then
            OutMail.DeliveryNotificationOptions = DeliveryNotificationOptions.OnSuccess
        ElseIf DelivNotific = "3" Then
            OutMail.DeliveryNotificationOptions = DeliveryNotificationOptions.OnSuccess Or DeliveryNotificationOptions.OnFailure Or DeliveryNotificationOptions.Delay
        End If
        If AttachMe > "" Then                         ' attach file sent (if any)
            Attachment = New Mail.Attachment(AttachMe)
            ' Base64 keeps binary attachments intact through mail relays.
            Attachment.TransferEncoding = System.Net.Mime.TransferEncoding.Base64
            OutMail.Attachments.Add(Attachment)
            AttachMeTxt = " with Attachment " & AttachMe
        End If

        ' ErrMsg is set before each step so the handler's message names the step that failed.
        ErrMsg = "Setting SMTP Client " & ServerAdds & AttachMeTxt : StatusBarSet(ErrMsg)
        SMTPclient = New SmtpClient(ServerAdds)
        ErrMsg = "Setting SMTP Client " & ServerAdds & " Default Network Credentials" : StatusBarSet(ErrMsg)
        ' Authenticates as the logged-on Windows user. No separate SMTP user name or password is
        ' ever set.
        SMTPclient.Credentials = CredentialCache.DefaultNetworkCredentials
        ErrMsg = "Sending Message via SMTP Client " & ServerAdds & AttachMeTxt : StatusBarSet(ErrMsg)
        SMTPclient.Send(OutMail)
        ErrMsg = "Tidying up after " & ErrMsg : StatusBarSet(ErrMsg)
        ' Dispose also releases the attachment file, which must happen before SendAnyMail deletes
        ' it. The error path skips this step.
        OutMail.Dispose()

        SendSMTPmail = True

EndFunc:
        ErrMsg = ""
        Exit Function

ErrFunc:
        Hed = "SMTP e-mail Message Not Sent by Labbie Function SendSMTPmail in modComms"
        Msg = "Error " & ErrMsg & vbLf & vbLf & ErrorToString()
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "Invalid SMTP Server Address or Sender e-mail address?"
        ' Extra advice is shown only when the server's reply contains this text, matched ignoring
        ' case.
        If InStr(Msg, "User not local", vbTextCompare) Then
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Make sure that the SMTP settings (Host Settings > Advanced Settings > SMTP Server Settings)"
            Msg = Msg & vbLf & "have been properly configured - especially those for the Authentication type, Username and Password."
            Msg = Msg & vbLf & "Most likely the settings have been improperly configured to use anonymous authentication when"
            Msg = Msg & vbLf & "basic authentication is necessary.  If that is not the problem, check with your host to verify"
            Msg = Msg & vbLf & "that their email policies permit sending of email to addresses outside of your own domain."
        End If
        Call MsgBox(Msg, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Hed)
        SendSMTPmail = False
        Resume EndFunc
        Resume
    End Function
    ''' <summary>
    ''' Returns True once the link is launched, not when mail is sent.
    ''' </summary>
    Private Function SendMailTo(SendTo As String, CC As String, BCC As String, Subject As String, Body As String, Optional Attachment As String = "") As Boolean
        ' Use a MailTo hyperlink to send an e-mail.  Links (if any) must be manually embedded in Body
        ' via e.g. "<a href= <file://\\serverIP-Address\FILEpath\MAPIclient\Outlook.gif" />click here</a>
        ' or "<a href="http://www.myserver.example/showimages.asp?imageid=3& classid="7 /hotstuff.gif" />click here</a>"
        Dim Sendit As Boolean, SendStr As String
        On Error GoTo ErrFunc
        Sendit = True
        ' If the user cancels or leaves the prompt blank, the function exits before EndFunc, so it
        ' returns False.
        If SendTo = "" Then
            SendTo = InputBox("Please enter a valid TO e-mail address:", "Recipient e-mail address?")
            If SendTo = "" Then
                MsgBox("Cancelled!")
                Exit Function
            End If
        End If
        If Attachment > "" Then
            Msg = "Please manually attach the file """ & Attachment & """."
            If MsgBox(Msg, MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, _
            "'MailTo' e-mail method cannot handle attachments.") = MsgBoxResult.Cancel Then Exit Function
            ' A mailto link cannot carry a file, so the subject names it for the recipient.
            Subject = Subject & " with file '" & Attachment & "'"
        End If
        SendStr = "mailto:" & SendTo
        If Subject > "" Then SendStr = SendStr & "?Subject=" & Subject
        If CC > "" Then SendStr = SendStr & IIf(InStr(SendStr, "?"), "&", "?") & "CC=" & CC
        If BCC > "" Then SendStr = SendStr & IIf(InStr(SendStr, "?"), "&", "?") & "BCC=" & BCC
        SendStr = SendStr & IIf(InStr(SendStr, "?"), "&", "?")
        ' Body is always appended, even when empty.
        SendStr = SendStr & "Body=" & Body
        ' Only opens a compose window in the default mail handler. The user still has to send it.
        ' Mono's Process.Start hands no link to the desktop's opener: there xdg-open is started with it.
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", """" & SendStr & """") Else Process.Start(SendStr)

EndFunc:
        SendMailTo = Sendit
        Exit Function

ErrFunc:
        Hed = "Labbie Error in Function SendMailto in modComms"
        Msg = "Error: " & ErrorToString()
        Msg = Msg & vbLf & "e-mail Message Not Sent."
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Sendit = False
        Resume EndFunc
        Resume
    End Function
    Private Function SendMAPImail(ByVal SendTo As String, ByVal CC As String, ByVal BCC As String, ByVal Subject As String, ByVal Body As String, ByVal Send As Boolean, ByVal Attachment As String) As Boolean
        ' send automated e-mail using a MAPI client
        Dim MailerMAPI As SendFileTo.MAPI
        On Error GoTo ErrFunc

        MailerMAPI = New SendFileTo.MAPI
        ' first The To, CC and BCC
        MailerMAPI.AddRecipientTo(SendTo)
        If CC > "" Then MailerMAPI.AddRecipientCC(CC)
        If BCC > "" Then MailerMAPI.AddRecipientBCC(BCC)
        If Attachment > "" Then MailerMAPI.AddAttachment(Attachment)
        If Send Then MailerMAPI.SendMailDirect(Subject, Body) Else MailerMAPI.SendMailPopup(Subject, Body)
        SendMAPImail = True

EndFunc:
        Exit Function

ErrFunc:
        Hed = "Labbie Error in Sub SendMAPImail in modComms"
        Msg = "Error: " & ErrorToString()
        Msg = Msg & vbLf & "e-mail Message Not Sent."
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SendMAPImail = False
        Resume EndFunc
        Resume
    End Function
    Private Function SendOutlookMail(ByVal SendTo As String, ByVal CC As String, ByVal BCC As String, ByVal Subject As String, ByVal Body As String, ByVal Send As Boolean, ByVal Attachment As String) As Boolean
        ' send automated e-mail using Outlook (late bound)
        Dim objOutlook, objOutlookEmail, objAnattachment
        On Error GoTo ErrFunc
        objOutlook = CreateObject("Outlook.Application")
        ' 0 is the Outlook mail-item type.
        objOutlookEmail = objOutlook.CreateItem(0)

        objOutlookEmail.Subject = Subject
        objOutlookEmail.Body = Body
        objOutlookEmail.To = SendTo
        If Attachment > "" Then
            objAnattachment = objOutlookEmail.Attachments
            ' 1 attaches a copy of the file rather than a link to it.
            objAnattachment.Add(Attachment, 1)
        End If
        ' Send queues the mail in Outlook. Display leaves it open for the user to send.
        If Send Then objOutlookEmail.Send() Else objOutlookEmail.Display()

        objOutlookEmail = Nothing
        objOutlook = Nothing
        SendOutlookMail = True

EndFunc:
        Exit Function

ErrFunc:
        Hed = "Labbie Error in Function SendOutlookMail in modComms"
        Msg = "Error: " & ErrorToString()
        ' Error 53 is "File not found", so the attachment path is shown to the user.
        If Err.Number = 53 Then Msg = Msg & vbLf & Attachment
        Msg = Msg & vbLf & vbLf & "e-mail Message Not Sent."
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SendOutlookMail = False
        Resume EndFunc
        Resume
    End Function
    ''' <summary>
    ''' There is no error handler here, so any fax service error goes straight to the caller. True
    ''' means the job was submitted, not delivered.
    ''' </summary>
    Function Faxing(ByVal FaxNo As String, ByVal ComnyFaxNo As String, _
    ByVal OfficePhone As String, ByVal tittle As String, ByVal Subject As String, _
    ByVal Company As String, ByVal Client As String, ByVal SnrTel As String, ByVal AttachMe As String) As Boolean

        ' To send a fax you need a fax modem card or fax server, a fax destination (number),
        '   a sender name and company (optional) in the FaxDocument object.
        ' The file to send is passed to the FaxDocument with the Body property.
        Dim objFaxDoc As FAXCOMEXLib.FaxDocument
        Dim objFaxServer As FAXCOMEXLib.FaxServer
        Dim JobID As Object
        Dim InputDoc As String
        Dim TSaddress As String = ""

        objFaxServer = New FAXCOMEXLib.FaxServer
        objFaxDoc = New FAXCOMEXLib.FaxDocument
        ' Set the parameters and call the client's Send
        InputDoc = ""
        ' An empty server name connects to the fax service on this machine.
        objFaxServer.Connect("")           ' connect to the local server
        objFaxDoc.Sender.TSID = TSaddress               '  set the sender Transmitting Subscriber ID
        objFaxDoc.DocumentName = InputDoc
        ' The delivery receipt will include a copy of the sent fax.
        objFaxDoc.AttachFaxToReceipt = True
        objFaxDoc.Priority = FAXCOMEXLib.FAX_PRIORITY_TYPE_ENUM.fptHIGH
        objFaxDoc.Recipients.Add(FaxNo, Client)
        objFaxDoc.Sender.Name = gUser
        objFaxDoc.Sender.Company = Company
        objFaxDoc.Sender.FaxNumber = ComnyFaxNo                     ' "FaxNumber"
        objFaxDoc.Sender.OfficePhone = OfficePhone
        objFaxDoc.Sender.Title = tittle
        objFaxDoc.Subject = Subject
        objFaxDoc.Note = ""                              ' Note in cover page
        ' Body is the path of the file whose content is faxed.
        objFaxDoc.Body = AttachMe
        objFaxDoc.CoverPage = ""                         ' No cover page

        ' The return value holds the job IDs of the submission.
        JobID = objFaxDoc.ConnectedSubmit(objFaxServer)  ' Send the fax and get job ID

        Faxing = True

    End Function
    ''' <summary>
    ''' Excel stays open under user control after this sub ends, because nothing closes it.
    ''' </summary>
    Public Sub Excel_Late_Binding()
        'Declare variables.
        Dim objExcel, objWbk, objSht, objRng
        'Start Microsoft Excel.
        objExcel = CreateObject("Excel.Application")
        'Create a new Excel workbook.
        objWbk = objExcel.Workbooks.Add
        'Reference first worksheet in workbook.
        objSht = objWbk.Worksheets.Item(1)
        'Reference cell A1 in first worksheet.
        objRng = objSht.Range("A1")
        'Enter string expression in cell A1.
        objRng.Value = "Hello, World!"
        'Make Microsoft Excel visible.
        objExcel.Visible = True
        'Restore Microsoft Excel from minimized state.
        objExcel.UserControl = True
    End Sub

End Module
