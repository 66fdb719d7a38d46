' Stand-in for FAXCOMEXLib (the Windows fax service's COM library): a submitted fax document is recorded
' as a text file in the outbox folder (setting Labbie/Settings/OutboxFolder).
Namespace Global.FAXCOMEXLib

    Public Enum FAX_PRIORITY_TYPE_ENUM
        fptLOW = 0
        fptNORMAL = 1
        fptHIGH = 2
    End Enum

    Public Class FaxServer
        Public Property ServerName() As String = ""
        Friend Connected As Boolean

        ' An empty name is the fax service on this machine.
        Public Sub Connect(ByVal bstrServerName As String)
            ' No server is contacted, so Connect succeeds for any name, unlike the fax service,
            ' which fails when it cannot reach the server.
            ServerName = bstrServerName
            Connected = True
        End Sub
    End Class

    Public Class FaxSender
        Public Property TSID() As String = ""
        Public Property Name() As String = ""
        Public Property Company() As String = ""
        Public Property FaxNumber() As String = ""
        Public Property OfficePhone() As String = ""
        Public Property Title() As String = ""
    End Class

    Public Class FaxRecipients
        Friend ReadOnly Items As New List(Of String)

        Public Function Add(ByVal bstrFaxNumber As String, Optional ByVal bstrRecipientName As String = "") As Object
            Items.Add("To: " & bstrRecipientName & " <" & bstrFaxNumber & ">")
            Return Items.Count
        End Function
    End Class

    Public Class FaxDocument
        Private ReadOnly SenderInfo As New FaxSender
        Private ReadOnly RecipientList As New FaxRecipients
        Public Property DocumentName() As String = ""
        Public Property AttachFaxToReceipt() As Boolean
        Public Property Priority() As FAX_PRIORITY_TYPE_ENUM = FAX_PRIORITY_TYPE_ENUM.fptNORMAL
        Public Property Subject() As String = ""
        Public Property Note() As String = ""
        ' The path of the file whose content is faxed.
        Public Property Body() As String = ""
        Public Property CoverPage() As String = ""

        Public ReadOnly Property Sender() As FaxSender
            Get
                Return SenderInfo
            End Get
        End Property

        Public ReadOnly Property Recipients() As FaxRecipients
            Get
                Return RecipientList
            End Get
        End Property

        ' Submits the fax on a connected server; gives the job IDs.
        Public Function ConnectedSubmit(ByVal pFaxServer As FaxServer) As Object
            If Not pFaxServer.Connected Then Throw New InvalidOperationException("The fax server is not connected.")
            Dim Header As New List(Of String)(RecipientList.Items)
            Header.Add("From: " & SenderInfo.Name & " (" & SenderInfo.Title & "), " & SenderInfo.Company & _
                       ", fax " & SenderInfo.FaxNumber & ", tel " & SenderInfo.OfficePhone & ", TSID " & SenderInfo.TSID)
            Header.Add("Document: " & DocumentName & "; priority " & Priority.ToString() & "; cover page " & CoverPage & _
                       "; receipt with fax " & AttachFaxToReceipt)
            ' Only the path in Body is recorded. The file is neither read nor sent.
            Header.Add("Attachment: " & Body)
            Global.SendFileTo.Outbox.Record("fax", "Submit", Header, Subject, Note)
            Dim JobIDs(RecipientList.Items.Count - 1) As String
            For I As Integer = 0 To JobIDs.Length - 1
                ' Each ID is a new random 32-digit hex string, one per recipient, and no fax queue
                ' holds it as a job.
                JobIDs(I) = Guid.NewGuid().ToString("N")
            Next
            Return JobIDs
        End Function
    End Class

End Namespace
