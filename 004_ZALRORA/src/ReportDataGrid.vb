Imports CommonLibrary.PCData
''' <summary>
''' The SoftwaresReport tab grid: one row per software of the report with its counts of PCs.
''' Selecting a row keeps its name, version and vendor for the uninstall and shows its PCs in
''' ReportPCDataGrid1.
''' </summary>
Public Class ReportDataGrid
    Inherits DataGridView
    Public SoftwareSelected As String
    Public VersioneSelected As String
    Public VendorSelected As String

    Public Sub New()
        inizializza_Datagrid()
    End Sub

    Sub inizializza_Datagrid()
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        For Each name As String In {"SoftwareName", "Vendor", "SoftwareVersion", "CurrentlyInstall", "NewInstall", "Removed"}
            Me.Columns.Add(name, name)
        Next
        Me.Columns.Add(New System.Windows.Forms.DataGridViewCheckBoxColumn With {.HeaderText = "Monitor", .Name = "Monitor"})
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
    End Sub

    Public Sub PopulatingReportSoftware(ByVal reportList As List(Of ReportSoftware))
        Rows.Clear()
        For Each rs As ReportSoftware In reportList
            ' The row gets its software before it is added, as adding the first row selects it.
            Dim row As New DataGridViewRow With {.Tag = rs}
            row.CreateCells(Me, rs.NomeSoftware, rs.Vendor, rs.VersioneSoftware, rs.CurrentlyInstall.Count, rs.NewInstall.Count, rs.Removed.Count, rs.Monitor)
            Rows.Add(row)
        Next
        Me.AutoResizeColumns()
    End Sub

    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)
        MyBase.OnSelectionChanged(e)
        ' Mono clears the selection when the window closes, after the PC grid is disposed.
        If CurrentRow Is Nothing OrElse FormServer.ReportPCDataGrid1.IsDisposed Then Return
        Dim rs As ReportSoftware = CType(CurrentRow.Tag, ReportSoftware)
        SoftwareSelected = rs.NomeSoftware
        VersioneSelected = rs.VersioneSoftware
        VendorSelected = rs.Vendor
        FormServer.ReportPCDataGrid1.PopulatingReportPC(rs)
    End Sub
End Class
