Partial Class QL_ban_hang
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentKhu03AndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QL_ban_hang))
        '
        'lbl_name_ban_51
        '
        Me.lbl_name_ban_51.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_51.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_51.Location = New System.Drawing.Point(225, 313)
        Me.lbl_name_ban_51.Name = "lbl_name_ban_51"
        Me.lbl_name_ban_51.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_51.TabIndex = 103
        Me.lbl_name_ban_51.Text = "Phòng 51"
        '
        'lbl_name_ban_44
        '
        Me.lbl_name_ban_44.AutoSize = True
        Me.lbl_name_ban_44.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_44.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_44.Location = New System.Drawing.Point(333, 79)
        Me.lbl_name_ban_44.Name = "lbl_name_ban_44"
        Me.lbl_name_ban_44.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_44.TabIndex = 88
        Me.lbl_name_ban_44.Text = "Phòng 44"
        '
        'lbl_name_ban_50
        '
        Me.lbl_name_ban_50.AutoSize = True
        Me.lbl_name_ban_50.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_50.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_50.Location = New System.Drawing.Point(117, 313)
        Me.lbl_name_ban_50.Name = "lbl_name_ban_50"
        Me.lbl_name_ban_50.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_50.TabIndex = 102
        Me.lbl_name_ban_50.Text = "Phòng 50"
        '
        'bt_ban_45
        '
        Me.bt_ban_45.BackColor = System.Drawing.Color.White
        Me.bt_ban_45.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_45.Location = New System.Drawing.Point(11, 122)
        Me.bt_ban_45.Name = "bt_ban_45"
        Me.bt_ban_45.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_45.TabIndex = 89
        Me.bt_ban_45.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_49
        '
        Me.lbl_name_ban_49.AutoSize = True
        Me.lbl_name_ban_49.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_49.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_49.Location = New System.Drawing.Point(7, 313)
        Me.lbl_name_ban_49.Name = "lbl_name_ban_49"
        Me.lbl_name_ban_49.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_49.TabIndex = 101
        Me.lbl_name_ban_49.Text = "Phòng 49"
        '
        'bt_ban_46
        '
        Me.bt_ban_46.BackColor = System.Drawing.Color.White
        Me.bt_ban_46.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_46.Location = New System.Drawing.Point(121, 122)
        Me.bt_ban_46.Name = "bt_ban_46"
        Me.bt_ban_46.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_46.TabIndex = 90
        Me.bt_ban_46.UseVisualStyleBackColor = False
        '
        'bt_ban_52
        '
        Me.bt_ban_52.BackColor = System.Drawing.Color.White
        Me.bt_ban_52.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_52.Location = New System.Drawing.Point(337, 238)
        Me.bt_ban_52.Name = "bt_ban_52"
        Me.bt_ban_52.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_52.TabIndex = 100
        Me.bt_ban_52.UseVisualStyleBackColor = False
        '
        'bt_ban_47
        '
        Me.bt_ban_47.BackColor = System.Drawing.Color.White
        Me.bt_ban_47.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_47.Location = New System.Drawing.Point(229, 122)
        Me.bt_ban_47.Name = "bt_ban_47"
        Me.bt_ban_47.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_47.TabIndex = 91
        Me.bt_ban_47.UseVisualStyleBackColor = False
        '
        'bt_ban_51
        '
        Me.bt_ban_51.BackColor = System.Drawing.Color.White
        Me.bt_ban_51.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_51.Location = New System.Drawing.Point(229, 238)
        Me.bt_ban_51.Name = "bt_ban_51"
        Me.bt_ban_51.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_51.TabIndex = 99
        Me.bt_ban_51.UseVisualStyleBackColor = False
        '
        'bt_ban_48
        '
        Me.bt_ban_48.BackColor = System.Drawing.Color.White
        Me.bt_ban_48.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_48.Location = New System.Drawing.Point(337, 122)
        Me.bt_ban_48.Name = "bt_ban_48"
        Me.bt_ban_48.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_48.TabIndex = 92
        Me.bt_ban_48.UseVisualStyleBackColor = False
        '
        'bt_ban_50
        '
        Me.bt_ban_50.BackColor = System.Drawing.Color.White
        Me.bt_ban_50.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_50.Location = New System.Drawing.Point(121, 238)
        Me.bt_ban_50.Name = "bt_ban_50"
        Me.bt_ban_50.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_50.TabIndex = 98
        Me.bt_ban_50.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_45
        '
        Me.lbl_name_ban_45.AutoSize = True
        Me.lbl_name_ban_45.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_45.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_45.Location = New System.Drawing.Point(7, 196)
        Me.lbl_name_ban_45.Name = "lbl_name_ban_45"
        Me.lbl_name_ban_45.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_45.TabIndex = 93
        Me.lbl_name_ban_45.Text = "Phòng 45"
        '
        'bt_ban_49
        '
        Me.bt_ban_49.BackColor = System.Drawing.Color.White
        Me.bt_ban_49.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_49.Location = New System.Drawing.Point(11, 238)
        Me.bt_ban_49.Name = "bt_ban_49"
        Me.bt_ban_49.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_49.TabIndex = 97
        Me.bt_ban_49.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_46
        '
        Me.lbl_name_ban_46.AutoSize = True
        Me.lbl_name_ban_46.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_46.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_46.Location = New System.Drawing.Point(117, 196)
        Me.lbl_name_ban_46.Name = "lbl_name_ban_46"
        Me.lbl_name_ban_46.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_46.TabIndex = 94
        Me.lbl_name_ban_46.Text = "Phòng 46"
        '
        'lbl_name_ban_48
        '
        Me.lbl_name_ban_48.AutoSize = True
        Me.lbl_name_ban_48.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_48.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_48.Location = New System.Drawing.Point(333, 196)
        Me.lbl_name_ban_48.Name = "lbl_name_ban_48"
        Me.lbl_name_ban_48.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_48.TabIndex = 96
        Me.lbl_name_ban_48.Text = "Phòng 48"
        '
        'lbl_name_ban_47
        '
        Me.lbl_name_ban_47.AutoSize = True
        Me.lbl_name_ban_47.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_47.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_47.Location = New System.Drawing.Point(225, 196)
        Me.lbl_name_ban_47.Name = "lbl_name_ban_47"
        Me.lbl_name_ban_47.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_47.TabIndex = 95
        Me.lbl_name_ban_47.Text = "Phòng 47"
        Me.ti_load_nhom.Interval = 1
        Me.ti_load_hang.Interval = 1
        Me.ti_load_bill.Interval = 1
        Me.ti_alert_hang.Interval = 1
        Me.ti_load_thuchi.Interval = 1
        Me.ti_load_bill_ban.Interval = 1
        Me.ti_bat_sang.Interval = 1
        Me.ti_tat_sang.Interval = 1
        Me.ti_load_onlybill.Interval = 1
        Me.ti_load_bill_search.Interval = 1
        Me.ti_load_thuchi_search.Interval = 1
        Me.ti_load_nl_nhom.Interval = 1
        Me.ti_load_nhapkho.Interval = 1
        Me.ti_load_kindphong.Interval = 1
        Me.ti_nhanphong.Interval = 1
        Me.ti_load_mon_search.Interval = 1
        Me.lbl_trangthai.AutoSize = True
        Me.lbl_trangthai.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_trangthai.ForeColor = System.Drawing.Color.Black
        Me.lbl_trangthai.Location = New System.Drawing.Point(190, 121)
        Me.lbl_trangthai.Name = "lbl_trangthai"
        Me.lbl_trangthai.Size = New System.Drawing.Size(27, 16)
        Me.lbl_trangthai.TabIndex = 64
        Me.lbl_trangthai.Text = "vi tri"
        Me.lbl_trangthai.Visible = False
        '
        'QL_ban_hang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 701)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "QL_ban_hang"
        Me.Text = "Phần mềm quản lý Hotel - ValmeZo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.gr_thuchi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.gr_nl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gr_nl_nhom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.gr_nhapkho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grv_menu_kho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grv_menu_nhom_kho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_sp_dv_da_ban.ResumeLayout(False)
        Me.tab_sp_dv_da_ban.PerformLayout()
        CType(Me.gr_search_mon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grv_bill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grv_menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grv_menu_nhom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grv_menu_nhom_load, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grv_menu_load, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gr_ds_khach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.gr_menu_goi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gr_phong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gr_kindphong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grv_dagoi_load, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
