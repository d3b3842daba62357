Partial Class InGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle114 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle117 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle118 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle119 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle120 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle121 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle126 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle127 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle128 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle129 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle130 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle131 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle132 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle133 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle134 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle135 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle136 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle137 As DataGridViewCellStyle = New DataGridViewCellStyle()
        '
        'DataGridViewTextBoxColumn72
        '
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle114.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle114.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle114.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle114
        Me.DataGridViewTextBoxColumn72.HeaderText = "DEFENSE"
        Me.DataGridViewTextBoxColumn72.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn72.Width = 120
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle115.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle115.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle115.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle115.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle115
        Me.DataGridViewTextBoxColumn74.HeaderText = "TKL"
        Me.DataGridViewTextBoxColumn74.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn74.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn74.Width = 25
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle116.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle116.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle116.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle116.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle116
        Me.DataGridViewTextBoxColumn73.HeaderText = "INT"
        Me.DataGridViewTextBoxColumn73.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn73.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn73.Width = 20
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle117.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle117.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle117.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle117.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle117.SelectionForeColor = System.Drawing.Color.White
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle117
        Me.Column9.HeaderText = "TFL"
        Me.Column9.MinimumWidth = 6
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 25
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle118.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle118.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle118.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle118.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle118.SelectionForeColor = System.Drawing.Color.White
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle118
        Me.Column8.HeaderText = "SK"
        Me.Column8.MinimumWidth = 6
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 18
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle119.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle119.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle119.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle119.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle119.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle119
        Me.DataGridViewTextBoxColumn75.HeaderText = "TD"
        Me.DataGridViewTextBoxColumn75.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn75.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn75.Width = 18
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.vSpecialist)
        Me.TabPage6.Controls.Add(Me.vPuntdata)
        Me.TabPage6.Controls.Add(Me.vKRData)
        Me.TabPage6.Controls.Add(Me.vPRdata)
        Me.TabPage6.Controls.Add(Me.vKdata)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(304, 333)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Special Teams"
        '
        'vSpecialist
        '
        Me.vSpecialist.AllowUserToAddRows = False
        Me.vSpecialist.AllowUserToDeleteRows = False
        Me.vSpecialist.AllowUserToResizeColumns = False
        Me.vSpecialist.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.vSpecialist.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.vSpecialist.BackgroundColor = System.Drawing.Color.Black
        Me.vSpecialist.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vSpecialist.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.vSpecialist.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle120.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle120.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle120.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle120.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle120.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle120.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vSpecialist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle120
        Me.vSpecialist.ColumnHeadersHeight = 14
        Me.vSpecialist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.vSpecialist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle121.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle121.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle121.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle121.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle121.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle121.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vSpecialist.DefaultCellStyle = DataGridViewCellStyle121
        Me.vSpecialist.Location = New System.Drawing.Point(0, 263)
        Me.vSpecialist.Margin = New System.Windows.Forms.Padding(4)
        Me.vSpecialist.Name = "vSpecialist"
        Me.vSpecialist.ReadOnly = True
        Me.vSpecialist.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.vSpecialist.RowHeadersVisible = False
        Me.vSpecialist.RowHeadersWidth = 38
        Me.vSpecialist.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vSpecialist.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.vSpecialist.ShowCellToolTips = False
        Me.vSpecialist.Size = New System.Drawing.Size(312, 66)
        Me.vSpecialist.TabIndex = 379
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle122
        Me.DataGridViewTextBoxColumn18.HeaderText = "KICKOFF SPECIALISTS"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 111
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle123.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle123.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle123.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle123.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle123
        Me.DataGridViewTextBoxColumn19.HeaderText = "TOUCHBACKS / KICKOFFS"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 115
        '
        'vPuntdata
        '
        Me.vPuntdata.AllowUserToAddRows = False
        Me.vPuntdata.AllowUserToDeleteRows = False
        Me.vPuntdata.AllowUserToResizeColumns = False
        Me.vPuntdata.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.vPuntdata.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.vPuntdata.BackgroundColor = System.Drawing.Color.Black
        Me.vPuntdata.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vPuntdata.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.vPuntdata.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle124.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle124.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle124.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle124.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle124.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle124.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vPuntdata.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle124
        Me.vPuntdata.ColumnHeadersHeight = 14
        Me.vPuntdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.vPuntdata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.Column13, Me.Column14, Me.Column17})
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle125.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle125.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle125.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle125.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle125.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle125.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vPuntdata.DefaultCellStyle = DataGridViewCellStyle125
        Me.vPuntdata.Location = New System.Drawing.Point(0, 199)
        Me.vPuntdata.Margin = New System.Windows.Forms.Padding(4)
        Me.vPuntdata.Name = "vPuntdata"
        Me.vPuntdata.ReadOnly = True
        Me.vPuntdata.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.vPuntdata.RowHeadersVisible = False
        Me.vPuntdata.RowHeadersWidth = 38
        Me.vPuntdata.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vPuntdata.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.vPuntdata.ShowCellToolTips = False
        Me.vPuntdata.Size = New System.Drawing.Size(312, 66)
        Me.vPuntdata.TabIndex = 360
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle126
        Me.DataGridViewTextBoxColumn64.HeaderText = "PUNTERS"
        Me.DataGridViewTextBoxColumn64.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn64.Width = 111
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle127.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle127.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle127.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle127.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle127.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle127
        Me.DataGridViewTextBoxColumn65.HeaderText = "PTS"
        Me.DataGridViewTextBoxColumn65.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn65.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn65.Width = 25
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle128.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle128.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle128.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle128.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle128.SelectionForeColor = System.Drawing.Color.White
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle128
        Me.Column13.HeaderText = "YDS"
        Me.Column13.MinimumWidth = 6
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 30
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle129.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle129.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle129.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle129.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle129.SelectionForeColor = System.Drawing.Color.White
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle129
        Me.Column14.HeaderText = "AVG"
        Me.Column14.MinimumWidth = 6
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column14.Width = 35
        '
        'Column17
        '
        Me.Column17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle130.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle130.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle130.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle130.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle130.SelectionForeColor = System.Drawing.Color.White
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle130
        Me.Column17.HeaderText = "LG"
        Me.Column17.MinimumWidth = 6
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Width = 25
        '
        'vKdata
        '
        Me.vKdata.AllowUserToAddRows = False
        Me.vKdata.AllowUserToDeleteRows = False
        Me.vKdata.AllowUserToResizeColumns = False
        Me.vKdata.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.vKdata.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.vKdata.BackgroundColor = System.Drawing.Color.Black
        Me.vKdata.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vKdata.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.vKdata.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle131.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle131.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle131.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle131.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle131.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle131.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vKdata.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle131
        Me.vKdata.ColumnHeadersHeight = 14
        Me.vKdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.vKdata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.Column15, Me.Column16, Me.Column7})
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle132.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle132.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle132.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle132.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle132.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle132.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vKdata.DefaultCellStyle = DataGridViewCellStyle132
        Me.vKdata.Location = New System.Drawing.Point(0, 133)
        Me.vKdata.Margin = New System.Windows.Forms.Padding(4)
        Me.vKdata.Name = "vKdata"
        Me.vKdata.ReadOnly = True
        Me.vKdata.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.vKdata.RowHeadersVisible = False
        Me.vKdata.RowHeadersWidth = 38
        Me.vKdata.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vKdata.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.vKdata.ShowCellToolTips = False
        Me.vKdata.Size = New System.Drawing.Size(312, 66)
        Me.vKdata.TabIndex = 358
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle133.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle133
        Me.DataGridViewTextBoxColumn57.HeaderText = "KICKERS"
        Me.DataGridViewTextBoxColumn57.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn57.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn57.Width = 111
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle134.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle134.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle134.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle134.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle134.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle134
        Me.DataGridViewTextBoxColumn58.HeaderText = "<30"
        Me.DataGridViewTextBoxColumn58.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn58.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn58.Width = 34
        '
        'Column15
        '
        Me.Column15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle135.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle135.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle135.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle135.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle135.SelectionForeColor = System.Drawing.Color.White
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle135
        Me.Column15.HeaderText = "30-49"
        Me.Column15.MinimumWidth = 6
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column15.Width = 34
        '
        'Column16
        '
        Me.Column16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle136.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle136.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle136.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle136.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle136.SelectionForeColor = System.Drawing.Color.White
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle136
        Me.Column16.HeaderText = "50+"
        Me.Column16.MinimumWidth = 6
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column16.Width = 27
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle137.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle137.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle137.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle137.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle137.SelectionForeColor = System.Drawing.Color.White
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle137
        Me.Column7.HeaderText = "LG"
        Me.Column7.MinimumWidth = 6
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 22
        '
        'Runtype
        '
        Me.Runtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Runtype.FormattingEnabled = True
        Me.Runtype.Items.AddRange(New Object() {"Inside Run", "Outside Run", "Toss  /  Bootleg", "Dive  /  Sneak"})
        Me.Runtype.Location = New System.Drawing.Point(631, 634)
        Me.Runtype.Margin = New System.Windows.Forms.Padding(4)
        Me.Runtype.Name = "Runtype"
        Me.Runtype.Size = New System.Drawing.Size(195, 24)
        Me.Runtype.TabIndex = 373
        Me.Runtype.Visible = False
        '
        'hRBComboBox1
        '
        Me.hRBComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hRBComboBox1.FormattingEnabled = True
        Me.hRBComboBox1.Location = New System.Drawing.Point(764, 607)
        Me.hRBComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.hRBComboBox1.Name = "hRBComboBox1"
        Me.hRBComboBox1.Size = New System.Drawing.Size(195, 24)
        Me.hRBComboBox1.TabIndex = 374
        Me.hRBComboBox1.Visible = False
        '
        'vRBComboBox1
        '
        Me.vRBComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vRBComboBox1.FormattingEnabled = True
        Me.vRBComboBox1.Location = New System.Drawing.Point(48, 607)
        Me.vRBComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.vRBComboBox1.Name = "vRBComboBox1"
        Me.vRBComboBox1.Size = New System.Drawing.Size(195, 24)
        Me.vRBComboBox1.TabIndex = 375
        Me.vRBComboBox1.Visible = False
        '
        'vQBComboBox1
        '
        Me.vQBComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vQBComboBox1.FormattingEnabled = True
        Me.vQBComboBox1.IntegralHeight = False
        Me.vQBComboBox1.Location = New System.Drawing.Point(48, 607)
        Me.vQBComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.vQBComboBox1.Name = "vQBComboBox1"
        Me.vQBComboBox1.Size = New System.Drawing.Size(195, 24)
        Me.vQBComboBox1.TabIndex = 376
        Me.vQBComboBox1.Visible = False
        '
        'hQBCombobox1
        '
        Me.hQBCombobox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hQBCombobox1.FormattingEnabled = True
        Me.hQBCombobox1.IntegralHeight = False
        Me.hQBCombobox1.Location = New System.Drawing.Point(764, 607)
        Me.hQBCombobox1.Margin = New System.Windows.Forms.Padding(4)
        Me.hQBCombobox1.Name = "hQBCombobox1"
        Me.hQBCombobox1.Size = New System.Drawing.Size(195, 24)
        Me.hQBCombobox1.TabIndex = 377
        Me.hQBCombobox1.Visible = False
        '
        'hunit
        '
        Me.hunit.BackColor = System.Drawing.Color.Transparent
        Me.hunit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hunit.Location = New System.Drawing.Point(716, 564)
        Me.hunit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hunit.Name = "hunit"
        Me.hunit.Size = New System.Drawing.Size(312, 16)
        Me.hunit.TabIndex = 378
        Me.hunit.Text = "SELECT:"
        Me.hunit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vunit
        '
        Me.vunit.BackColor = System.Drawing.Color.Transparent
        Me.vunit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vunit.Location = New System.Drawing.Point(12, 564)
        Me.vunit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vunit.Name = "vunit"
        Me.vunit.Size = New System.Drawing.Size(312, 16)
        Me.vunit.TabIndex = 379
        Me.vunit.Text = "SELECT:"
        Me.vunit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mainmenubutton
        '
        Me.mainmenubutton.Location = New System.Drawing.Point(517, 367)
        Me.mainmenubutton.Margin = New System.Windows.Forms.Padding(4)
        Me.mainmenubutton.Name = "mainmenubutton"
        Me.mainmenubutton.Size = New System.Drawing.Size(169, 31)
        Me.mainmenubutton.TabIndex = 380
        Me.mainmenubutton.Text = "MAIN MENU"
        Me.mainmenubutton.UseVisualStyleBackColor = True
        '
        'Passtype
        '
        Me.Passtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Passtype.FormattingEnabled = True
        Me.Passtype.Items.AddRange(New Object() {"Quick Out", "Quick Slant", "Screen Pass", "Mid Corner", "Mid Curl", "Mid Slant", "Long Flag", "Long Post", "Long Streak", "Hail Mary"})
        Me.Passtype.Location = New System.Drawing.Point(937, 634)
        Me.Passtype.Margin = New System.Windows.Forms.Padding(4)
        Me.Passtype.Name = "Passtype"
        Me.Passtype.Size = New System.Drawing.Size(195, 24)
        Me.Passtype.TabIndex = 381
        Me.Passtype.Visible = False
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.ItemSize = New System.Drawing.Size(100, 18)
        Me.TabControl3.Location = New System.Drawing.Point(1020, 556)
        Me.TabControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(329, 123)
        Me.TabControl3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl3.TabIndex = 382
        Me.TabControl3.Visible = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Summary)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(321, 97)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Scoring Summary"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Gamesummary)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Size = New System.Drawing.Size(321, 97)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Game Summary"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Gamesummary
        '
        Me.Gamesummary.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gamesummary.Location = New System.Drawing.Point(1, 2)
        Me.Gamesummary.Margin = New System.Windows.Forms.Padding(4)
        Me.Gamesummary.Multiline = True
        Me.Gamesummary.Name = "Gamesummary"
        Me.Gamesummary.ReadOnly = True
        Me.Gamesummary.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Gamesummary.Size = New System.Drawing.Size(316, 127)
        Me.Gamesummary.TabIndex = 4
        Me.Gamesummary.Text = "Game Begins"
        '
        'kbprompt
        '
        Me.kbprompt.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.kbprompt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kbprompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kbprompt.Location = New System.Drawing.Point(973, 614)
        Me.kbprompt.Margin = New System.Windows.Forms.Padding(4)
        Me.kbprompt.Multiline = True
        Me.kbprompt.Name = "kbprompt"
        Me.kbprompt.ReadOnly = True
        Me.kbprompt.Size = New System.Drawing.Size(264, 113)
        Me.kbprompt.TabIndex = 383
        Me.kbprompt.Text = "Select returner:"
        Me.kbprompt.Visible = False
        '
        'KBtimeout
        '
        Me.KBtimeout.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.KBtimeout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KBtimeout.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KBtimeout.Location = New System.Drawing.Point(993, 614)
        Me.KBtimeout.Margin = New System.Windows.Forms.Padding(4)
        Me.KBtimeout.Multiline = True
        Me.KBtimeout.Name = "KBtimeout"
        Me.KBtimeout.ReadOnly = True
        Me.KBtimeout.Size = New System.Drawing.Size(192, 122)
        Me.KBtimeout.TabIndex = 384
        Me.KBtimeout.Text = "SELECT WITH KEYBOARD: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.KBtimeout.Visible = False
        '
        'Defenseselect
        '
        Me.Defenseselect.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Defenseselect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Defenseselect.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Defenseselect.Location = New System.Drawing.Point(1000, 614)
        Me.Defenseselect.Margin = New System.Windows.Forms.Padding(4)
        Me.Defenseselect.Multiline = True
        Me.Defenseselect.Name = "Defenseselect"
        Me.Defenseselect.ReadOnly = True
        Me.Defenseselect.Size = New System.Drawing.Size(192, 122)
        Me.Defenseselect.TabIndex = 385
        Me.Defenseselect.Text = "SELECT WITH KEYBOARD: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Defenseselect.Visible = False
        '
        'Playaction
        '
        Me.Playaction.AutoSize = True
        Me.Playaction.BackColor = System.Drawing.Color.Transparent
        Me.Playaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Playaction.Location = New System.Drawing.Point(481, 686)
        Me.Playaction.Margin = New System.Windows.Forms.Padding(0)
        Me.Playaction.Name = "Playaction"
        Me.Playaction.Size = New System.Drawing.Size(111, 21)
        Me.Playaction.TabIndex = 386
        Me.Playaction.Text = "Play Action"
        Me.Playaction.UseVisualStyleBackColor = False
        Me.Playaction.Visible = False
        '
        'Optionbutton
        '
        Me.Optionbutton.Location = New System.Drawing.Point(517, 338)
        Me.Optionbutton.Margin = New System.Windows.Forms.Padding(4)
        Me.Optionbutton.Name = "Optionbutton"
        Me.Optionbutton.Size = New System.Drawing.Size(169, 31)
        Me.Optionbutton.TabIndex = 387
        Me.Optionbutton.Text = "OPTIONS"
        Me.Optionbutton.UseVisualStyleBackColor = True
        '
        'Stadiumname
        '
        Me.Stadiumname.BackColor = System.Drawing.Color.Transparent
        Me.Stadiumname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stadiumname.Location = New System.Drawing.Point(323, 303)
        Me.Stadiumname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Stadiumname.Name = "Stadiumname"
        Me.Stadiumname.Size = New System.Drawing.Size(388, 18)
        Me.Stadiumname.TabIndex = 388
        Me.Stadiumname.Text = "Estadioy Nacional de Brasilia"
        Me.Stadiumname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hoffensebox
        '
        Me.hoffensebox.BackColor = System.Drawing.Color.DarkGray
        Me.hoffensebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hoffensebox.Location = New System.Drawing.Point(721, 757)
        Me.hoffensebox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hoffensebox.Name = "hoffensebox"
        Me.hoffensebox.Size = New System.Drawing.Size(300, 21)
        Me.hoffensebox.TabIndex = 390
        Me.hoffensebox.Text = "Estadioy Nacional de Brasilia"
        Me.hoffensebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hcoachbox
        '
        Me.hcoachbox.BackColor = System.Drawing.Color.DarkGray
        Me.hcoachbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hcoachbox.Location = New System.Drawing.Point(721, 738)
        Me.hcoachbox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hcoachbox.Name = "hcoachbox"
        Me.hcoachbox.Size = New System.Drawing.Size(300, 21)
        Me.hcoachbox.TabIndex = 391
        Me.hcoachbox.Text = "Average Pass D / Average  Run D"
        Me.hcoachbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'voffensebox
        '
        Me.voffensebox.BackColor = System.Drawing.Color.DarkGray
        Me.voffensebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voffensebox.Location = New System.Drawing.Point(11, 757)
        Me.voffensebox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.voffensebox.Name = "voffensebox"
        Me.voffensebox.Size = New System.Drawing.Size(300, 21)
        Me.voffensebox.TabIndex = 393
        Me.voffensebox.Text = "Coach Daniel Fairweather"
        Me.voffensebox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vcoachbox
        '
        Me.vcoachbox.BackColor = System.Drawing.Color.DarkGray
        Me.vcoachbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vcoachbox.Location = New System.Drawing.Point(11, 738)
        Me.vcoachbox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vcoachbox.Name = "vcoachbox"
        Me.vcoachbox.Size = New System.Drawing.Size(300, 21)
        Me.vcoachbox.TabIndex = 394
        Me.vcoachbox.Text = "Coach Daniel Fairweather"
        Me.vcoachbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Defensivechoice
        '
        Me.Defensivechoice.BackColor = System.Drawing.Color.Transparent
        Me.Defensivechoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Defensivechoice.Location = New System.Drawing.Point(716, 585)
        Me.Defensivechoice.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Defensivechoice.Name = "Defensivechoice"
        Me.Defensivechoice.Size = New System.Drawing.Size(312, 16)
        Me.Defensivechoice.TabIndex = 395
        Me.Defensivechoice.Text = "SELECT:"
        Me.Defensivechoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Defensivechoice.Visible = False
        '
        'puntto
        '
        Me.puntto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puntto.Location = New System.Drawing.Point(48, 606)
        Me.puntto.Margin = New System.Windows.Forms.Padding(4)
        Me.puntto.Name = "puntto"
        Me.puntto.Size = New System.Drawing.Size(204, 31)
        Me.puntto.TabIndex = 396
        Me.puntto.Text = "NORMAL PUNT"
        Me.puntto.UseVisualStyleBackColor = True
        Me.puntto.Visible = False
        '
        'puntaway
        '
        Me.puntaway.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puntaway.Location = New System.Drawing.Point(48, 634)
        Me.puntaway.Margin = New System.Windows.Forms.Padding(4)
        Me.puntaway.Name = "puntaway"
        Me.puntaway.Size = New System.Drawing.Size(204, 31)
        Me.puntaway.TabIndex = 397
        Me.puntaway.Text = "PUNT AWAY FROM"
        Me.puntaway.UseVisualStyleBackColor = True
        Me.puntaway.Visible = False
        '
        'gofor2
        '
        Me.gofor2.Location = New System.Drawing.Point(65, 698)
        Me.gofor2.Margin = New System.Windows.Forms.Padding(4)
        Me.gofor2.Name = "gofor2"
        Me.gofor2.Size = New System.Drawing.Size(127, 30)
        Me.gofor2.TabIndex = 398
        Me.gofor2.Text = "GO FOR TWO"
        Me.gofor2.UseVisualStyleBackColor = True
        Me.gofor2.Visible = False
        '
        'startgame
        '
        Me.startgame.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startgame.Location = New System.Drawing.Point(416, 724)
        Me.startgame.Margin = New System.Windows.Forms.Padding(4)
        Me.startgame.Name = "startgame"
        Me.startgame.Size = New System.Drawing.Size(200, 38)
        Me.startgame.TabIndex = 399
        Me.startgame.Text = "START GAME"
        Me.startgame.UseVisualStyleBackColor = True
        '
        'cityname
        '
        Me.cityname.BackColor = System.Drawing.Color.Transparent
        Me.cityname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cityname.Location = New System.Drawing.Point(323, 320)
        Me.cityname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cityname.Name = "cityname"
        Me.cityname.Size = New System.Drawing.Size(388, 18)
        Me.cityname.TabIndex = 400
        Me.cityname.Text = "Estadioy Nacional de Brasilia"
        Me.cityname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tempdisplay1
        '
        Me.tempdisplay1.AutoSize = True
        Me.tempdisplay1.BackColor = System.Drawing.Color.Transparent
        Me.tempdisplay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempdisplay1.ForeColor = System.Drawing.Color.White
        Me.tempdisplay1.Location = New System.Drawing.Point(979, 137)
        Me.tempdisplay1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tempdisplay1.Name = "tempdisplay1"
        Me.tempdisplay1.Size = New System.Drawing.Size(52, 29)
        Me.tempdisplay1.TabIndex = 405
        Me.tempdisplay1.Text = "98*"
        '
        'weatherbox1
        '
        Me.weatherbox1.BackColor = System.Drawing.Color.Transparent
        Me.weatherbox1.Location = New System.Drawing.Point(902, 93)
        Me.weatherbox1.Margin = New System.Windows.Forms.Padding(4)
        Me.weatherbox1.Name = "weatherbox1"
        Me.weatherbox1.Size = New System.Drawing.Size(73, 68)
        Me.weatherbox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.weatherbox1.TabIndex = 404
        Me.weatherbox1.TabStop = False
        '
        'winddial
        '
        Me.winddial.BackColor = System.Drawing.Color.Transparent
        Me.winddial.Location = New System.Drawing.Point(24, 83)
        Me.winddial.Margin = New System.Windows.Forms.Padding(4)
        Me.winddial.Name = "winddial"
        Me.winddial.Size = New System.Drawing.Size(104, 76)
        Me.winddial.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.winddial.TabIndex = 406
        Me.winddial.TabStop = False
        '
        'defendleft
        '
        Me.defendleft.Location = New System.Drawing.Point(33, 618)
        Me.defendleft.Margin = New System.Windows.Forms.Padding(4)
        Me.defendleft.Name = "defendleft"
        Me.defendleft.Size = New System.Drawing.Size(112, 49)
        Me.defendleft.TabIndex = 407
        Me.defendleft.Text = "<<DEFEND"
        Me.defendleft.UseVisualStyleBackColor = True
        Me.defendleft.Visible = False
        '
        'defendright
        '
        Me.defendright.Location = New System.Drawing.Point(143, 618)
        Me.defendright.Margin = New System.Windows.Forms.Padding(4)
        Me.defendright.Name = "defendright"
        Me.defendright.Size = New System.Drawing.Size(112, 49)
        Me.defendright.TabIndex = 408
        Me.defendright.Text = "DEFEND>>"
        Me.defendright.UseVisualStyleBackColor = True
        Me.defendright.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'statpanel
        '
        Me.statpanel.BackColor = System.Drawing.Color.ForestGreen
        Me.statpanel.BackgroundImage = My.Resources.Resources.bg1
        Me.statpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.statpanel.Controls.Add(Me.coachnote)
        Me.statpanel.Controls.Add(Me.IGoptionHcoord)
        Me.statpanel.Controls.Add(Me.IGoptionHDEF)
        Me.statpanel.Controls.Add(Me.IGoptionHOFF)
        Me.statpanel.Controls.Add(Me.IGoptionVcoord)
        Me.statpanel.Controls.Add(Me.IGoptionVDEF)
        Me.statpanel.Controls.Add(Me.IGoptionVOFF)
        Me.statpanel.Controls.Add(Me.IGoptionHomAbb)
        Me.statpanel.Controls.Add(Me.IGoptionVisAbb)
        Me.statpanel.Controls.Add(Me.IGoptionSpeed)
        Me.statpanel.Controls.Add(Me.IGoptionQuicksim)
        Me.statpanel.Controls.Add(Me.IGoptionSound)
        Me.statpanel.Controls.Add(Me.CSV)
        Me.statpanel.Controls.Add(Me.Label5)
        Me.statpanel.Controls.Add(Me.InjuryUpdateBox)
        Me.statpanel.Controls.Add(Me.Label3)
        Me.statpanel.Controls.Add(Me.Label2)
        Me.statpanel.Controls.Add(Me.Label1)
        Me.statpanel.Controls.Add(Me.unotes)
        Me.statpanel.Controls.Add(Me.gsummary)
        Me.statpanel.Controls.Add(Me.Stats)
        Me.statpanel.Controls.Add(Me.ReturnBtn)
        Me.statpanel.Controls.Add(Me.SAVE)
        Me.statpanel.Location = New System.Drawing.Point(0, 190)
        Me.statpanel.Margin = New System.Windows.Forms.Padding(4)
        Me.statpanel.Name = "statpanel"
        Me.statpanel.Size = New System.Drawing.Size(1035, 583)
        Me.statpanel.TabIndex = 409
        Me.statpanel.Visible = False
        '
        'coachnote
        '
        Me.coachnote.BackColor = System.Drawing.Color.DarkRed
        Me.coachnote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coachnote.ForeColor = System.Drawing.Color.White
        Me.coachnote.Location = New System.Drawing.Point(73, 137)
        Me.coachnote.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.coachnote.Name = "coachnote"
        Me.coachnote.Padding = New System.Windows.Forms.Padding(5)
        Me.coachnote.Size = New System.Drawing.Size(609, 60)
        Me.coachnote.TabIndex = 457
        Me.coachnote.Text = "Changing a Human/CPU coach is disabled until the ball is in play.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Otherwise there are game-breaking consequences."
        Me.coachnote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.coachnote.Visible = False
        '
        'IGoptionHcoord
        '
        Me.IGoptionHcoord.AutoSize = True
        Me.IGoptionHcoord.BackColor = System.Drawing.Color.Transparent
        Me.IGoptionHcoord.Checked = True
        Me.IGoptionHcoord.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IGoptionHcoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.7!, System.Drawing.FontStyle.Bold)
        Me.IGoptionHcoord.Location = New System.Drawing.Point(383, 202)
        Me.IGoptionHcoord.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionHcoord.Name = "IGoptionHcoord"
        Me.IGoptionHcoord.Size = New System.Drawing.Size(276, 19)
        Me.IGoptionHcoord.TabIndex = 456
        Me.IGoptionHcoord.Text = "Allow CPU Coordinator to call timeouts"
        Me.IGoptionHcoord.UseVisualStyleBackColor = False
        Me.IGoptionHcoord.Visible = False
        '
        'IGoptionHDEF
        '
        Me.IGoptionHDEF.Location = New System.Drawing.Point(422, 169)
        Me.IGoptionHDEF.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionHDEF.Name = "IGoptionHDEF"
        Me.IGoptionHDEF.Size = New System.Drawing.Size(208, 28)
        Me.IGoptionHDEF.TabIndex = 455
        Me.IGoptionHDEF.Text = "OFFENSE: HUMAN"
        Me.IGoptionHDEF.UseVisualStyleBackColor = True
        Me.IGoptionHDEF.Visible = False
        '
        'IGoptionHOFF
        '
        Me.IGoptionHOFF.Location = New System.Drawing.Point(422, 138)
        Me.IGoptionHOFF.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionHOFF.Name = "IGoptionHOFF"
        Me.IGoptionHOFF.Size = New System.Drawing.Size(208, 28)
        Me.IGoptionHOFF.TabIndex = 454
        Me.IGoptionHOFF.Text = "OFFENSE: HUMAN"
        Me.IGoptionHOFF.UseVisualStyleBackColor = True
        Me.IGoptionHOFF.Visible = False
        '
        'IGoptionVcoord
        '
        Me.IGoptionVcoord.AutoSize = True
        Me.IGoptionVcoord.BackColor = System.Drawing.Color.Transparent
        Me.IGoptionVcoord.Checked = True
        Me.IGoptionVcoord.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IGoptionVcoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.7!, System.Drawing.FontStyle.Bold)
        Me.IGoptionVcoord.Location = New System.Drawing.Point(73, 202)
        Me.IGoptionVcoord.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionVcoord.Name = "IGoptionVcoord"
        Me.IGoptionVcoord.Size = New System.Drawing.Size(276, 19)
        Me.IGoptionVcoord.TabIndex = 453
        Me.IGoptionVcoord.Text = "Allow CPU Coordinator to call timeouts"
        Me.IGoptionVcoord.UseVisualStyleBackColor = False
        Me.IGoptionVcoord.Visible = False
        '
        'IGoptionVDEF
        '
        Me.IGoptionVDEF.Location = New System.Drawing.Point(111, 169)
        Me.IGoptionVDEF.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionVDEF.Name = "IGoptionVDEF"
        Me.IGoptionVDEF.Size = New System.Drawing.Size(208, 28)
        Me.IGoptionVDEF.TabIndex = 452
        Me.IGoptionVDEF.Text = "OFFENSE: HUMAN"
        Me.IGoptionVDEF.UseVisualStyleBackColor = True
        Me.IGoptionVDEF.Visible = False
        '
        'IGoptionVOFF
        '
        Me.IGoptionVOFF.Location = New System.Drawing.Point(111, 138)
        Me.IGoptionVOFF.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionVOFF.Name = "IGoptionVOFF"
        Me.IGoptionVOFF.Size = New System.Drawing.Size(208, 28)
        Me.IGoptionVOFF.TabIndex = 451
        Me.IGoptionVOFF.Text = "OFFENSE: HUMAN"
        Me.IGoptionVOFF.UseVisualStyleBackColor = True
        Me.IGoptionVOFF.Visible = False
        '
        'IGoptionHomAbb
        '
        Me.IGoptionHomAbb.BackColor = System.Drawing.Color.Transparent
        Me.IGoptionHomAbb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IGoptionHomAbb.Location = New System.Drawing.Point(417, 110)
        Me.IGoptionHomAbb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IGoptionHomAbb.Name = "IGoptionHomAbb"
        Me.IGoptionHomAbb.Size = New System.Drawing.Size(220, 25)
        Me.IGoptionHomAbb.TabIndex = 450
        Me.IGoptionHomAbb.Text = "HOMM"
        Me.IGoptionHomAbb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IGoptionHomAbb.Visible = False
        '
        'IGoptionVisAbb
        '
        Me.IGoptionVisAbb.BackColor = System.Drawing.Color.Transparent
        Me.IGoptionVisAbb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IGoptionVisAbb.Location = New System.Drawing.Point(105, 110)
        Me.IGoptionVisAbb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IGoptionVisAbb.Name = "IGoptionVisAbb"
        Me.IGoptionVisAbb.Size = New System.Drawing.Size(220, 25)
        Me.IGoptionVisAbb.TabIndex = 449
        Me.IGoptionVisAbb.Text = "VISS"
        Me.IGoptionVisAbb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IGoptionVisAbb.Visible = False
        '
        'IGoptionSpeed
        '
        Me.IGoptionSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IGoptionSpeed.FormattingEnabled = True
        Me.IGoptionSpeed.Items.AddRange(New Object() {"0.25x", "0.5x", "1x", "1.5x", "2x", "3x", "10x", "100x"})
        Me.IGoptionSpeed.Location = New System.Drawing.Point(86, 300)
        Me.IGoptionSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionSpeed.Name = "IGoptionSpeed"
        Me.IGoptionSpeed.Size = New System.Drawing.Size(72, 24)
        Me.IGoptionSpeed.TabIndex = 448
        Me.IGoptionSpeed.Visible = False
        '
        'IGoptionQuicksim
        '
        Me.IGoptionQuicksim.Location = New System.Drawing.Point(63, 393)
        Me.IGoptionQuicksim.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionQuicksim.Name = "IGoptionQuicksim"
        Me.IGoptionQuicksim.Size = New System.Drawing.Size(208, 28)
        Me.IGoptionQuicksim.TabIndex = 21
        Me.IGoptionQuicksim.Text = "ENABLE QUICKSIM"
        Me.IGoptionQuicksim.UseVisualStyleBackColor = True
        Me.IGoptionQuicksim.Visible = False
        '
        'IGoptionSound
        '
        Me.IGoptionSound.Location = New System.Drawing.Point(63, 36)
        Me.IGoptionSound.Margin = New System.Windows.Forms.Padding(4)
        Me.IGoptionSound.Name = "IGoptionSound"
        Me.IGoptionSound.Size = New System.Drawing.Size(208, 28)
        Me.IGoptionSound.TabIndex = 20
        Me.IGoptionSound.Text = "Button1"
        Me.IGoptionSound.UseVisualStyleBackColor = True
        Me.IGoptionSound.Visible = False
        '
        'CSV
        '
        Me.CSV.Location = New System.Drawing.Point(621, 539)
        Me.CSV.Margin = New System.Windows.Forms.Padding(4)
        Me.CSV.Name = "CSV"
        Me.CSV.Size = New System.Drawing.Size(248, 28)
        Me.CSV.TabIndex = 19
        Me.CSV.Text = "SAVE PLAYER STATS AS CSV"
        Me.CSV.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
