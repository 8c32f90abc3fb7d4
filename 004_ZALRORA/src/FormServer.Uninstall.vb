' Sends uninstall commands for the software selected in the report grid to each computer queued in
' PC_TO_Uninstall. Disinstallazione finds the software by name, version and vendor, asks the
' database for each computer's uninstall entry, and checks that the computer appears in ListView1.
' It then connects to the IP of the last user of that computer on port 18887 and sends the entry.
' The menu handler starts the interactive variant.
Imports System.Threading
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Net.Sockets
Imports System.IO.Directory
Imports CommonLibrary
Imports CommonLibrary.PCData
Imports PdfSharpCore
Imports PdfSharpCore.Pdf
Imports PdfSharpCore.Drawing
Imports MigraDocCore
Imports MigraDocCore.DocumentObjectModel
Imports MigraDocCore.Rendering
Imports MigraDocCore.DocumentObjectModel.Tables


Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Dim db As Database


    Sub Disinstallazione(ByVal Interactive As Boolean)
        ' Single quotes are doubled so that names containing apostrophes stay inside the SQL
        ' literals. Only the first match's Id_Software is used below.
        Dim Software = db.GetSoftware("SoftwareName = '" & Replace(ReportDataGrid1.SoftwareSelected, "'", "''") & "' AND SoftwareVersion = '" & Replace(ReportDataGrid1.VersioneSelected, "'", "''") & "' AND Vendor = '" & Replace(ReportDataGrid1.VendorSelected, "'", "''") & "'", Nothing)
        Dim uns As Uninstall = Nothing

        For Each c As Computer In PC_TO_Uninstall
            uns = db.GetUninstallString(c, Software(0).Id_Software, Interactive)
            ' Computers with no uninstall entry for this software are skipped without a message.
            If Not uns Is Nothing Then

                Try
                    Dim b As Boolean = False

                    ' A computer counts as online when any ListView item's text equals its name.
                    For Each cmpt In ListView1.Items
                        If cmpt.Text = c.ComputerName Then
                            b = True
                        End If
                    Next


                    ' An offline computer shows one message box. An error on one computer is
                    ' shown, and the loop goes on to the next.
                    If b Then
                        Dim client As New SocketClient
                        Dim lastusername As String = CStr(db.Get_Last_User_Used_a_Computer(c.Id))
                        Dim user = db.GetUser("Username= '" & Replace(lastusername, "'", "''") & "' limit 1", Nothing)
                        ' The address comes from the user record of the most recent user, not from
                        ' the computer record.
                        client.Connect(user(0).IP, "18887")
                        Try
                            client.SendObject(uns)
                            Thread.Sleep(400)
                        Finally
                            ' Disconnect runs even when SendObject throws, after the 400 ms pause
                            ' on success.
                            client.Disconnect()
                        End Try
                    Else
                        MsgBox("The selected computer is not online")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            End If
        Next
    End Sub

    Private Sub InteractiveUninstallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InteractiveUninstallToolStripMenuItem.Click
        ' True is passed to GetUninstallString as the Interactive flag.
        Disinstallazione(True)
    End Sub


End Class
