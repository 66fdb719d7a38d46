' Stand-in for the picture part of the Windows Forms Clipboard under Mono. Mono's X11 clipboard neither
' offers nor reads image data, so the pictures of Soil Tests > Field Diagram (Copy Pic, Paste Pic) are
' handed to xclip as image/png, which other X programs exchange. All else, and Windows, goes to
' System.Windows.Forms.Clipboard.
Public NotInheritable Class Clipboard
    Private Sub New()
    End Sub

    Private Shared ReadOnly OnX11 As Boolean = Environment.OSVersion.Platform = PlatformID.Unix

    Public Shared Sub SetDataObject(ByVal Data As Object, ByVal Copy As Boolean)
        If OnX11 AndAlso TypeOf Data Is Image Then
            Dim Png As New IO.MemoryStream()
            CType(Data, Image).Save(Png, Imaging.ImageFormat.Png)
            ' xclip stays behind to hand the picture on, also after this program exits.
            XClip("-i -t image/png", Png.ToArray())
        Else
            Windows.Forms.Clipboard.SetDataObject(Data, Copy)
        End If
    End Sub

    Public Shared Function GetDataObject() As IDataObject
        If OnX11 AndAlso Text.Encoding.ASCII.GetString(XClip("-o -t TARGETS", Nothing)).Contains("image/png") Then
            Return New DataObject(DataFormats.Bitmap, New Bitmap(New IO.MemoryStream(XClip("-o -t image/png", Nothing))))
        End If
        Return Windows.Forms.Clipboard.GetDataObject()
    End Function

    ''' <summary>Runs xclip on the clipboard selection: writes Input (when given), returns what it prints.</summary>
    Private Shared Function XClip(ByVal Args As String, ByVal Input As Byte()) As Byte()
        Dim Output As New IO.MemoryStream()
        Dim P As Process = Process.Start(New ProcessStartInfo("xclip", "-selection clipboard " & Args) With _
            {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = Input Is Nothing})
        If Input IsNot Nothing Then P.StandardInput.BaseStream.Write(Input, 0, Input.Length)
        P.StandardInput.Close()
        Dim Reading As Threading.Tasks.Task = Threading.Tasks.Task.CompletedTask
        If Input Is Nothing Then Reading = P.StandardOutput.BaseStream.CopyToAsync(Output)
        ' This program's own windows may hold the selection: their answers go out while xclip waits.
        Do Until P.HasExited AndAlso Reading.IsCompleted
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return Output.ToArray()
    End Function
End Class
