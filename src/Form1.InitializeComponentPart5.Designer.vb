Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonSAM.ForeColor = System.Drawing.Color.Navy
        Me.ButtonSAM.Location = New System.Drawing.Point(10, 665)
        Me.ButtonSAM.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSAM.Name = "ButtonSAM"
        Me.ButtonSAM.Size = New System.Drawing.Size(269, 24)
        Me.ButtonSAM.TabIndex = 41
        Me.ButtonSAM.Text = "SAM"
        Me.ButtonSAM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonSAM.UseVisualStyleBackColor = False
        '
        'ButtonUltaFixer
        '
        Me.ButtonUltaFixer.AutoSize = True
        Me.ButtonUltaFixer.BackColor = System.Drawing.Color.White
        Me.ButtonUltaFixer.Enabled = False
        Me.ButtonUltaFixer.FlatAppearance.BorderSize = 0
        Me.ButtonUltaFixer.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonUltaFixer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonUltaFixer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonUltaFixer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUltaFixer.ForeColor = System.Drawing.Color.Navy
        Me.ButtonUltaFixer.Location = New System.Drawing.Point(9, 427)
        Me.ButtonUltaFixer.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonUltaFixer.Name = "ButtonUltaFixer"
        Me.ButtonUltaFixer.Size = New System.Drawing.Size(269, 24)
        Me.ButtonUltaFixer.TabIndex = 40
        Me.ButtonUltaFixer.Text = "UltraSn0wFixer for iOS 5.1.1"
        Me.ButtonUltaFixer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonUltaFixer.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(7, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(51, 15)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "Cleaner"
        '
        'ButtonCydiaClean
        '
        Me.ButtonCydiaClean.AutoSize = True
        Me.ButtonCydiaClean.BackColor = System.Drawing.Color.White
        Me.ButtonCydiaClean.FlatAppearance.BorderSize = 0
        Me.ButtonCydiaClean.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonCydiaClean.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonCydiaClean.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonCydiaClean.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCydiaClean.ForeColor = System.Drawing.Color.Navy
        Me.ButtonCydiaClean.Location = New System.Drawing.Point(9, 18)
        Me.ButtonCydiaClean.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCydiaClean.Name = "ButtonCydiaClean"
        Me.ButtonCydiaClean.Size = New System.Drawing.Size(269, 24)
        Me.ButtonCydiaClean.TabIndex = 38
        Me.ButtonCydiaClean.Text = "Clean Cydia AutoInstall Directory"
        Me.ButtonCydiaClean.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonCydiaClean.UseVisualStyleBackColor = False
        '
        'ButBarrel
        '
        Me.ButBarrel.AutoSize = True
        Me.ButBarrel.BackColor = System.Drawing.Color.White
        Me.ButBarrel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButBarrel.FlatAppearance.BorderSize = 0
        Me.ButBarrel.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButBarrel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButBarrel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButBarrel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButBarrel.ForeColor = System.Drawing.Color.Navy
        Me.ButBarrel.Location = New System.Drawing.Point(10, 641)
        Me.ButBarrel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButBarrel.Name = "ButBarrel"
        Me.ButBarrel.Size = New System.Drawing.Size(269, 24)
        Me.ButBarrel.TabIndex = 37
        Me.ButBarrel.Text = "Barrel 1.5.9-2"
        Me.ButBarrel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButBarrel.UseVisualStyleBackColor = False
        '
        'ButCorona
        '
        Me.ButCorona.AutoSize = True
        Me.ButCorona.BackColor = System.Drawing.Color.White
        Me.ButCorona.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButCorona.FlatAppearance.BorderSize = 0
        Me.ButCorona.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButCorona.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButCorona.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButCorona.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButCorona.ForeColor = System.Drawing.Color.Navy
        Me.ButCorona.Location = New System.Drawing.Point(10, 617)
        Me.ButCorona.Margin = New System.Windows.Forms.Padding(0)
        Me.ButCorona.Name = "ButCorona"
        Me.ButCorona.Size = New System.Drawing.Size(269, 24)
        Me.ButCorona.TabIndex = 36
        Me.ButCorona.Text = "Corona Untethered iOS 5.0.1"
        Me.ButCorona.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButCorona.UseVisualStyleBackColor = False
        '
        'ButWinterBoard
        '
        Me.ButWinterBoard.AutoSize = True
        Me.ButWinterBoard.BackColor = System.Drawing.Color.White
        Me.ButWinterBoard.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButWinterBoard.FlatAppearance.BorderSize = 0
        Me.ButWinterBoard.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButWinterBoard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButWinterBoard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButWinterBoard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButWinterBoard.ForeColor = System.Drawing.Color.Navy
        Me.ButWinterBoard.Location = New System.Drawing.Point(10, 592)
        Me.ButWinterBoard.Margin = New System.Windows.Forms.Padding(0)
        Me.ButWinterBoard.Name = "ButWinterBoard"
        Me.ButWinterBoard.Size = New System.Drawing.Size(269, 24)
        Me.ButWinterBoard.TabIndex = 35
        Me.ButWinterBoard.Text = "WinterBoard iOS5"
        Me.ButWinterBoard.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButWinterBoard.UseVisualStyleBackColor = False
        '
        'ButAndroid
        '
        Me.ButAndroid.AutoSize = True
        Me.ButAndroid.BackColor = System.Drawing.Color.White
        Me.ButAndroid.FlatAppearance.BorderSize = 0
        Me.ButAndroid.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAndroid.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButAndroid.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAndroid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButAndroid.ForeColor = System.Drawing.Color.Navy
        Me.ButAndroid.Location = New System.Drawing.Point(10, 569)
        Me.ButAndroid.Margin = New System.Windows.Forms.Padding(0)
        Me.ButAndroid.Name = "ButAndroid"
        Me.ButAndroid.Size = New System.Drawing.Size(269, 24)
        Me.ButAndroid.TabIndex = 34
        Me.ButAndroid.Text = "Android Lock 2.4 ios5"
        Me.ButAndroid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButAndroid.UseVisualStyleBackColor = False
        '
        'ButDreamBoard
        '
        Me.ButDreamBoard.AutoSize = True
        Me.ButDreamBoard.BackColor = System.Drawing.Color.White
        Me.ButDreamBoard.Enabled = False
        Me.ButDreamBoard.FlatAppearance.BorderSize = 0
        Me.ButDreamBoard.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButDreamBoard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButDreamBoard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButDreamBoard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButDreamBoard.ForeColor = System.Drawing.Color.Navy
        Me.ButDreamBoard.Location = New System.Drawing.Point(10, 546)
        Me.ButDreamBoard.Margin = New System.Windows.Forms.Padding(0)
        Me.ButDreamBoard.Name = "ButDreamBoard"
        Me.ButDreamBoard.Size = New System.Drawing.Size(269, 24)
        Me.ButDreamBoard.TabIndex = 33
        Me.ButDreamBoard.Text = "Color Keyboard 1.1.9-2"
        Me.ButDreamBoard.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButDreamBoard.UseVisualStyleBackColor = False
        '
        'ButiBlueNova
        '
        Me.ButiBlueNova.AutoSize = True
        Me.ButiBlueNova.BackColor = System.Drawing.Color.White
        Me.ButiBlueNova.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButiBlueNova.FlatAppearance.BorderSize = 0
        Me.ButiBlueNova.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButiBlueNova.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButiBlueNova.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButiBlueNova.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButiBlueNova.ForeColor = System.Drawing.Color.Navy
        Me.ButiBlueNova.Location = New System.Drawing.Point(10, 522)
        Me.ButiBlueNova.Margin = New System.Windows.Forms.Padding(0)
        Me.ButiBlueNova.Name = "ButiBlueNova"
        Me.ButiBlueNova.Size = New System.Drawing.Size(269, 24)
        Me.ButiBlueNova.TabIndex = 32
        Me.ButiBlueNova.Text = "iBlueNova"
        Me.ButiBlueNova.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButiBlueNova.UseVisualStyleBackColor = False
        '
        'ButMXTube
        '
        Me.ButMXTube.AutoSize = True
        Me.ButMXTube.BackColor = System.Drawing.Color.White
        Me.ButMXTube.FlatAppearance.BorderSize = 0
        Me.ButMXTube.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButMXTube.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButMXTube.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButMXTube.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMXTube.ForeColor = System.Drawing.Color.Navy
        Me.ButMXTube.Location = New System.Drawing.Point(10, 498)
        Me.ButMXTube.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMXTube.Name = "ButMXTube"
        Me.ButMXTube.Size = New System.Drawing.Size(269, 24)
        Me.ButMXTube.TabIndex = 30
        Me.ButMXTube.Text = "MXTube"
        Me.ButMXTube.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButMXTube.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Navy
        Me.Button4.Location = New System.Drawing.Point(9, 474)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(269, 24)
        Me.Button4.TabIndex = 29
        Me.Button4.Text = "BiteSMS 6.1 for iPhone"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ButInstallous3
        '
        Me.ButInstallous3.AutoSize = True
        Me.ButInstallous3.BackColor = System.Drawing.Color.White
        Me.ButInstallous3.FlatAppearance.BorderSize = 0
        Me.ButInstallous3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButInstallous3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButInstallous3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButInstallous3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButInstallous3.ForeColor = System.Drawing.Color.Navy
        Me.ButInstallous3.Location = New System.Drawing.Point(9, 286)
        Me.ButInstallous3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButInstallous3.Name = "ButInstallous3"
        Me.ButInstallous3.Size = New System.Drawing.Size(269, 24)
        Me.ButInstallous3.TabIndex = 23
        Me.ButInstallous3.Text = "Installous 4.0 iOS3"
        Me.ButInstallous3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButInstallous3.UseVisualStyleBackColor = False
        '
        'ButCycorder
        '
        Me.ButCycorder.AutoSize = True
        Me.ButCycorder.BackColor = System.Drawing.Color.White
        Me.ButCycorder.FlatAppearance.BorderSize = 0
        Me.ButCycorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButCycorder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButCycorder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButCycorder.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButCycorder.ForeColor = System.Drawing.Color.Navy
        Me.ButCycorder.Location = New System.Drawing.Point(9, 450)
        Me.ButCycorder.Margin = New System.Windows.Forms.Padding(0)
        Me.ButCycorder.Name = "ButCycorder"
        Me.ButCycorder.Size = New System.Drawing.Size(269, 24)
        Me.ButCycorder.TabIndex = 28
        Me.ButCycorder.Text = "Cycorder for 3.1.3"
        Me.ButCycorder.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButCycorder.UseVisualStyleBackColor = False
        '
        'ButUltraSn0w
        '
        Me.ButUltraSn0w.AutoSize = True
        Me.ButUltraSn0w.BackColor = System.Drawing.Color.White
        Me.ButUltraSn0w.FlatAppearance.BorderSize = 0
        Me.ButUltraSn0w.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButUltraSn0w.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButUltraSn0w.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButUltraSn0w.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButUltraSn0w.ForeColor = System.Drawing.Color.Navy
        Me.ButUltraSn0w.Location = New System.Drawing.Point(9, 403)
        Me.ButUltraSn0w.Margin = New System.Windows.Forms.Padding(0)
        Me.ButUltraSn0w.Name = "ButUltraSn0w"
        Me.ButUltraSn0w.Size = New System.Drawing.Size(269, 24)
        Me.ButUltraSn0w.TabIndex = 27
        Me.ButUltraSn0w.Text = "UltraSn0w 1.2.7"
        Me.ButUltraSn0w.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButUltraSn0w.UseVisualStyleBackColor = False
        '
        'butActivator
        '
        Me.butActivator.AutoSize = True
        Me.butActivator.BackColor = System.Drawing.Color.White
        Me.butActivator.FlatAppearance.BorderSize = 0
        Me.butActivator.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butActivator.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butActivator.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butActivator.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butActivator.ForeColor = System.Drawing.Color.Navy
        Me.butActivator.Location = New System.Drawing.Point(9, 379)
        Me.butActivator.Margin = New System.Windows.Forms.Padding(0)
        Me.butActivator.Name = "butActivator"
        Me.butActivator.Size = New System.Drawing.Size(269, 24)
        Me.butActivator.TabIndex = 26
        Me.butActivator.Text = "Activator"
        Me.butActivator.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butActivator.UseVisualStyleBackColor = False
        '
        'ButSbs
        '
        Me.ButSbs.AutoSize = True
        Me.ButSbs.BackColor = System.Drawing.Color.White
        Me.ButSbs.FlatAppearance.BorderSize = 0
        Me.ButSbs.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButSbs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButSbs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButSbs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSbs.ForeColor = System.Drawing.Color.Navy
        Me.ButSbs.Location = New System.Drawing.Point(9, 355)
        Me.ButSbs.Margin = New System.Windows.Forms.Padding(0)
        Me.ButSbs.Name = "ButSbs"
        Me.ButSbs.Size = New System.Drawing.Size(269, 24)
        Me.ButSbs.TabIndex = 25
        Me.ButSbs.Text = "SBSettings"
        Me.ButSbs.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButSbs.UseVisualStyleBackColor = False
        '
        'ButInstallous4
        '
        Me.ButInstallous4.AutoSize = True
        Me.ButInstallous4.BackColor = System.Drawing.Color.White
        Me.ButInstallous4.FlatAppearance.BorderSize = 0
        Me.ButInstallous4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButInstallous4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButInstallous4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButInstallous4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButInstallous4.ForeColor = System.Drawing.Color.Navy
        Me.ButInstallous4.Location = New System.Drawing.Point(9, 310)
        Me.ButInstallous4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButInstallous4.Name = "ButInstallous4"
        Me.ButInstallous4.Size = New System.Drawing.Size(269, 24)
        Me.ButInstallous4.TabIndex = 24
        Me.ButInstallous4.Text = "Installous 4.4.2"
        Me.ButInstallous4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButInstallous4.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 266)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Tweaks"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "AppSync"
        '
        'ButAppsync50
        '
        Me.ButAppsync50.AutoSize = True
        Me.ButAppsync50.BackColor = System.Drawing.Color.White
        Me.ButAppsync50.FlatAppearance.BorderSize = 0
        Me.ButAppsync50.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAppsync50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButAppsync50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAppsync50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButAppsync50.ForeColor = System.Drawing.Color.Navy
        Me.ButAppsync50.Location = New System.Drawing.Point(9, 209)
        Me.ButAppsync50.Margin = New System.Windows.Forms.Padding(0)
        Me.ButAppsync50.Name = "ButAppsync50"
        Me.ButAppsync50.Size = New System.Drawing.Size(269, 24)
        Me.ButAppsync50.TabIndex = 20
        Me.ButAppsync50.Text = "Appsync 5.0.X"
        Me.ButAppsync50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButAppsync50.UseVisualStyleBackColor = False
        '
        'butAppsync31
        '
        Me.butAppsync31.AutoSize = True
        Me.butAppsync31.BackColor = System.Drawing.Color.White
        Me.butAppsync31.FlatAppearance.BorderSize = 0
        Me.butAppsync31.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butAppsync31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAppsync31.ForeColor = System.Drawing.Color.Navy
        Me.butAppsync31.Location = New System.Drawing.Point(9, 65)
        Me.butAppsync31.Margin = New System.Windows.Forms.Padding(0)
        Me.butAppsync31.Name = "butAppsync31"
        Me.butAppsync31.Size = New System.Drawing.Size(269, 24)
        Me.butAppsync31.TabIndex = 14
        Me.butAppsync31.Text = "Appsync 3.1.X"
        Me.butAppsync31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAppsync31.UseVisualStyleBackColor = False
        '
        'butAppsync43
        '
        Me.butAppsync43.AutoSize = True
        Me.butAppsync43.BackColor = System.Drawing.Color.White
        Me.butAppsync43.FlatAppearance.BorderSize = 0
        Me.butAppsync43.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butAppsync43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAppsync43.ForeColor = System.Drawing.Color.Navy
        Me.butAppsync43.Location = New System.Drawing.Point(9, 185)
        Me.butAppsync43.Margin = New System.Windows.Forms.Padding(0)
        Me.butAppsync43.Name = "butAppsync43"
        Me.butAppsync43.Size = New System.Drawing.Size(269, 24)
        Me.butAppsync43.TabIndex = 19
        Me.butAppsync43.Text = "Appsync 4.3.X"
        Me.butAppsync43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAppsync43.UseVisualStyleBackColor = False
        '
        'butAppsync42
        '
        Me.butAppsync42.AutoSize = True
        Me.butAppsync42.BackColor = System.Drawing.Color.White
        Me.butAppsync42.FlatAppearance.BorderSize = 0
        Me.butAppsync42.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butAppsync42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAppsync42.ForeColor = System.Drawing.Color.Navy
        Me.butAppsync42.Location = New System.Drawing.Point(9, 161)
        Me.butAppsync42.Margin = New System.Windows.Forms.Padding(0)
        Me.butAppsync42.Name = "butAppsync42"
        Me.butAppsync42.Size = New System.Drawing.Size(269, 24)
        Me.butAppsync42.TabIndex = 18
        Me.butAppsync42.Text = "Appsync 4.2.X"
        Me.butAppsync42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAppsync42.UseVisualStyleBackColor = False
        '
        'butAppsync41
        '
        Me.butAppsync41.AutoSize = True
        Me.butAppsync41.BackColor = System.Drawing.Color.White
        Me.butAppsync41.FlatAppearance.BorderSize = 0
        Me.butAppsync41.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butAppsync41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAppsync41.ForeColor = System.Drawing.Color.Navy
        Me.butAppsync41.Location = New System.Drawing.Point(9, 137)
        Me.butAppsync41.Margin = New System.Windows.Forms.Padding(0)
        Me.butAppsync41.Name = "butAppsync41"
        Me.butAppsync41.Size = New System.Drawing.Size(269, 24)
        Me.butAppsync41.TabIndex = 17
        Me.butAppsync41.Text = "Appsync 4.1.X"
        Me.butAppsync41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAppsync41.UseVisualStyleBackColor = False
        '
        'butAppsync40
        '
        Me.butAppsync40.AutoSize = True
        Me.butAppsync40.BackColor = System.Drawing.Color.White
        Me.butAppsync40.FlatAppearance.BorderSize = 0
        Me.butAppsync40.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butAppsync40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAppsync40.ForeColor = System.Drawing.Color.Navy
        Me.butAppsync40.Location = New System.Drawing.Point(9, 113)
        Me.butAppsync40.Margin = New System.Windows.Forms.Padding(0)
        Me.butAppsync40.Name = "butAppsync40"
        Me.butAppsync40.Size = New System.Drawing.Size(269, 24)
        Me.butAppsync40.TabIndex = 16
        Me.butAppsync40.Text = "Appsync 4.0.X"
        Me.butAppsync40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAppsync40.UseVisualStyleBackColor = False
        '
        'butAppsync32
        '
        Me.butAppsync32.AutoSize = True
        Me.butAppsync32.BackColor = System.Drawing.Color.White
        Me.butAppsync32.FlatAppearance.BorderSize = 0
        Me.butAppsync32.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.butAppsync32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.butAppsync32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAppsync32.ForeColor = System.Drawing.Color.Navy
        Me.butAppsync32.Location = New System.Drawing.Point(9, 89)
        Me.butAppsync32.Margin = New System.Windows.Forms.Padding(0)
        Me.butAppsync32.Name = "butAppsync32"
        Me.butAppsync32.Size = New System.Drawing.Size(269, 24)
        Me.butAppsync32.TabIndex = 15
        Me.butAppsync32.Text = "Appsync 3.2.X"
        Me.butAppsync32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAppsync32.UseVisualStyleBackColor = False
        '
        'ButReboot
        '
        Me.ButReboot.AutoSize = True
        Me.ButReboot.BackColor = System.Drawing.Color.White
        Me.ButReboot.FlatAppearance.BorderSize = 0
        Me.ButReboot.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButReboot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ButReboot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButReboot.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButReboot.ForeColor = System.Drawing.Color.Red
        Me.ButReboot.Location = New System.Drawing.Point(7, 418)
        Me.ButReboot.Margin = New System.Windows.Forms.Padding(0)
        Me.ButReboot.Name = "ButReboot"
        Me.ButReboot.Size = New System.Drawing.Size(286, 29)
        Me.ButReboot.TabIndex = 36
        Me.ButReboot.Text = "Reboot Device"
        Me.ButReboot.UseVisualStyleBackColor = False
        '
        'PaneliHardware
        '
        Me.PaneliHardware.BackColor = System.Drawing.Color.Purple
        Me.PaneliHardware.Controls.Add(Me.Label74)
        Me.PaneliHardware.Controls.Add(Me.Label73)
        Me.PaneliHardware.Controls.Add(Me.TabControl2)
        Me.PaneliHardware.Location = New System.Drawing.Point(663, 44)
        Me.PaneliHardware.Name = "PaneliHardware"
        Me.PaneliHardware.Size = New System.Drawing.Size(24, 29)
        Me.PaneliHardware.TabIndex = 131
        Me.PaneliHardware.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(4, 434)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(167, 13)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "Special thanks to  K A L O R"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(21, 5)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(260, 24)
        Me.Label73.TabIndex = 9
        Me.Label73.Text = "Apple Hardware Collection"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Location = New System.Drawing.Point(7, 38)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(287, 391)
        Me.TabControl2.TabIndex = 8
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LBhardWare)
        Me.TabPage3.Controls.Add(Me.txtfndHard)
        Me.TabPage3.Controls.Add(Me.btFindHard)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(279, 365)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Solutions"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LBhardWare
        '
        Me.LBhardWare.FormattingEnabled = True
        Me.LBhardWare.Location = New System.Drawing.Point(6, 31)
        Me.LBhardWare.Name = "LBhardWare"
        Me.LBhardWare.Size = New System.Drawing.Size(267, 329)
        Me.LBhardWare.TabIndex = 1
        '
        'txtfndHard
        '
        Me.txtfndHard.Location = New System.Drawing.Point(6, 6)
        Me.txtfndHard.Name = "txtfndHard"
        Me.txtfndHard.Size = New System.Drawing.Size(203, 20)
        Me.txtfndHard.TabIndex = 3
        '
        'btFindHard
        '
        Me.btFindHard.Location = New System.Drawing.Point(213, 5)
        Me.btFindHard.Name = "btFindHard"
        Me.btFindHard.Size = New System.Drawing.Size(60, 22)
        Me.btFindHard.TabIndex = 2
        Me.btFindHard.Text = "Find"
        Me.btFindHard.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PBiHard)
        Me.TabPage4.Controls.Add(Me.LBdl)
        Me.TabPage4.Controls.Add(Me.BtChkUpdate)
        Me.TabPage4.Controls.Add(Me.TxtLoadiHard)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(279, 365)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Updates"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PBiHard
        '
        Me.PBiHard.Location = New System.Drawing.Point(6, 340)
        Me.PBiHard.Name = "PBiHard"
        Me.PBiHard.Size = New System.Drawing.Size(266, 18)
        Me.PBiHard.TabIndex = 8
        '
        'LBdl
        '
        Me.LBdl.FormattingEnabled = True
        Me.LBdl.Location = New System.Drawing.Point(6, 32)
        Me.LBdl.Name = "LBdl"
        Me.LBdl.Size = New System.Drawing.Size(267, 303)
        Me.LBdl.TabIndex = 7
        '
        'BtChkUpdate
        '
        Me.BtChkUpdate.Location = New System.Drawing.Point(6, 6)
        Me.BtChkUpdate.Name = "BtChkUpdate"
        Me.BtChkUpdate.Size = New System.Drawing.Size(266, 22)
        Me.BtChkUpdate.TabIndex = 4
        Me.BtChkUpdate.Text = "Check for an updates"
        Me.BtChkUpdate.UseVisualStyleBackColor = True
        '
        'TxtLoadiHard
        '
        Me.TxtLoadiHard.Location = New System.Drawing.Point(400, 69)
        Me.TxtLoadiHard.Multiline = True
        Me.TxtLoadiHard.Name = "TxtLoadiHard"
        Me.TxtLoadiHard.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtLoadiHard.Size = New System.Drawing.Size(38, 24)
        Me.TxtLoadiHard.TabIndex = 5
        '
        'SmoothProgressBar1
        '
        Me.SmoothProgressBar1.BackColor = System.Drawing.Color.White
        Me.SmoothProgressBar1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmoothProgressBar1.Location = New System.Drawing.Point(29, 211)
        Me.SmoothProgressBar1.Maximum = 0
        Me.SmoothProgressBar1.Minimum = 0
        Me.SmoothProgressBar1.Name = "SmoothProgressBar1"
        Me.SmoothProgressBar1.ProgressBarColor = System.Drawing.SystemColors.Highlight
        Me.SmoothProgressBar1.Size = New System.Drawing.Size(252, 10)
        Me.SmoothProgressBar1.TabIndex = 25
        Me.SmoothProgressBar1.Text = "SmoothProgressBar1"
        Me.SmoothProgressBar1.UseGradient = False
        Me.SmoothProgressBar1.Value = 0
        '
        'IPAProgressBar
        '
        Me.IPAProgressBar.BackColor = System.Drawing.Color.Black
        Me.IPAProgressBar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IPAProgressBar.Location = New System.Drawing.Point(13, 436)
        Me.IPAProgressBar.Maximum = 0
        Me.IPAProgressBar.Minimum = 0
        Me.IPAProgressBar.Name = "IPAProgressBar"
        Me.IPAProgressBar.ProgressBarColor = System.Drawing.Color.Blue
        Me.IPAProgressBar.Size = New System.Drawing.Size(273, 10)
        Me.IPAProgressBar.TabIndex = 22
        Me.IPAProgressBar.Text = "SmoothProgressBar2"
        Me.IPAProgressBar.UseGradient = False
        Me.IPAProgressBar.Value = 0
        '
        'DebProgressBar
        '
        Me.DebProgressBar.BackColor = System.Drawing.Color.Black
        Me.DebProgressBar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DebProgressBar.Location = New System.Drawing.Point(13, 436)
        Me.DebProgressBar.Maximum = 0
        Me.DebProgressBar.Minimum = 0
        Me.DebProgressBar.Name = "DebProgressBar"
        Me.DebProgressBar.ProgressBarColor = System.Drawing.Color.Blue
        Me.DebProgressBar.Size = New System.Drawing.Size(273, 10)
        Me.DebProgressBar.TabIndex = 22
        Me.DebProgressBar.Text = "SmoothProgressBar2"
        Me.DebProgressBar.UseGradient = False
        Me.DebProgressBar.Value = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = Global.iPhoneTalvaria.My.Resources.Resources.i4s8
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(357, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.PaneliHardware)
        Me.Controls.Add(Me.panelPrgBar)
        Me.Controls.Add(Me.PanelAbout)
        Me.Controls.Add(Me.TextBoxiNanewVersion)
        Me.Controls.Add(Me.TextBoxiNaNewDevice)
        Me.Controls.Add(Me.PaneliCast)
        Me.Controls.Add(Me.PanelSlideExit)
        Me.Controls.Add(Me.PaneliNamo)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.LabelAutoVersion)
        Me.Controls.Add(Me.PaneliNanew)
        Me.Controls.Add(Me.PaneliCarrier)
        Me.Controls.Add(Me.PanelUtility)
        Me.Controls.Add(Me.PanelUpdate)
        Me.Controls.Add(Me.LabelAutoModel)
        Me.Controls.Add(Me.LabelAutoDevice)
        Me.Controls.Add(Me.TextBoxCheckDevice)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.PanelIpa)
        Me.Controls.Add(Me.PanelStart)
        Me.Controls.Add(Me.PanelJBi)
        Me.Controls.Add(Me.PanelChat)
        Me.Controls.Add(Me.PanelDeb)
        Me.Controls.Add(Me.PanelLS)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBoxCheckVersion)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.ButExit)
        Me.Controls.Add(Me.LabelDiskCap)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.PanelChecker)
        Me.Controls.Add(Me.Txtredlink)
        Me.Controls.Add(Me.PanelHosts)
        Me.Controls.Add(Me.PanelChicken)
        Me.Controls.Add(Me.PanelRecovery)
        Me.Controls.Add(Me.PanelNowifiMain)
        Me.Controls.Add(Me.butHome)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.ButiCarrier)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.ButtoniCast)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.ButtoniNanew)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.ButtonUtil)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.ButtoniHardware)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.ButtonJTI)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ButDeb)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ButIPA)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ButAbout)
        Me.Controls.Add(Me.butCred)
        Me.Controls.Add(Me.iPhoneStat)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblCon)
        Me.Controls.Add(Me.butTwit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ButtonReco)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ButDonate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ButChat)
        Me.Controls.Add(Me.ButChecker)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButnoWifi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "iPhoneTalvaria"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelStart.ResumeLayout(False)
        Me.panelPrgBar.ResumeLayout(False)
        Me.PanelAbout.ResumeLayout(False)
        Me.GroupBoxCred.ResumeLayout(False)
        Me.GroupBoxAbout.ResumeLayout(False)
        Me.GroupBoxAbout.PerformLayout()
        Me.PanelChicken.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.PanelUpdate.ResumeLayout(False)
        Me.PanelChecker.ResumeLayout(False)
        Me.GroupCheck.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelHosts.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.PanelRecovery.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PanelSlideExit.ResumeLayout(False)
        Me.PanelSlideExit.PerformLayout()
        CType(Me.PictureBoxSlideExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelChat.ResumeLayout(False)
        Me.PanelIpa.ResumeLayout(False)
        Me.PanelIpa.PerformLayout()
        Me.ContexListIpa.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.PanelDeb.ResumeLayout(False)
        Me.PanelDeb.PerformLayout()
        Me.ContextListDeb.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.PanelJBi.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PBLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLS.ResumeLayout(False)
        Me.PanelLS.PerformLayout()
        CType(Me.PictureBoxLSlide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelUtility.ResumeLayout(False)
        Me.PanelUtility.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.PaneliNamo.ResumeLayout(False)
        Me.GroupBoxiNamo.ResumeLayout(False)
        Me.GroupBoxiNamo.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PBloadingiNamo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.PaneliNanew.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.PaneliNanewLoad.ResumeLayout(False)
        Me.PaneliNanewLoad.PerformLayout()
        CType(Me.PBiNanewLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaneliCast.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.PaneliCarrier.ResumeLayout(False)
        Me.PaneliCarrier.PerformLayout()
        Me.GroupCheckImei.ResumeLayout(False)
        Me.GroupCheckImei.PerformLayout()
        CType(Me.PBiCarrierLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNowifiMain.ResumeLayout(False)
        Me.PanelNowifiMain.PerformLayout()
        Me.PanelNowifi.ResumeLayout(False)
        Me.PanelNowifi.PerformLayout()
        Me.PaneliHardware.ResumeLayout(False)
        Me.PaneliHardware.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
