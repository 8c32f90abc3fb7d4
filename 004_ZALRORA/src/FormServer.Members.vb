Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The loaded main window, set by Form1_Load.
    ''' </summary>
    Public Shared Instance As FormServer
    ''' <summary>
    ''' The server config, read from the database when the Config tab is first shown.
    ''' </summary>
    Public config As CommonLibrary.PCData.Config
    Public ConnectedClientList As Dictionary(Of Integer, String)

    ''' <summary>
    ''' Dialog1 hands over its chosen layout: print_option becomes 0 (new installs), 1 (removals)
    ''' or 2 (current installs), as Report reads it. Nothing, from Cancel, clears it to -1.
    ''' </summary>
    Public Sub Set_print_option(ByVal text As String)
        print_option = Array.IndexOf(New String() {"Only New Installed Softwares", "Only Removed Softwares", "Currently Installed"}, text)
    End Sub
End Class
