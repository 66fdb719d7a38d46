' Stand-in for SendFileTo.MAPI (a helper class that hands a mail to the MAPI mail client): records each
' mail it is given as a text file in the outbox folder (setting Labbie/Settings/OutboxFolder).
Namespace Global.SendFileTo

    Public Class MAPI
        Private ReadOnly Lines As New List(Of String)

        Public Function AddRecipientTo(ByVal email As String) As Boolean
            Lines.Add("To: " & email)
            Return True
        End Function

        Public Function AddRecipientCC(ByVal email As String) As Boolean
            Lines.Add("CC: " & email)
            Return True
        End Function

        Public Function AddRecipientBCC(ByVal email As String) As Boolean
            Lines.Add("BCC: " & email)
            Return True
        End Function

        Public Sub AddAttachment(ByVal strAttachmentFileName As String)
            Lines.Add("Attachment: " & strAttachmentFileName)
        End Sub

        ' Sends without showing the mail.
        Public Function SendMailDirect(ByVal strSubject As String, ByVal strBody As String) As Integer
            Outbox.Record("mapi", "Send", Lines, strSubject, strBody)
            Return 0
        End Function

        ' Shows the mail to the user before sending.
        Public Function SendMailPopup(ByVal strSubject As String, ByVal strBody As String) As Integer
            Outbox.Record("mapi", "Popup", Lines, strSubject, strBody)
            Return 0
        End Function
    End Class

    ' Writes what a stand-in sends (MAPI, fax, Outlook, Excel) as one text file in the outbox folder.
    Friend Module Outbox
        Friend Sub Record(ByVal Kind As String, ByVal How As String, ByVal Header As IEnumerable(Of String), ByVal Subject As String, ByVal Body As String)
            Dim Folder As String = GetSetting("Labbie", "Settings", "OutboxFolder", IO.Path.Combine(IO.Path.GetTempPath(), "Outbox"))
            IO.Directory.CreateDirectory(Folder)
            Dim Stamp As String = Kind & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff")
            Dim FileName As String = IO.Path.Combine(Folder, Stamp & ".txt")
            Dim N As Integer = 1
            While IO.File.Exists(FileName)
                N += 1
                FileName = IO.Path.Combine(Folder, Stamp & "-" & N & ".txt")
            End While
            Dim Text As New List(Of String) From {"Via: " & Kind & " (" & How & ")"}
            Text.AddRange(Header)
            Text.Add("Subject: " & Subject)
            Text.Add("")
            Text.Add(Body)
            IO.File.WriteAllLines(FileName, Text)
        End Sub
    End Module

End Namespace
