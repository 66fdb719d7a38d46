' Stand-in for COM's CreateObject (there is no COM here): makes the program's class whose ProgId (or full
' name) fits, such as the Outlook.Application and Excel.Application stand-ins; other names go to
' Microsoft.VisualBasic's CreateObject.
Imports System.Runtime.InteropServices

Public Module ComObjects
    Public Function CreateObject(ByVal ProgId As String, Optional ByVal ServerName As String = "") As Object
        For Each T As Type In GetType(ComObjects).Assembly.GetTypes()
            Dim Attr As ProgIdAttribute = CType(Attribute.GetCustomAttribute(T, GetType(ProgIdAttribute)), ProgIdAttribute)
            If (Attr IsNot Nothing AndAlso String.Equals(Attr.Value, ProgId, StringComparison.OrdinalIgnoreCase)) _
                    OrElse String.Equals(T.FullName, ProgId, StringComparison.OrdinalIgnoreCase) Then
                Return Activator.CreateInstance(T)
            End If
        Next
        Return Interaction.CreateObject(ProgId, ServerName)
    End Function
End Module
