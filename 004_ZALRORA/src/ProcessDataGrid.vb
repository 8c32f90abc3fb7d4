Imports CommonLibrary
Imports CommonLibrary.PCData
''' <summary>
''' The ProcessesReport tab grid: the processes that GetNewProcess reads from PROCESS_APPROVED,
''' under the column names a Ctrl+click filter puts into its WHERE. Space turns the selected
''' process's Approved over; the selected process is looked up on ComboBox6's site in WebBrowser1.
''' </summary>
Public Class ProcessDataGrid
    Inherits DataGridView
    Private Const NameColumnIndex As Integer = 1
    Private Const ApprovedColumnIndex As Integer = 4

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
            Dim row As New DataGridViewRow
            row.CreateCells(Me, proc.NameComputer, proc.NameProcess, Convert.ToInt64(proc.MemoryProcess), ManagementDate.EpochToDateTime(CInt(proc.DateProcess)).ToString, proc.Approved)
            Rows.Add(row)
        Next
        Me.AutoResizeColumns()
    End Sub

    Public Sub ChangeApproved()
        If CurrentRow Is Nothing Then Return
        Dim approved As Boolean = Not CBool(CurrentRow.Cells(ApprovedColumnIndex).Value)
        Dim db As Database = Database.GetInstance()
        If db.CangeProcessApproved(CurrentRow.Cells(NameColumnIndex).Value, approved) Then CurrentRow.Cells(ApprovedColumnIndex).Value = approved
    End Sub

    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)
        MyBase.OnSelectionChanged(e)
        If CurrentRow Is Nothing OrElse FormServer.WebBrowser1.IsDisposed Then Return
        Dim name As String = Uri.EscapeDataString(CurrentRow.Cells(NameColumnIndex).Value.ToString)
        If FormServer.ComboBox6.SelectedIndex = 0 Then FormServer.WebBrowser1.Navigate("http://www.processlibrary.com/en/search/?q=" & name)
        If FormServer.ComboBox6.SelectedIndex = 1 Then FormServer.WebBrowser1.Navigate("http://www.runscanner.net/lib/" & name & ".html")
    End Sub
End Class
