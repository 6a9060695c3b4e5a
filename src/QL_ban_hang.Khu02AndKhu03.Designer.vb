Partial Class QL_ban_hang
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentKhu02AndKhu03()
        Me.TabPage6.Controls.Add(Me.bt_ban_21)
        Me.TabPage6.Controls.Add(Me.bt_ban_22)
        Me.TabPage6.Controls.Add(Me.bt_ban_23)
        Me.TabPage6.Controls.Add(Me.bt_ban_24)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_21)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_22)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_23)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_24)
        Me.TabPage6.Controls.Add(Me.bt_ban_25)
        Me.TabPage6.Controls.Add(Me.bt_ban_26)
        Me.TabPage6.Controls.Add(Me.bt_ban_27)
        Me.TabPage6.Controls.Add(Me.bt_ban_28)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_25)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_26)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_27)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_28)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_36)
        Me.TabPage6.Controls.Add(Me.bt_ban_29)
        Me.TabPage6.Controls.Add(Me.bt_ban_30)
        Me.TabPage6.Controls.Add(Me.bt_ban_31)
        Me.TabPage6.Controls.Add(Me.bt_ban_32)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_29)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_30)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_31)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_32)
        Me.TabPage6.Controls.Add(Me.bt_ban_33)
        Me.TabPage6.Controls.Add(Me.bt_ban_34)
        Me.TabPage6.Controls.Add(Me.bt_ban_35)
        Me.TabPage6.Controls.Add(Me.bt_ban_36)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_33)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_40)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_34)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_39)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_35)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_38)
        Me.TabPage6.Controls.Add(Me.bt_ban_38)
        Me.TabPage6.Controls.Add(Me.lbl_name_ban_37)
        Me.TabPage6.Controls.Add(Me.bt_ban_37)
        Me.TabPage6.Controls.Add(Me.bt_ban_40)
        Me.TabPage6.Controls.Add(Me.bt_ban_39)
        Me.TabPage6.Location = New System.Drawing.Point(4, 31)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(434, 631)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Khu 02"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'bt_ban_21
        '
        Me.bt_ban_21.BackColor = System.Drawing.Color.White
        Me.bt_ban_21.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_21.Location = New System.Drawing.Point(11, 6)
        Me.bt_ban_21.Name = "bt_ban_21"
        Me.bt_ban_21.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_21.TabIndex = 20
        Me.bt_ban_21.UseVisualStyleBackColor = False
        '
        'bt_ban_22
        '
        Me.bt_ban_22.BackColor = System.Drawing.Color.White
        Me.bt_ban_22.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_22.Location = New System.Drawing.Point(121, 6)
        Me.bt_ban_22.Name = "bt_ban_22"
        Me.bt_ban_22.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_22.TabIndex = 21
        Me.bt_ban_22.UseVisualStyleBackColor = False
        '
        'bt_ban_23
        '
        Me.bt_ban_23.BackColor = System.Drawing.Color.White
        Me.bt_ban_23.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_23.Location = New System.Drawing.Point(229, 6)
        Me.bt_ban_23.Name = "bt_ban_23"
        Me.bt_ban_23.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_23.TabIndex = 22
        Me.bt_ban_23.UseVisualStyleBackColor = False
        '
        'bt_ban_24
        '
        Me.bt_ban_24.BackColor = System.Drawing.Color.White
        Me.bt_ban_24.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_24.Location = New System.Drawing.Point(337, 6)
        Me.bt_ban_24.Name = "bt_ban_24"
        Me.bt_ban_24.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_24.TabIndex = 23
        Me.bt_ban_24.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_21
        '
        Me.lbl_name_ban_21.AutoSize = True
        Me.lbl_name_ban_21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_21.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_21.Location = New System.Drawing.Point(7, 79)
        Me.lbl_name_ban_21.Name = "lbl_name_ban_21"
        Me.lbl_name_ban_21.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_21.TabIndex = 44
        Me.lbl_name_ban_21.Text = "Phòng 21"
        '
        'lbl_name_ban_22
        '
        Me.lbl_name_ban_22.AutoSize = True
        Me.lbl_name_ban_22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_22.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_22.Location = New System.Drawing.Point(117, 79)
        Me.lbl_name_ban_22.Name = "lbl_name_ban_22"
        Me.lbl_name_ban_22.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_22.TabIndex = 45
        Me.lbl_name_ban_22.Text = "Phòng 22"
        '
        'lbl_name_ban_23
        '
        Me.lbl_name_ban_23.AutoSize = True
        Me.lbl_name_ban_23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_23.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_23.Location = New System.Drawing.Point(225, 79)
        Me.lbl_name_ban_23.Name = "lbl_name_ban_23"
        Me.lbl_name_ban_23.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_23.TabIndex = 46
        Me.lbl_name_ban_23.Text = "Phòng 23"
        '
        'lbl_name_ban_24
        '
        Me.lbl_name_ban_24.AutoSize = True
        Me.lbl_name_ban_24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_24.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_24.Location = New System.Drawing.Point(333, 79)
        Me.lbl_name_ban_24.Name = "lbl_name_ban_24"
        Me.lbl_name_ban_24.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_24.TabIndex = 47
        Me.lbl_name_ban_24.Text = "Phòng 24"
        '
        'bt_ban_25
        '
        Me.bt_ban_25.BackColor = System.Drawing.Color.White
        Me.bt_ban_25.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_25.Location = New System.Drawing.Point(11, 122)
        Me.bt_ban_25.Name = "bt_ban_25"
        Me.bt_ban_25.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_25.TabIndex = 49
        Me.bt_ban_25.UseVisualStyleBackColor = False
        '
        'bt_ban_26
        '
        Me.bt_ban_26.BackColor = System.Drawing.Color.White
        Me.bt_ban_26.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_26.Location = New System.Drawing.Point(121, 122)
        Me.bt_ban_26.Name = "bt_ban_26"
        Me.bt_ban_26.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_26.TabIndex = 50
        Me.bt_ban_26.UseVisualStyleBackColor = False
        '
        'bt_ban_27
        '
        Me.bt_ban_27.BackColor = System.Drawing.Color.White
        Me.bt_ban_27.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_27.Location = New System.Drawing.Point(229, 122)
        Me.bt_ban_27.Name = "bt_ban_27"
        Me.bt_ban_27.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_27.TabIndex = 51
        Me.bt_ban_27.UseVisualStyleBackColor = False
        '
        'bt_ban_28
        '
        Me.bt_ban_28.BackColor = System.Drawing.Color.White
        Me.bt_ban_28.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_28.Location = New System.Drawing.Point(337, 122)
        Me.bt_ban_28.Name = "bt_ban_28"
        Me.bt_ban_28.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_28.TabIndex = 52
        Me.bt_ban_28.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_25
        '
        Me.lbl_name_ban_25.AutoSize = True
        Me.lbl_name_ban_25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_25.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_25.Location = New System.Drawing.Point(7, 196)
        Me.lbl_name_ban_25.Name = "lbl_name_ban_25"
        Me.lbl_name_ban_25.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_25.TabIndex = 53
        Me.lbl_name_ban_25.Text = "Phòng 25"
        '
        'lbl_name_ban_26
        '
        Me.lbl_name_ban_26.AutoSize = True
        Me.lbl_name_ban_26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_26.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_26.Location = New System.Drawing.Point(117, 196)
        Me.lbl_name_ban_26.Name = "lbl_name_ban_26"
        Me.lbl_name_ban_26.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_26.TabIndex = 54
        Me.lbl_name_ban_26.Text = "Phòng 26"
        '
        'lbl_name_ban_27
        '
        Me.lbl_name_ban_27.AutoSize = True
        Me.lbl_name_ban_27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_27.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_27.Location = New System.Drawing.Point(225, 196)
        Me.lbl_name_ban_27.Name = "lbl_name_ban_27"
        Me.lbl_name_ban_27.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_27.TabIndex = 55
        Me.lbl_name_ban_27.Text = "Phòng 27"
        '
        'lbl_name_ban_28
        '
        Me.lbl_name_ban_28.AutoSize = True
        Me.lbl_name_ban_28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_28.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_28.Location = New System.Drawing.Point(333, 196)
        Me.lbl_name_ban_28.Name = "lbl_name_ban_28"
        Me.lbl_name_ban_28.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_28.TabIndex = 56
        Me.lbl_name_ban_28.Text = "Phòng 28"
        '
        'lbl_name_ban_36
        '
        Me.lbl_name_ban_36.AutoSize = True
        Me.lbl_name_ban_36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_36.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_36.Location = New System.Drawing.Point(333, 428)
        Me.lbl_name_ban_36.Name = "lbl_name_ban_36"
        Me.lbl_name_ban_36.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_36.TabIndex = 72
        Me.lbl_name_ban_36.Text = "Phòng 36"
        '
        'bt_ban_29
        '
        Me.bt_ban_29.BackColor = System.Drawing.Color.White
        Me.bt_ban_29.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_29.Location = New System.Drawing.Point(11, 238)
        Me.bt_ban_29.Name = "bt_ban_29"
        Me.bt_ban_29.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_29.TabIndex = 57
        Me.bt_ban_29.UseVisualStyleBackColor = False
        '
        'bt_ban_30
        '
        Me.bt_ban_30.BackColor = System.Drawing.Color.White
        Me.bt_ban_30.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_30.Location = New System.Drawing.Point(121, 238)
        Me.bt_ban_30.Name = "bt_ban_30"
        Me.bt_ban_30.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_30.TabIndex = 58
        Me.bt_ban_30.UseVisualStyleBackColor = False
        '
        'bt_ban_31
        '
        Me.bt_ban_31.BackColor = System.Drawing.Color.White
        Me.bt_ban_31.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_31.Location = New System.Drawing.Point(229, 238)
        Me.bt_ban_31.Name = "bt_ban_31"
        Me.bt_ban_31.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_31.TabIndex = 59
        Me.bt_ban_31.UseVisualStyleBackColor = False
        '
        'bt_ban_32
        '
        Me.bt_ban_32.BackColor = System.Drawing.Color.White
        Me.bt_ban_32.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_32.Location = New System.Drawing.Point(337, 238)
        Me.bt_ban_32.Name = "bt_ban_32"
        Me.bt_ban_32.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_32.TabIndex = 60
        Me.bt_ban_32.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_29
        '
        Me.lbl_name_ban_29.AutoSize = True
        Me.lbl_name_ban_29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_29.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_29.Location = New System.Drawing.Point(7, 313)
        Me.lbl_name_ban_29.Name = "lbl_name_ban_29"
        Me.lbl_name_ban_29.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_29.TabIndex = 61
        Me.lbl_name_ban_29.Text = "Phòng 29"
        '
        'lbl_name_ban_30
        '
        Me.lbl_name_ban_30.AutoSize = True
        Me.lbl_name_ban_30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_30.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_30.Location = New System.Drawing.Point(117, 313)
        Me.lbl_name_ban_30.Name = "lbl_name_ban_30"
        Me.lbl_name_ban_30.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_30.TabIndex = 62
        Me.lbl_name_ban_30.Text = "Phòng 30"
        '
        'lbl_name_ban_31
        '
        Me.lbl_name_ban_31.AutoSize = True
        Me.lbl_name_ban_31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_31.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_31.Location = New System.Drawing.Point(225, 313)
        Me.lbl_name_ban_31.Name = "lbl_name_ban_31"
        Me.lbl_name_ban_31.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_31.TabIndex = 63
        Me.lbl_name_ban_31.Text = "Phòng 31"
        '
        'lbl_name_ban_32
        '
        Me.lbl_name_ban_32.AutoSize = True
        Me.lbl_name_ban_32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_32.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_32.Location = New System.Drawing.Point(333, 313)
        Me.lbl_name_ban_32.Name = "lbl_name_ban_32"
        Me.lbl_name_ban_32.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_32.TabIndex = 64
        Me.lbl_name_ban_32.Text = "Phòng 32"
        '
        'bt_ban_33
        '
        Me.bt_ban_33.BackColor = System.Drawing.Color.White
        Me.bt_ban_33.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_33.Location = New System.Drawing.Point(11, 354)
        Me.bt_ban_33.Name = "bt_ban_33"
        Me.bt_ban_33.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_33.TabIndex = 65
        Me.bt_ban_33.UseVisualStyleBackColor = False
        '
        'bt_ban_34
        '
        Me.bt_ban_34.BackColor = System.Drawing.Color.White
        Me.bt_ban_34.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_34.Location = New System.Drawing.Point(121, 354)
        Me.bt_ban_34.Name = "bt_ban_34"
        Me.bt_ban_34.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_34.TabIndex = 66
        Me.bt_ban_34.UseVisualStyleBackColor = False
        '
        'bt_ban_35
        '
        Me.bt_ban_35.BackColor = System.Drawing.Color.White
        Me.bt_ban_35.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_35.Location = New System.Drawing.Point(229, 354)
        Me.bt_ban_35.Name = "bt_ban_35"
        Me.bt_ban_35.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_35.TabIndex = 67
        Me.bt_ban_35.UseVisualStyleBackColor = False
        '
        'bt_ban_36
        '
        Me.bt_ban_36.BackColor = System.Drawing.Color.White
        Me.bt_ban_36.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_36.Location = New System.Drawing.Point(337, 354)
        Me.bt_ban_36.Name = "bt_ban_36"
        Me.bt_ban_36.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_36.TabIndex = 68
        Me.bt_ban_36.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_33
        '
        Me.lbl_name_ban_33.AutoSize = True
        Me.lbl_name_ban_33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_33.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_33.Location = New System.Drawing.Point(7, 428)
        Me.lbl_name_ban_33.Name = "lbl_name_ban_33"
        Me.lbl_name_ban_33.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_33.TabIndex = 69
        Me.lbl_name_ban_33.Text = "Phòng 33"
        '
        'lbl_name_ban_40
        '
        Me.lbl_name_ban_40.AutoSize = True
        Me.lbl_name_ban_40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_40.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_40.Location = New System.Drawing.Point(333, 546)
        Me.lbl_name_ban_40.Name = "lbl_name_ban_40"
        Me.lbl_name_ban_40.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_40.TabIndex = 80
        Me.lbl_name_ban_40.Text = "Phòng 40"
        '
        'lbl_name_ban_34
        '
        Me.lbl_name_ban_34.AutoSize = True
        Me.lbl_name_ban_34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_34.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_34.Location = New System.Drawing.Point(117, 428)
        Me.lbl_name_ban_34.Name = "lbl_name_ban_34"
        Me.lbl_name_ban_34.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_34.TabIndex = 70
        Me.lbl_name_ban_34.Text = "Phòng 34"
        '
        'lbl_name_ban_39
        '
        Me.lbl_name_ban_39.AutoSize = True
        Me.lbl_name_ban_39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_39.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_39.Location = New System.Drawing.Point(225, 546)
        Me.lbl_name_ban_39.Name = "lbl_name_ban_39"
        Me.lbl_name_ban_39.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_39.TabIndex = 79
        Me.lbl_name_ban_39.Text = "Phòng 39"
        '
        'lbl_name_ban_35
        '
        Me.lbl_name_ban_35.AutoSize = True
        Me.lbl_name_ban_35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_35.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_35.Location = New System.Drawing.Point(225, 428)
        Me.lbl_name_ban_35.Name = "lbl_name_ban_35"
        Me.lbl_name_ban_35.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_35.TabIndex = 71
        Me.lbl_name_ban_35.Text = "Phòng 35"
        '
        'lbl_name_ban_38
        '
        Me.lbl_name_ban_38.AutoSize = True
        Me.lbl_name_ban_38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_38.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_38.Location = New System.Drawing.Point(117, 546)
        Me.lbl_name_ban_38.Name = "lbl_name_ban_38"
        Me.lbl_name_ban_38.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_38.TabIndex = 78
        Me.lbl_name_ban_38.Text = "Phòng 38"
        '
        'bt_ban_38
        '
        Me.bt_ban_38.BackColor = System.Drawing.Color.White
        Me.bt_ban_38.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_38.Location = New System.Drawing.Point(121, 472)
        Me.bt_ban_38.Name = "bt_ban_38"
        Me.bt_ban_38.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_38.TabIndex = 74
        Me.bt_ban_38.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_37
        '
        Me.lbl_name_ban_37.AutoSize = True
        Me.lbl_name_ban_37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_37.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_37.Location = New System.Drawing.Point(7, 546)
        Me.lbl_name_ban_37.Name = "lbl_name_ban_37"
        Me.lbl_name_ban_37.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_37.TabIndex = 77
        Me.lbl_name_ban_37.Text = "Phòng 37"
        '
        'bt_ban_37
        '
        Me.bt_ban_37.BackColor = System.Drawing.Color.White
        Me.bt_ban_37.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_37.Location = New System.Drawing.Point(11, 472)
        Me.bt_ban_37.Name = "bt_ban_37"
        Me.bt_ban_37.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_37.TabIndex = 73
        Me.bt_ban_37.UseVisualStyleBackColor = False
        '
        'bt_ban_40
        '
        Me.bt_ban_40.BackColor = System.Drawing.Color.White
        Me.bt_ban_40.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_40.Location = New System.Drawing.Point(337, 472)
        Me.bt_ban_40.Name = "bt_ban_40"
        Me.bt_ban_40.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_40.TabIndex = 76
        Me.bt_ban_40.UseVisualStyleBackColor = False
        '
        'bt_ban_39
        '
        Me.bt_ban_39.BackColor = System.Drawing.Color.White
        Me.bt_ban_39.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_39.Location = New System.Drawing.Point(229, 472)
        Me.bt_ban_39.Name = "bt_ban_39"
        Me.bt_ban_39.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_39.TabIndex = 75
        Me.bt_ban_39.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_60)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_59)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_58)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_57)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_56)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_55)
        Me.TabPage7.Controls.Add(Me.bt_ban_60)
        Me.TabPage7.Controls.Add(Me.bt_ban_59)
        Me.TabPage7.Controls.Add(Me.bt_ban_58)
        Me.TabPage7.Controls.Add(Me.bt_ban_57)
        Me.TabPage7.Controls.Add(Me.bt_ban_56)
        Me.TabPage7.Controls.Add(Me.bt_ban_55)
        Me.TabPage7.Controls.Add(Me.bt_ban_41)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.bt_ban_42)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_54)
        Me.TabPage7.Controls.Add(Me.bt_ban_43)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_53)
        Me.TabPage7.Controls.Add(Me.bt_ban_44)
        Me.TabPage7.Controls.Add(Me.bt_ban_54)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_41)
        Me.TabPage7.Controls.Add(Me.bt_ban_53)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_42)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_52)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_43)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_51)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_44)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_50)
        Me.TabPage7.Controls.Add(Me.bt_ban_45)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_49)
        Me.TabPage7.Controls.Add(Me.bt_ban_46)
        Me.TabPage7.Controls.Add(Me.bt_ban_52)
        Me.TabPage7.Controls.Add(Me.bt_ban_47)
        Me.TabPage7.Controls.Add(Me.bt_ban_51)
        Me.TabPage7.Controls.Add(Me.bt_ban_48)
        Me.TabPage7.Controls.Add(Me.bt_ban_50)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_45)
        Me.TabPage7.Controls.Add(Me.bt_ban_49)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_46)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_48)
        Me.TabPage7.Controls.Add(Me.lbl_name_ban_47)
        Me.TabPage7.Location = New System.Drawing.Point(4, 31)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(434, 631)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Khu 03"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'lbl_name_ban_60
        '
        Me.lbl_name_ban_60.AutoSize = True
        Me.lbl_name_ban_60.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_60.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_60.Location = New System.Drawing.Point(333, 546)
        Me.lbl_name_ban_60.Name = "lbl_name_ban_60"
        Me.lbl_name_ban_60.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_60.TabIndex = 123
        Me.lbl_name_ban_60.Text = "Phòng 60"
        '
        'lbl_name_ban_59
        '
        Me.lbl_name_ban_59.AutoSize = True
        Me.lbl_name_ban_59.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_59.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_59.Location = New System.Drawing.Point(225, 546)
        Me.lbl_name_ban_59.Name = "lbl_name_ban_59"
        Me.lbl_name_ban_59.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_59.TabIndex = 122
        Me.lbl_name_ban_59.Text = "Phòng 59"
        '
        'lbl_name_ban_58
        '
        Me.lbl_name_ban_58.AutoSize = True
        Me.lbl_name_ban_58.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_58.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_58.Location = New System.Drawing.Point(117, 546)
        Me.lbl_name_ban_58.Name = "lbl_name_ban_58"
        Me.lbl_name_ban_58.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_58.TabIndex = 121
        Me.lbl_name_ban_58.Text = "Phòng 58"
        '
        'lbl_name_ban_57
        '
        Me.lbl_name_ban_57.AutoSize = True
        Me.lbl_name_ban_57.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_57.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_57.Location = New System.Drawing.Point(7, 546)
        Me.lbl_name_ban_57.Name = "lbl_name_ban_57"
        Me.lbl_name_ban_57.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_57.TabIndex = 120
        Me.lbl_name_ban_57.Text = "Phòng 57"
        '
        'lbl_name_ban_56
        '
        Me.lbl_name_ban_56.AutoSize = True
        Me.lbl_name_ban_56.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_56.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_56.Location = New System.Drawing.Point(333, 428)
        Me.lbl_name_ban_56.Name = "lbl_name_ban_56"
        Me.lbl_name_ban_56.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_56.TabIndex = 119
        Me.lbl_name_ban_56.Text = "Phòng 56"
        '
        'lbl_name_ban_55
        '
        Me.lbl_name_ban_55.AutoSize = True
        Me.lbl_name_ban_55.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_55.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_55.Location = New System.Drawing.Point(225, 428)
        Me.lbl_name_ban_55.Name = "lbl_name_ban_55"
        Me.lbl_name_ban_55.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_55.TabIndex = 118
        Me.lbl_name_ban_55.Text = "Phòng 55"
        '
        'bt_ban_60
        '
        Me.bt_ban_60.BackColor = System.Drawing.Color.White
        Me.bt_ban_60.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_60.Location = New System.Drawing.Point(337, 472)
        Me.bt_ban_60.Name = "bt_ban_60"
        Me.bt_ban_60.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_60.TabIndex = 117
        Me.bt_ban_60.UseVisualStyleBackColor = False
        '
        'bt_ban_59
        '
        Me.bt_ban_59.BackColor = System.Drawing.Color.White
        Me.bt_ban_59.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_59.Location = New System.Drawing.Point(229, 472)
        Me.bt_ban_59.Name = "bt_ban_59"
        Me.bt_ban_59.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_59.TabIndex = 116
        Me.bt_ban_59.UseVisualStyleBackColor = False
        '
        'bt_ban_58
        '
        Me.bt_ban_58.BackColor = System.Drawing.Color.White
        Me.bt_ban_58.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_58.Location = New System.Drawing.Point(121, 472)
        Me.bt_ban_58.Name = "bt_ban_58"
        Me.bt_ban_58.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_58.TabIndex = 115
        Me.bt_ban_58.UseVisualStyleBackColor = False
        '
        'bt_ban_57
        '
        Me.bt_ban_57.BackColor = System.Drawing.Color.White
        Me.bt_ban_57.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_57.Location = New System.Drawing.Point(11, 472)
        Me.bt_ban_57.Name = "bt_ban_57"
        Me.bt_ban_57.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_57.TabIndex = 114
        Me.bt_ban_57.UseVisualStyleBackColor = False
        '
        'bt_ban_56
        '
        Me.bt_ban_56.BackColor = System.Drawing.Color.White
        Me.bt_ban_56.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_56.Location = New System.Drawing.Point(337, 354)
        Me.bt_ban_56.Name = "bt_ban_56"
        Me.bt_ban_56.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_56.TabIndex = 113
        Me.bt_ban_56.UseVisualStyleBackColor = False
        '
        'bt_ban_55
        '
        Me.bt_ban_55.BackColor = System.Drawing.Color.White
        Me.bt_ban_55.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_55.Location = New System.Drawing.Point(229, 354)
        Me.bt_ban_55.Name = "bt_ban_55"
        Me.bt_ban_55.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_55.TabIndex = 112
        Me.bt_ban_55.UseVisualStyleBackColor = False
        '
        'bt_ban_41
        '
        Me.bt_ban_41.BackColor = System.Drawing.Color.White
        Me.bt_ban_41.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_41.Location = New System.Drawing.Point(11, 6)
        Me.bt_ban_41.Name = "bt_ban_41"
        Me.bt_ban_41.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_41.TabIndex = 81
        Me.bt_ban_41.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(189, 670)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 22)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "i_Bottom"
        Me.Label6.Visible = False
        '
        'bt_ban_42
        '
        Me.bt_ban_42.BackColor = System.Drawing.Color.White
        Me.bt_ban_42.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_42.Location = New System.Drawing.Point(121, 6)
        Me.bt_ban_42.Name = "bt_ban_42"
        Me.bt_ban_42.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_42.TabIndex = 82
        Me.bt_ban_42.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_54
        '
        Me.lbl_name_ban_54.AutoSize = True
        Me.lbl_name_ban_54.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_54.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_54.Location = New System.Drawing.Point(117, 428)
        Me.lbl_name_ban_54.Name = "lbl_name_ban_54"
        Me.lbl_name_ban_54.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_54.TabIndex = 110
        Me.lbl_name_ban_54.Text = "Phòng 54"
        '
        'bt_ban_43
        '
        Me.bt_ban_43.BackColor = System.Drawing.Color.White
        Me.bt_ban_43.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_43.Location = New System.Drawing.Point(229, 6)
        Me.bt_ban_43.Name = "bt_ban_43"
        Me.bt_ban_43.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_43.TabIndex = 83
        Me.bt_ban_43.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_53
        '
        Me.lbl_name_ban_53.AutoSize = True
        Me.lbl_name_ban_53.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_53.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_53.Location = New System.Drawing.Point(7, 428)
        Me.lbl_name_ban_53.Name = "lbl_name_ban_53"
        Me.lbl_name_ban_53.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_53.TabIndex = 109
        Me.lbl_name_ban_53.Text = "Phòng 53"
        '
        'bt_ban_44
        '
        Me.bt_ban_44.BackColor = System.Drawing.Color.White
        Me.bt_ban_44.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_44.Location = New System.Drawing.Point(337, 6)
        Me.bt_ban_44.Name = "bt_ban_44"
        Me.bt_ban_44.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_44.TabIndex = 84
        Me.bt_ban_44.UseVisualStyleBackColor = False
        '
        'bt_ban_54
        '
        Me.bt_ban_54.BackColor = System.Drawing.Color.White
        Me.bt_ban_54.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_54.Location = New System.Drawing.Point(121, 354)
        Me.bt_ban_54.Name = "bt_ban_54"
        Me.bt_ban_54.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_54.TabIndex = 106
        Me.bt_ban_54.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_41
        '
        Me.lbl_name_ban_41.AutoSize = True
        Me.lbl_name_ban_41.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_41.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_41.Location = New System.Drawing.Point(7, 79)
        Me.lbl_name_ban_41.Name = "lbl_name_ban_41"
        Me.lbl_name_ban_41.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_41.TabIndex = 85
        Me.lbl_name_ban_41.Text = "Phòng 41"
        '
        'bt_ban_53
        '
        Me.bt_ban_53.BackColor = System.Drawing.Color.White
        Me.bt_ban_53.BackgroundImage = My.Resources.Resources.bandong
        Me.bt_ban_53.Location = New System.Drawing.Point(11, 354)
        Me.bt_ban_53.Name = "bt_ban_53"
        Me.bt_ban_53.Size = New System.Drawing.Size(73, 71)
        Me.bt_ban_53.TabIndex = 105
        Me.bt_ban_53.UseVisualStyleBackColor = False
        '
        'lbl_name_ban_42
        '
        Me.lbl_name_ban_42.AutoSize = True
        Me.lbl_name_ban_42.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_42.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_42.Location = New System.Drawing.Point(117, 79)
        Me.lbl_name_ban_42.Name = "lbl_name_ban_42"
        Me.lbl_name_ban_42.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_42.TabIndex = 86
        Me.lbl_name_ban_42.Text = "Phòng 42"
        '
        'lbl_name_ban_52
        '
        Me.lbl_name_ban_52.AutoSize = True
        Me.lbl_name_ban_52.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_52.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_52.Location = New System.Drawing.Point(333, 313)
        Me.lbl_name_ban_52.Name = "lbl_name_ban_52"
        Me.lbl_name_ban_52.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_52.TabIndex = 104
        Me.lbl_name_ban_52.Text = "Phòng 52"
        '
        'lbl_name_ban_43
        '
        Me.lbl_name_ban_43.AutoSize = True
        Me.lbl_name_ban_43.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_name_ban_43.ForeColor = System.Drawing.Color.Black
        Me.lbl_name_ban_43.Location = New System.Drawing.Point(225, 79)
        Me.lbl_name_ban_43.Name = "lbl_name_ban_43"
        Me.lbl_name_ban_43.Size = New System.Drawing.Size(98, 22)
        Me.lbl_name_ban_43.TabIndex = 87
        Me.lbl_name_ban_43.Text = "Phòng 43"
        '
        'lbl_name_ban_51
        '
        Me.lbl_name_ban_51.AutoSize = True
    End Sub
End Class
