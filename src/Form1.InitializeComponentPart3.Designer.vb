Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'PBLoading
        '
        Me.PBLoading.BackColor = System.Drawing.Color.Transparent
        Me.PBLoading.Location = New System.Drawing.Point(113, 350)
        Me.PBLoading.Name = "PBLoading"
        Me.PBLoading.Size = New System.Drawing.Size(32, 32)
        Me.PBLoading.TabIndex = 201
        Me.PBLoading.TabStop = False
        '
        'LabelJBiStat
        '
        Me.LabelJBiStat.BackColor = System.Drawing.Color.Transparent
        Me.LabelJBiStat.ForeColor = System.Drawing.Color.Cyan
        Me.LabelJBiStat.Location = New System.Drawing.Point(10, 332)
        Me.LabelJBiStat.Name = "LabelJBiStat"
        Me.LabelJBiStat.Size = New System.Drawing.Size(239, 13)
        Me.LabelJBiStat.TabIndex = 202
        Me.LabelJBiStat.Text = ""
        '
        'CheckBoxAuto
        '
        Me.CheckBoxAuto.AutoSize = True
        Me.CheckBoxAuto.Enabled = False
        Me.CheckBoxAuto.ForeColor = System.Drawing.Color.Yellow
        Me.CheckBoxAuto.Location = New System.Drawing.Point(10, 137)
        Me.CheckBoxAuto.Name = "CheckBoxAuto"
        Me.CheckBoxAuto.Size = New System.Drawing.Size(87, 17)
        Me.CheckBoxAuto.TabIndex = 203
        Me.CheckBoxAuto.Text = "Auto iDentify"
        Me.CheckBoxAuto.UseVisualStyleBackColor = True
        '
        'RtbJb
        '
        Me.RtbJb.BackColor = System.Drawing.Color.Black
        Me.RtbJb.ForeColor = System.Drawing.Color.White
        Me.RtbJb.Location = New System.Drawing.Point(10, 176)
        Me.RtbJb.Name = "RtbJb"
        Me.RtbJb.ReadOnly = True
        Me.RtbJb.Size = New System.Drawing.Size(239, 150)
        Me.RtbJb.TabIndex = 204
        Me.RtbJb.Text = ""
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(10, 160)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 13)
        Me.Label45.TabIndex = 205
        Me.Label45.Text = "Jailbreak Tool"
        '
        'LBDevice
        '
        Me.LBDevice.Enabled = False
        Me.LBDevice.FormattingEnabled = True
        Me.LBDevice.Location = New System.Drawing.Point(10, 36)
        Me.LBDevice.Name = "LBDevice"
        Me.LBDevice.Size = New System.Drawing.Size(78, 95)
        Me.LBDevice.TabIndex = 206
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(10, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 13)
        Me.Label42.TabIndex = 207
        Me.Label42.Text = "Device"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(180, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(42, 13)
        Me.Label44.TabIndex = 208
        Me.Label44.Text = "Version"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(95, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(36, 13)
        Me.Label43.TabIndex = 209
        Me.Label43.Text = "Model"
        '
        'LBModel
        '
        Me.LBModel.Enabled = False
        Me.LBModel.FormattingEnabled = True
        Me.LBModel.Location = New System.Drawing.Point(95, 36)
        Me.LBModel.Name = "LBModel"
        Me.LBModel.Size = New System.Drawing.Size(78, 95)
        Me.LBModel.TabIndex = 210
        '
        'LBVersion
        '
        Me.LBVersion.Enabled = False
        Me.LBVersion.FormattingEnabled = True
        Me.LBVersion.Location = New System.Drawing.Point(180, 36)
        Me.LBVersion.Name = "LBVersion"
        Me.LBVersion.Size = New System.Drawing.Size(69, 95)
        Me.LBVersion.TabIndex = 211
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(438, 615)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(72, 26)
        Me.Button8.TabIndex = 212
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(270, 296)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 213
        Me.Label46.Text = "iPot"
        '
        'ButtonJTI
        '
        Me.ButtonJTI.AutoSize = True
        Me.ButtonJTI.BackColor = System.Drawing.Color.Transparent
        Me.ButtonJTI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonJTI.FlatAppearance.BorderSize = 0
        Me.ButtonJTI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonJTI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonJTI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonJTI.Image = CType(resources.GetObject("ButtonJTI.Image"), System.Drawing.Image)
        Me.ButtonJTI.Location = New System.Drawing.Point(255, 238)
        Me.ButtonJTI.Name = "ButtonJTI"
        Me.ButtonJTI.Size = New System.Drawing.Size(61, 61)
        Me.ButtonJTI.TabIndex = 214
        Me.ButtonJTI.UseVisualStyleBackColor = False
        '
        'LabelAutoDevice
        '
        Me.LabelAutoDevice.BackColor = System.Drawing.Color.White
        Me.LabelAutoDevice.ForeColor = System.Drawing.Color.Black
        Me.LabelAutoDevice.Location = New System.Drawing.Point(362, 30)
        Me.LabelAutoDevice.Name = "LabelAutoDevice"
        Me.LabelAutoDevice.Size = New System.Drawing.Size(80, 13)
        Me.LabelAutoDevice.TabIndex = 215
        '
        'LabelAutoModel
        '
        Me.LabelAutoModel.BackColor = System.Drawing.Color.White
        Me.LabelAutoModel.ForeColor = System.Drawing.Color.Black
        Me.LabelAutoModel.Location = New System.Drawing.Point(362, 50)
        Me.LabelAutoModel.Name = "LabelAutoModel"
        Me.LabelAutoModel.Size = New System.Drawing.Size(80, 13)
        Me.LabelAutoModel.TabIndex = 216
        '
        'LabelAutoVersion
        '
        Me.LabelAutoVersion.BackColor = System.Drawing.Color.White
        Me.LabelAutoVersion.ForeColor = System.Drawing.Color.Black
        Me.LabelAutoVersion.Location = New System.Drawing.Point(362, 70)
        Me.LabelAutoVersion.Name = "LabelAutoVersion"
        Me.LabelAutoVersion.Size = New System.Drawing.Size(80, 13)
        Me.LabelAutoVersion.TabIndex = 217
        '
        'TimerExit
        '
        Me.TimerExit.Interval = 1000
        '
        'PanelLS
        '
        Me.PanelLS.BackColor = System.Drawing.Color.Black
        Me.PanelLS.Controls.Add(Me.WBads)
        Me.PanelLS.Controls.Add(Me.Label26)
        Me.PanelLS.Controls.Add(Me.Label27)
        Me.PanelLS.Controls.Add(Me.LabelLockDate)
        Me.PanelLS.Controls.Add(Me.LabelBigTime)
        Me.PanelLS.Controls.Add(Me.PictureBoxLSlide)
        Me.PanelLS.Location = New System.Drawing.Point(603, 5)
        Me.PanelLS.Name = "PanelLS"
        Me.PanelLS.Size = New System.Drawing.Size(10, 14)
        Me.PanelLS.TabIndex = 218
        Me.PanelLS.Visible = False
        '
        'WBads
        '
        Me.WBads.Location = New System.Drawing.Point(0, 150)
        Me.WBads.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WBads.Name = "WBads"
        Me.WBads.ScriptErrorsSuppressed = True
        Me.WBads.ScrollBarsEnabled = False
        Me.WBads.Size = New System.Drawing.Size(301, 200)
        Me.WBads.TabIndex = 219
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(21, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 14)
        Me.Label26.TabIndex = 220
        Me.Label26.Text = "iPhoneTalvaria 4N"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(100, 401)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 16)
        Me.Label27.TabIndex = 221
        Me.Label27.Text = "Slide to unlock"
        '
        'LabelLockDate
        '
        Me.LabelLockDate.BackColor = System.Drawing.Color.Transparent
        Me.LabelLockDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLockDate.ForeColor = System.Drawing.Color.White
        Me.LabelLockDate.Location = New System.Drawing.Point(0, 105)
        Me.LabelLockDate.Name = "LabelLockDate"
        Me.LabelLockDate.Size = New System.Drawing.Size(301, 20)
        Me.LabelLockDate.TabIndex = 222
        Me.LabelLockDate.Text = "date"
        Me.LabelLockDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBigTime
        '
        Me.LabelBigTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelBigTime.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBigTime.ForeColor = System.Drawing.Color.White
        Me.LabelBigTime.Location = New System.Drawing.Point(0, 40)
        Me.LabelBigTime.Name = "LabelBigTime"
        Me.LabelBigTime.Size = New System.Drawing.Size(301, 60)
        Me.LabelBigTime.TabIndex = 223
        Me.LabelBigTime.Text = "time"
        Me.LabelBigTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxLSlide
        '
        Me.PictureBoxLSlide.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLSlide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxLSlide.Image = CType(resources.GetObject("PictureBoxLSlide.Image"), System.Drawing.Image)
        Me.PictureBoxLSlide.Location = New System.Drawing.Point(16, 388)
        Me.PictureBoxLSlide.Name = "PictureBoxLSlide"
        Me.PictureBoxLSlide.Size = New System.Drawing.Size(67, 43)
        Me.PictureBoxLSlide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxLSlide.TabIndex = 224
        Me.PictureBoxLSlide.TabStop = False
        '
        'PanelUtility
        '
        Me.PanelUtility.BackColor = System.Drawing.Color.Black
        Me.PanelUtility.Controls.Add(Me.GroupBox14)
        Me.PanelUtility.Controls.Add(Me.Label47)
        Me.PanelUtility.Controls.Add(Me.LabelRemoveStat)
        Me.PanelUtility.Controls.Add(Me.GroupBox10)
        Me.PanelUtility.Controls.Add(Me.GroupBox9)
        Me.PanelUtility.Location = New System.Drawing.Point(603, 25)
        Me.PanelUtility.Name = "PanelUtility"
        Me.PanelUtility.Size = New System.Drawing.Size(10, 14)
        Me.PanelUtility.TabIndex = 225
        Me.PanelUtility.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label67)
        Me.GroupBox14.Controls.Add(Me.ButtonFixSafeMode)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox14.Location = New System.Drawing.Point(12, 262)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(277, 90)
        Me.GroupBox14.TabIndex = 226
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Safe Mode"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(12, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(253, 30)
        Me.Label67.TabIndex = 227
        Me.Label67.Text = "Removes the SpringBoard caches that keep the device starting in Safe Mode."
        '
        'ButtonFixSafeMode
        '
        Me.ButtonFixSafeMode.BackColor = System.Drawing.Color.White
        Me.ButtonFixSafeMode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFixSafeMode.ForeColor = System.Drawing.Color.Navy
        Me.ButtonFixSafeMode.Location = New System.Drawing.Point(12, 55)
        Me.ButtonFixSafeMode.Name = "ButtonFixSafeMode"
        Me.ButtonFixSafeMode.Size = New System.Drawing.Size(253, 24)
        Me.ButtonFixSafeMode.TabIndex = 228
        Me.ButtonFixSafeMode.Text = "Fix Safe Mode"
        Me.ButtonFixSafeMode.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Yellow
        Me.Label47.Location = New System.Drawing.Point(0, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(301, 20)
        Me.Label47.TabIndex = 229
        Me.Label47.Text = "Utilities"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRemoveStat
        '
        Me.LabelRemoveStat.BackColor = System.Drawing.Color.Transparent
        Me.LabelRemoveStat.ForeColor = System.Drawing.Color.Lime
        Me.LabelRemoveStat.Location = New System.Drawing.Point(12, 360)
        Me.LabelRemoveStat.Name = "LabelRemoveStat"
        Me.LabelRemoveStat.Size = New System.Drawing.Size(277, 60)
        Me.LabelRemoveStat.TabIndex = 230
        Me.LabelRemoveStat.Text = ""
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Controls.Add(Me.ButtonRemoveCydia)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox10.Location = New System.Drawing.Point(12, 166)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(277, 90)
        Me.GroupBox10.TabIndex = 231
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Cydia"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(12, 18)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(253, 30)
        Me.Label32.TabIndex = 232
        Me.Label32.Text = "Removes the Cydia app from the device; the jailbreak stays."
        '
        'ButtonRemoveCydia
        '
        Me.ButtonRemoveCydia.BackColor = System.Drawing.Color.White
        Me.ButtonRemoveCydia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemoveCydia.ForeColor = System.Drawing.Color.Navy
        Me.ButtonRemoveCydia.Location = New System.Drawing.Point(12, 55)
        Me.ButtonRemoveCydia.Name = "ButtonRemoveCydia"
        Me.ButtonRemoveCydia.Size = New System.Drawing.Size(253, 24)
        Me.ButtonRemoveCydia.TabIndex = 233
        Me.ButtonRemoveCydia.Text = "Remove Cydia"
        Me.ButtonRemoveCydia.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ButtonSkull)
        Me.GroupBox9.Controls.Add(Me.ButtonRemovePanda)
        Me.GroupBox9.Controls.Add(Me.ButtonRemoveAndroid)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox9.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(277, 120)
        Me.GroupBox9.TabIndex = 234
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Lock Screens"
        '
        'ButtonSkull
        '
        Me.ButtonSkull.BackColor = System.Drawing.Color.White
        Me.ButtonSkull.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSkull.ForeColor = System.Drawing.Color.Navy
        Me.ButtonSkull.Location = New System.Drawing.Point(12, 80)
        Me.ButtonSkull.Name = "ButtonSkull"
        Me.ButtonSkull.Size = New System.Drawing.Size(253, 24)
        Me.ButtonSkull.TabIndex = 235
        Me.ButtonSkull.Text = "Remove Skull Lock"
        Me.ButtonSkull.UseVisualStyleBackColor = False
        '
        'ButtonRemovePanda
        '
        Me.ButtonRemovePanda.BackColor = System.Drawing.Color.White
        Me.ButtonRemovePanda.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemovePanda.ForeColor = System.Drawing.Color.Navy
        Me.ButtonRemovePanda.Location = New System.Drawing.Point(12, 50)
        Me.ButtonRemovePanda.Name = "ButtonRemovePanda"
        Me.ButtonRemovePanda.Size = New System.Drawing.Size(253, 24)
        Me.ButtonRemovePanda.TabIndex = 236
        Me.ButtonRemovePanda.Text = "Remove Panda Lock"
        Me.ButtonRemovePanda.UseVisualStyleBackColor = False
        '
        'ButtonRemoveAndroid
        '
        Me.ButtonRemoveAndroid.BackColor = System.Drawing.Color.White
        Me.ButtonRemoveAndroid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemoveAndroid.ForeColor = System.Drawing.Color.Navy
        Me.ButtonRemoveAndroid.Location = New System.Drawing.Point(12, 20)
        Me.ButtonRemoveAndroid.Name = "ButtonRemoveAndroid"
        Me.ButtonRemoveAndroid.Size = New System.Drawing.Size(253, 24)
        Me.ButtonRemoveAndroid.TabIndex = 237
        Me.ButtonRemoveAndroid.Text = "Remove Android Lock"
        Me.ButtonRemoveAndroid.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(122, 380)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 13)
        Me.Label48.TabIndex = 238
        Me.Label48.Text = "Utilities"
        '
        'ButtonUtil
        '
        Me.ButtonUtil.AutoSize = True
        Me.ButtonUtil.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUtil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUtil.FlatAppearance.BorderSize = 0
        Me.ButtonUtil.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonUtil.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonUtil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUtil.Image = CType(resources.GetObject("ButtonUtil.Image"), System.Drawing.Image)
        Me.ButtonUtil.Location = New System.Drawing.Point(112, 321)
        Me.ButtonUtil.Name = "ButtonUtil"
        Me.ButtonUtil.Size = New System.Drawing.Size(61, 61)
        Me.ButtonUtil.TabIndex = 239
        Me.ButtonUtil.UseVisualStyleBackColor = False
        '
        'PaneliNamo
        '
        Me.PaneliNamo.BackColor = System.Drawing.Color.Black
        Me.PaneliNamo.Controls.Add(Me.GroupBoxiNamo)
        Me.PaneliNamo.Location = New System.Drawing.Point(603, 45)
        Me.PaneliNamo.Name = "PaneliNamo"
        Me.PaneliNamo.Size = New System.Drawing.Size(10, 14)
        Me.PaneliNamo.TabIndex = 240
        Me.PaneliNamo.Visible = False
        '
        'GroupBoxiNamo
        '
        Me.GroupBoxiNamo.Controls.Add(Me.GroupBox12)
        Me.GroupBoxiNamo.Controls.Add(Me.PBloadingiNamo)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelStatus)
        Me.GroupBoxiNamo.Controls.Add(Me.Label49)
        Me.GroupBoxiNamo.Controls.Add(Me.ButtonCheckCarrier)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelLockStatus)
        Me.GroupBoxiNamo.Controls.Add(Me.Label50)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelCarrier)
        Me.GroupBoxiNamo.Controls.Add(Me.Label51)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelCountry)
        Me.GroupBoxiNamo.Controls.Add(Me.Label52)
        Me.GroupBoxiNamo.Controls.Add(Me.LabelStatusx)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelImei)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelModel)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelSerial)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelVersion)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelColor)
        Me.GroupBoxiNamo.Controls.Add(Me.XLabelDeviceType)
        Me.GroupBoxiNamo.Controls.Add(Me.Label53)
        Me.GroupBoxiNamo.Controls.Add(Me.Label54)
        Me.GroupBoxiNamo.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBoxiNamo.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxiNamo.Name = "GroupBoxiNamo"
        Me.GroupBoxiNamo.Size = New System.Drawing.Size(277, 427)
        Me.GroupBoxiNamo.TabIndex = 241
        Me.GroupBoxiNamo.TabStop = False
        Me.GroupBoxiNamo.Text = "iNamo"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label61)
        Me.GroupBox12.Controls.Add(Me.Label60)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Cyan
        Me.GroupBox12.Location = New System.Drawing.Point(12, 330)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(253, 85)
        Me.GroupBox12.TabIndex = 242
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Note"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(8, 50)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(237, 26)
        Me.Label61.TabIndex = 243
        Me.Label61.Text = "Carrier, country and lock status come from the carrier check."
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(8, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(237, 26)
        Me.Label60.TabIndex = 244
        Me.Label60.Text = "The other values are read from the connected device."
        '
        'PBloadingiNamo
        '
        Me.PBloadingiNamo.BackColor = System.Drawing.Color.Transparent
        Me.PBloadingiNamo.Location = New System.Drawing.Point(122, 290)
        Me.PBloadingiNamo.Name = "PBloadingiNamo"
        Me.PBloadingiNamo.Size = New System.Drawing.Size(32, 32)
        Me.PBloadingiNamo.TabIndex = 245
        Me.PBloadingiNamo.TabStop = False
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(8, 160)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(70, 13)
        Me.Label59.TabIndex = 246
        Me.Label59.Text = "Region :"
        '
        'XLabelStatus
        '
        Me.XLabelStatus.BackColor = System.Drawing.Color.Transparent
        Me.XLabelStatus.ForeColor = System.Drawing.Color.Lime
        Me.XLabelStatus.Location = New System.Drawing.Point(12, 270)
        Me.XLabelStatus.Name = "XLabelStatus"
        Me.XLabelStatus.Size = New System.Drawing.Size(253, 13)
        Me.XLabelStatus.TabIndex = 247
        Me.XLabelStatus.Text = ""
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(12, 25)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 13)
        Me.Label49.TabIndex = 248
        Me.Label49.Text = "Device Type :"
        '
        'ButtonCheckCarrier
        '
        Me.ButtonCheckCarrier.BackColor = System.Drawing.Color.White
        Me.ButtonCheckCarrier.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCheckCarrier.ForeColor = System.Drawing.Color.Navy
        Me.ButtonCheckCarrier.Location = New System.Drawing.Point(12, 215)
        Me.ButtonCheckCarrier.Name = "ButtonCheckCarrier"
        Me.ButtonCheckCarrier.Size = New System.Drawing.Size(253, 24)
        Me.ButtonCheckCarrier.TabIndex = 249
        Me.ButtonCheckCarrier.Text = "Check Carrier"
        Me.ButtonCheckCarrier.UseVisualStyleBackColor = False
        '
        'XLabelLockStatus
        '
        Me.XLabelLockStatus.BackColor = System.Drawing.Color.Transparent
        Me.XLabelLockStatus.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelLockStatus.Location = New System.Drawing.Point(110, 185)
        Me.XLabelLockStatus.Name = "XLabelLockStatus"
        Me.XLabelLockStatus.Size = New System.Drawing.Size(155, 13)
        Me.XLabelLockStatus.TabIndex = 250
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(12, 185)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 13)
        Me.Label50.TabIndex = 251
        Me.Label50.Text = "Lock Status :"
        '
        'XLabelCarrier
        '
        Me.XLabelCarrier.BackColor = System.Drawing.Color.Transparent
        Me.XLabelCarrier.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelCarrier.Location = New System.Drawing.Point(110, 165)
        Me.XLabelCarrier.Name = "XLabelCarrier"
        Me.XLabelCarrier.Size = New System.Drawing.Size(155, 13)
        Me.XLabelCarrier.TabIndex = 252
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(12, 165)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(90, 13)
        Me.Label51.TabIndex = 253
        Me.Label51.Text = "Carrier :"
        '
        'XLabelCountry
        '
        Me.XLabelCountry.BackColor = System.Drawing.Color.Transparent
        Me.XLabelCountry.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelCountry.Location = New System.Drawing.Point(110, 145)
        Me.XLabelCountry.Name = "XLabelCountry"
        Me.XLabelCountry.Size = New System.Drawing.Size(155, 13)
        Me.XLabelCountry.TabIndex = 254
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(12, 145)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 13)
        Me.Label52.TabIndex = 255
        Me.Label52.Text = "Country :"
        '
        'LabelStatusx
        '
        Me.LabelStatusx.BackColor = System.Drawing.Color.Transparent
        Me.LabelStatusx.ForeColor = System.Drawing.Color.Lime
        Me.LabelStatusx.Location = New System.Drawing.Point(12, 250)
        Me.LabelStatusx.Name = "LabelStatusx"
        Me.LabelStatusx.Size = New System.Drawing.Size(253, 13)
        Me.LabelStatusx.TabIndex = 256
        Me.LabelStatusx.Text = ""
        '
        'XLabelImei
        '
        Me.XLabelImei.BackColor = System.Drawing.Color.Transparent
        Me.XLabelImei.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelImei.Location = New System.Drawing.Point(110, 105)
        Me.XLabelImei.Name = "XLabelImei"
        Me.XLabelImei.Size = New System.Drawing.Size(155, 13)
        Me.XLabelImei.TabIndex = 257
        '
        'XLabelModel
        '
        Me.XLabelModel.BackColor = System.Drawing.Color.Transparent
        Me.XLabelModel.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelModel.Location = New System.Drawing.Point(110, 125)
        Me.XLabelModel.Name = "XLabelModel"
        Me.XLabelModel.Size = New System.Drawing.Size(155, 13)
        Me.XLabelModel.TabIndex = 258
        '
        'XLabelSerial
        '
        Me.XLabelSerial.BackColor = System.Drawing.Color.Transparent
        Me.XLabelSerial.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelSerial.Location = New System.Drawing.Point(110, 85)
        Me.XLabelSerial.Name = "XLabelSerial"
        Me.XLabelSerial.Size = New System.Drawing.Size(155, 13)
        Me.XLabelSerial.TabIndex = 259
        '
        'XLabelVersion
        '
        Me.XLabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.XLabelVersion.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelVersion.Location = New System.Drawing.Point(110, 65)
        Me.XLabelVersion.Name = "XLabelVersion"
        Me.XLabelVersion.Size = New System.Drawing.Size(155, 13)
        Me.XLabelVersion.TabIndex = 260
        '
        'XLabelColor
        '
        Me.XLabelColor.BackColor = System.Drawing.Color.Transparent
        Me.XLabelColor.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelColor.Location = New System.Drawing.Point(110, 45)
        Me.XLabelColor.Name = "XLabelColor"
        Me.XLabelColor.Size = New System.Drawing.Size(155, 13)
        Me.XLabelColor.TabIndex = 261
        '
        'XLabelDeviceType
        '
        Me.XLabelDeviceType.BackColor = System.Drawing.Color.Transparent
        Me.XLabelDeviceType.ForeColor = System.Drawing.Color.Yellow
        Me.XLabelDeviceType.Location = New System.Drawing.Point(110, 25)
        Me.XLabelDeviceType.Name = "XLabelDeviceType"
        Me.XLabelDeviceType.Size = New System.Drawing.Size(155, 13)
        Me.XLabelDeviceType.TabIndex = 262
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(12, 45)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 73)
        Me.Label53.TabIndex = 263
        Me.Label53.Text = "Color :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Serial :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IMEI :"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(12, 125)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(90, 13)
        Me.Label54.TabIndex = 264
        Me.Label54.Text = "Model :"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(8, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(70, 13)
        Me.Label55.TabIndex = 265
        Me.Label55.Text = "Name :"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(8, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(70, 13)
        Me.Label56.TabIndex = 266
        Me.Label56.Text = "Class :"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(8, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 13)
        Me.Label57.TabIndex = 267
        Me.Label57.Text = "Type :"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(8, 76)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 13)
        Me.Label58.TabIndex = 268
        Me.Label58.Text = "Version :"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceSimStatus)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceIMEI)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceBuildVersion)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceRegion)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceProductType)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDevicePhoneNumber)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceICCID)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceName)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceColor)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceType)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceModem)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceWifi)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceBluetooth)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceClass)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceModel)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceVersion)
        Me.GroupBox11.Controls.Add(Me.OrigLabelDeviceSerial)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.Label56)
        Me.GroupBox11.Controls.Add(Me.Label57)
        Me.GroupBox11.Controls.Add(Me.Label58)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(380, 100)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 370)
        Me.GroupBox11.TabIndex = 269
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Device"
        '
        'OrigLabelDeviceSimStatus
        '
        Me.OrigLabelDeviceSimStatus.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceSimStatus.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceSimStatus.Location = New System.Drawing.Point(80, 16)
        Me.OrigLabelDeviceSimStatus.Name = "OrigLabelDeviceSimStatus"
        Me.OrigLabelDeviceSimStatus.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceSimStatus.TabIndex = 270
        '
        'OrigLabelDeviceIMEI
        '
        Me.OrigLabelDeviceIMEI.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceIMEI.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceIMEI.Location = New System.Drawing.Point(80, 36)
        Me.OrigLabelDeviceIMEI.Name = "OrigLabelDeviceIMEI"
        Me.OrigLabelDeviceIMEI.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceIMEI.TabIndex = 271
        '
        'OrigLabelDeviceBuildVersion
        '
        Me.OrigLabelDeviceBuildVersion.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceBuildVersion.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceBuildVersion.Location = New System.Drawing.Point(80, 56)
        Me.OrigLabelDeviceBuildVersion.Name = "OrigLabelDeviceBuildVersion"
        Me.OrigLabelDeviceBuildVersion.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceBuildVersion.TabIndex = 272
        '
        'OrigLabelDeviceRegion
        '
        Me.OrigLabelDeviceRegion.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceRegion.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceRegion.Location = New System.Drawing.Point(80, 76)
        Me.OrigLabelDeviceRegion.Name = "OrigLabelDeviceRegion"
        Me.OrigLabelDeviceRegion.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceRegion.TabIndex = 273
        '
        'OrigLabelDeviceProductType
        '
        Me.OrigLabelDeviceProductType.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceProductType.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceProductType.Location = New System.Drawing.Point(80, 96)
        Me.OrigLabelDeviceProductType.Name = "OrigLabelDeviceProductType"
        Me.OrigLabelDeviceProductType.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceProductType.TabIndex = 274
        '
        'OrigLabelDevicePhoneNumber
        '
        Me.OrigLabelDevicePhoneNumber.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDevicePhoneNumber.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDevicePhoneNumber.Location = New System.Drawing.Point(80, 116)
        Me.OrigLabelDevicePhoneNumber.Name = "OrigLabelDevicePhoneNumber"
        Me.OrigLabelDevicePhoneNumber.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDevicePhoneNumber.TabIndex = 275
        '
        'OrigLabelDeviceICCID
        '
        Me.OrigLabelDeviceICCID.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceICCID.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceICCID.Location = New System.Drawing.Point(80, 136)
        Me.OrigLabelDeviceICCID.Name = "OrigLabelDeviceICCID"
        Me.OrigLabelDeviceICCID.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceICCID.TabIndex = 276
        '
        'OrigLabelDeviceName
        '
        Me.OrigLabelDeviceName.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceName.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceName.Location = New System.Drawing.Point(80, 156)
        Me.OrigLabelDeviceName.Name = "OrigLabelDeviceName"
        Me.OrigLabelDeviceName.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceName.TabIndex = 277
        '
        'OrigLabelDeviceColor
        '
        Me.OrigLabelDeviceColor.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceColor.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceColor.Location = New System.Drawing.Point(80, 176)
        Me.OrigLabelDeviceColor.Name = "OrigLabelDeviceColor"
        Me.OrigLabelDeviceColor.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceColor.TabIndex = 278
        '
        'OrigLabelDeviceType
        '
        Me.OrigLabelDeviceType.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceType.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceType.Location = New System.Drawing.Point(80, 196)
        Me.OrigLabelDeviceType.Name = "OrigLabelDeviceType"
        Me.OrigLabelDeviceType.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceType.TabIndex = 279
        '
        'OrigLabelDeviceModem
        '
        Me.OrigLabelDeviceModem.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceModem.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceModem.Location = New System.Drawing.Point(80, 216)
        Me.OrigLabelDeviceModem.Name = "OrigLabelDeviceModem"
        Me.OrigLabelDeviceModem.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceModem.TabIndex = 280
        '
        'OrigLabelDeviceWifi
        '
        Me.OrigLabelDeviceWifi.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceWifi.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceWifi.Location = New System.Drawing.Point(80, 236)
        Me.OrigLabelDeviceWifi.Name = "OrigLabelDeviceWifi"
        Me.OrigLabelDeviceWifi.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceWifi.TabIndex = 281
        '
        'OrigLabelDeviceBluetooth
        '
        Me.OrigLabelDeviceBluetooth.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceBluetooth.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceBluetooth.Location = New System.Drawing.Point(80, 256)
        Me.OrigLabelDeviceBluetooth.Name = "OrigLabelDeviceBluetooth"
        Me.OrigLabelDeviceBluetooth.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceBluetooth.TabIndex = 282
        '
        'OrigLabelDeviceClass
        '
        Me.OrigLabelDeviceClass.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceClass.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceClass.Location = New System.Drawing.Point(80, 276)
        Me.OrigLabelDeviceClass.Name = "OrigLabelDeviceClass"
        Me.OrigLabelDeviceClass.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceClass.TabIndex = 283
        '
        'OrigLabelDeviceModel
        '
        Me.OrigLabelDeviceModel.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceModel.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceModel.Location = New System.Drawing.Point(80, 296)
        Me.OrigLabelDeviceModel.Name = "OrigLabelDeviceModel"
        Me.OrigLabelDeviceModel.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceModel.TabIndex = 284
        '
        'OrigLabelDeviceVersion
        '
        Me.OrigLabelDeviceVersion.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceVersion.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceVersion.Location = New System.Drawing.Point(80, 316)
        Me.OrigLabelDeviceVersion.Name = "OrigLabelDeviceVersion"
        Me.OrigLabelDeviceVersion.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceVersion.TabIndex = 285
        '
        'OrigLabelDeviceSerial
        '
        Me.OrigLabelDeviceSerial.BackColor = System.Drawing.Color.Transparent
        Me.OrigLabelDeviceSerial.ForeColor = System.Drawing.Color.Black
        Me.OrigLabelDeviceSerial.Location = New System.Drawing.Point(80, 336)
        Me.OrigLabelDeviceSerial.Name = "OrigLabelDeviceSerial"
        Me.OrigLabelDeviceSerial.Size = New System.Drawing.Size(110, 13)
        Me.OrigLabelDeviceSerial.TabIndex = 286
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(258, 380)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 13)
        Me.Label62.TabIndex = 287
        Me.Label62.Text = "iHardware"
        '
        'ButtoniHardware
        '
        Me.ButtoniHardware.AutoSize = True
        Me.ButtoniHardware.BackColor = System.Drawing.Color.Transparent
        Me.ButtoniHardware.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtoniHardware.FlatAppearance.BorderSize = 0
        Me.ButtoniHardware.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtoniHardware.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtoniHardware.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtoniHardware.Image = CType(resources.GetObject("ButtoniHardware.Image"), System.Drawing.Image)
        Me.ButtoniHardware.Location = New System.Drawing.Point(255, 321)
        Me.ButtoniHardware.Name = "ButtoniHardware"
        Me.ButtoniHardware.Size = New System.Drawing.Size(61, 61)
        Me.ButtoniHardware.TabIndex = 288
        Me.ButtoniHardware.UseVisualStyleBackColor = False
        '
        'PaneliNanew
        '
        Me.PaneliNanew.BackColor = System.Drawing.Color.Black
        Me.PaneliNanew.Controls.Add(Me.GroupBox13)
        Me.PaneliNanew.Location = New System.Drawing.Point(603, 65)
        Me.PaneliNanew.Name = "PaneliNanew"
    End Sub
End Class
