Partial Class QL_ban_hang
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentRoomAndKhu01()
        Me.Label3.Location = New System.Drawing.Point(6, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Giờ ra:"
        '
        'lbl_nguoi_quan_ly
        '
        Me.lbl_nguoi_quan_ly.AutoSize = True
        Me.lbl_nguoi_quan_ly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nguoi_quan_ly.ForeColor = System.Drawing.Color.Black
        Me.lbl_nguoi_quan_ly.Location = New System.Drawing.Point(90, 15)
        Me.lbl_nguoi_quan_ly.Name = "lbl_nguoi_quan_ly"
        Me.lbl_nguoi_quan_ly.Size = New System.Drawing.Size(139, 22)
        Me.lbl_nguoi_quan_ly.TabIndex = 3
        Me.lbl_nguoi_quan_ly.Text = "Nguyễn Văn A"
        '
        'lbl_gio_batdau
        '
        Me.lbl_gio_batdau.AutoSize = True
        Me.lbl_gio_batdau.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gio_batdau.ForeColor = System.Drawing.Color.Black
        Me.lbl_gio_batdau.Location = New System.Drawing.Point(95, 75)
        Me.lbl_gio_batdau.Name = "lbl_gio_batdau"
        Me.lbl_gio_batdau.Size = New System.Drawing.Size(89, 19)
        Me.lbl_gio_batdau.TabIndex = 2
        Me.lbl_gio_batdau.Text = "09/09/2016"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nhân viên:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Giờ vào:"
        '
        'lbl_ms_ban_chon
        '
        Me.lbl_ms_ban_chon.AutoSize = True
        Me.lbl_ms_ban_chon.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ms_ban_chon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_ms_ban_chon.Location = New System.Drawing.Point(174, 50)
        Me.lbl_ms_ban_chon.Name = "lbl_ms_ban_chon"
        Me.lbl_ms_ban_chon.Size = New System.Drawing.Size(84, 22)
        Me.lbl_ms_ban_chon.TabIndex = 18
        Me.lbl_ms_ban_chon.Text = "ms_ban"
        Me.lbl_ms_ban_chon.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.gr_menu_goi)
        Me.GroupBox5.Controls.Add(Me.gr_phong)
        Me.GroupBox5.Controls.Add(Me.gr_kindphong)
        Me.GroupBox5.Controls.Add(Me.tx_sl_them)
        Me.GroupBox5.Controls.Add(Me.bt_dat_sl)
        Me.GroupBox5.Controls.Add(Me.bt_remove_mon_bill)
        Me.GroupBox5.Controls.Add(Me.bt_giam_sl)
        Me.GroupBox5.Controls.Add(Me.bt_them_sl)
        Me.GroupBox5.Controls.Add(Me.lbl_row_bill)
        Me.GroupBox5.Controls.Add(Me.lbl_ms_mon_bill)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.lbl_mon_change)
        Me.GroupBox5.Controls.Add(Me.grv_dagoi_load)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(3, 197)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(390, 288)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Danh sách đã gọi"
        '
        'gr_menu_goi
        '
        Me.gr_menu_goi.BackgroundColor = System.Drawing.Color.White
        Me.gr_menu_goi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_menu_goi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.Column33, Me.Column34})
        Me.gr_menu_goi.Location = New System.Drawing.Point(9, 25)
        Me.gr_menu_goi.Name = "gr_menu_goi"
        Me.gr_menu_goi.RowHeadersVisible = False
        Me.gr_menu_goi.Size = New System.Drawing.Size(375, 198)
        Me.gr_menu_goi.TabIndex = 1
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "T"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 25
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ms"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ms_ban"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "SP dịch vụ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 140
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "ĐVT"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 45
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Giá"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 68
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "SL"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 35
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "T.Tiền"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'Column33
        '
        Me.Column33.HeaderText = "Ms món"
        Me.Column33.Name = "Column33"
        Me.Column33.Visible = False
        '
        'Column34
        '
        Me.Column34.HeaderText = "CT"
        Me.Column34.Name = "Column34"
        Me.Column34.Visible = False
        '
        'gr_phong
        '
        Me.gr_phong.AllowUserToAddRows = False
        Me.gr_phong.AllowUserToDeleteRows = False
        Me.gr_phong.BackgroundColor = System.Drawing.Color.White
        Me.gr_phong.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_phong.Location = New System.Drawing.Point(211, 77)
        Me.gr_phong.Name = "gr_phong"
        Me.gr_phong.Size = New System.Drawing.Size(166, 124)
        Me.gr_phong.TabIndex = 40
        Me.gr_phong.Visible = False
        '
        'gr_kindphong
        '
        Me.gr_kindphong.AllowUserToAddRows = False
        Me.gr_kindphong.AllowUserToDeleteRows = False
        Me.gr_kindphong.BackgroundColor = System.Drawing.Color.White
        Me.gr_kindphong.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gr_kindphong.Location = New System.Drawing.Point(10, 77)
        Me.gr_kindphong.Name = "gr_kindphong"
        Me.gr_kindphong.ReadOnly = True
        Me.gr_kindphong.RowHeadersVisible = False
        Me.gr_kindphong.Size = New System.Drawing.Size(164, 117)
        Me.gr_kindphong.TabIndex = 39
        Me.gr_kindphong.Visible = False
        '
        'tx_sl_them
        '
        Me.tx_sl_them.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_sl_them.Location = New System.Drawing.Point(9, 256)
        Me.tx_sl_them.Name = "tx_sl_them"
        Me.tx_sl_them.Size = New System.Drawing.Size(66, 25)
        Me.tx_sl_them.TabIndex = 14
        Me.tx_sl_them.Text = "1"
        '
        'bt_dat_sl
        '
        Me.bt_dat_sl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_dat_sl.ForeColor = System.Drawing.Color.Black
        Me.bt_dat_sl.Location = New System.Drawing.Point(102, 252)
        Me.bt_dat_sl.Name = "bt_dat_sl"
        Me.bt_dat_sl.Size = New System.Drawing.Size(66, 30)
        Me.bt_dat_sl.TabIndex = 22
        Me.bt_dat_sl.Text = "Đặt"
        Me.bt_dat_sl.UseVisualStyleBackColor = True
        '
        'bt_remove_mon_bill
        '
        Me.bt_remove_mon_bill.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_remove_mon_bill.ForeColor = System.Drawing.Color.Black
        Me.bt_remove_mon_bill.Location = New System.Drawing.Point(318, 252)
        Me.bt_remove_mon_bill.Name = "bt_remove_mon_bill"
        Me.bt_remove_mon_bill.Size = New System.Drawing.Size(66, 30)
        Me.bt_remove_mon_bill.TabIndex = 21
        Me.bt_remove_mon_bill.Text = "Bỏ"
        Me.bt_remove_mon_bill.UseVisualStyleBackColor = True
        '
        'bt_giam_sl
        '
        Me.bt_giam_sl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_giam_sl.ForeColor = System.Drawing.Color.Black
        Me.bt_giam_sl.Location = New System.Drawing.Point(246, 252)
        Me.bt_giam_sl.Name = "bt_giam_sl"
        Me.bt_giam_sl.Size = New System.Drawing.Size(66, 30)
        Me.bt_giam_sl.TabIndex = 18
        Me.bt_giam_sl.Text = "Giảm"
        Me.bt_giam_sl.UseVisualStyleBackColor = True
        '
        'bt_them_sl
        '
        Me.bt_them_sl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_them_sl.ForeColor = System.Drawing.Color.Black
        Me.bt_them_sl.Location = New System.Drawing.Point(174, 252)
        Me.bt_them_sl.Name = "bt_them_sl"
        Me.bt_them_sl.Size = New System.Drawing.Size(66, 30)
        Me.bt_them_sl.TabIndex = 17
        Me.bt_them_sl.Text = "Thêm"
        Me.bt_them_sl.UseVisualStyleBackColor = True
        '
        'lbl_row_bill
        '
        Me.lbl_row_bill.AutoSize = True
        Me.lbl_row_bill.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_row_bill.ForeColor = System.Drawing.Color.Black
        Me.lbl_row_bill.Location = New System.Drawing.Point(277, 229)
        Me.lbl_row_bill.Name = "lbl_row_bill"
        Me.lbl_row_bill.Size = New System.Drawing.Size(63, 18)
        Me.lbl_row_bill.TabIndex = 20
        Me.lbl_row_bill.Text = "row_bill"
        Me.lbl_row_bill.Visible = False
        '
        'lbl_ms_mon_bill
        '
        Me.lbl_ms_mon_bill.AutoSize = True
        Me.lbl_ms_mon_bill.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ms_mon_bill.ForeColor = System.Drawing.Color.Black
        Me.lbl_ms_mon_bill.Location = New System.Drawing.Point(165, 229)
        Me.lbl_ms_mon_bill.Name = "lbl_ms_mon_bill"
        Me.lbl_ms_mon_bill.Size = New System.Drawing.Size(95, 18)
        Me.lbl_ms_mon_bill.TabIndex = 19
        Me.lbl_ms_mon_bill.Text = "ms_mon_bill"
        Me.lbl_ms_mon_bill.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 230)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "SP dịch vụ:"
        '
        'lbl_mon_change
        '
        Me.lbl_mon_change.AutoSize = True
        Me.lbl_mon_change.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mon_change.ForeColor = System.Drawing.Color.Black
        Me.lbl_mon_change.Location = New System.Drawing.Point(77, 229)
        Me.lbl_mon_change.Name = "lbl_mon_change"
        Me.lbl_mon_change.Size = New System.Drawing.Size(86, 18)
        Me.lbl_mon_change.TabIndex = 3
        Me.lbl_mon_change.Text = "Chưa chọn"
        '
        'grv_dagoi_load
        '
        Me.grv_dagoi_load.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grv_dagoi_load.Location = New System.Drawing.Point(94, 58)
        Me.grv_dagoi_load.Name = "grv_dagoi_load"
        Me.grv_dagoi_load.Size = New System.Drawing.Size(85, 30)
        Me.grv_dagoi_load.TabIndex = 0
        Me.grv_dagoi_load.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox4.Controls.Add(Me.bt_tong_tien)
        Me.GroupBox4.Controls.Add(Me.tx_tien_thuc_don)
        Me.GroupBox4.Controls.Add(Me.tx_kh_dua)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.tx_thoi_lai)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.tx_tra_truoc)
        Me.GroupBox4.Controls.Add(Me.bt_xuat_phieu_in)
        Me.GroupBox4.Controls.Add(Me.lbl_pr_machine)
        Me.GroupBox4.Controls.Add(Me.lbl_pr_paper)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.tx_tien_gio)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.tx_tong_tien)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.tx_tien_giam)
        Me.GroupBox4.Controls.Add(Me.tx_phu_thu)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(3, 476)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(390, 182)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        '
        'bt_tong_tien
        '
        Me.bt_tong_tien.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_tong_tien.ForeColor = System.Drawing.Color.Black
        Me.bt_tong_tien.Location = New System.Drawing.Point(32, 142)
        Me.bt_tong_tien.Name = "bt_tong_tien"
        Me.bt_tong_tien.Size = New System.Drawing.Size(147, 32)
        Me.bt_tong_tien.TabIndex = 23
        Me.bt_tong_tien.Text = "Tạm tính"
        Me.bt_tong_tien.UseVisualStyleBackColor = True
        '
        'tx_tien_thuc_don
        '
        Me.tx_tien_thuc_don.BackColor = System.Drawing.Color.White
        Me.tx_tien_thuc_don.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_tien_thuc_don.Location = New System.Drawing.Point(274, 18)
        Me.tx_tien_thuc_don.Name = "tx_tien_thuc_don"
        Me.tx_tien_thuc_don.ReadOnly = True
        Me.tx_tien_thuc_don.Size = New System.Drawing.Size(103, 26)
        Me.tx_tien_thuc_don.TabIndex = 16
        Me.tx_tien_thuc_don.Text = "0"
        '
        'tx_kh_dua
        '
        Me.tx_kh_dua.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_kh_dua.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tx_kh_dua.Location = New System.Drawing.Point(94, 113)
        Me.tx_kh_dua.Name = "tx_kh_dua"
        Me.tx_kh_dua.Size = New System.Drawing.Size(60, 26)
        Me.tx_kh_dua.TabIndex = 64
        Me.tx_kh_dua.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(153, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 19)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Ngàn"
        '
        'tx_thoi_lai
        '
        Me.tx_thoi_lai.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_thoi_lai.ForeColor = System.Drawing.Color.Blue
        Me.tx_thoi_lai.Location = New System.Drawing.Point(275, 113)
        Me.tx_thoi_lai.Name = "tx_thoi_lai"
        Me.tx_thoi_lai.Size = New System.Drawing.Size(102, 26)
        Me.tx_thoi_lai.TabIndex = 67
        Me.tx_thoi_lai.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(199, 118)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 18)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Thối lại:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(199, 84)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 18)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Còn lại:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(7, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 18)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "Khách đưa:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 18)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "Trả trước:"
        '
        'tx_tra_truoc
        '
        Me.tx_tra_truoc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_tra_truoc.Location = New System.Drawing.Point(94, 81)
        Me.tx_tra_truoc.Name = "tx_tra_truoc"
        Me.tx_tra_truoc.Size = New System.Drawing.Size(102, 26)
        Me.tx_tra_truoc.TabIndex = 61
        Me.tx_tra_truoc.Text = "0"
        '
        'bt_xuat_phieu_in
        '
        Me.bt_xuat_phieu_in.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_xuat_phieu_in.ForeColor = System.Drawing.Color.Black
        Me.bt_xuat_phieu_in.Location = New System.Drawing.Point(230, 142)
        Me.bt_xuat_phieu_in.Name = "bt_xuat_phieu_in"
        Me.bt_xuat_phieu_in.Size = New System.Drawing.Size(147, 32)
        Me.bt_xuat_phieu_in.TabIndex = 22
        Me.bt_xuat_phieu_in.Text = "Xuất bill"
        Me.bt_xuat_phieu_in.UseVisualStyleBackColor = True
        '
        'lbl_pr_machine
        '
        Me.lbl_pr_machine.AutoSize = True
        Me.lbl_pr_machine.Location = New System.Drawing.Point(82, 142)
        Me.lbl_pr_machine.Name = "lbl_pr_machine"
        Me.lbl_pr_machine.Size = New System.Drawing.Size(26, 20)
        Me.lbl_pr_machine.TabIndex = 60
        Me.lbl_pr_machine.Text = "ms"
        Me.lbl_pr_machine.Visible = False
        '
        'lbl_pr_paper
        '
        Me.lbl_pr_paper.AutoSize = True
        Me.lbl_pr_paper.Location = New System.Drawing.Point(56, 142)
        Me.lbl_pr_paper.Name = "lbl_pr_paper"
        Me.lbl_pr_paper.Size = New System.Drawing.Size(26, 20)
        Me.lbl_pr_paper.TabIndex = 59
        Me.lbl_pr_paper.Text = "ms"
        Me.lbl_pr_paper.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(4, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 18)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Tiền phòng:"
        '
        'tx_tien_gio
        '
        Me.tx_tien_gio.BackColor = System.Drawing.Color.White
        Me.tx_tien_gio.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_tien_gio.Location = New System.Drawing.Point(94, 18)
        Me.tx_tien_gio.Name = "tx_tien_gio"
        Me.tx_tien_gio.ReadOnly = True
        Me.tx_tien_gio.Size = New System.Drawing.Size(102, 26)
        Me.tx_tien_gio.TabIndex = 13
        Me.tx_tien_gio.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(4, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 18)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Phụ thu:"
        '
        'tx_tong_tien
        '
        Me.tx_tong_tien.BackColor = System.Drawing.Color.White
        Me.tx_tong_tien.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_tong_tien.ForeColor = System.Drawing.Color.Red
        Me.tx_tong_tien.Location = New System.Drawing.Point(274, 81)
        Me.tx_tong_tien.Name = "tx_tong_tien"
        Me.tx_tong_tien.ReadOnly = True
        Me.tx_tong_tien.Size = New System.Drawing.Size(103, 26)
        Me.tx_tong_tien.TabIndex = 21
        Me.tx_tong_tien.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(199, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 18)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "SP DV:"
        '
        'tx_tien_giam
        '
        Me.tx_tien_giam.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_tien_giam.Location = New System.Drawing.Point(274, 49)
        Me.tx_tien_giam.Name = "tx_tien_giam"
        Me.tx_tien_giam.Size = New System.Drawing.Size(103, 26)
        Me.tx_tien_giam.TabIndex = 19
        Me.tx_tien_giam.Text = "0"
        '
        'tx_phu_thu
        '
        Me.tx_phu_thu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_phu_thu.Location = New System.Drawing.Point(94, 49)
        Me.tx_phu_thu.Name = "tx_phu_thu"
        Me.tx_phu_thu.Size = New System.Drawing.Size(102, 26)
        Me.tx_phu_thu.TabIndex = 17
        Me.tx_phu_thu.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(199, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 18)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Giảm giá:"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(442, 666)
        Me.TabControl2.TabIndex = 23
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.bt_ban_01)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_06)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_07)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_05)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_08)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_04)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_03)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_02)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_01)
        Me.TabPage5.Controls.Add(Me.bt_ban_08)
        Me.TabPage5.Controls.Add(Me.bt_ban_07)
        Me.TabPage5.Controls.Add(Me.bt_ban_06)
        Me.TabPage5.Controls.Add(Me.bt_ban_05)
        Me.TabPage5.Controls.Add(Me.bt_ban_04)
        Me.TabPage5.Controls.Add(Me.bt_ban_03)
        Me.TabPage5.Controls.Add(Me.bt_ban_02)
        Me.TabPage5.Controls.Add(Me.bt_ban_09)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_09)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_10)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_11)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_12)
        Me.TabPage5.Controls.Add(Me.bt_ban_11)
        Me.TabPage5.Controls.Add(Me.bt_ban_10)
        Me.TabPage5.Controls.Add(Me.bt_ban_12)
        Me.TabPage5.Controls.Add(Me.bt_ban_14)
        Me.TabPage5.Controls.Add(Me.bt_ban_16)
        Me.TabPage5.Controls.Add(Me.bt_ban_15)
        Me.TabPage5.Controls.Add(Me.bt_ban_13)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_13)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_14)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_15)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_16)
        Me.TabPage5.Controls.Add(Me.bt_ban_18)
        Me.TabPage5.Controls.Add(Me.bt_ban_17)
        Me.TabPage5.Controls.Add(Me.bt_ban_19)
        Me.TabPage5.Controls.Add(Me.bt_ban_20)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_17)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_18)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_19)
        Me.TabPage5.Controls.Add(Me.lbl_name_ban_20)
        Me.TabPage5.Location = New System.Drawing.Point(4, 31)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(434, 631)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Khu 01"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'bt_ban_01
        '
        Me.bt_ban_01.BackColor = System.Drawing.Color.White
        Me.bt_ban_01.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_01.Location = New System.Drawing.Point(11, 6)
        Me.bt_ban_01.Name = "bt_ban_01"
        Me.bt_ban_01.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_01.TabIndex = 0
        Me.bt_ban_01.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_06
        '
        Me.lbl_name_ban_06.AutoSize = True
        Me.lbl_name_ban_06.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_06.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_06.Location = New System.Drawing.Point(117, 196)
        Me.lbl_name_ban_06.Name = "lbl_name_ban_06"
        Me.lbl_name_ban_06.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_06.TabIndex = 29
        Me.lbl_name_ban_06.Text = "Phòng 06"
        '
        'lbl_name_ban_07
        '
        Me.lbl_name_ban_07.AutoSize = True
        Me.lbl_name_ban_07.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_07.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_07.Location = New System.Drawing.Point(225, 196)
        Me.lbl_name_ban_07.Name = "lbl_name_ban_07"
        Me.lbl_name_ban_07.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_07.TabIndex = 30
        Me.lbl_name_ban_07.Text = "Phòng 07"
        '
        'lbl_name_ban_05
        '
        Me.lbl_name_ban_05.AutoSize = True
        Me.lbl_name_ban_05.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_05.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_05.Location = New System.Drawing.Point(7, 196)
        Me.lbl_name_ban_05.Name = "lbl_name_ban_05"
        Me.lbl_name_ban_05.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_05.TabIndex = 28
        Me.lbl_name_ban_05.Text = "Phòng 05"
        '
        'lbl_name_ban_08
        '
        Me.lbl_name_ban_08.AutoSize = True
        Me.lbl_name_ban_08.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_08.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_08.Location = New System.Drawing.Point(333, 196)
        Me.lbl_name_ban_08.Name = "lbl_name_ban_08"
        Me.lbl_name_ban_08.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_08.TabIndex = 31
        Me.lbl_name_ban_08.Text = "Phòng 08"
        '
        'lbl_name_ban_04
        '
        Me.lbl_name_ban_04.AutoSize = True
        Me.lbl_name_ban_04.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_04.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_04.Location = New System.Drawing.Point(333, 79)
        Me.lbl_name_ban_04.Name = "lbl_name_ban_04"
        Me.lbl_name_ban_04.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_04.TabIndex = 27
        Me.lbl_name_ban_04.Text = "Phòng 04"
        '
        'lbl_name_ban_03
        '
        Me.lbl_name_ban_03.AutoSize = True
        Me.lbl_name_ban_03.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_03.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_03.Location = New System.Drawing.Point(225, 79)
        Me.lbl_name_ban_03.Name = "lbl_name_ban_03"
        Me.lbl_name_ban_03.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_03.TabIndex = 26
        Me.lbl_name_ban_03.Text = "Phòng 03"
        '
        'lbl_name_ban_02
        '
        Me.lbl_name_ban_02.AutoSize = True
        Me.lbl_name_ban_02.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_02.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_02.Location = New System.Drawing.Point(117, 79)
        Me.lbl_name_ban_02.Name = "lbl_name_ban_02"
        Me.lbl_name_ban_02.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_02.TabIndex = 25
        Me.lbl_name_ban_02.Text = "Phòng 02"
        '
        'lbl_name_ban_01
        '
        Me.lbl_name_ban_01.AutoSize = True
        Me.lbl_name_ban_01.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_01.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_01.Location = New System.Drawing.Point(7, 79)
        Me.lbl_name_ban_01.Name = "lbl_name_ban_01"
        Me.lbl_name_ban_01.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_01.TabIndex = 24
        Me.lbl_name_ban_01.Text = "Phòng 01"
        '
        'bt_ban_08
        '
        Me.bt_ban_08.BackColor = System.Drawing.Color.White
        Me.bt_ban_08.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_08.Location = New System.Drawing.Point(337, 122)
        Me.bt_ban_08.Name = "bt_ban_08"
        Me.bt_ban_08.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_08.TabIndex = 7
        Me.bt_ban_08.UseVisualStyleBackColor = False
        '
        'bt_ban_07
        '
        Me.bt_ban_07.BackColor = System.Drawing.Color.White
        Me.bt_ban_07.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_07.Location = New System.Drawing.Point(229, 122)
        Me.bt_ban_07.Name = "bt_ban_07"
        Me.bt_ban_07.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_07.TabIndex = 6
        Me.bt_ban_07.UseVisualStyleBackColor = False
        '
        'bt_ban_06
        '
        Me.bt_ban_06.BackColor = System.Drawing.Color.White
        Me.bt_ban_06.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_06.Location = New System.Drawing.Point(121, 122)
        Me.bt_ban_06.Name = "bt_ban_06"
        Me.bt_ban_06.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_06.TabIndex = 5
        Me.bt_ban_06.UseVisualStyleBackColor = False
        '
        'bt_ban_05
        '
        Me.bt_ban_05.BackColor = System.Drawing.Color.White
        Me.bt_ban_05.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_05.Location = New System.Drawing.Point(11, 122)
        Me.bt_ban_05.Name = "bt_ban_05"
        Me.bt_ban_05.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_05.TabIndex = 4
        Me.bt_ban_05.UseVisualStyleBackColor = False
        '
        'bt_ban_04
        '
        Me.bt_ban_04.BackColor = System.Drawing.Color.White
        Me.bt_ban_04.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_04.Location = New System.Drawing.Point(337, 6)
        Me.bt_ban_04.Name = "bt_ban_04"
        Me.bt_ban_04.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_04.TabIndex = 3
        Me.bt_ban_04.UseVisualStyleBackColor = False
        '
        'bt_ban_03
        '
        Me.bt_ban_03.BackColor = System.Drawing.Color.White
        Me.bt_ban_03.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_03.Location = New System.Drawing.Point(229, 6)
        Me.bt_ban_03.Name = "bt_ban_03"
        Me.bt_ban_03.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_03.TabIndex = 2
        Me.bt_ban_03.UseVisualStyleBackColor = False
        '
        'bt_ban_02
        '
        Me.bt_ban_02.BackColor = System.Drawing.Color.White
        Me.bt_ban_02.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_02.Location = New System.Drawing.Point(121, 6)
        Me.bt_ban_02.Name = "bt_ban_02"
        Me.bt_ban_02.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_02.TabIndex = 1
        Me.bt_ban_02.UseVisualStyleBackColor = False
        '
        'bt_ban_09
        '
        Me.bt_ban_09.BackColor = System.Drawing.Color.White
        Me.bt_ban_09.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_09.Location = New System.Drawing.Point(11, 238)
        Me.bt_ban_09.Name = "bt_ban_09"
        Me.bt_ban_09.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_09.TabIndex = 8
        Me.bt_ban_09.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_09
        '
        Me.lbl_name_ban_09.AutoSize = True
        Me.lbl_name_ban_09.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_09.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_09.Location = New System.Drawing.Point(7, 313)
        Me.lbl_name_ban_09.Name = "lbl_name_ban_09"
        Me.lbl_name_ban_09.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_09.TabIndex = 32
        Me.lbl_name_ban_09.Text = "Phòng 09"
        '
        'lbl_name_ban_10
        '
        Me.lbl_name_ban_10.AutoSize = True
        Me.lbl_name_ban_10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_10.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_10.Location = New System.Drawing.Point(117, 313)
        Me.lbl_name_ban_10.Name = "lbl_name_ban_10"
        Me.lbl_name_ban_10.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_10.TabIndex = 33
        Me.lbl_name_ban_10.Text = "Phòng 10"
        '
        'lbl_name_ban_11
        '
        Me.lbl_name_ban_11.AutoSize = True
        Me.lbl_name_ban_11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_11.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_11.Location = New System.Drawing.Point(225, 313)
        Me.lbl_name_ban_11.Name = "lbl_name_ban_11"
        Me.lbl_name_ban_11.Size = New System.Drawing.Size(97, 22)
        Me.lbl_name_ban_11.TabIndex = 34
        Me.lbl_name_ban_11.Text = "Phòng 11"
        '
        'lbl_name_ban_12
        '
        Me.lbl_name_ban_12.AutoSize = True
        Me.lbl_name_ban_12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_12.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_12.Location = New System.Drawing.Point(333, 313)
        Me.lbl_name_ban_12.Name = "lbl_name_ban_12"
        Me.lbl_name_ban_12.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_12.TabIndex = 35
        Me.lbl_name_ban_12.Text = "Phòng 12"
        '
        'bt_ban_11
        '
        Me.bt_ban_11.BackColor = System.Drawing.Color.White
        Me.bt_ban_11.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_11.Location = New System.Drawing.Point(229, 238)
        Me.bt_ban_11.Name = "bt_ban_11"
        Me.bt_ban_11.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_11.TabIndex = 10
        Me.bt_ban_11.UseVisualStyleBackColor = False
        '
        'bt_ban_10
        '
        Me.bt_ban_10.BackColor = System.Drawing.Color.White
        Me.bt_ban_10.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_10.Location = New System.Drawing.Point(121, 238)
        Me.bt_ban_10.Name = "bt_ban_10"
        Me.bt_ban_10.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_10.TabIndex = 9
        Me.bt_ban_10.UseVisualStyleBackColor = False
        '
        'bt_ban_12
        '
        Me.bt_ban_12.BackColor = System.Drawing.Color.White
        Me.bt_ban_12.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_12.Location = New System.Drawing.Point(337, 238)
        Me.bt_ban_12.Name = "bt_ban_12"
        Me.bt_ban_12.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_12.TabIndex = 11
        Me.bt_ban_12.UseVisualStyleBackColor = False
        '
        'bt_ban_14
        '
        Me.bt_ban_14.BackColor = System.Drawing.Color.White
        Me.bt_ban_14.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_14.Location = New System.Drawing.Point(121, 354)
        Me.bt_ban_14.Name = "bt_ban_14"
        Me.bt_ban_14.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_14.TabIndex = 13
        Me.bt_ban_14.UseVisualStyleBackColor = False
        '
        'bt_ban_16
        '
        Me.bt_ban_16.BackColor = System.Drawing.Color.White
        Me.bt_ban_16.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_16.Location = New System.Drawing.Point(337, 354)
        Me.bt_ban_16.Name = "bt_ban_16"
        Me.bt_ban_16.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_16.TabIndex = 15
        Me.bt_ban_16.UseVisualStyleBackColor = False
        '
        'bt_ban_15
        '
        Me.bt_ban_15.BackColor = System.Drawing.Color.White
        Me.bt_ban_15.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_15.Location = New System.Drawing.Point(229, 354)
        Me.bt_ban_15.Name = "bt_ban_15"
        Me.bt_ban_15.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_15.TabIndex = 14
        Me.bt_ban_15.UseVisualStyleBackColor = False
        '
        'bt_ban_13
        '
        Me.bt_ban_13.BackColor = System.Drawing.Color.White
        Me.bt_ban_13.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_13.Location = New System.Drawing.Point(11, 354)
        Me.bt_ban_13.Name = "bt_ban_13"
        Me.bt_ban_13.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_13.TabIndex = 12
        Me.bt_ban_13.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_13
        '
        Me.lbl_name_ban_13.AutoSize = True
        Me.lbl_name_ban_13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_13.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_13.Location = New System.Drawing.Point(7, 428)
        Me.lbl_name_ban_13.Name = "lbl_name_ban_13"
        Me.lbl_name_ban_13.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_13.TabIndex = 36
        Me.lbl_name_ban_13.Text = "Phòng 13"
        '
        'lbl_name_ban_14
        '
        Me.lbl_name_ban_14.AutoSize = True
        Me.lbl_name_ban_14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_14.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_14.Location = New System.Drawing.Point(117, 428)
        Me.lbl_name_ban_14.Name = "lbl_name_ban_14"
        Me.lbl_name_ban_14.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_14.TabIndex = 37
        Me.lbl_name_ban_14.Text = "Phòng 14"
        '
        'lbl_name_ban_15
        '
        Me.lbl_name_ban_15.AutoSize = True
        Me.lbl_name_ban_15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_15.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_15.Location = New System.Drawing.Point(225, 428)
        Me.lbl_name_ban_15.Name = "lbl_name_ban_15"
        Me.lbl_name_ban_15.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_15.TabIndex = 38
        Me.lbl_name_ban_15.Text = "Phòng 15"
        '
        'lbl_name_ban_16
        '
        Me.lbl_name_ban_16.AutoSize = True
        Me.lbl_name_ban_16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_16.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_16.Location = New System.Drawing.Point(333, 428)
        Me.lbl_name_ban_16.Name = "lbl_name_ban_16"
        Me.lbl_name_ban_16.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_16.TabIndex = 39
        Me.lbl_name_ban_16.Text = "Phòng 16"
        '
        'bt_ban_18
        '
        Me.bt_ban_18.BackColor = System.Drawing.Color.White
        Me.bt_ban_18.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_18.Location = New System.Drawing.Point(121, 472)
        Me.bt_ban_18.Name = "bt_ban_18"
        Me.bt_ban_18.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_18.TabIndex = 17
        Me.bt_ban_18.UseVisualStyleBackColor = False
        '
        'bt_ban_17
        '
        Me.bt_ban_17.BackColor = System.Drawing.Color.White
        Me.bt_ban_17.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_17.Location = New System.Drawing.Point(11, 472)
        Me.bt_ban_17.Name = "bt_ban_17"
        Me.bt_ban_17.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_17.TabIndex = 16
        Me.bt_ban_17.UseVisualStyleBackColor = False
        '
        'bt_ban_19
        '
        Me.bt_ban_19.BackColor = System.Drawing.Color.White
        Me.bt_ban_19.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_19.Location = New System.Drawing.Point(229, 472)
        Me.bt_ban_19.Name = "bt_ban_19"
        Me.bt_ban_19.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_19.TabIndex = 18
        Me.bt_ban_19.UseVisualStyleBackColor = False
        '
        'bt_ban_20
        '
        Me.bt_ban_20.BackColor = System.Drawing.Color.White
        Me.bt_ban_20.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_20.Location = New System.Drawing.Point(337, 472)
        Me.bt_ban_20.Name = "bt_ban_20"
        Me.bt_ban_20.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_20.TabIndex = 19
        Me.bt_ban_20.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_17
        '
        Me.lbl_name_ban_17.AutoSize = True
        Me.lbl_name_ban_17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_17.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_17.Location = New System.Drawing.Point(7, 546)
        Me.lbl_name_ban_17.Name = "lbl_name_ban_17"
        Me.lbl_name_ban_17.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_17.TabIndex = 40
        Me.lbl_name_ban_17.Text = "Phòng 17"
        '
        'lbl_name_ban_18
        '
        Me.lbl_name_ban_18.AutoSize = True
        Me.lbl_name_ban_18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_18.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_18.Location = New System.Drawing.Point(117, 546)
        Me.lbl_name_ban_18.Name = "lbl_name_ban_18"
        Me.lbl_name_ban_18.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_18.TabIndex = 41
        Me.lbl_name_ban_18.Text = "Phòng 18"
        '
        'lbl_name_ban_19
        '
        Me.lbl_name_ban_19.AutoSize = True
        Me.lbl_name_ban_19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_19.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_19.Location = New System.Drawing.Point(225, 546)
        Me.lbl_name_ban_19.Name = "lbl_name_ban_19"
        Me.lbl_name_ban_19.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_19.TabIndex = 42
        Me.lbl_name_ban_19.Text = "Phòng 19"
        '
        'lbl_name_ban_20
        '
        Me.lbl_name_ban_20.AutoSize = True
        Me.lbl_name_ban_20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_20.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_20.Location = New System.Drawing.Point(333, 546)
        Me.lbl_name_ban_20.Name = "lbl_name_ban_20"
        Me.lbl_name_ban_20.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_20.TabIndex = 43
        Me.lbl_name_ban_20.Text = "Phòng 20"
        '
    End Sub

End Class
