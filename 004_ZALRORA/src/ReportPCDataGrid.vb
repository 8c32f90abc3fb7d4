Imports CommonLibrary
Imports CommonLibrary.PCData
''' <summary>
''' The SoftwaresReport tab's PC grid: the PCs that have the software selected in ReportDataGrid1
''' installed, then those that removed it. Approved is unchecked for a new install and for an
''' unapproved removal; ChangeApproved turns it over in SOFTWARE_APPROVED.
''' </summary>
Public Class ReportPCDataGrid
    Inherits DataGridView
    Private Const ApprovedColumnIndex As Integer = 4
    Private ReportSoftwareSelected As ReportSoftware

    Public Sub New()
        inizializza_Datagrid()
    End Sub

    Sub inizializza_Datagrid()
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        For Each name As String In {"ComputerName", "User", "Manufacturer", "Model"}
            Me.Columns.Add(name, name)
        Next
        Me.Columns.Add(New System.Windows.Forms.DataGridViewCheckBoxColumn With {.HeaderText = "Approved", .Name = "Approved"})
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
    End Sub

    Public Sub PopulatingReportPC(ByVal rs As ReportSoftware)
        ReportSoftwareSelected = rs
        Rows.Clear()
        Dim db As Database = Database.GetInstance()
        Dim pcs As New List(Of Computer)
        pcs.AddRange(rs.GetCurrentlyInstallListPC())
        pcs.AddRange(rs.GetRemovedListPC())
        For Each pc As Computer In pcs
            ' The row gets its PC before it is added, as adding the first row selects it.
            Dim row As New DataGridViewRow With {.Tag = pc}
            row.CreateCells(Me, pc.ComputerName, db.Get_Last_User_Used_a_Computer(pc.Id), pc.Manufacturer, pc.Model, Not (rs.NewInstall.Contains(pc) Or rs.Removed.Contains(pc)))
            Rows.Add(row)
        Next
        Me.AutoResizeColumns()
    End Sub

    ''' <summary>
    ''' The PCs chosen here are those that the Uninstall items of the grid's menu send to.
    ''' </summary>
    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)
        MyBase.OnSelectionChanged(e)
        FormServer.PC_TO_Uninstall = SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.Tag, Computer)).ToList()
    End Sub

    ''' <summary>
    ''' Approves or unapproves the selected software on the PC of the current row, and keeps the
    ''' report's lists in step so that a print shows the change.
    ''' </summary>
    Public Sub ChangeApproved()
        If CurrentRow Is Nothing OrElse ReportSoftwareSelected Is Nothing Then Return
        Dim pc As Computer = CType(CurrentRow.Tag, Computer)
        Dim approved As Boolean = Not CBool(CurrentRow.Cells(ApprovedColumnIndex).Value)
        Dim removed As Boolean = Not ReportSoftwareSelected.GetCurrentlyInstallListPC().Contains(pc)
        Dim db As Database = Database.GetInstance()
        db.ChangeApprovedSoftware(pc.Id, ReportSoftwareSelected.Id_Software, If(approved, 1, 0), removed)
        CurrentRow.Cells(ApprovedColumnIndex).Value = approved
        If removed And approved Then ReportSoftwareSelected.RemovedRemovePC(pc)
        If removed And Not approved Then ReportSoftwareSelected.RemovedAddPC(pc)
        If Not removed And approved Then ReportSoftwareSelected.NewInstallRemovePC(pc)
        If Not removed And Not approved Then ReportSoftwareSelected.NewInstallAddPC(pc)
    End Sub
End Class
