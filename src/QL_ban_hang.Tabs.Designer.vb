Partial Class QL_ban_hang
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentTabs()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_ms_cus_nhanphong.Size = New System.Drawing.Size(29, 18)
        Me.lbl_ms_cus_nhanphong.TabIndex = 14
        Me.lbl_ms_cus_nhanphong.Text = "ms"
        Me.lbl_ms_cus_nhanphong.Visible = False
        '
        'lbl_nl_name_nhom
        '
        Me.lbl_nl_name_nhom.AutoSize = True
        Me.lbl_nl_name_nhom.Location = New System.Drawing.Point(73, 41)
        Me.lbl_nl_name_nhom.Name = "lbl_nl_name_nhom"
        Me.lbl_nl_name_nhom.Size = New System.Drawing.Size(29, 18)
        Me.lbl_nl_name_nhom.TabIndex = 13
        Me.lbl_nl_name_nhom.Text = "ms"
        Me.lbl_nl_name_nhom.Visible = False
        '
        'lbl_ms_nl_nhom
        '
        Me.lbl_ms_nl_nhom.AutoSize = True
        Me.lbl_ms_nl_nhom.Location = New System.Drawing.Point(38, 41)
        Me.lbl_ms_nl_nhom.Name = "lbl_ms_nl_nhom"
        Me.lbl_ms_nl_nhom.Size = New System.Drawing.Size(29, 18)
        Me.lbl_ms_nl_nhom.TabIndex = 12
        Me.lbl_ms_nl_nhom.Text = "ms"
        Me.lbl_ms_nl_nhom.Visible = False
        '
        'gr_nl
        '
        Me.gr_nl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gr_nl.BackgroundColor = System.Drawing.Color.White
        Me.gr_nl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_nl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.Column18})
        Me.gr_nl.Location = New System.Drawing.Point(285, 6)
        Me.gr_nl.Name = "gr_nl"
        Me.gr_nl.ReadOnly = True
        Me.gr_nl.RowHeadersVisible = False
        Me.gr_nl.Size = New System.Drawing.Size(731, 633)
        Me.gr_nl.TabIndex = 7
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Tên nguyên liệu"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 240
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Ảnh"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Mã"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "ĐVT"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Giá mua"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 130
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Hao (%)"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "SL thực"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'Column18
        '
        Me.Column18.HeaderText = "SL nhập"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'gr_nl_nhom
        '
        Me.gr_nl_nhom.BackgroundColor = System.Drawing.Color.White
        Me.gr_nl_nhom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_nl_nhom.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.gr_nl_nhom.Location = New System.Drawing.Point(6, 6)
        Me.gr_nl_nhom.Name = "gr_nl_nhom"
        Me.gr_nl_nhom.ReadOnly = True
        Me.gr_nl_nhom.RowHeadersVisible = False
        Me.gr_nl_nhom.Size = New System.Drawing.Size(264, 633)
        Me.gr_nl_nhom.TabIndex = 6
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tên nhóm nguyên liệu"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 240
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.lbl_ms_nhapkho)
        Me.TabPage9.Controls.Add(Me.lbl_query_nhapkho)
        Me.TabPage9.Controls.Add(Me.gr_nhapkho)
        Me.TabPage9.Location = New System.Drawing.Point(4, 31)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1022, 620)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "Danh sách nhập kho"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'lbl_ms_nhapkho
        '
        Me.lbl_ms_nhapkho.AutoSize = True
        Me.lbl_ms_nhapkho.Location = New System.Drawing.Point(28, 47)
        Me.lbl_ms_nhapkho.Name = "lbl_ms_nhapkho"
        Me.lbl_ms_nhapkho.Size = New System.Drawing.Size(21, 22)
        Me.lbl_ms_nhapkho.TabIndex = 38
        Me.lbl_ms_nhapkho.Text = "0"
        Me.lbl_ms_nhapkho.Visible = False
        '
        'lbl_query_nhapkho
        '
        Me.lbl_query_nhapkho.AutoSize = True
        Me.lbl_query_nhapkho.Location = New System.Drawing.Point(85, 38)
        Me.lbl_query_nhapkho.Name = "lbl_query_nhapkho"
        Me.lbl_query_nhapkho.Size = New System.Drawing.Size(36, 22)
        Me.lbl_query_nhapkho.TabIndex = 37
        Me.lbl_query_nhapkho.Text = "ms"
        Me.lbl_query_nhapkho.Visible = False
        '
        'gr_nhapkho
        '
        Me.gr_nhapkho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gr_nhapkho.BackgroundColor = System.Drawing.Color.White
        Me.gr_nhapkho.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_nhapkho.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.gr_nhapkho.Location = New System.Drawing.Point(6, 6)
        Me.gr_nhapkho.Name = "gr_nhapkho"
        Me.gr_nhapkho.ReadOnly = True
        Me.gr_nhapkho.RowHeadersVisible = False
        Me.gr_nhapkho.Size = New System.Drawing.Size(1010, 633)
        Me.gr_nhapkho.TabIndex = 35
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 30
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "Nhân viên"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 200
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn39.HeaderText = "T.Tiền"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 180
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "Thời gian"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 250
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lbl_name_nhom_kho)
        Me.TabPage1.Controls.Add(Me.lbl_ms_nhom_kho)
        Me.TabPage1.Controls.Add(Me.lbl_name_nhom)
        Me.TabPage1.Controls.Add(Me.lbl_ms_kh)
        Me.TabPage1.Controls.Add(Me.lbl_ms_nhom)
        Me.TabPage1.Controls.Add(Me.grv_menu_kho)
        Me.TabPage1.Controls.Add(Me.grv_menu_nhom_kho)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1022, 620)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "SP dịch vụ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lbl_name_nhom_kho
        '
        Me.lbl_name_nhom_kho.AutoSize = True
        Me.lbl_name_nhom_kho.Location = New System.Drawing.Point(135, 67)
        Me.lbl_name_nhom_kho.Name = "lbl_name_nhom_kho"
        Me.lbl_name_nhom_kho.Size = New System.Drawing.Size(29, 18)
        Me.lbl_name_nhom_kho.TabIndex = 15
        Me.lbl_name_nhom_kho.Text = "ms"
        Me.lbl_name_nhom_kho.Visible = False
        '
        'lbl_ms_nhom_kho
        '
        Me.lbl_ms_nhom_kho.AutoSize = True
        Me.lbl_ms_nhom_kho.Location = New System.Drawing.Point(65, 67)
        Me.lbl_ms_nhom_kho.Name = "lbl_ms_nhom_kho"
        Me.lbl_ms_nhom_kho.Size = New System.Drawing.Size(29, 18)
        Me.lbl_ms_nhom_kho.TabIndex = 14
        Me.lbl_ms_nhom_kho.Text = "ms"
        Me.lbl_ms_nhom_kho.Visible = False
        '
        'lbl_name_nhom
        '
        Me.lbl_name_nhom.AutoSize = True
        Me.lbl_name_nhom.Location = New System.Drawing.Point(135, 35)
        Me.lbl_name_nhom.Name = "lbl_name_nhom"
        Me.lbl_name_nhom.Size = New System.Drawing.Size(29, 18)
        Me.lbl_name_nhom.TabIndex = 13
        Me.lbl_name_nhom.Text = "ms"
        Me.lbl_name_nhom.Visible = False
        '
        'lbl_ms_kh
        '
        Me.lbl_ms_kh.AutoSize = True
        Me.lbl_ms_kh.Location = New System.Drawing.Point(100, 35)
        Me.lbl_ms_kh.Name = "lbl_ms_kh"
        Me.lbl_ms_kh.Size = New System.Drawing.Size(29, 18)
        Me.lbl_ms_kh.TabIndex = 12
        Me.lbl_ms_kh.Text = "ms"
        Me.lbl_ms_kh.Visible = False
        '
        'lbl_ms_nhom
        '
        Me.lbl_ms_nhom.AutoSize = True
        Me.lbl_ms_nhom.Location = New System.Drawing.Point(65, 35)
        Me.lbl_ms_nhom.Name = "lbl_ms_nhom"
        Me.lbl_ms_nhom.Size = New System.Drawing.Size(29, 18)
        Me.lbl_ms_nhom.TabIndex = 11
        Me.lbl_ms_nhom.Text = "ms"
        Me.lbl_ms_nhom.Visible = False
        '
        'grv_menu_kho
        '
        Me.grv_menu_kho.AllowUserToAddRows = False
        Me.grv_menu_kho.AllowUserToDeleteRows = False
        Me.grv_menu_kho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grv_menu_kho.BackgroundColor = System.Drawing.Color.White
        Me.grv_menu_kho.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_menu_kho.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column21, Me.Column6, Me.Column16})
        Me.grv_menu_kho.Location = New System.Drawing.Point(285, 6)
        Me.grv_menu_kho.Name = "grv_menu_kho"
        Me.grv_menu_kho.ReadOnly = True
        Me.grv_menu_kho.RowHeadersVisible = False
        Me.grv_menu_kho.Size = New System.Drawing.Size(731, 633)
        Me.grv_menu_kho.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "SP dịch vụ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 240
        '
        'Column1
        '
        Me.Column1.HeaderText = "Ảnh"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        Me.Column1.Width = 90
        '
        'Column2
        '
        Me.Column2.HeaderText = "Mã SP DV"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "Mã vạch"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        '
        'Column4
        '
        Me.Column4.HeaderText = "ĐVT"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "Giá"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 130
        '
        'Column21
        '
        Me.Column21.HeaderText = "Giá KM"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "S.Lượng"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column16
        '
        Me.Column16.HeaderText = "Nhóm"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Visible = False
        '
        'grv_menu_nhom_kho
        '
        Me.grv_menu_nhom_kho.AllowUserToAddRows = False
        Me.grv_menu_nhom_kho.AllowUserToDeleteRows = False
        Me.grv_menu_nhom_kho.BackgroundColor = System.Drawing.Color.White
        Me.grv_menu_nhom_kho.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_menu_nhom_kho.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column13})
        Me.grv_menu_nhom_kho.Location = New System.Drawing.Point(6, 6)
        Me.grv_menu_nhom_kho.Name = "grv_menu_nhom_kho"
        Me.grv_menu_nhom_kho.ReadOnly = True
        Me.grv_menu_nhom_kho.RowHeadersVisible = False
        Me.grv_menu_nhom_kho.Size = New System.Drawing.Size(264, 633)
        Me.grv_menu_nhom_kho.TabIndex = 5
        '
        'Column14
        '
        Me.Column14.HeaderText = "Ms"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Visible = False
        '
        'Column13
        '
        Me.Column13.HeaderText = "Nhóm SP dịch vụ"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 240
        '
        'tab_sp_dv_da_ban
        '
        Me.tab_sp_dv_da_ban.Controls.Add(Me.gr_search_mon)
        Me.tab_sp_dv_da_ban.Controls.Add(Me.lbl_query_mon_delete)
        Me.tab_sp_dv_da_ban.Controls.Add(Me.lbl_query_bill_for_mon_search)
        Me.tab_sp_dv_da_ban.Controls.Add(Me.lbl_query_mon_search)
        Me.tab_sp_dv_da_ban.Location = New System.Drawing.Point(4, 31)
        Me.tab_sp_dv_da_ban.Name = "tab_sp_dv_da_ban"
        Me.tab_sp_dv_da_ban.Size = New System.Drawing.Size(1022, 620)
        Me.tab_sp_dv_da_ban.TabIndex = 6
        Me.tab_sp_dv_da_ban.Text = "SP dịch vụ đã bán"
        Me.tab_sp_dv_da_ban.UseVisualStyleBackColor = True
        '
        'gr_search_mon
        '
        Me.gr_search_mon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gr_search_mon.BackgroundColor = System.Drawing.Color.White
        Me.gr_search_mon.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_search_mon.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.Column38, Me.Column39, Me.Column40})
        Me.gr_search_mon.Location = New System.Drawing.Point(6, 10)
        Me.gr_search_mon.Name = "gr_search_mon"
        Me.gr_search_mon.ReadOnly = True
        Me.gr_search_mon.RowHeadersVisible = False
        Me.gr_search_mon.Size = New System.Drawing.Size(1010, 633)
        Me.gr_search_mon.TabIndex = 42
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "SP dịch vụ đã bán"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 450
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn37.HeaderText = "Số lượng"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 140
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn38.HeaderText = "Tổng giá"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 200
        '
        'Column38
        '
        Me.Column38.HeaderText = "Bàn"
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        Me.Column38.Visible = False
        '
        'Column39
        '
        Me.Column39.HeaderText = "Nhân viên"
        Me.Column39.Name = "Column39"
        Me.Column39.ReadOnly = True
        Me.Column39.Visible = False
        Me.Column39.Width = 160
        '
        'Column40
        '
        Me.Column40.HeaderText = "Thời gian"
        Me.Column40.Name = "Column40"
        Me.Column40.ReadOnly = True
        Me.Column40.Visible = False
        Me.Column40.Width = 220
        '
        'lbl_query_mon_delete
        '
        Me.lbl_query_mon_delete.AutoSize = True
        Me.lbl_query_mon_delete.Location = New System.Drawing.Point(171, 51)
        Me.lbl_query_mon_delete.Name = "lbl_query_mon_delete"
        Me.lbl_query_mon_delete.Size = New System.Drawing.Size(57, 22)
        Me.lbl_query_mon_delete.TabIndex = 45
        Me.lbl_query_mon_delete.Text = "query"
        Me.lbl_query_mon_delete.Visible = False
        '
        'lbl_query_bill_for_mon_search
        '
        Me.lbl_query_bill_for_mon_search.AutoSize = True
        Me.lbl_query_bill_for_mon_search.Location = New System.Drawing.Point(92, 51)
        Me.lbl_query_bill_for_mon_search.Name = "lbl_query_bill_for_mon_search"
        Me.lbl_query_bill_for_mon_search.Size = New System.Drawing.Size(57, 22)
        Me.lbl_query_bill_for_mon_search.TabIndex = 44
        Me.lbl_query_bill_for_mon_search.Text = "query"
        Me.lbl_query_bill_for_mon_search.Visible = False
        '
        'lbl_query_mon_search
        '
        Me.lbl_query_mon_search.AutoSize = True
        Me.lbl_query_mon_search.Location = New System.Drawing.Point(29, 51)
        Me.lbl_query_mon_search.Name = "lbl_query_mon_search"
        Me.lbl_query_mon_search.Size = New System.Drawing.Size(57, 22)
        Me.lbl_query_mon_search.TabIndex = 43
        Me.lbl_query_mon_search.Text = "query"
        Me.lbl_query_mon_search.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lbl_query_bill_search)
        Me.TabPage2.Controls.Add(Me.lbl_query_bill)
        Me.TabPage2.Controls.Add(Me.lbl_ms_bill)
        Me.TabPage2.Controls.Add(Me.grv_bill)
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1022, 620)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Danh sách Bill"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lbl_query_bill_search
        '
        Me.lbl_query_bill_search.AutoSize = True
        Me.lbl_query_bill_search.Location = New System.Drawing.Point(174, 35)
        Me.lbl_query_bill_search.Name = "lbl_query_bill_search"
        Me.lbl_query_bill_search.Size = New System.Drawing.Size(36, 22)
        Me.lbl_query_bill_search.TabIndex = 37
        Me.lbl_query_bill_search.Text = "ms"
        Me.lbl_query_bill_search.Visible = False
        '
        'lbl_query_bill
        '
        Me.lbl_query_bill.AutoSize = True
        Me.lbl_query_bill.Location = New System.Drawing.Point(111, 35)
        Me.lbl_query_bill.Name = "lbl_query_bill"
        Me.lbl_query_bill.Size = New System.Drawing.Size(36, 22)
        Me.lbl_query_bill.TabIndex = 36
        Me.lbl_query_bill.Text = "ms"
        Me.lbl_query_bill.Visible = False
        '
        'lbl_ms_bill
        '
        Me.lbl_ms_bill.AutoSize = True
        Me.lbl_ms_bill.Location = New System.Drawing.Point(40, 35)
        Me.lbl_ms_bill.Name = "lbl_ms_bill"
        Me.lbl_ms_bill.Size = New System.Drawing.Size(36, 22)
        Me.lbl_ms_bill.TabIndex = 35
        Me.lbl_ms_bill.Text = "ms"
        Me.lbl_ms_bill.Visible = False
        '
        'grv_bill
        '
        Me.grv_bill.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grv_bill.BackgroundColor = System.Drawing.Color.White
        Me.grv_bill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_bill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column15, Me.Column8, Me.Column10, Me.Column9, Me.Column35, Me.Column12, Me.Column11, Me.Column17, Me.Column19})
        Me.grv_bill.Location = New System.Drawing.Point(6, 6)
        Me.grv_bill.Name = "grv_bill"
        Me.grv_bill.ReadOnly = True
        Me.grv_bill.RowHeadersVisible = False
        Me.grv_bill.Size = New System.Drawing.Size(1010, 633)
        Me.grv_bill.TabIndex = 34
        '
        'Column7
        '
        Me.Column7.HeaderText = "Ms"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Visible = False
        Me.Column7.Width = 30
        '
        'Column15
        '
        Me.Column15.HeaderText = "Phòng"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 140
        '
        'Column8
        '
        Me.Column8.HeaderText = "Nhân viên"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 150
        '
        'Column10
        '
        Me.Column10.HeaderText = "Tổng SP DV"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 150
        '
        'Column9
        '
        Me.Column9.HeaderText = "Tiền phòng"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 130
        '
        'Column35
        '
        Me.Column35.HeaderText = "Phụ thu"
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        '
        'Column12
        '
        Me.Column12.HeaderText = "Giảm giá"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 120
        '
        'Column11
        '
        Me.Column11.HeaderText = "Trả trước"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 120
        '
        'Column17
        '
        Me.Column17.HeaderText = "T.Tiền"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column19
        '
        Me.Column19.HeaderText = "Thời gian"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 250
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.Panel3)
        Me.TabPage4.Controls.Add(Me.TabControl2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1022, 620)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Quản lý phòng"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Location = New System.Drawing.Point(853, -12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(692, 667)
        Me.Panel2.TabIndex = 25
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.grv_menu)
        Me.GroupBox3.Controls.Add(Me.grv_menu_nhom)
        Me.GroupBox3.Controls.Add(Me.grv_menu_nhom_load)
        Me.GroupBox3.Controls.Add(Me.grv_menu_load)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 190)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(313, 467)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Menu"
        '
        'grv_menu
        '
        Me.grv_menu.AllowUserToAddRows = False
        Me.grv_menu.AllowUserToDeleteRows = False
        Me.grv_menu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grv_menu.BackgroundColor = System.Drawing.Color.White
        Me.grv_menu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_menu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.Column30, Me.Column31, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.Column32, Me.DataGridViewTextBoxColumn21, Me.Column20, Me.Column36})
        Me.grv_menu.Location = New System.Drawing.Point(9, 210)
        Me.grv_menu.Name = "grv_menu"
        Me.grv_menu.ReadOnly = True
        Me.grv_menu.RowHeadersVisible = False
        Me.grv_menu.Size = New System.Drawing.Size(142, 252)
        Me.grv_menu.TabIndex = 1
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Sản phẩm dịch vụ"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 160
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ảnh"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'Column30
        '
        Me.Column30.HeaderText = "Mã hàng"
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        Me.Column30.Visible = False
        '
        'Column31
        '
        Me.Column31.HeaderText = "Mã"
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        Me.Column31.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "ĐVT"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Giá"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 80
        '
        'Column32
        '
        Me.Column32.HeaderText = "Giá sỉ"
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        Me.Column32.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "S.lượng"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'Column20
        '
        Me.Column20.HeaderText = "CT"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Visible = False
        '
        'Column36
        '
        Me.Column36.HeaderText = "name2"
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        Me.Column36.Visible = False
        '
        'grv_menu_nhom
        '
        Me.grv_menu_nhom.AllowUserToAddRows = False
        Me.grv_menu_nhom.AllowUserToDeleteRows = False
        Me.grv_menu_nhom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grv_menu_nhom.BackgroundColor = System.Drawing.Color.White
        Me.grv_menu_nhom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_menu_nhom.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.grv_menu_nhom.Location = New System.Drawing.Point(9, 22)
        Me.grv_menu_nhom.Name = "grv_menu_nhom"
        Me.grv_menu_nhom.ReadOnly = True
        Me.grv_menu_nhom.RowHeadersVisible = False
        Me.grv_menu_nhom.Size = New System.Drawing.Size(142, 179)
        Me.grv_menu_nhom.TabIndex = 3
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Nhóm menu danh mục"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 250
        '
        'grv_menu_nhom_load
        '
        Me.grv_menu_nhom_load.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_menu_nhom_load.Location = New System.Drawing.Point(42, 127)
        Me.grv_menu_nhom_load.Name = "grv_menu_nhom_load"
        Me.grv_menu_nhom_load.Size = New System.Drawing.Size(240, 23)
        Me.grv_menu_nhom_load.TabIndex = 2
        Me.grv_menu_nhom_load.Visible = False
        '
        'grv_menu_load
        '
        Me.grv_menu_load.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_menu_load.Location = New System.Drawing.Point(42, 93)
        Me.grv_menu_load.Name = "grv_menu_load"
        Me.grv_menu_load.Size = New System.Drawing.Size(240, 23)
        Me.grv_menu_load.TabIndex = 0
        Me.grv_menu_load.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.gr_ds_khach)
        Me.GroupBox2.Controls.Add(Me.cb_langue)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.lbl_mon_chon_add)
        Me.GroupBox2.Controls.Add(Me.bt_add_mon)
        Me.GroupBox2.Controls.Add(Me.lbl_ms_mon_chon_ban)
        Me.GroupBox2.Controls.Add(Me.lbl_banchon2)
        Me.GroupBox2.Controls.Add(Me.lbl_ms_mon_chon)
        Me.GroupBox2.Controls.Add(Me.lbl_ms_dong_menu_chon)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 182)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'gr_ds_khach
        '
        Me.gr_ds_khach.AllowUserToAddRows = False
        Me.gr_ds_khach.AllowUserToDeleteRows = False
        Me.gr_ds_khach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gr_ds_khach.BackgroundColor = System.Drawing.Color.White
        Me.gr_ds_khach.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_ds_khach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn35})
        Me.gr_ds_khach.Location = New System.Drawing.Point(6, 13)
        Me.gr_ds_khach.Name = "gr_ds_khach"
        Me.gr_ds_khach.ReadOnly = True
        Me.gr_ds_khach.RowHeadersVisible = False
        Me.gr_ds_khach.Size = New System.Drawing.Size(145, 163)
        Me.gr_ds_khach.TabIndex = 22
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "Tên khách"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 250
        '
        'cb_langue
        '
        Me.cb_langue.FormattingEnabled = True
        Me.cb_langue.Items.AddRange(New Object() {"Ngôn ngữ 1", "Ngôn ngữ 2"})
        Me.cb_langue.Location = New System.Drawing.Point(6, 11)
        Me.cb_langue.Name = "cb_langue"
        Me.cb_langue.Size = New System.Drawing.Size(253, 26)
        Me.cb_langue.TabIndex = 24
        Me.cb_langue.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(175, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 81)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lbl_mon_chon_add
        '
        Me.lbl_mon_chon_add.AutoSize = True
        Me.lbl_mon_chon_add.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mon_chon_add.ForeColor = System.Drawing.Color.Black
        Me.lbl_mon_chon_add.Location = New System.Drawing.Point(2, 13)
        Me.lbl_mon_chon_add.Name = "lbl_mon_chon_add"
        Me.lbl_mon_chon_add.Size = New System.Drawing.Size(95, 19)
        Me.lbl_mon_chon_add.TabIndex = 21
        Me.lbl_mon_chon_add.Text = "Chưa chọn"
        Me.lbl_mon_chon_add.Visible = False
        '
        'bt_add_mon
        '
        Me.bt_add_mon.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_add_mon.Location = New System.Drawing.Point(6, 33)
        Me.bt_add_mon.Name = "bt_add_mon"
        Me.bt_add_mon.Size = New System.Drawing.Size(149, 47)
        Me.bt_add_mon.TabIndex = 2
        Me.bt_add_mon.Text = "Thêm vào bàn"
        Me.bt_add_mon.UseVisualStyleBackColor = True
        Me.bt_add_mon.Visible = False
        '
        'lbl_ms_mon_chon_ban
        '
        Me.lbl_ms_mon_chon_ban.AutoSize = True
        Me.lbl_ms_mon_chon_ban.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ms_mon_chon_ban.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_ms_mon_chon_ban.Location = New System.Drawing.Point(195, 55)
        Me.lbl_ms_mon_chon_ban.Name = "lbl_ms_mon_chon_ban"
        Me.lbl_ms_mon_chon_ban.Size = New System.Drawing.Size(84, 22)
        Me.lbl_ms_mon_chon_ban.TabIndex = 20
        Me.lbl_ms_mon_chon_ban.Text = "ms_ban"
        Me.lbl_ms_mon_chon_ban.Visible = False
        '
        'lbl_banchon2
        '
        Me.lbl_banchon2.AutoSize = True
        Me.lbl_banchon2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_banchon2.ForeColor = System.Drawing.Color.Red
        Me.lbl_banchon2.Location = New System.Drawing.Point(22, 84)
        Me.lbl_banchon2.Name = "lbl_banchon2"
        Me.lbl_banchon2.Size = New System.Drawing.Size(74, 22)
        Me.lbl_banchon2.TabIndex = 19
        Me.lbl_banchon2.Text = "Bàn 01"
        Me.lbl_banchon2.Visible = False
        '
        'lbl_ms_mon_chon
        '
        Me.lbl_ms_mon_chon.AutoSize = True
        Me.lbl_ms_mon_chon.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ms_mon_chon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_ms_mon_chon.Location = New System.Drawing.Point(198, 40)
        Me.lbl_ms_mon_chon.Name = "lbl_ms_mon_chon"
        Me.lbl_ms_mon_chon.Size = New System.Drawing.Size(84, 22)
        Me.lbl_ms_mon_chon.TabIndex = 19
        Me.lbl_ms_mon_chon.Text = "ms_ban"
        Me.lbl_ms_mon_chon.Visible = False
        '
        'lbl_ms_dong_menu_chon
        '
        Me.lbl_ms_dong_menu_chon.AutoSize = True
        Me.lbl_ms_dong_menu_chon.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ms_dong_menu_chon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_ms_dong_menu_chon.Location = New System.Drawing.Point(195, 61)
        Me.lbl_ms_dong_menu_chon.Name = "lbl_ms_dong_menu_chon"
        Me.lbl_ms_dong_menu_chon.Size = New System.Drawing.Size(84, 22)
        Me.lbl_ms_dong_menu_chon.TabIndex = 20
        Me.lbl_ms_dong_menu_chon.Text = "ms_ban"
        Me.lbl_ms_dong_menu_chon.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Location = New System.Drawing.Point(452, -13)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(676, 639)
        Me.Panel3.TabIndex = 24
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Controls.Add(Me.lbl_trangthai)
        Me.GroupBox1.Controls.Add(Me.bt_changtibd)
        Me.GroupBox1.Controls.Add(Me.lbl_gia_show)
        Me.GroupBox1.Controls.Add(Me.cb_kindp)
        Me.GroupBox1.Controls.Add(Me.lbl_vi_tri_ban_tam2)
        Me.GroupBox1.Controls.Add(Me.lbl_vi_tri_ban_tam)
        Me.GroupBox1.Controls.Add(Me.lbl_vi_tri_ban)
        Me.GroupBox1.Controls.Add(Me.bt_tach_ban)
        Me.GroupBox1.Controls.Add(Me.bt_chuyen_ban)
        Me.GroupBox1.Controls.Add(Me.bt_gop_ban)
        Me.GroupBox1.Controls.Add(Me.lbl_banchon)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.bt_ketthuc)
        Me.GroupBox1.Controls.Add(Me.bt_huyban)
        Me.GroupBox1.Controls.Add(Me.bt_batdau)
        Me.GroupBox1.Controls.Add(Me.lbl_gioketthuc)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lbl_nguoi_quan_ly)
        Me.GroupBox1.Controls.Add(Me.lbl_gio_batdau)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbl_ms_ban_chon)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 194)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'bt_changtibd
        '
        Me.bt_changtibd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_changtibd.ForeColor = System.Drawing.Color.Black
        Me.bt_changtibd.Location = New System.Drawing.Point(69, 69)
        Me.bt_changtibd.Name = "bt_changtibd"
        Me.bt_changtibd.Size = New System.Drawing.Size(30, 30)
        Me.bt_changtibd.TabIndex = 63
        Me.bt_changtibd.Text = "---"
        Me.bt_changtibd.UseVisualStyleBackColor = True
        '
        'lbl_gia_show
        '
        Me.lbl_gia_show.AutoSize = True
        Me.lbl_gia_show.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gia_show.ForeColor = System.Drawing.Color.Red
        Me.lbl_gia_show.Location = New System.Drawing.Point(132, 129)
        Me.lbl_gia_show.Name = "lbl_gia_show"
        Me.lbl_gia_show.Size = New System.Drawing.Size(21, 22)
        Me.lbl_gia_show.TabIndex = 62
        Me.lbl_gia_show.Text = "0"
        '
        'cb_kindp
        '
        Me.cb_kindp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_kindp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_kindp.FormattingEnabled = True
        Me.cb_kindp.Items.AddRange(New Object() {"Theo giờ", "Qua đêm", "Ngày đêm"})
        Me.cb_kindp.Location = New System.Drawing.Point(9, 126)
        Me.cb_kindp.Name = "cb_kindp"
        Me.cb_kindp.Size = New System.Drawing.Size(116, 27)
        Me.cb_kindp.TabIndex = 61
        '
        'lbl_vi_tri_ban_tam2
        '
        Me.lbl_vi_tri_ban_tam2.AutoSize = True
        Me.lbl_vi_tri_ban_tam2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vi_tri_ban_tam2.ForeColor = System.Drawing.Color.Black
        Me.lbl_vi_tri_ban_tam2.Location = New System.Drawing.Point(190, 89)
        Me.lbl_vi_tri_ban_tam2.Name = "lbl_vi_tri_ban_tam2"
        Me.lbl_vi_tri_ban_tam2.Size = New System.Drawing.Size(27, 16)
        Me.lbl_vi_tri_ban_tam2.TabIndex = 21
        Me.lbl_vi_tri_ban_tam2.Text = "vi tri"
        Me.lbl_vi_tri_ban_tam2.Visible = False
        '
        'lbl_vi_tri_ban_tam
        '
        Me.lbl_vi_tri_ban_tam.AutoSize = True
        Me.lbl_vi_tri_ban_tam.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vi_tri_ban_tam.ForeColor = System.Drawing.Color.Black
        Me.lbl_vi_tri_ban_tam.Location = New System.Drawing.Point(190, 65)
        Me.lbl_vi_tri_ban_tam.Name = "lbl_vi_tri_ban_tam"
        Me.lbl_vi_tri_ban_tam.Size = New System.Drawing.Size(27, 16)
        Me.lbl_vi_tri_ban_tam.TabIndex = 20
        Me.lbl_vi_tri_ban_tam.Text = "vi tri"
        Me.lbl_vi_tri_ban_tam.Visible = False
        '
        'lbl_vi_tri_ban
        '
        Me.lbl_vi_tri_ban.AutoSize = True
        Me.lbl_vi_tri_ban.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vi_tri_ban.ForeColor = System.Drawing.Color.Black
        Me.lbl_vi_tri_ban.Location = New System.Drawing.Point(190, 55)
        Me.lbl_vi_tri_ban.Name = "lbl_vi_tri_ban"
        Me.lbl_vi_tri_ban.Size = New System.Drawing.Size(27, 16)
        Me.lbl_vi_tri_ban.TabIndex = 19
        Me.lbl_vi_tri_ban.Text = "vi tri"
        Me.lbl_vi_tri_ban.Visible = False
        '
        'bt_tach_ban
        '
        Me.bt_tach_ban.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_tach_ban.ForeColor = System.Drawing.Color.Black
        Me.bt_tach_ban.Location = New System.Drawing.Point(259, 159)
        Me.bt_tach_ban.Name = "bt_tach_ban"
        Me.bt_tach_ban.Size = New System.Drawing.Size(116, 30)
        Me.bt_tach_ban.TabIndex = 17
        Me.bt_tach_ban.Text = "Tách phòng"
        Me.bt_tach_ban.UseVisualStyleBackColor = True
        '
        'bt_chuyen_ban
        '
        Me.bt_chuyen_ban.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_chuyen_ban.ForeColor = System.Drawing.Color.Black
        Me.bt_chuyen_ban.Location = New System.Drawing.Point(9, 159)
        Me.bt_chuyen_ban.Name = "bt_chuyen_ban"
        Me.bt_chuyen_ban.Size = New System.Drawing.Size(116, 30)
        Me.bt_chuyen_ban.TabIndex = 15
        Me.bt_chuyen_ban.Text = "Chuyển phòng"
        Me.bt_chuyen_ban.UseVisualStyleBackColor = True
        '
        'bt_gop_ban
        '
        Me.bt_gop_ban.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_gop_ban.ForeColor = System.Drawing.Color.Black
        Me.bt_gop_ban.Location = New System.Drawing.Point(134, 159)
        Me.bt_gop_ban.Name = "bt_gop_ban"
        Me.bt_gop_ban.Size = New System.Drawing.Size(116, 30)
        Me.bt_gop_ban.TabIndex = 16
        Me.bt_gop_ban.Text = "Gộp phòng"
        Me.bt_gop_ban.UseVisualStyleBackColor = True
        '
        'lbl_banchon
        '
        Me.lbl_banchon.AutoSize = True
        Me.lbl_banchon.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_banchon.ForeColor = System.Drawing.Color.Red
        Me.lbl_banchon.Location = New System.Drawing.Point(90, 43)
        Me.lbl_banchon.Name = "lbl_banchon"
        Me.lbl_banchon.Size = New System.Drawing.Size(98, 22)
        Me.lbl_banchon.TabIndex = 10
        Me.lbl_banchon.Text = "Phòng 01"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Phòng:"
        '
        'bt_ketthuc
        '
        Me.bt_ketthuc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_ketthuc.ForeColor = System.Drawing.Color.Black
        Me.bt_ketthuc.Location = New System.Drawing.Point(271, 75)
        Me.bt_ketthuc.Name = "bt_ketthuc"
        Me.bt_ketthuc.Size = New System.Drawing.Size(108, 30)
        Me.bt_ketthuc.TabIndex = 8
        Me.bt_ketthuc.Text = "Kết thúc"
        Me.bt_ketthuc.UseVisualStyleBackColor = True
        '
        'bt_huyban
        '
        Me.bt_huyban.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_huyban.ForeColor = System.Drawing.Color.Black
        Me.bt_huyban.Location = New System.Drawing.Point(271, 113)
        Me.bt_huyban.Name = "bt_huyban"
        Me.bt_huyban.Size = New System.Drawing.Size(108, 30)
        Me.bt_huyban.TabIndex = 7
        Me.bt_huyban.Text = "Hủy bỏ"
        Me.bt_huyban.UseVisualStyleBackColor = True
        '
        'bt_batdau
        '
        Me.bt_batdau.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_batdau.ForeColor = System.Drawing.Color.Black
        Me.bt_batdau.Location = New System.Drawing.Point(271, 38)
        Me.bt_batdau.Name = "bt_batdau"
        Me.bt_batdau.Size = New System.Drawing.Size(108, 30)
        Me.bt_batdau.TabIndex = 6
        Me.bt_batdau.Text = "Bắt đầu"
        Me.bt_batdau.UseVisualStyleBackColor = True
        '
        'lbl_gioketthuc
        '
        Me.lbl_gioketthuc.AutoSize = True
        Me.lbl_gioketthuc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gioketthuc.ForeColor = System.Drawing.Color.Black
        Me.lbl_gioketthuc.Location = New System.Drawing.Point(95, 103)
        Me.lbl_gioketthuc.Name = "lbl_gioketthuc"
        Me.lbl_gioketthuc.Size = New System.Drawing.Size(89, 19)
        Me.lbl_gioketthuc.TabIndex = 5
        Me.lbl_gioketthuc.Text = "09/09/2016"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
