' Shows one row per computer from the database: name, manufacturer, model, system type, memory,
' date and an approval checkbox. It also fills the disk and processor grids on FormServer for the
' computer the user picks. PopulatingComputer loads the rows and mirrors them into
' FormServer.PopulatedComputers. Clicking or entering a cell looks the computer up by name and
' shows its latest disk and processor records, or, in the approval column, changes approval for
' its software after a prompt. ComputerSelected carries the current computer name between the
' selection, key and row-removal handlers.
Imports CommonLibrary
Imports CommonLibrary.PCData
Partial Public Class ComputerDataGrid
    Inherits DataGridView
    ''' <summary>
    ''' These indices must follow the order of values given to CreateCells in PopulatingComputer,
    ''' because OnSelectionChanged and OnCellClick read cells back by them.
    ''' </summary>
    Private Const ComputerNameColumnIndex As Integer = 0
    Private Const ManufacturerColumnIndex As Integer = 1
    Private Const ModelColumnIndex As Integer = 2
    Private Const SystemTypeColumnIndex As Integer = 3
    Private Const PhisycalMemoryColumnIndex As Integer = 4
    Private Const DateColumnIndex As Integer = 5
    Private Const MassiveApprovedSoftwareColumnIndex As Integer = 6
    Private InternalComputerList As Computer()
    ''' <summary>
    ''' Holds the first-column value of the current row, and is overwritten by OnRowsRemoved and
    ''' cleared after an erase.
    ''' </summary>
    Public ComputerSelected As String
    Public Sub New()
        inizializza_Datagrid()

    End Sub
    Public Sub Clear()
        Me.Rows.Clear()
    End Sub
    Public Sub PopulatingComputer()

        ' Cleared first so the list holds only this load, filled in the same order as the rows.
        FormServer.PopulatedComputers.Clear()
        Dim db As Database = Database.GetInstance()

        ' FormServer.computer is the filter text passed to GetComputer; OnCellClick can extend it
        ' through AddWhere and PopulatingDisk reassigns it.
        Dim computerList As Computer() = db.GetComputer(FormServer.computer)


        'Clear all existing Computer
        Rows.Clear()

        Dim ApprovedComputer As Boolean
        Dim PcName As String
        For Each pc As Computer In computerList
            FormServer.PopulatedComputers.Add(pc)
            ApprovedComputer = db.GetIfCompletlyApproved(pc)
            ' PcName holds date text, not a name: the converted date is formatted to whole seconds
            ' and parsed again below, so 12:30:45.678 ends up as 12:30:45 in the cell.
            PcName = String.Format("{0:yyyy-MM-dd HH:mm:ss}", DateTime.Parse(ManagementDate.EpochToDateTime(pc.PcDate).ToString))
            ' Memory is added as Int64 to match the Long value type of that column, so it sorts by
            ' number and not as text.
            ' The row gets its values before it is added: the first row added becomes current, and
            ' OnCellEnter and OnSelectionChanged read its values.
            Dim row As New DataGridViewRow
            row.CreateCells(Me, pc.ComputerName, pc.Manufacturer, pc.Model, pc.SystemType, Convert.ToInt64(pc.PhisycalMemory), DateTime.Parse(PcName), ApprovedComputer)
            Rows.Add(row)


        Next 'computer
        Me.AutoResizeColumns()
        ' Kept only after every row has been added.
        InternalComputerList = computerList

    End Sub

    Public Sub PopulatingDisk(ByVal where As String)
        Dim db As Database = Database.GetInstance()
        ' Reassigns the shared filter from ConvertDateFilter's result before the disk query, so
        ' the next PopulatingComputer reads the converted value.
        FormServer.computer = ManagementDate.ConvertDateFilter(FormServer.computer, Nothing)
        Dim computerList As Disk()
        ' In Visual Basic a string compared with Nothing is also equal when empty, so "" and
        ' Nothing both query with no condition.
        If where = Nothing Then
            computerList = db.GetDisk(Nothing)
        Else
            computerList = db.GetDisk(where)
        End If
        FormServer.DataGridDisk.Rows.Clear()

        For Each diskItem As PCData.Disk In computerList

            ' Sizes are divided by 1024 three times and rounded to 2 decimals, free space as a
            ' percent to 1 decimal: Size 536870912000 and Free 134217728000 give "500", "125" and
            ' "25".
            FormServer.DataGridDisk.Rows.Add(diskItem.Label, Math.Round(CDbl(diskItem.Size / 1024 / 1024 / 1024), 2).ToString, Math.Round(CDbl(diskItem.Free / 1024 / 1024 / 1024), 2).ToString, Math.Round(CDbl(diskItem.Free / diskItem.Size * 100), 1).ToString, ManagementDate.EpochToDateTime(CInt(diskItem.Datepc)).ToString)

        Next 'computer
        Me.AutoResizeColumns()


    End Sub
    Public Sub PopulatingProcessor(ByVal where As String)
        Dim db As Database = Database.GetInstance()
        FormServer.computer = ManagementDate.ConvertDateFilter(FormServer.computer, Nothing)
        Dim computerList As Processor()
        If where = Nothing Then
            computerList = db.GetProcessor(Nothing)
        Else
            computerList = db.GetProcessor(where)
        End If
        FormServer.DataGridProcessor.Rows.Clear()

        For Each cpu As PCData.Processor In computerList

            ' Values are added in the processor grid's column order, and the date is converted the
            ' same way as for disks.
            FormServer.DataGridProcessor.Rows.Add(cpu.Id_Processor, cpu.Name, cpu.Availability, cpu.Architecture, cpu.CpuStatus, cpu.CurrentClockSpeed, cpu.MaxClockSpeed, cpu.L2CacheSize, ManagementDate.EpochToDateTime(CInt(cpu.Datepc)).ToString)

        Next 'computer
        Me.AutoResizeColumns()



    End Sub
    Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)
        MyBase.OnSelectionChanged(e)
        ' Skips an empty grid and the placeholder row for new entries.
        If CurrentRow Is Nothing OrElse CurrentRow.IsNewRow Then Return
        Dim i As Integer
        i = CurrentRow.Index

        ComputerSelected = Rows(i).Cells(ComputerNameColumnIndex).Value.ToString
    End Sub
    Private ComputerToDelete As String
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        ' Mono selects the next row, and so changes ComputerSelected, before it raises RowsRemoved:
        ' the computer to delete is the one selected when Delete is pressed.
        ComputerToDelete = ComputerSelected
        ' The base call removes the row and raises OnRowsRemoved inside it, so ComputerToDelete is
        ' set only for that removal; removals from Rows.Clear see Nothing and raise no prompt.
        ProcessDataGridViewKey = MyBase.ProcessDataGridViewKey(e)
        ComputerToDelete = Nothing
    End Function
    Protected Overrides Sub OnRowsRemoved(ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)
        Try
            ComputerSelected = ComputerToDelete
            ' The grid is disabled while the No branch reloads, so the Rows.Clear in that reload
            ' does not prompt again.
            If ComputerSelected <> Nothing And Me.Enabled And FormServer.Visible = True Then

                Dim result As DialogResult = MessageBox.Show("Are you sure to Delete all Data of Computer " & ComputerSelected & " ?", "IT Asset Tool - Server", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    Dim db As Database = Database.GetInstance()
                    db.EresePC(ComputerSelected)
                    ComputerSelected = Nothing


                Else
                    ' The row is already gone from the grid, so the grid is rebuilt from the
                    ' database to bring it back.
                    Me.Enabled = False
                    PopulatingComputer()
                    Me.Enabled = True
                End If
            End If
        Catch ex As Exception
            ' Re-enables the grid in case the failure came during the reload; the message shows
            ' only when a computer was named.
            Me.Enabled = True
            If ComputerSelected <> Nothing Then MessageBox.Show(ex.Message, "IT Asset Tool - Server")
        End Try
    End Sub
    Protected Overrides Sub OnCellEnter(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Entering a cell by keyboard runs the same logic as a mouse click, except for the
        ' approval column, which is handled only by the click.
        If e.ColumnIndex <> MassiveApprovedSoftwareColumnIndex Then OnCellClick(e)
    End Sub

    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Same guard as OnSelectionChanged.
        If CurrentRow Is Nothing OrElse CurrentRow.IsNewRow Then Return
        Dim i As Integer = CurrentRow.Index

        Dim ComputerName As String = Rows(i).Cells(ComputerNameColumnIndex).Value.ToString
        Dim Manufacturer As String = Rows(i).Cells(ManufacturerColumnIndex).Value.ToString
        Dim Model As String = Rows(i).Cells(ModelColumnIndex).Value.ToString
        Dim SystemType As String = Rows(i).Cells(SystemTypeColumnIndex).Value.ToString
        Dim PhisycalMemory As String = Rows(i).Cells(PhisycalMemoryColumnIndex).Value.ToString
        Dim DateMemory As String = Rows(i).Cells(DateColumnIndex).Value.ToString
        Dim Approved As Boolean = CBool(Rows(i).Cells(MassiveApprovedSoftwareColumnIndex).Value)

        ' In the approval column this text is "True" or "False" and decides the value the checkbox
        ' flips to below.
        Dim Row As String = CurrentCell.Value.ToString
        Dim ColumnIndex As Integer = CurrentCellAddress.X
        Dim ColumnName As String = Columns(ColumnIndex).Name


        ' When ctrl is set, every click also replaces the filter with AddWhere's result and shows
        ' it in TextBox1.
        If FormServer.ctrl = True Then
            Dim EasyClass As New EasyQueryClass
            FormServer.computer = EasyClass.AddWhere(Me, FormServer.computer, FormServer.ctrl).ToString
            FormServer.TextBox1.Text = FormServer.computer

        End If
        If e.ColumnIndex = MassiveApprovedSoftwareColumnIndex Then

            Dim db As Database = Database.GetInstance()
            Dim Messaggio As String
            ' An unchecked box asks to approve and a checked one to unapprove.
            If Approved = False Then Messaggio = "Approved" Else Messaggio = "Unapproved"
            Dim result As MsgBoxResult = MsgBox("Are you sure to " & Messaggio & " all software of Pc  " & ComputerName & " ? ", MsgBoxStyle.YesNo, "Approved Massive Confirmation")
            If result = MsgBoxResult.Yes Then
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                Dim SoftwareList As New List(Of Software)
                ' Single quotes are doubled to fit the name in a SQL literal, so Lab'1 becomes
                ' 'Lab''1'; the first match is used.
                Dim PcList As Computer() = db.GetComputer("ComputerName = '" & ComputerName.Replace("'", "''") & "'")
                ' Each name returned here gets ChangeApprovedSoftware with 1 when approving or 0
                ' when unapproving.
                Dim SoftwareNotApproved As List(Of String) = db.GetSoftwareNotApproved(PcList(0).Id)
                For Each Software As String In SoftwareNotApproved
                    If Messaggio = "Approved" Then db.ChangeApprovedSoftware(PcList(0).Id, Software, 1, False)
                    If Messaggio = "Unapproved" Then db.ChangeApprovedSoftware(PcList(0).Id, Software, 0, False)
                Next
                Try

                ' The checkbox is flipped only after the database updates; a failed conversion
                ' leaves it unchanged and is ignored.
                If Row = False Then
                    CurrentCell.Value = True
                Else
                    CurrentCell.Value = False
                End If
                Catch ex As Exception

                End Try

                ' The wait cursor is set only on the Yes path, so it is reset here.
                System.Windows.Forms.Cursor.Current = Cursors.Default

            End If


        Else

            Dim db As Database = Database.GetInstance()
            ' Any other column shows details, looking the computer up by name as above.
            Dim PcList As Computer() = db.GetComputer("ComputerName = '" & ComputerName.Replace("'", "''") & "'")

            ' The subquery finds the computer's latest disk date, so only rows from that newest
            ' snapshot are shown, at most 10.
            PopulatingDisk("Id_Computer = " & PcList(0).Id & " and date = (select date from disk where Id_Computer = " & PcList(0).Id & " ORDER BY date DESC  LIMIT 0,1) " & " ORDER BY date DESC  LIMIT 0,10")
            ' Processor rows are limited to the latest snapshot the same way.
            PopulatingProcessor("Id_Computer = " & PcList(0).Id & " and date = (select date from processor where Id_Computer = " & PcList(0).Id & " ORDER BY date DESC  LIMIT 0,1) " & " ORDER BY date DESC  LIMIT 0,10")

        End If

    End Sub
End Class
