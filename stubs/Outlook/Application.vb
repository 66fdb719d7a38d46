' Stand-in for Outlook.Application (Microsoft Outlook, reached late bound by CreateObject): a mail item
' that is sent or displayed is recorded as a text file in the outbox folder (Labbie/Settings/OutboxFolder).
Imports System.Runtime.InteropServices

Namespace Global.Outlook

    <ProgId("Outlook.Application")> _
    Public Class Application
        ' Type 0 is a mail item.
        Public Function CreateItem(ByVal ItemType As Integer) As Object
            If ItemType <> 0 Then Throw New ArgumentException("Only mail items (0) are made here.")
            Return New MailItem
        End Function
    End Class

    Public Class MailItem
        Public Property Subject() As String = ""
        Public Property Body() As String = ""
        Public Property [To]() As String = ""
        Public ReadOnly Property Attachments() As Attachments = New Attachments

        Public Sub Send()
            Record("Send")
        End Sub

        Public Sub Display()
            Record("Display")
        End Sub

        Private Sub Record(ByVal How As String)
            Dim Header As New List(Of String) From {"To: " & [To]}
            For Each F As String In Attachments.Files
                Header.Add("Attachment: " & F)
            Next
            Global.SendFileTo.Outbox.Record("outlook", How, Header, Subject, Body)
        End Sub
    End Class

    Public Class Attachments
        Friend ReadOnly Files As New List(Of String)

        ' Type 1 attaches a copy of the file; a missing file is error 53. The program's backslash path
        ' was written through Mono's path mapping (MONO_IOMAP), to the same path with slashes.
        Public Function Add(ByVal Source As String, Optional ByVal Type As Integer = 1) As Object
            Source = Source.Replace("\", "/")
            If Not IO.File.Exists(Source) Then Throw New IO.FileNotFoundException("File not found", Source)
            Files.Add(Source)
            Return Source
        End Function
    End Class

End Namespace
