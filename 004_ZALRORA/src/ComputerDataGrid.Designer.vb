Imports System
Imports Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ComputerDataGrid
    Inherits System.Windows.Forms.DataGridView


    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComputerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Manufacturer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SystemType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhisycalMemory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateMemory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MassiveApprovedSoftware As System.Windows.Forms.DataGridViewCheckBoxColumn
    Sub inizializza_Datagrid()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ComputerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Manufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Model = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SystemType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhisycalMemory = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateMemory = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MassiveApprovedSoftware = New System.Windows.Forms.DataGridViewCheckBoxColumn


        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView3
        '
        Me.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComputerName, Me.Manufacturer, Me.Model, Me.SystemType, Me.PhisycalMemory, Me.DateMemory, Me.MassiveApprovedSoftware})
        Me.PhisycalMemory.CellTemplate.ValueType = GetType(Long)
        Me.Location = New System.Drawing.Point(12, 12)
        Me.Name = "DataGridView3"
        Me.Size = New System.Drawing.Size(240, 150)
        Me.TabIndex = 0
        '
        'ComputerName
        '
        Me.ComputerName.HeaderText = "ComputerName"
        Me.ComputerName.Name = "ComputerName"
        '
        'Manufacturer
        '
        Me.Manufacturer.HeaderText = "Manufacturer"
        Me.Manufacturer.Name = "Manufacturer"
        '
        'Model
        '
        Me.Model.HeaderText = "Model"
        Me.Model.Name = "Model"
        '
        'SystemType
        '
        Me.SystemType.HeaderText = "SystemType"
        Me.SystemType.Name = "SystemType"
        '
        'PhisycalMemory
        '
        Me.PhisycalMemory.HeaderText = "PhisycalMemory"
        Me.PhisycalMemory.Name = "PhisycalMemory"

        '
        'DateMemory
        '
        Me.DateMemory.HeaderText = "Date"
        Me.DateMemory.Name = "Date"
        '
        'ApprovedSoftwareMassive
        '
        Me.MassiveApprovedSoftware.HeaderText = "ApprovedSoftwareMassive"
        Me.MassiveApprovedSoftware.Name = "ApprovedSoftwareMassive"
        '
        'Colors
        '
        Me.RowsDefaultCellStyle.BackColor = Color.Azure
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout()
        Me.PerformLayout()


    End Sub 'inizializza()
End Class
