Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'PaneliNanew
        '
        Me.PaneliNanew.Size = New System.Drawing.Size(10, 14)
        Me.PaneliNanew.TabIndex = 119
        Me.PaneliNanew.Visible = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label66)
        Me.GroupBox13.Controls.Add(Me.PaneliNanewLoad)
        Me.GroupBox13.Controls.Add(Me.LabeliNanewStat)
        Me.GroupBox13.Controls.Add(Me.PBiNanewLoading)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(276, 423)
        Me.GroupBox13.TabIndex = 24
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "iNaNew"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(81, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(112, 16)
        Me.Label66.TabIndex = 26
        Me.Label66.Text = "IPSW iDentifier"
        '
        'PaneliNanewLoad
        '
        Me.PaneliNanewLoad.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaneliNanewLoad.Controls.Add(Me.LinkLabeliPsw)
        Me.PaneliNanewLoad.Controls.Add(Me.LBiNanewVersion)
        Me.PaneliNanewLoad.Controls.Add(Me.CheckBoxiNaNewDevice)
        Me.PaneliNanewLoad.Controls.Add(Me.Label63)
        Me.PaneliNanewLoad.Controls.Add(Me.LabelField)
        Me.PaneliNanewLoad.Controls.Add(Me.Label64)
        Me.PaneliNanewLoad.Controls.Add(Me.LBiNanewDevice)
        Me.PaneliNanewLoad.Location = New System.Drawing.Point(14, 39)
        Me.PaneliNanewLoad.Name = "PaneliNanewLoad"
        Me.PaneliNanewLoad.Size = New System.Drawing.Size(248, 320)
        Me.PaneliNanewLoad.TabIndex = 25
        '
        'LinkLabeliPsw
        '
        Me.LinkLabeliPsw.BackColor = System.Drawing.Color.White
        Me.LinkLabeliPsw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabeliPsw.Location = New System.Drawing.Point(10, 247)
        Me.LinkLabeliPsw.Name = "LinkLabeliPsw"
        Me.LinkLabeliPsw.Size = New System.Drawing.Size(226, 63)
        Me.LinkLabeliPsw.TabIndex = 25
        Me.LinkLabeliPsw.TabStop = True
        Me.LinkLabeliPsw.Text = "LinkLabel3"
        '
        'LBiNanewVersion
        '
        Me.LBiNanewVersion.BackColor = System.Drawing.Color.White
        Me.LBiNanewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBiNanewVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBiNanewVersion.FormattingEnabled = True
        Me.LBiNanewVersion.Location = New System.Drawing.Point(127, 49)
        Me.LBiNanewVersion.Name = "LBiNanewVersion"
        Me.LBiNanewVersion.Size = New System.Drawing.Size(108, 173)
        Me.LBiNanewVersion.TabIndex = 3
        '
        'CheckBoxiNaNewDevice
        '
        Me.CheckBoxiNaNewDevice.AutoSize = True
        Me.CheckBoxiNaNewDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxiNaNewDevice.Location = New System.Drawing.Point(12, 10)
        Me.CheckBoxiNaNewDevice.Name = "CheckBoxiNaNewDevice"
        Me.CheckBoxiNaNewDevice.Size = New System.Drawing.Size(148, 17)
        Me.CheckBoxiNaNewDevice.TabIndex = 24
        Me.CheckBoxiNaNewDevice.Text = "identify connected device"
        Me.CheckBoxiNaNewDevice.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(9, 230)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(109, 13)
        Me.Label63.TabIndex = 19
        Me.Label63.Text = "IPSW Download Link"
        '
        'LabelField
        '
        Me.LabelField.AutoSize = True
        Me.LabelField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelField.ForeColor = System.Drawing.Color.Black
        Me.LabelField.Location = New System.Drawing.Point(8, 33)
        Me.LabelField.Name = "LabelField"
        Me.LabelField.Size = New System.Drawing.Size(41, 13)
        Me.LabelField.TabIndex = 4
        Me.LabelField.Text = "Device"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(125, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(42, 13)
        Me.Label64.TabIndex = 17
        Me.Label64.Text = "Version"
        '
        'LBiNanewDevice
        '
        Me.LBiNanewDevice.BackColor = System.Drawing.Color.White
        Me.LBiNanewDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBiNanewDevice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBiNanewDevice.FormattingEnabled = True
        Me.LBiNanewDevice.Location = New System.Drawing.Point(12, 49)
        Me.LBiNanewDevice.Name = "LBiNanewDevice"
        Me.LBiNanewDevice.Size = New System.Drawing.Size(108, 173)
        Me.LBiNanewDevice.TabIndex = 2
        '
        'LabeliNanewStat
        '
        Me.LabeliNanewStat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabeliNanewStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabeliNanewStat.Location = New System.Drawing.Point(14, 362)
        Me.LabeliNanewStat.Name = "LabeliNanewStat"
        Me.LabeliNanewStat.Size = New System.Drawing.Size(248, 18)
        Me.LabeliNanewStat.TabIndex = 23
        Me.LabeliNanewStat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBiNanewLoading
        '
        Me.PBiNanewLoading.InitialImage = Nothing
        Me.PBiNanewLoading.Location = New System.Drawing.Point(121, 383)
        Me.PBiNanewLoading.Name = "PBiNanewLoading"
        Me.PBiNanewLoading.Size = New System.Drawing.Size(32, 32)
        Me.PBiNanewLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBiNanewLoading.TabIndex = 16
        Me.PBiNanewLoading.TabStop = False
        '
        'TextBoxiNaNewDevice
        '
        Me.TextBoxiNaNewDevice.Location = New System.Drawing.Point(522, 668)
        Me.TextBoxiNaNewDevice.Name = "TextBoxiNaNewDevice"
        Me.TextBoxiNaNewDevice.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxiNaNewDevice.TabIndex = 120
        '
        'TextBoxiNanewVersion
        '
        Me.TextBoxiNanewVersion.Location = New System.Drawing.Point(622, 668)
        Me.TextBoxiNanewVersion.Name = "TextBoxiNanewVersion"
        Me.TextBoxiNanewVersion.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxiNanewVersion.TabIndex = 121
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(193, 380)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(45, 13)
        Me.Label65.TabIndex = 123
        Me.Label65.Text = "iNaNew"
        '
        'ButtoniNanew
        '
        Me.ButtoniNanew.AutoSize = True
        Me.ButtoniNanew.BackColor = System.Drawing.Color.Transparent
        Me.ButtoniNanew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtoniNanew.FlatAppearance.BorderSize = 0
        Me.ButtoniNanew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtoniNanew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtoniNanew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtoniNanew.Image = CType(resources.GetObject("ButtoniNanew.Image"), System.Drawing.Image)
        Me.ButtoniNanew.Location = New System.Drawing.Point(185, 321)
        Me.ButtoniNanew.Name = "ButtoniNanew"
        Me.ButtoniNanew.Size = New System.Drawing.Size(61, 61)
        Me.ButtoniNanew.TabIndex = 122
        Me.ButtoniNanew.UseVisualStyleBackColor = False
        '
        'PaneliCast
        '
        Me.PaneliCast.BackColor = System.Drawing.Color.White
        Me.PaneliCast.Controls.Add(Me.GroupBox16)
        Me.PaneliCast.Controls.Add(Me.GroupBox15)
        Me.PaneliCast.Location = New System.Drawing.Point(586, 37)
        Me.PaneliCast.Name = "PaneliCast"
        Me.PaneliCast.Size = New System.Drawing.Size(17, 22)
        Me.PaneliCast.TabIndex = 124
        Me.PaneliCast.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label69)
        Me.GroupBox16.Controls.Add(Me.Label68)
        Me.GroupBox16.Location = New System.Drawing.Point(14, 2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(273, 59)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(56, 40)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(140, 13)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Read Your iDevice Info"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Red
        Me.Label68.Location = New System.Drawing.Point(80, 6)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(87, 33)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "iCast"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label70)
        Me.GroupBox15.Controls.Add(Me.LBDevSimStatus)
        Me.GroupBox15.Controls.Add(Me.LBiCast)
        Me.GroupBox15.Controls.Add(Me.ButiCast)
        Me.GroupBox15.Controls.Add(Me.Label86)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.Label88)
        Me.GroupBox15.Controls.Add(Me.Label89)
        Me.GroupBox15.Controls.Add(Me.Label90)
        Me.GroupBox15.Controls.Add(Me.Label91)
        Me.GroupBox15.Controls.Add(Me.Label92)
        Me.GroupBox15.Controls.Add(Me.Label93)
        Me.GroupBox15.Controls.Add(Me.Label94)
        Me.GroupBox15.Controls.Add(Me.Label95)
        Me.GroupBox15.Controls.Add(Me.Label96)
        Me.GroupBox15.Controls.Add(Me.Label97)
        Me.GroupBox15.Controls.Add(Me.Label98)
        Me.GroupBox15.Controls.Add(Me.Label99)
        Me.GroupBox15.Controls.Add(Me.Label100)
        Me.GroupBox15.Controls.Add(Me.Label101)
        Me.GroupBox15.Controls.Add(Me.LBDevBaseband)
        Me.GroupBox15.Controls.Add(Me.LBDevMN)
        Me.GroupBox15.Controls.Add(Me.LBDevICCID)
        Me.GroupBox15.Controls.Add(Me.LBDevRegion)
        Me.GroupBox15.Controls.Add(Me.LBDevIMEI)
        Me.GroupBox15.Controls.Add(Me.LBDevColor)
        Me.GroupBox15.Controls.Add(Me.LBDevName)
        Me.GroupBox15.Controls.Add(Me.LBDevBlue)
        Me.GroupBox15.Controls.Add(Me.LBDevWifi)
        Me.GroupBox15.Controls.Add(Me.LBDevSerial)
        Me.GroupBox15.Controls.Add(Me.LBDevBV)
        Me.GroupBox15.Controls.Add(Me.LBDevFV)
        Me.GroupBox15.Controls.Add(Me.LBDevModel)
        Me.GroupBox15.Controls.Add(Me.LBDevDT)
        Me.GroupBox15.Controls.Add(Me.LBDevDC)
        Me.GroupBox15.Controls.Add(Me.LBDevPT)
        Me.GroupBox15.Location = New System.Drawing.Point(15, 61)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(272, 380)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(12, 286)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label70.Size = New System.Drawing.Size(90, 15)
        Me.Label70.TabIndex = 189
        Me.Label70.Text = "Sim Status"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBDevSimStatus
        '
        Me.LBDevSimStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevSimStatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevSimStatus.ForeColor = System.Drawing.Color.Blue
        Me.LBDevSimStatus.Location = New System.Drawing.Point(108, 286)
        Me.LBDevSimStatus.Name = "LBDevSimStatus"
        Me.LBDevSimStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevSimStatus.Size = New System.Drawing.Size(150, 15)
        Me.LBDevSimStatus.TabIndex = 188
        Me.LBDevSimStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBiCast
        '
        Me.LBiCast.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBiCast.ForeColor = System.Drawing.Color.Red
        Me.LBiCast.Location = New System.Drawing.Point(12, 355)
        Me.LBiCast.Name = "LBiCast"
        Me.LBiCast.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBiCast.Size = New System.Drawing.Size(250, 15)
        Me.LBiCast.TabIndex = 187
        Me.LBiCast.Text = "Device is not connected"
        Me.LBiCast.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButiCast
        '
        Me.ButiCast.Location = New System.Drawing.Point(12, 326)
        Me.ButiCast.Name = "ButiCast"
        Me.ButiCast.Size = New System.Drawing.Size(246, 25)
        Me.ButiCast.TabIndex = 186
        Me.ButiCast.Text = "Read Info"
        Me.ButiCast.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(12, 304)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label86.Size = New System.Drawing.Size(90, 15)
        Me.Label86.TabIndex = 185
        Me.Label86.Text = "Baseband"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(12, 268)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label87.Size = New System.Drawing.Size(90, 15)
        Me.Label87.TabIndex = 184
        Me.Label87.Text = "Mobile Number"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(12, 196)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label88.Size = New System.Drawing.Size(90, 15)
        Me.Label88.TabIndex = 183
        Me.Label88.Text = "Color"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(12, 250)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label89.Size = New System.Drawing.Size(90, 15)
        Me.Label89.TabIndex = 182
        Me.Label89.Text = "ICCID"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(12, 232)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label90.Size = New System.Drawing.Size(90, 15)
        Me.Label90.TabIndex = 181
        Me.Label90.Text = "Region"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(12, 214)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label91.Size = New System.Drawing.Size(90, 15)
        Me.Label91.TabIndex = 180
        Me.Label91.Text = "IMEI"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(12, 16)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label92.Size = New System.Drawing.Size(90, 15)
        Me.Label92.TabIndex = 179
        Me.Label92.Text = "Name"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(12, 178)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label93.Size = New System.Drawing.Size(90, 15)
        Me.Label93.TabIndex = 178
        Me.Label93.Text = "Bluetooth"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(12, 160)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label94.Size = New System.Drawing.Size(90, 15)
        Me.Label94.TabIndex = 177
        Me.Label94.Text = "WIFI"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(12, 142)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label95.Size = New System.Drawing.Size(90, 15)
        Me.Label95.TabIndex = 176
        Me.Label95.Text = "Serial"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(12, 106)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label96.Size = New System.Drawing.Size(90, 15)
        Me.Label96.TabIndex = 175
        Me.Label96.Text = "Build Version"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(12, 124)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label97.Size = New System.Drawing.Size(90, 15)
        Me.Label97.TabIndex = 174
        Me.Label97.Text = "Firmware Version"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(12, 88)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label98.Size = New System.Drawing.Size(90, 15)
        Me.Label98.TabIndex = 173
        Me.Label98.Text = "Model"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(12, 70)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label99.Size = New System.Drawing.Size(90, 15)
        Me.Label99.TabIndex = 172
        Me.Label99.Text = "Device Type"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(12, 52)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label100.Size = New System.Drawing.Size(90, 15)
        Me.Label100.TabIndex = 171
        Me.Label100.Text = "Device Class"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(12, 34)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label101.Size = New System.Drawing.Size(90, 15)
        Me.Label101.TabIndex = 170
        Me.Label101.Text = "Product Type"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBDevBaseband
        '
        Me.LBDevBaseband.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevBaseband.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevBaseband.ForeColor = System.Drawing.Color.Blue
        Me.LBDevBaseband.Location = New System.Drawing.Point(108, 304)
        Me.LBDevBaseband.Name = "LBDevBaseband"
        Me.LBDevBaseband.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevBaseband.Size = New System.Drawing.Size(150, 15)
        Me.LBDevBaseband.TabIndex = 169
        Me.LBDevBaseband.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevMN
        '
        Me.LBDevMN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevMN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevMN.ForeColor = System.Drawing.Color.Blue
        Me.LBDevMN.Location = New System.Drawing.Point(108, 268)
        Me.LBDevMN.Name = "LBDevMN"
        Me.LBDevMN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevMN.Size = New System.Drawing.Size(150, 15)
        Me.LBDevMN.TabIndex = 168
        Me.LBDevMN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevICCID
        '
        Me.LBDevICCID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevICCID.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevICCID.ForeColor = System.Drawing.Color.Blue
        Me.LBDevICCID.Location = New System.Drawing.Point(108, 250)
        Me.LBDevICCID.Name = "LBDevICCID"
        Me.LBDevICCID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevICCID.Size = New System.Drawing.Size(150, 15)
        Me.LBDevICCID.TabIndex = 167
        Me.LBDevICCID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevRegion
        '
        Me.LBDevRegion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevRegion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevRegion.ForeColor = System.Drawing.Color.Blue
        Me.LBDevRegion.Location = New System.Drawing.Point(108, 232)
        Me.LBDevRegion.Name = "LBDevRegion"
        Me.LBDevRegion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevRegion.Size = New System.Drawing.Size(150, 15)
        Me.LBDevRegion.TabIndex = 166
        Me.LBDevRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevIMEI
        '
        Me.LBDevIMEI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevIMEI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevIMEI.ForeColor = System.Drawing.Color.Blue
        Me.LBDevIMEI.Location = New System.Drawing.Point(108, 214)
        Me.LBDevIMEI.Name = "LBDevIMEI"
        Me.LBDevIMEI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevIMEI.Size = New System.Drawing.Size(150, 15)
        Me.LBDevIMEI.TabIndex = 165
        Me.LBDevIMEI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevColor
        '
        Me.LBDevColor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevColor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevColor.ForeColor = System.Drawing.Color.Blue
        Me.LBDevColor.Location = New System.Drawing.Point(108, 196)
        Me.LBDevColor.Name = "LBDevColor"
        Me.LBDevColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevColor.Size = New System.Drawing.Size(150, 15)
        Me.LBDevColor.TabIndex = 164
        Me.LBDevColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevName
        '
        Me.LBDevName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevName.ForeColor = System.Drawing.Color.Blue
        Me.LBDevName.Location = New System.Drawing.Point(108, 16)
        Me.LBDevName.Name = "LBDevName"
        Me.LBDevName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevName.Size = New System.Drawing.Size(150, 15)
        Me.LBDevName.TabIndex = 163
        Me.LBDevName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevBlue
        '
        Me.LBDevBlue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevBlue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevBlue.ForeColor = System.Drawing.Color.Blue
        Me.LBDevBlue.Location = New System.Drawing.Point(108, 178)
        Me.LBDevBlue.Name = "LBDevBlue"
        Me.LBDevBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevBlue.Size = New System.Drawing.Size(150, 15)
        Me.LBDevBlue.TabIndex = 162
        Me.LBDevBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevWifi
        '
        Me.LBDevWifi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevWifi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevWifi.ForeColor = System.Drawing.Color.Blue
        Me.LBDevWifi.Location = New System.Drawing.Point(108, 160)
        Me.LBDevWifi.Name = "LBDevWifi"
        Me.LBDevWifi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevWifi.Size = New System.Drawing.Size(150, 15)
        Me.LBDevWifi.TabIndex = 161
        Me.LBDevWifi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevSerial
        '
        Me.LBDevSerial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevSerial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevSerial.ForeColor = System.Drawing.Color.Blue
        Me.LBDevSerial.Location = New System.Drawing.Point(108, 142)
        Me.LBDevSerial.Name = "LBDevSerial"
        Me.LBDevSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevSerial.Size = New System.Drawing.Size(150, 15)
        Me.LBDevSerial.TabIndex = 160
        Me.LBDevSerial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevBV
        '
        Me.LBDevBV.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevBV.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevBV.ForeColor = System.Drawing.Color.Blue
        Me.LBDevBV.Location = New System.Drawing.Point(108, 106)
        Me.LBDevBV.Name = "LBDevBV"
        Me.LBDevBV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevBV.Size = New System.Drawing.Size(150, 15)
        Me.LBDevBV.TabIndex = 159
        Me.LBDevBV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevFV
        '
        Me.LBDevFV.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevFV.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevFV.ForeColor = System.Drawing.Color.Blue
        Me.LBDevFV.Location = New System.Drawing.Point(108, 124)
        Me.LBDevFV.Name = "LBDevFV"
        Me.LBDevFV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevFV.Size = New System.Drawing.Size(150, 15)
        Me.LBDevFV.TabIndex = 158
        Me.LBDevFV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevModel
        '
        Me.LBDevModel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevModel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevModel.ForeColor = System.Drawing.Color.Blue
        Me.LBDevModel.Location = New System.Drawing.Point(108, 88)
        Me.LBDevModel.Name = "LBDevModel"
        Me.LBDevModel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevModel.Size = New System.Drawing.Size(150, 15)
        Me.LBDevModel.TabIndex = 157
        Me.LBDevModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevDT
        '
        Me.LBDevDT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevDT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevDT.ForeColor = System.Drawing.Color.Blue
        Me.LBDevDT.Location = New System.Drawing.Point(108, 70)
        Me.LBDevDT.Name = "LBDevDT"
        Me.LBDevDT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevDT.Size = New System.Drawing.Size(150, 15)
        Me.LBDevDT.TabIndex = 156
        Me.LBDevDT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevDC
        '
        Me.LBDevDC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevDC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevDC.ForeColor = System.Drawing.Color.Blue
        Me.LBDevDC.Location = New System.Drawing.Point(108, 52)
        Me.LBDevDC.Name = "LBDevDC"
        Me.LBDevDC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevDC.Size = New System.Drawing.Size(150, 15)
        Me.LBDevDC.TabIndex = 155
        Me.LBDevDC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBDevPT
        '
        Me.LBDevPT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LBDevPT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LBDevPT.ForeColor = System.Drawing.Color.Blue
        Me.LBDevPT.Location = New System.Drawing.Point(108, 34)
        Me.LBDevPT.Name = "LBDevPT"
        Me.LBDevPT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBDevPT.Size = New System.Drawing.Size(150, 15)
        Me.LBDevPT.TabIndex = 154
        Me.LBDevPT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(57, 464)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(30, 13)
        Me.Label71.TabIndex = 126
        Me.Label71.Text = "iCast"
        '
        'ButtoniCast
        '
        Me.ButtoniCast.AutoSize = True
        Me.ButtoniCast.BackColor = System.Drawing.Color.Transparent
        Me.ButtoniCast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtoniCast.FlatAppearance.BorderSize = 0
        Me.ButtoniCast.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtoniCast.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtoniCast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtoniCast.Image = CType(resources.GetObject("ButtoniCast.Image"), System.Drawing.Image)
        Me.ButtoniCast.Location = New System.Drawing.Point(41, 403)
        Me.ButtoniCast.Name = "ButtoniCast"
        Me.ButtoniCast.Size = New System.Drawing.Size(61, 61)
        Me.ButtoniCast.TabIndex = 125
        Me.ButtoniCast.UseVisualStyleBackColor = False
        '
        'PaneliCarrier
        '
        Me.PaneliCarrier.BackColor = System.Drawing.Color.White
        Me.PaneliCarrier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PaneliCarrier.Controls.Add(Me.GroupCheckImei)
        Me.PaneliCarrier.Controls.Add(Me.PBiCarrierLoading)
        Me.PaneliCarrier.ForeColor = System.Drawing.Color.Black
        Me.PaneliCarrier.Location = New System.Drawing.Point(574, 118)
        Me.PaneliCarrier.Name = "PaneliCarrier"
        Me.PaneliCarrier.Size = New System.Drawing.Size(18, 18)
        Me.PaneliCarrier.TabIndex = 127
        Me.PaneliCarrier.Visible = False
        '
        'GroupCheckImei
        '
        Me.GroupCheckImei.Controls.Add(Me.Labeljedi)
        Me.GroupCheckImei.Controls.Add(Me.CheckApiAutoinfo)
        Me.GroupCheckImei.Controls.Add(Me.Label78)
        Me.GroupCheckImei.Controls.Add(Me.Label76)
        Me.GroupCheckImei.Controls.Add(Me.RTBoxInfo)
        Me.GroupCheckImei.Controls.Add(Me.Label72)
        Me.GroupCheckImei.Controls.Add(Me.ButtonCheckImei)
        Me.GroupCheckImei.Controls.Add(Me.TxtApiImei)
        Me.GroupCheckImei.Location = New System.Drawing.Point(11, 16)
        Me.GroupCheckImei.Name = "GroupCheckImei"
        Me.GroupCheckImei.Size = New System.Drawing.Size(279, 393)
        Me.GroupCheckImei.TabIndex = 9
        Me.GroupCheckImei.TabStop = False
        '
        'Labeljedi
        '
        Me.Labeljedi.AutoSize = True
        Me.Labeljedi.ForeColor = System.Drawing.Color.DimGray
        Me.Labeljedi.Location = New System.Drawing.Point(7, 369)
        Me.Labeljedi.Name = "Labeljedi"
        Me.Labeljedi.Size = New System.Drawing.Size(178, 13)
        Me.Labeljedi.TabIndex = 16
        Me.Labeljedi.Text = "Thanks to Sam Doe and Lee Roe"
        '
        'CheckApiAutoinfo
        '
        Me.CheckApiAutoinfo.AutoSize = True
        Me.CheckApiAutoinfo.Location = New System.Drawing.Point(254, 86)
        Me.CheckApiAutoinfo.Name = "CheckApiAutoinfo"
        Me.CheckApiAutoinfo.Size = New System.Drawing.Size(15, 14)
        Me.CheckApiAutoinfo.TabIndex = 15
        Me.CheckApiAutoinfo.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(25, 86)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(227, 13)
        Me.Label78.TabIndex = 13
        Me.Label78.Text = "Check this to get the imei of connected device"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Red
        Me.Label76.Location = New System.Drawing.Point(70, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(138, 20)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "iCarrier Checker"
        '
        'RTBoxInfo
        '
        Me.RTBoxInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RTBoxInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTBoxInfo.ForeColor = System.Drawing.Color.Blue
        Me.RTBoxInfo.Location = New System.Drawing.Point(10, 103)
        Me.RTBoxInfo.Name = "RTBoxInfo"
        Me.RTBoxInfo.ReadOnly = True
        Me.RTBoxInfo.Size = New System.Drawing.Size(258, 262)
        Me.RTBoxInfo.TabIndex = 8
        Me.RTBoxInfo.Text = ""
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(8, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(101, 13)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "iPhone or iPad IMEI"
        '
        'ButtonCheckImei
        '
        Me.ButtonCheckImei.Enabled = False
        Me.ButtonCheckImei.Location = New System.Drawing.Point(199, 59)
        Me.ButtonCheckImei.Name = "ButtonCheckImei"
        Me.ButtonCheckImei.Size = New System.Drawing.Size(69, 23)
        Me.ButtonCheckImei.TabIndex = 5
        Me.ButtonCheckImei.Text = "Get Info"
        Me.ButtonCheckImei.UseVisualStyleBackColor = True
        '
        'TxtApiImei
        '
        Me.TxtApiImei.Location = New System.Drawing.Point(11, 62)
        Me.TxtApiImei.MaxLength = 15
        Me.TxtApiImei.Name = "TxtApiImei"
        Me.TxtApiImei.Size = New System.Drawing.Size(181, 20)
        Me.TxtApiImei.TabIndex = 4
        '
        'PBiCarrierLoading
        '
        Me.PBiCarrierLoading.InitialImage = Nothing
        Me.PBiCarrierLoading.Location = New System.Drawing.Point(133, 413)
        Me.PBiCarrierLoading.Name = "PBiCarrierLoading"
        Me.PBiCarrierLoading.Size = New System.Drawing.Size(32, 32)
        Me.PBiCarrierLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBiCarrierLoading.TabIndex = 17
        Me.PBiCarrierLoading.TabStop = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(123, 464)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(39, 13)
        Me.Label77.TabIndex = 129
        Me.Label77.Text = "iCarrier"
        '
        'ButiCarrier
        '
        Me.ButiCarrier.AutoSize = True
        Me.ButiCarrier.BackColor = System.Drawing.Color.Transparent
        Me.ButiCarrier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButiCarrier.FlatAppearance.BorderSize = 0
        Me.ButiCarrier.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButiCarrier.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButiCarrier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButiCarrier.Image = CType(resources.GetObject("ButiCarrier.Image"), System.Drawing.Image)
        Me.ButiCarrier.Location = New System.Drawing.Point(112, 402)
        Me.ButiCarrier.Name = "ButiCarrier"
        Me.ButiCarrier.Size = New System.Drawing.Size(61, 61)
        Me.ButiCarrier.TabIndex = 128
        Me.ButiCarrier.UseVisualStyleBackColor = False
        '
        'PanelNowifiMain
        '
        Me.PanelNowifiMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelNowifiMain.Controls.Add(Me.PanelNowifi)
        Me.PanelNowifiMain.Controls.Add(Me.ButReboot)
        Me.PanelNowifiMain.Location = New System.Drawing.Point(623, 41)
        Me.PanelNowifiMain.Name = "PanelNowifiMain"
        Me.PanelNowifiMain.Size = New System.Drawing.Size(11, 87)
        Me.PanelNowifiMain.TabIndex = 130
        Me.PanelNowifiMain.Visible = False
        '
        'PanelNowifi
        '
        Me.PanelNowifi.AutoScroll = True
        Me.PanelNowifi.BackColor = System.Drawing.Color.Black
        Me.PanelNowifi.Controls.Add(Me.ButInstallous5)
        Me.PanelNowifi.Controls.Add(Me.ButAppsync51)
        Me.PanelNowifi.Controls.Add(Me.butRacoon)
        Me.PanelNowifi.Controls.Add(Me.ButWifiBoos)
        Me.PanelNowifi.Controls.Add(Me.ButCallDel)
        Me.PanelNowifi.Controls.Add(Me.ButiShit)
        Me.PanelNowifi.Controls.Add(Me.ButtonSAM)
        Me.PanelNowifi.Controls.Add(Me.ButtonUltaFixer)
        Me.PanelNowifi.Controls.Add(Me.Label38)
        Me.PanelNowifi.Controls.Add(Me.ButtonCydiaClean)
        Me.PanelNowifi.Controls.Add(Me.ButBarrel)
        Me.PanelNowifi.Controls.Add(Me.ButCorona)
        Me.PanelNowifi.Controls.Add(Me.ButWinterBoard)
        Me.PanelNowifi.Controls.Add(Me.ButAndroid)
        Me.PanelNowifi.Controls.Add(Me.ButDreamBoard)
        Me.PanelNowifi.Controls.Add(Me.ButiBlueNova)
        Me.PanelNowifi.Controls.Add(Me.ButMXTube)
        Me.PanelNowifi.Controls.Add(Me.Button4)
        Me.PanelNowifi.Controls.Add(Me.ButInstallous3)
        Me.PanelNowifi.Controls.Add(Me.ButCycorder)
        Me.PanelNowifi.Controls.Add(Me.ButUltraSn0w)
        Me.PanelNowifi.Controls.Add(Me.butActivator)
        Me.PanelNowifi.Controls.Add(Me.ButSbs)
        Me.PanelNowifi.Controls.Add(Me.ButInstallous4)
        Me.PanelNowifi.Controls.Add(Me.Label2)
        Me.PanelNowifi.Controls.Add(Me.Label1)
        Me.PanelNowifi.Controls.Add(Me.ButAppsync50)
        Me.PanelNowifi.Controls.Add(Me.butAppsync31)
        Me.PanelNowifi.Controls.Add(Me.butAppsync43)
        Me.PanelNowifi.Controls.Add(Me.butAppsync42)
        Me.PanelNowifi.Controls.Add(Me.butAppsync41)
        Me.PanelNowifi.Controls.Add(Me.butAppsync40)
        Me.PanelNowifi.Controls.Add(Me.butAppsync32)
        Me.PanelNowifi.Location = New System.Drawing.Point(0, 0)
        Me.PanelNowifi.Name = "PanelNowifi"
        Me.PanelNowifi.Size = New System.Drawing.Size(301, 414)
        Me.PanelNowifi.TabIndex = 35
        '
        'ButInstallous5
        '
        Me.ButInstallous5.AutoSize = True
        Me.ButInstallous5.BackColor = System.Drawing.Color.White
        Me.ButInstallous5.FlatAppearance.BorderSize = 0
        Me.ButInstallous5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButInstallous5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButInstallous5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButInstallous5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButInstallous5.ForeColor = System.Drawing.Color.Navy
        Me.ButInstallous5.Location = New System.Drawing.Point(9, 332)
        Me.ButInstallous5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButInstallous5.Name = "ButInstallous5"
        Me.ButInstallous5.Size = New System.Drawing.Size(269, 24)
        Me.ButInstallous5.TabIndex = 47
        Me.ButInstallous5.Text = "Installous 5"
        Me.ButInstallous5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButInstallous5.UseVisualStyleBackColor = False
        '
        'ButAppsync51
        '
        Me.ButAppsync51.AutoSize = True
        Me.ButAppsync51.BackColor = System.Drawing.Color.White
        Me.ButAppsync51.FlatAppearance.BorderSize = 0
        Me.ButAppsync51.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAppsync51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButAppsync51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAppsync51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButAppsync51.ForeColor = System.Drawing.Color.Navy
        Me.ButAppsync51.Location = New System.Drawing.Point(9, 232)
        Me.ButAppsync51.Margin = New System.Windows.Forms.Padding(0)
        Me.ButAppsync51.Name = "ButAppsync51"
        Me.ButAppsync51.Size = New System.Drawing.Size(269, 24)
        Me.ButAppsync51.TabIndex = 46
        Me.ButAppsync51.Text = "Appsync 5.1.X"
        Me.ButAppsync51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButAppsync51.UseVisualStyleBackColor = False
        '
        'butRacoon
        '
        Me.butRacoon.AutoSize = True
        Me.butRacoon.BackColor = System.Drawing.Color.White
        Me.butRacoon.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.butRacoon.FlatAppearance.BorderSize = 0
        Me.butRacoon.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butRacoon.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butRacoon.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butRacoon.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butRacoon.ForeColor = System.Drawing.Color.Navy
        Me.butRacoon.Location = New System.Drawing.Point(10, 758)
        Me.butRacoon.Margin = New System.Windows.Forms.Padding(0)
        Me.butRacoon.Name = "butRacoon"
        Me.butRacoon.Size = New System.Drawing.Size(269, 24)
        Me.butRacoon.TabIndex = 45
        Me.butRacoon.Text = "Rocky Racoon Untethered iOS 5.1.1"
        Me.butRacoon.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butRacoon.UseVisualStyleBackColor = False
        '
        'ButWifiBoos
        '
        Me.ButWifiBoos.AutoSize = True
        Me.ButWifiBoos.BackColor = System.Drawing.Color.White
        Me.ButWifiBoos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButWifiBoos.FlatAppearance.BorderSize = 0
        Me.ButWifiBoos.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButWifiBoos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButWifiBoos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButWifiBoos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButWifiBoos.ForeColor = System.Drawing.Color.Navy
        Me.ButWifiBoos.Location = New System.Drawing.Point(10, 736)
        Me.ButWifiBoos.Margin = New System.Windows.Forms.Padding(0)
        Me.ButWifiBoos.Name = "ButWifiBoos"
        Me.ButWifiBoos.Size = New System.Drawing.Size(269, 24)
        Me.ButWifiBoos.TabIndex = 44
        Me.ButWifiBoos.Text = "WIFI Booster iOS4 - iOS5"
        Me.ButWifiBoos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButWifiBoos.UseVisualStyleBackColor = False
        '
        'ButCallDel
        '
        Me.ButCallDel.AutoSize = True
        Me.ButCallDel.BackColor = System.Drawing.Color.White
        Me.ButCallDel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButCallDel.FlatAppearance.BorderSize = 0
        Me.ButCallDel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButCallDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButCallDel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButCallDel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButCallDel.ForeColor = System.Drawing.Color.Navy
        Me.ButCallDel.Location = New System.Drawing.Point(10, 712)
        Me.ButCallDel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButCallDel.Name = "ButCallDel"
        Me.ButCallDel.Size = New System.Drawing.Size(269, 24)
        Me.ButCallDel.TabIndex = 43
        Me.ButCallDel.Text = "Call Delete iOS4 - iOS5"
        Me.ButCallDel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButCallDel.UseVisualStyleBackColor = False
        '
        'ButiShit
        '
        Me.ButiShit.AutoSize = True
        Me.ButiShit.BackColor = System.Drawing.Color.White
        Me.ButiShit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButiShit.FlatAppearance.BorderSize = 0
        Me.ButiShit.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButiShit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButiShit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButiShit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButiShit.ForeColor = System.Drawing.Color.Navy
        Me.ButiShit.Location = New System.Drawing.Point(10, 688)
        Me.ButiShit.Margin = New System.Windows.Forms.Padding(0)
        Me.ButiShit.Name = "ButiShit"
        Me.ButiShit.Size = New System.Drawing.Size(269, 24)
        Me.ButiShit.TabIndex = 42
        Me.ButiShit.Text = "iSHSHit"
        Me.ButiShit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButiShit.UseVisualStyleBackColor = False
        '
        'ButtonSAM
        '
        Me.ButtonSAM.AutoSize = True
        Me.ButtonSAM.BackColor = System.Drawing.Color.White
        Me.ButtonSAM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonSAM.FlatAppearance.BorderSize = 0
        Me.ButtonSAM.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonSAM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonSAM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonSAM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
