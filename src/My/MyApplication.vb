' Handles two application-level events by showing message boxes. A change in network availability
' tells the user whether the database link may need a new log-in, and a repeat launch asks for
' confirmation. Both handlers build their text in Msg (and Hed), which are declared outside this
' class.
Imports System.Data.Odbc
Imports Labbie.clsProc
Imports Labbie.modCommon
Imports Labbie.modDB
Imports Labbie.modMessage
Namespace My
    Partial Class MyApplication
        Private Sub My_NetworkAvailabilityChanged(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged
            ' True means connectivity has just returned; the handler does not reconnect anything
            ' itself and only advises logging in again.
            If e.IsNetworkAvailable = True Then
                Msg = "The Network is Now Available."
                Msg += vbLf & "To re-connect to the database you might have to Log In again (click File > Log in)."
                MsgBox(Msg, MsgBoxStyle.Information, "Labbie Application Network Availability Changed.")
            Else
                Msg = "The Network is NOT Available."
                Msg += vbLf & "You might have trouble entering data until it is reconnected."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Application Network Availability Changed!")
            End If
        End Sub

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            Hed = "Labbie Application - Startup Next Instance?"
            Msg = "You are starting up a second copy of Labbie."
            Msg += vbLf & "This could cause conflicts if you edit or enter the same type of data in two places."
            Msg += vbLf
            Msg += vbLf & "Are you sure you want to run another Labbie?"
            ' DefaultButton2 makes Cancel the default, so pressing Enter chooses it; End then
            ' stops the process at once without normal form closing.
            If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton2, Hed) = MsgBoxResult.Cancel Then End
        End Sub
    End Class
End Namespace
