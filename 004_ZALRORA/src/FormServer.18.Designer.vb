Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServer))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReportPCDataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.ReportPCDataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportPCDataGrid1.ContextMenuStrip = Me.ContextMenuReportSW
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReportPCDataGrid1.DefaultCellStyle = DataGridViewCellStyle10
        Me.ReportPCDataGrid1.Location = New System.Drawing.Point(771, 0)
        Me.ReportPCDataGrid1.MultiSelect = False
        Me.ReportPCDataGrid1.Name = "ReportPCDataGrid1"
        Me.ReportPCDataGrid1.ReadOnly = True
        Me.ReportPCDataGrid1.RowHeadersVisible = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.ReportPCDataGrid1.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.ReportPCDataGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportPCDataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportPCDataGrid1.Size = New System.Drawing.Size(450, 537)
        Me.ReportPCDataGrid1.TabIndex = 0
        Me.ReportDataGrid1.AllowUserToAddRows = False
        Me.ReportDataGrid1.AllowUserToDeleteRows = False
        Me.ReportDataGrid1.AllowUserToResizeRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        Me.ReportDataGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.ReportDataGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportDataGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReportDataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.ReportDataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportDataGrid1.ContextMenuStrip = Me.Report_Datagrid
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReportDataGrid1.DefaultCellStyle = DataGridViewCellStyle14
        Me.ReportDataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.ReportDataGrid1.MultiSelect = False
        Me.ReportDataGrid1.Name = "ReportDataGrid1"
        Me.ReportDataGrid1.ReadOnly = True
        Me.ReportDataGrid1.RowHeadersVisible = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.ReportDataGrid1.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ReportDataGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportDataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportDataGrid1.Size = New System.Drawing.Size(765, 621)
        Me.ReportDataGrid1.TabIndex = 0
        Me.DataGridViewTextBoxColumn3133.HeaderText = "SoftwareName"
        Me.DataGridViewTextBoxColumn3133.Name = "DataGridViewTextBoxColumn3133"
        Me.DataGridViewTextBoxColumn3133.Width = 250
        Me.DataGridViewTextBoxColumn3134.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3134.Name = "DataGridViewTextBoxColumn3134"
        Me.DataGridViewTextBoxColumn3134.Width = 150
        Me.DataGridViewTextBoxColumn3135.HeaderText = "SoftwareVersion"
        Me.DataGridViewTextBoxColumn3135.Name = "DataGridViewTextBoxColumn3135"
        Me.DataGridViewTextBoxColumn3135.Width = 150
        Me.DataGridViewTextBoxColumn3136.HeaderText = "CurrentlyInstall"
        Me.DataGridViewTextBoxColumn3136.Name = "DataGridViewTextBoxColumn3136"
        Me.DataGridViewTextBoxColumn3136.Width = 50
        Me.DataGridViewTextBoxColumn3137.HeaderText = "NewInstall"
        Me.DataGridViewTextBoxColumn3137.Name = "DataGridViewTextBoxColumn3137"
        Me.DataGridViewTextBoxColumn3137.Width = 50
        Me.DataGridViewTextBoxColumn3138.HeaderText = "Removed"
        Me.DataGridViewTextBoxColumn3138.Name = "DataGridViewTextBoxColumn3138"
        Me.DataGridViewTextBoxColumn3138.Width = 50
        Me.DataGridViewCheckBoxColumn650.HeaderText = "Monitor"
        Me.DataGridViewCheckBoxColumn650.Name = "DataGridViewCheckBoxColumn650"
        Me.DataGridViewCheckBoxColumn650.Width = 50
        Me.ProcessDataGrid1.AllowUserToAddRows = False
        Me.ProcessDataGrid1.AllowUserToDeleteRows = False
        Me.ProcessDataGrid1.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.ProcessDataGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ProcessDataGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ProcessDataGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProcessDataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ProcessDataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProcessDataGrid1.DefaultCellStyle = DataGridViewCellStyle4
        Me.ProcessDataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.ProcessDataGrid1.MultiSelect = False
        Me.ProcessDataGrid1.Name = "ProcessDataGrid1"
        Me.ProcessDataGrid1.ReadOnly = True
        Me.ProcessDataGrid1.RowHeadersVisible = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.ProcessDataGrid1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ProcessDataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProcessDataGrid1.Size = New System.Drawing.Size(591, 592)
        Me.ProcessDataGrid1.TabIndex = 0
        Me.DataGridViewTextBoxColumn3139.HeaderText = "ComputerName"
        Me.DataGridViewTextBoxColumn3139.Name = "DataGridViewTextBoxColumn3139"
        Me.DataGridViewTextBoxColumn3140.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3140.Name = "DataGridViewTextBoxColumn3140"
        Me.DataGridViewTextBoxColumn3141.HeaderText = "Memory"
        Me.DataGridViewTextBoxColumn3141.Name = "DataGridViewTextBoxColumn3141"
        Me.DataGridViewTextBoxColumn3142.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3142.Name = "DataGridViewTextBoxColumn3142"
        Me.DataGridViewCheckBoxColumn651.HeaderText = "Approved"
        Me.DataGridViewCheckBoxColumn651.Name = "DataGridViewCheckBoxColumn651"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1256, 711)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GridReportPCSoftware)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IT Asset Tool - Management"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabPage7.ResumeLayout(false)
        Me.TabPage7.PerformLayout
        Me.ContextMenuReportSW.ResumeLayout(false)
        Me.Report_Datagrid.ResumeLayout(false)
        Me.TabPage5.ResumeLayout(false)
        Me.TabPage5.PerformLayout
        CType(Me.gridUser,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage4.ResumeLayout(false)
        Me.TabPage4.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        CType(Me.gridProcess,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        CType(Me.gridOS,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        CType(Me.DataGridProcessor,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridDisk,System.ComponentModel.ISupportInitialize).EndInit
        Me.Computers.ResumeLayout(false)
        Me.TabPage6.ResumeLayout(false)
        Me.TabPage6.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GridReportPCSoftware.ResumeLayout(false)
        Me.TabPage8.ResumeLayout(false)
        Me.TabPage8.PerformLayout
        Me.TabPage10.ResumeLayout(false)
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        CType(Me.ScheduleDatagrid,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.TabPage9.ResumeLayout(false)
        CType(Me.ComputerDataGrid1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SoftwareDataGrid2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportPCDataGrid1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportDataGrid1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ProcessDataGrid1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
