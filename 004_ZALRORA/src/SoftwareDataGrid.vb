Imports CommonLibrary
Imports CommonLibrary.PCData
''' <summary>
''' The Softwares tab grid. Its column names are the SOFTWARE table's columns, so a Ctrl+click
''' filter (EasyQueryClass.AddWhere) names them directly. A click on the Monitor box turns the
''' monitoring of that software on or off.
''' </summary>
Public Class SoftwareDataGrid
    Inherits DataGridView
    Private Const MonitorColumnIndex As Integer = 4

    Public Sub New()
        inizializza_Datagrid()
    End Sub

    Sub inizializza_Datagrid()
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        For Each name As String In {"SoftwareName", "Vendor", "SoftwareVersion", "Date"}
            Me.Columns.Add(name, name)
        Next
        Me.Columns.Add(New System.Windows.Forms.DataGridViewCheckBoxColumn With {.HeaderText = "Monitor", .Name = "Monitor"})
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
    End Sub

    Public Sub PopulatingSoftware(ByVal softwareList As List(Of Software))
        Rows.Clear()
        For Each sw As Software In softwareList
            Dim i As Integer = Rows.Add(sw.NomeSoftware, sw.Vendor, sw.VersioneSoftware, ManagementDate.EpochToDateTime(CInt(sw.DatePC)).ToString, sw.Monitor)
            ' The row keeps its software, so the Monitor click finds its Id after any sort.
            Rows(i).Tag = sw
        Next
        Me.AutoResizeColumns()
    End Sub

    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.OnCellClick(e)
        If e.ColumnIndex <> MonitorColumnIndex Or e.RowIndex < 0 Then Return
        Dim cell As DataGridViewCell = Rows(e.RowIndex).Cells(MonitorColumnIndex)
        Dim monitored As Boolean = Not CBool(cell.Value)
        Dim db As Database = Database.GetInstance()
        If db.CangeSoftwareMonitor(CType(Rows(e.RowIndex).Tag, Software).Id_Software, monitored) Then cell.Value = monitored
    End Sub
End Class
