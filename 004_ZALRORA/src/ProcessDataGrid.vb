Imports CommonLibrary
Imports CommonLibrary.PCData
''' <summary>
''' The ProcessesReport tab grid: the processes that GetNewProcess reads from PROCESS_APPROVED,
''' under the column names a Ctrl+click filter puts into its WHERE.
''' </summary>
Public Class ProcessDataGrid
    Inherits DataGridView

    Public Sub New()
        inizializza_Datagrid()
    End Sub

    Sub inizializza_Datagrid()
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        For Each name As String In {"ComputerName", "Name", "Memory", "Date"}
            Me.Columns.Add(name, name)
        Next
        Me.Columns.Add(New System.Windows.Forms.DataGridViewCheckBoxColumn With {.HeaderText = "Approved", .Name = "Approved"})
        Me.Columns("Memory").ValueType = GetType(Long)
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
    End Sub

    Public Sub PopulatingReportProcess(ByVal processList As List(Of ReportProcess))
        Rows.Clear()
        For Each proc As ReportProcess In processList
            Rows.Add(proc.NameComputer, proc.NameProcess, Convert.ToInt64(proc.MemoryProcess), ManagementDate.EpochToDateTime(CInt(proc.DateProcess)).ToString, proc.Approved)
        Next
        Me.AutoResizeColumns()
    End Sub
End Class
