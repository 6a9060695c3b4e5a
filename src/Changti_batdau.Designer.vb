<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Changti_batdau
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

  
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Changti_batdau))
        Me.tx_gio = New System.Windows.Forms.TextBox()
        Me.tx_phut = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_msbanchon = New System.Windows.Forms.Label()
        Me.lbl_gio = New System.Windows.Forms.Label()
        Me.lbl_phut = New System.Windows.Forms.Label()
        Me.lbl_datetime = New System.Windows.Forms.Label()
        Me.bt_luu = New System.Windows.Forms.Button()
        Me.bt_dong = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tx_gio
        '
        Me.tx_gio.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.tx_gio.Location = New System.Drawing.Point(24, 22)
        Me.tx_gio.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.tx_gio.Name = "tx_gio"
        Me.tx_gio.Size = New System.Drawing.Size(63, 40)
        Me.tx_gio.TabIndex = 0
        Me.tx_gio.Text = "00"
        Me.tx_gio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tx_phut
        '
        Me.tx_phut.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.tx_phut.Location = New System.Drawing.Point(144, 22)
        Me.tx_phut.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.tx_phut.Name = "tx_phut"
        Me.tx_phut.Size = New System.Drawing.Size(63, 40)
        Me.tx_phut.TabIndex = 1
        Me.tx_phut.Text = "00"
        Me.tx_phut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Giờ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(208, 33)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Phút"
        '
        'lbl_msbanchon
        '
        Me.lbl_msbanchon.AutoSize = True
        Me.lbl_msbanchon.Location = New System.Drawing.Point(94, 197)
        Me.lbl_msbanchon.Name = "lbl_msbanchon"
        Me.lbl_msbanchon.Size = New System.Drawing.Size(65, 24)
        Me.lbl_msbanchon.TabIndex = 4
        Me.lbl_msbanchon.Text = "ms 18"
        '
        'lbl_gio
        '
        Me.lbl_gio.AutoSize = True
        Me.lbl_gio.Location = New System.Drawing.Point(94, 221)
        Me.lbl_gio.Name = "lbl_gio"
        Me.lbl_gio.Size = New System.Drawing.Size(32, 24)
        Me.lbl_gio.TabIndex = 5
        Me.lbl_gio.Text = "18"
        '
        'lbl_phut
        '
        Me.lbl_phut.AutoSize = True
        Me.lbl_phut.Location = New System.Drawing.Point(132, 221)
        Me.lbl_phut.Name = "lbl_phut"
        Me.lbl_phut.Size = New System.Drawing.Size(32, 24)
        Me.lbl_phut.TabIndex = 6
        Me.lbl_phut.Text = "28"
        '
        'lbl_datetime
        '
        Me.lbl_datetime.AutoSize = True
        Me.lbl_datetime.Location = New System.Drawing.Point(94, 245)
        Me.lbl_datetime.Name = "lbl_datetime"
        Me.lbl_datetime.Size = New System.Drawing.Size(108, 24)
        Me.lbl_datetime.TabIndex = 7
        Me.lbl_datetime.Text = "time - date"
        '
        'bt_luu
        '
        Me.bt_luu.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.bt_luu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt_luu.Location = New System.Drawing.Point(24, 79)
        Me.bt_luu.Name = "bt_luu"
        Me.bt_luu.Size = New System.Drawing.Size(102, 34)
        Me.bt_luu.TabIndex = 8
        Me.bt_luu.Text = "Lưu"
        Me.bt_luu.UseVisualStyleBackColor = True
        '
        'bt_dong
        '
        Me.bt_dong.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bt_dong.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.bt_dong.ForeColor = System.Drawing.Color.Red
        Me.bt_dong.Location = New System.Drawing.Point(158, 79)
        Me.bt_dong.Name = "bt_dong"
        Me.bt_dong.Size = New System.Drawing.Size(102, 34)
        Me.bt_dong.TabIndex = 9
        Me.bt_dong.Text = "Đóng"
        Me.bt_dong.UseVisualStyleBackColor = True
        '
        'Changti_batdau
        '
        Me.AcceptButton = Me.bt_luu
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.bt_dong
        Me.ClientSize = New System.Drawing.Size(283, 127)
        Me.Controls.Add(Me.bt_dong)
        Me.Controls.Add(Me.bt_luu)
        Me.Controls.Add(Me.lbl_datetime)
        Me.Controls.Add(Me.lbl_phut)
        Me.Controls.Add(Me.lbl_gio)
        Me.Controls.Add(Me.lbl_msbanchon)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tx_phut)
        Me.Controls.Add(Me.tx_gio)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "Changti_batdau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Đổi giờ phút bắt đầu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tx_gio As System.Windows.Forms.TextBox
    Friend WithEvents tx_phut As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_msbanchon As System.Windows.Forms.Label
    Friend WithEvents lbl_gio As System.Windows.Forms.Label
    Friend WithEvents lbl_phut As System.Windows.Forms.Label
    Friend WithEvents lbl_datetime As System.Windows.Forms.Label
    Friend WithEvents bt_luu As System.Windows.Forms.Button
    Friend WithEvents bt_dong As System.Windows.Forms.Button
End Class
