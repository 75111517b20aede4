Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für die Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.rad_ASTA_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_ASTA_ERROR.Location = New System.Drawing.Point(25, 82)
        Me.rad_ASTA_ERROR.Name = "rad_ASTA_ERROR"
        Me.rad_ASTA_ERROR.Size = New System.Drawing.Size(271, 24)
        Me.rad_ASTA_ERROR.TabIndex = 72
        Me.rad_ASTA_ERROR.TabStop = True
        Me.rad_ASTA_ERROR.Text = "ERROR            Errorcode is setting"
        Me.rad_ASTA_ERROR.UseVisualStyleBackColor = True
        '
        'rad_ASTA_WAIT
        '
        Me.rad_ASTA_WAIT.AutoCheck = False
        Me.rad_ASTA_WAIT.AutoSize = True
        Me.rad_ASTA_WAIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_ASTA_WAIT.Location = New System.Drawing.Point(25, 42)
        Me.rad_ASTA_WAIT.Name = "rad_ASTA_WAIT"
        Me.rad_ASTA_WAIT.Size = New System.Drawing.Size(322, 24)
        Me.rad_ASTA_WAIT.TabIndex = 71
        Me.rad_ASTA_WAIT.TabStop = True
        Me.rad_ASTA_WAIT.Text = "WAIT                 Temperature too high / low"
        Me.rad_ASTA_WAIT.UseVisualStyleBackColor = True
        '
        'rad_ASTA_READY
        '
        Me.rad_ASTA_READY.AutoCheck = False
        Me.rad_ASTA_READY.AutoSize = True
        Me.rad_ASTA_READY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_ASTA_READY.Location = New System.Drawing.Point(25, 22)
        Me.rad_ASTA_READY.Name = "rad_ASTA_READY"
        Me.rad_ASTA_READY.Size = New System.Drawing.Size(302, 24)
        Me.rad_ASTA_READY.TabIndex = 70
        Me.rad_ASTA_READY.TabStop = True
        Me.rad_ASTA_READY.Text = "READY             Device is ready for work"
        Me.rad_ASTA_READY.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.rad_STA_EJECT)
        Me.GroupBox2.Controls.Add(Me.rad_STA_BUSY)
        Me.GroupBox2.Controls.Add(Me.rad_STA_LAMI)
        Me.GroupBox2.Controls.Add(Me.rad_STA_ERR)
        Me.GroupBox2.Controls.Add(Me.rad_STA_GOTIT)
        Me.GroupBox2.Controls.Add(Me.rad_STA_WAIT)
        Me.GroupBox2.Controls.Add(Me.rad_STA_INPOS)
        Me.GroupBox2.Controls.Add(Me.rad_STA_READY)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(18, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(730, 104)
        Me.GroupBox2.TabIndex = 111
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Status"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(38, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 20)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Bit 0:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(38, 54)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 20)
        Me.Label77.TabIndex = 68
        Me.Label77.Text = "Bit 1:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(38, 74)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 20)
        Me.Label79.TabIndex = 67
        Me.Label79.Text = "Bit 2:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(210, 14)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 20)
        Me.Label80.TabIndex = 66
        Me.Label80.Text = "Bit 4:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(210, 34)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(45, 20)
        Me.Label83.TabIndex = 65
        Me.Label83.Text = "Bit 5:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(210, 54)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(45, 20)
        Me.Label84.TabIndex = 64
        Me.Label84.Text = "Bit 6:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(210, 74)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 20)
        Me.Label85.TabIndex = 63
        Me.Label85.Text = "Bit 7:"
        '
        'rad_STA_EJECT
        '
        Me.rad_STA_EJECT.AutoCheck = False
        Me.rad_STA_EJECT.AutoSize = True
        Me.rad_STA_EJECT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_EJECT.Location = New System.Drawing.Point(261, 54)
        Me.rad_STA_EJECT.Name = "rad_STA_EJECT"
        Me.rad_STA_EJECT.Size = New System.Drawing.Size(312, 24)
        Me.rad_STA_EJECT.TabIndex = 5
        Me.rad_STA_EJECT.Text = "EJECT          Ejection of document active"
        Me.rad_STA_EJECT.UseVisualStyleBackColor = True
        '
        'rad_STA_BUSY
        '
        Me.rad_STA_BUSY.AutoCheck = False
        Me.rad_STA_BUSY.AutoSize = True
        Me.rad_STA_BUSY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_BUSY.Location = New System.Drawing.Point(89, 54)
        Me.rad_STA_BUSY.Name = "rad_STA_BUSY"
        Me.rad_STA_BUSY.Size = New System.Drawing.Size(72, 24)
        Me.rad_STA_BUSY.TabIndex = 4
        Me.rad_STA_BUSY.TabStop = True
        Me.rad_STA_BUSY.Text = "BUSY"
        Me.rad_STA_BUSY.UseVisualStyleBackColor = True
        '
        'rad_STA_LAMI
        '
        Me.rad_STA_LAMI.AutoCheck = False
        Me.rad_STA_LAMI.AutoSize = True
        Me.rad_STA_LAMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_LAMI.Location = New System.Drawing.Point(261, 34)
        Me.rad_STA_LAMI.Name = "rad_STA_LAMI"
        Me.rad_STA_LAMI.Size = New System.Drawing.Size(348, 24)
        Me.rad_STA_LAMI.TabIndex = 6
        Me.rad_STA_LAMI.Text = "LAMI             Lamination of document is active"
        Me.rad_STA_LAMI.UseVisualStyleBackColor = True
        '
        'rad_STA_ERR
        '
        Me.rad_STA_ERR.AutoCheck = False
        Me.rad_STA_ERR.AutoSize = True
        Me.rad_STA_ERR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_ERR.Location = New System.Drawing.Point(89, 74)
        Me.rad_STA_ERR.Name = "rad_STA_ERR"
        Me.rad_STA_ERR.Size = New System.Drawing.Size(86, 24)
        Me.rad_STA_ERR.TabIndex = 3
        Me.rad_STA_ERR.TabStop = True
        Me.rad_STA_ERR.Text = "ERROR"
        Me.rad_STA_ERR.UseVisualStyleBackColor = True
        '
        'rad_STA_GOTIT
        '
        Me.rad_STA_GOTIT.AutoCheck = False
        Me.rad_STA_GOTIT.AutoSize = True
        Me.rad_STA_GOTIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_GOTIT.Location = New System.Drawing.Point(261, 14)
        Me.rad_STA_GOTIT.Name = "rad_STA_GOTIT"
        Me.rad_STA_GOTIT.Size = New System.Drawing.Size(387, 24)
        Me.rad_STA_GOTIT.TabIndex = 7
        Me.rad_STA_GOTIT.TabStop = True
        Me.rad_STA_GOTIT.Text = "GOT IT         Document identified to start lamination"
        Me.rad_STA_GOTIT.UseVisualStyleBackColor = True
        '
        'rad_STA_WAIT
        '
        Me.rad_STA_WAIT.AutoCheck = False
        Me.rad_STA_WAIT.AutoSize = True
        Me.rad_STA_WAIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_WAIT.Location = New System.Drawing.Point(89, 34)
        Me.rad_STA_WAIT.Name = "rad_STA_WAIT"
        Me.rad_STA_WAIT.Size = New System.Drawing.Size(67, 24)
        Me.rad_STA_WAIT.TabIndex = 2
        Me.rad_STA_WAIT.TabStop = True
        Me.rad_STA_WAIT.Text = "WAIT"
        Me.rad_STA_WAIT.UseVisualStyleBackColor = True
        '
        'rad_STA_INPOS
        '
        Me.rad_STA_INPOS.AutoCheck = False
        Me.rad_STA_INPOS.AutoSize = True
        Me.rad_STA_INPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_INPOS.Location = New System.Drawing.Point(261, 74)
        Me.rad_STA_INPOS.Name = "rad_STA_INPOS"
        Me.rad_STA_INPOS.Size = New System.Drawing.Size(348, 24)
        Me.rad_STA_INPOS.TabIndex = 1
        Me.rad_STA_INPOS.Text = "INPOS          card in eject position on frontside"
        Me.rad_STA_INPOS.UseVisualStyleBackColor = True
        '
        'rad_STA_READY
        '
        Me.rad_STA_READY.AutoCheck = False
        Me.rad_STA_READY.AutoSize = True
        Me.rad_STA_READY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_STA_READY.Location = New System.Drawing.Point(89, 14)
        Me.rad_STA_READY.Name = "rad_STA_READY"
        Me.rad_STA_READY.Size = New System.Drawing.Size(84, 24)
        Me.rad_STA_READY.TabIndex = 0
        Me.rad_STA_READY.TabStop = True
        Me.rad_STA_READY.Text = "READY"
        Me.rad_STA_READY.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA__Alternative)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA__Normal)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA_Nearest_pannel)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA_Backside)
        Me.GroupBox1.Controls.Add(Me.cmdFrontLamination)
        Me.GroupBox1.Controls.Add(Me.cmdBackLamination)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA_Frontside)
        Me.GroupBox1.Controls.Add(Me.cmdNormalLamination)
        Me.GroupBox1.Controls.Add(Me.Label99)
        Me.GroupBox1.Controls.Add(Me.Label101)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA_Alternative)
        Me.GroupBox1.Controls.Add(Me.rad_FSTA_Normal)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 331)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(730, 114)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Foil Status"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(360, 27)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(158, 20)
        Me.Label100.TabIndex = 113
        Me.Label100.Text = "Foil Category (LAMI):"
        '
        'rad_FSTA__Alternative
        '
        Me.rad_FSTA__Alternative.AutoCheck = False
        Me.rad_FSTA__Alternative.AutoSize = True
        Me.rad_FSTA__Alternative.Enabled = False
        Me.rad_FSTA__Alternative.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA__Alternative.Location = New System.Drawing.Point(380, 78)
        Me.rad_FSTA__Alternative.Name = "rad_FSTA__Alternative"
        Me.rad_FSTA__Alternative.Size = New System.Drawing.Size(126, 24)
        Me.rad_FSTA__Alternative.TabIndex = 112
        Me.rad_FSTA__Alternative.TabStop = True
        Me.rad_FSTA__Alternative.Text = "Alternative foil"
        Me.rad_FSTA__Alternative.UseVisualStyleBackColor = True
        '
        'rad_FSTA__Normal
        '
        Me.rad_FSTA__Normal.AutoCheck = False
        Me.rad_FSTA__Normal.AutoSize = True
        Me.rad_FSTA__Normal.Enabled = False
        Me.rad_FSTA__Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA__Normal.Location = New System.Drawing.Point(380, 53)
        Me.rad_FSTA__Normal.Name = "rad_FSTA__Normal"
        Me.rad_FSTA__Normal.Size = New System.Drawing.Size(101, 24)
        Me.rad_FSTA__Normal.TabIndex = 111
        Me.rad_FSTA__Normal.TabStop = True
        Me.rad_FSTA__Normal.Text = "Normal foil"
        Me.rad_FSTA__Normal.UseVisualStyleBackColor = True
        '
        'rad_FSTA_Nearest_pannel
        '
        Me.rad_FSTA_Nearest_pannel.AutoCheck = False
        Me.rad_FSTA_Nearest_pannel.AutoSize = True
        Me.rad_FSTA_Nearest_pannel.Enabled = False
        Me.rad_FSTA_Nearest_pannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA_Nearest_pannel.Location = New System.Drawing.Point(572, 43)
        Me.rad_FSTA_Nearest_pannel.Name = "rad_FSTA_Nearest_pannel"
        Me.rad_FSTA_Nearest_pannel.Size = New System.Drawing.Size(135, 24)
        Me.rad_FSTA_Nearest_pannel.TabIndex = 110
        Me.rad_FSTA_Nearest_pannel.TabStop = True
        Me.rad_FSTA_Nearest_pannel.Text = "Nearest pannel"
        Me.rad_FSTA_Nearest_pannel.UseVisualStyleBackColor = True
        '
        'rad_FSTA_Backside
        '
        Me.rad_FSTA_Backside.AutoCheck = False
        Me.rad_FSTA_Backside.AutoSize = True
        Me.rad_FSTA_Backside.Enabled = False
        Me.rad_FSTA_Backside.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA_Backside.Location = New System.Drawing.Point(572, 83)
        Me.rad_FSTA_Backside.Name = "rad_FSTA_Backside"
        Me.rad_FSTA_Backside.Size = New System.Drawing.Size(144, 24)
        Me.rad_FSTA_Backside.TabIndex = 109
        Me.rad_FSTA_Backside.TabStop = True
        Me.rad_FSTA_Backside.Text = "Backside (verso)"
        Me.rad_FSTA_Backside.UseVisualStyleBackColor = True
        '
        'cmdFrontLamination
        '
        Me.cmdFrontLamination.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFrontLamination.Location = New System.Drawing.Point(161, 49)
        Me.cmdFrontLamination.Name = "cmdFrontLamination"
        Me.cmdFrontLamination.Size = New System.Drawing.Size(175, 30)
        Me.cmdFrontLamination.TabIndex = 106
        Me.cmdFrontLamination.Text = "Front lamination (K02;3)"
        Me.cmdFrontLamination.UseVisualStyleBackColor = True
        '
        'cmdBackLamination
        '
        Me.cmdBackLamination.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBackLamination.Location = New System.Drawing.Point(161, 81)
        Me.cmdBackLamination.Name = "cmdBackLamination"
        Me.cmdBackLamination.Size = New System.Drawing.Size(175, 30)
        Me.cmdBackLamination.TabIndex = 105
        Me.cmdBackLamination.Text = "Back lamination (K02;4)"
        Me.cmdBackLamination.UseVisualStyleBackColor = True
        '
        'rad_FSTA_Frontside
        '
        Me.rad_FSTA_Frontside.AutoCheck = False
        Me.rad_FSTA_Frontside.AutoSize = True
        Me.rad_FSTA_Frontside.Enabled = False
        Me.rad_FSTA_Frontside.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA_Frontside.Location = New System.Drawing.Point(572, 63)
        Me.rad_FSTA_Frontside.Name = "rad_FSTA_Frontside"
        Me.rad_FSTA_Frontside.Size = New System.Drawing.Size(144, 24)
        Me.rad_FSTA_Frontside.TabIndex = 108
        Me.rad_FSTA_Frontside.TabStop = True
        Me.rad_FSTA_Frontside.Text = "Frontside (recto)"
        Me.rad_FSTA_Frontside.UseVisualStyleBackColor = True
        '
        'cmdNormalLamination
        '
        Me.cmdNormalLamination.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNormalLamination.Location = New System.Drawing.Point(161, 16)
        Me.cmdNormalLamination.Name = "cmdNormalLamination"
        Me.cmdNormalLamination.Size = New System.Drawing.Size(175, 30)
        Me.cmdNormalLamination.TabIndex = 104
        Me.cmdNormalLamination.Text = "Normal lamination (K02;0)"
        Me.cmdNormalLamination.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(22, 24)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(106, 20)
        Me.Label99.TabIndex = 100
        Me.Label99.Text = "Foil Category:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(552, 21)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(172, 20)
        Me.Label101.TabIndex = 107
        Me.Label101.Text = "Next patch is synchr. to"
        '
        'rad_FSTA_Alternative
        '
        Me.rad_FSTA_Alternative.AutoCheck = False
        Me.rad_FSTA_Alternative.AutoSize = True
        Me.rad_FSTA_Alternative.Enabled = False
        Me.rad_FSTA_Alternative.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA_Alternative.Location = New System.Drawing.Point(29, 76)
        Me.rad_FSTA_Alternative.Name = "rad_FSTA_Alternative"
        Me.rad_FSTA_Alternative.Size = New System.Drawing.Size(126, 24)
        Me.rad_FSTA_Alternative.TabIndex = 99
        Me.rad_FSTA_Alternative.TabStop = True
        Me.rad_FSTA_Alternative.Text = "Alternative foil"
        Me.rad_FSTA_Alternative.UseVisualStyleBackColor = True
        '
        'rad_FSTA_Normal
        '
        Me.rad_FSTA_Normal.AutoCheck = False
        Me.rad_FSTA_Normal.AutoSize = True
        Me.rad_FSTA_Normal.Enabled = False
        Me.rad_FSTA_Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_FSTA_Normal.Location = New System.Drawing.Point(29, 51)
        Me.rad_FSTA_Normal.Name = "rad_FSTA_Normal"
        Me.rad_FSTA_Normal.Size = New System.Drawing.Size(101, 24)
        Me.rad_FSTA_Normal.TabIndex = 98
        Me.rad_FSTA_Normal.TabStop = True
        Me.rad_FSTA_Normal.Text = "Normal foil"
        Me.rad_FSTA_Normal.UseVisualStyleBackColor = True
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.SystemColors.Control
        Me.Panel39.Controls.Add(Me.Label81)
        Me.Panel39.Location = New System.Drawing.Point(18, 26)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(730, 30)
        Me.Panel39.TabIndex = 34
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label81.Location = New System.Drawing.Point(17, 5)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(67, 20)
        Me.Label81.TabIndex = 34
        Me.Label81.Text = "Control"
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(811, 682)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(110, 35)
        Me.cmdSave.TabIndex = 81
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.labMessage)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(9, 669)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(500, 51)
        Me.GroupBox7.TabIndex = 82
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Message"
        '
        'panDisplayStandard
        '
        Me.panDisplayStandard.BackColor = System.Drawing.Color.AliceBlue
        Me.panDisplayStandard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panDisplayStandard.Controls.Add(Me.labDisplayStatusBits)
        Me.panDisplayStandard.Controls.Add(Me.Label128)
        Me.panDisplayStandard.Controls.Add(Me.labDisplayIstTemp)
        Me.panDisplayStandard.Controls.Add(Me.Label87)
        Me.panDisplayStandard.Controls.Add(Me.labDisplaySollTemp)
        Me.panDisplayStandard.Controls.Add(Me.labDisplayLine1)
        Me.panDisplayStandard.Controls.Add(Me.labDisplayStatus)
        Me.panDisplayStandard.Location = New System.Drawing.Point(7, 12)
        Me.panDisplayStandard.Name = "panDisplayStandard"
        Me.panDisplayStandard.Size = New System.Drawing.Size(237, 111)
        Me.panDisplayStandard.TabIndex = 83
        '
        'labDisplayStatusBits
        '
        Me.labDisplayStatusBits.AutoSize = True
        Me.labDisplayStatusBits.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayStatusBits.Location = New System.Drawing.Point(110, 79)
        Me.labDisplayStatusBits.Name = "labDisplayStatusBits"
        Me.labDisplayStatusBits.Size = New System.Drawing.Size(114, 23)
        Me.labDisplayStatusBits.TabIndex = 83
        Me.labDisplayStatusBits.Text = "--------"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(10, 42)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(25, 13)
        Me.Label128.TabIndex = 82
        Me.Label128.Text = "Is-T"
        '
        'labDisplayIstTemp
        '
        Me.labDisplayIstTemp.AutoSize = True
        Me.labDisplayIstTemp.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayIstTemp.Location = New System.Drawing.Point(29, 48)
        Me.labDisplayIstTemp.Name = "labDisplayIstTemp"
        Me.labDisplayIstTemp.Size = New System.Drawing.Size(75, 23)
        Me.labDisplayIstTemp.TabIndex = 80
        Me.labDisplayIstTemp.Text = "-----"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(122, 40)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(33, 13)
        Me.Label87.TabIndex = 78
        Me.Label87.Text = "Set-T"
        '
        'labDisplaySollTemp
        '
        Me.labDisplaySollTemp.AutoSize = True
        Me.labDisplaySollTemp.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplaySollTemp.Location = New System.Drawing.Point(149, 49)
        Me.labDisplaySollTemp.Name = "labDisplaySollTemp"
        Me.labDisplaySollTemp.Size = New System.Drawing.Size(75, 23)
        Me.labDisplaySollTemp.TabIndex = 77
        Me.labDisplaySollTemp.Text = "-----"
        '
        'labDisplayLine1
        '
        Me.labDisplayLine1.AutoSize = True
        Me.labDisplayLine1.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayLine1.Location = New System.Drawing.Point(8, 12)
        Me.labDisplayLine1.Name = "labDisplayLine1"
        Me.labDisplayLine1.Size = New System.Drawing.Size(218, 23)
        Me.labDisplayLine1.TabIndex = 76
        Me.labDisplayLine1.Text = "----------------"
        '
        'panDisplayF1
        '
        Me.panDisplayF1.BackColor = System.Drawing.Color.AliceBlue
        Me.panDisplayF1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panDisplayF1.Controls.Add(Me.labDisplayTypeDevice)
        Me.panDisplayF1.Controls.Add(Me.Label60)
        Me.panDisplayF1.Controls.Add(Me.labDisplayTagInfo)
        Me.panDisplayF1.Controls.Add(Me.Label130)
        Me.panDisplayF1.Controls.Add(Me.labDisplayTagKennungSoll)
        Me.panDisplayF1.Controls.Add(Me.labDisplayTagKennungIst)
        Me.panDisplayF1.Controls.Add(Me.Label127)
        Me.panDisplayF1.Controls.Add(Me.labDisplayCounter)
        Me.panDisplayF1.Controls.Add(Me.Label126)
        Me.panDisplayF1.Location = New System.Drawing.Point(7, 10)
        Me.panDisplayF1.Name = "panDisplayF1"
        Me.panDisplayF1.Size = New System.Drawing.Size(237, 111)
        Me.panDisplayF1.TabIndex = 84
        '
        'labDisplayTypeDevice
        '
        Me.labDisplayTypeDevice.AutoSize = True
        Me.labDisplayTypeDevice.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayTypeDevice.Location = New System.Drawing.Point(80, 7)
        Me.labDisplayTypeDevice.Name = "labDisplayTypeDevice"
        Me.labDisplayTypeDevice.Size = New System.Drawing.Size(143, 17)
        Me.labDisplayTypeDevice.TabIndex = 11
        Me.labDisplayTypeDevice.Text = "---------------"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(3, 4)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(57, 18)
        Me.Label60.TabIndex = 10
        Me.Label60.Text = "Device:"
        '
        'labDisplayTagInfo
        '
        Me.labDisplayTagInfo.AutoSize = True
        Me.labDisplayTagInfo.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayTagInfo.Location = New System.Drawing.Point(126, 78)
        Me.labDisplayTagInfo.Name = "labDisplayTagInfo"
        Me.labDisplayTagInfo.Size = New System.Drawing.Size(80, 17)
        Me.labDisplayTagInfo.TabIndex = 9
        Me.labDisplayTagInfo.Text = "--------"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(3, 74)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(66, 18)
        Me.Label130.TabIndex = 8
        Me.Label130.Text = "Tag-Info:"
        '
        'labDisplayTagKennungSoll
        '
        Me.labDisplayTagKennungSoll.AutoSize = True
        Me.labDisplayTagKennungSoll.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayTagKennungSoll.Location = New System.Drawing.Point(168, 56)
        Me.labDisplayTagKennungSoll.Name = "labDisplayTagKennungSoll"
        Me.labDisplayTagKennungSoll.Size = New System.Drawing.Size(62, 17)
        Me.labDisplayTagKennungSoll.TabIndex = 4
        Me.labDisplayTagKennungSoll.Text = "(----)"
        '
        'labDisplayTagKennungIst
        '
        Me.labDisplayTagKennungIst.AutoSize = True
        Me.labDisplayTagKennungIst.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayTagKennungIst.Location = New System.Drawing.Point(126, 56)
        Me.labDisplayTagKennungIst.Name = "labDisplayTagKennungIst"
        Me.labDisplayTagKennungIst.Size = New System.Drawing.Size(44, 17)
        Me.labDisplayTagKennungIst.TabIndex = 3
        Me.labDisplayTagKennungIst.Text = "----"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(3, 54)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(123, 18)
        Me.Label127.TabIndex = 2
        Me.Label127.Text = "Tag-Identification:"
        '
        'labDisplayCounter
        '
        Me.labDisplayCounter.AutoSize = True
        Me.labDisplayCounter.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayCounter.Location = New System.Drawing.Point(126, 29)
        Me.labDisplayCounter.Name = "labDisplayCounter"
        Me.labDisplayCounter.Size = New System.Drawing.Size(80, 17)
        Me.labDisplayCounter.TabIndex = 1
        Me.labDisplayCounter.Text = "--------"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(3, 29)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(102, 18)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "Lami-Counter:"
        '
        'cmdDisplayClear
        '
        Me.cmdDisplayClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayClear.Location = New System.Drawing.Point(168, 164)
        Me.cmdDisplayClear.Name = "cmdDisplayClear"
        Me.cmdDisplayClear.Size = New System.Drawing.Size(76, 30)
        Me.cmdDisplayClear.TabIndex = 84
        Me.cmdDisplayClear.Text = "Clear"
        Me.cmdDisplayClear.UseVisualStyleBackColor = True
        '
        'cmdDisplayF1
        '
        Me.cmdDisplayF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayF1.Location = New System.Drawing.Point(88, 164)
        Me.cmdDisplayF1.Name = "cmdDisplayF1"
        Me.cmdDisplayF1.Size = New System.Drawing.Size(76, 30)
        Me.cmdDisplayF1.TabIndex = 85
        Me.cmdDisplayF1.Text = "F1"
        Me.cmdDisplayF1.UseVisualStyleBackColor = True
        '
        'cmdDisplayFF
        '
        Me.cmdDisplayFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayFF.Location = New System.Drawing.Point(88, 129)
        Me.cmdDisplayFF.Name = "cmdDisplayFF"
        Me.cmdDisplayFF.Size = New System.Drawing.Size(76, 30)
        Me.cmdDisplayFF.TabIndex = 86
        Me.cmdDisplayFF.Text = "FF"
        Me.cmdDisplayFF.UseVisualStyleBackColor = True
        '
        'cmdDisplayDC
        '
        Me.cmdDisplayDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayDC.Location = New System.Drawing.Point(168, 129)
        Me.cmdDisplayDC.Name = "cmdDisplayDC"
        Me.cmdDisplayDC.Size = New System.Drawing.Size(76, 30)
        Me.cmdDisplayDC.TabIndex = 88
        Me.cmdDisplayDC.Text = "DC"
        Me.cmdDisplayDC.UseVisualStyleBackColor = True
        '
        'cmdDisplayRefresh
        '
        Me.cmdDisplayRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayRefresh.Location = New System.Drawing.Point(7, 147)
        Me.cmdDisplayRefresh.Name = "cmdDisplayRefresh"
        Me.cmdDisplayRefresh.Size = New System.Drawing.Size(76, 47)
        Me.cmdDisplayRefresh.TabIndex = 89
        Me.cmdDisplayRefresh.Text = "Refresh"
        Me.cmdDisplayRefresh.UseVisualStyleBackColor = True
        '
        'panDisplay
        '
        Me.panDisplay.BackColor = System.Drawing.SystemColors.ControlLight
        Me.panDisplay.Controls.Add(Me.cmdDisplayRefreshLive)
        Me.panDisplay.Controls.Add(Me.panDisplayStandard)
        Me.panDisplay.Controls.Add(Me.cmdDisplayRefresh)
        Me.panDisplay.Controls.Add(Me.panDisplayF1)
        Me.panDisplay.Controls.Add(Me.cmdDisplayClear)
        Me.panDisplay.Controls.Add(Me.cmdDisplayF1)
        Me.panDisplay.Controls.Add(Me.cmdDisplayDC)
        Me.panDisplay.Controls.Add(Me.cmdDisplayFF)
        Me.panDisplay.Location = New System.Drawing.Point(12, 166)
        Me.panDisplay.Name = "panDisplay"
        Me.panDisplay.Size = New System.Drawing.Size(250, 201)
        Me.panDisplay.TabIndex = 84
        '
        'cmdDisplayRefreshLive
        '
        Me.cmdDisplayRefreshLive.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdDisplayRefreshLive.Location = New System.Drawing.Point(7, 129)
        Me.cmdDisplayRefreshLive.Name = "cmdDisplayRefreshLive"
        Me.cmdDisplayRefreshLive.Size = New System.Drawing.Size(76, 14)
        Me.cmdDisplayRefreshLive.TabIndex = 90
        Me.cmdDisplayRefreshLive.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(20, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(710, 30)
        Me.Panel4.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Location = New System.Drawing.Point(17, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 20)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Device"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(361, 247)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(165, 20)
        Me.Label76.TabIndex = 53
        Me.Label76.Text = "Foil Type (K01/K20)"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.radFoilType_HologramIndex)
        Me.Panel7.Controls.Add(Me.radFoilType_Hologram)
        Me.Panel7.Controls.Add(Me.radFoilType_Patch)
        Me.Panel7.Location = New System.Drawing.Point(385, 275)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(180, 85)
        Me.Panel7.TabIndex = 56
        '
        'radFoilType_HologramIndex
        '
        Me.radFoilType_HologramIndex.AutoSize = True
        Me.radFoilType_HologramIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radFoilType_HologramIndex.Location = New System.Drawing.Point(3, 36)
        Me.radFoilType_HologramIndex.Name = "radFoilType_HologramIndex"
        Me.radFoilType_HologramIndex.Size = New System.Drawing.Size(171, 24)
        Me.radFoilType_HologramIndex.TabIndex = 48
        Me.radFoilType_HologramIndex.TabStop = True
        Me.radFoilType_HologramIndex.Text = "Thinfim - Index = yes"
        Me.radFoilType_HologramIndex.UseVisualStyleBackColor = True
        '
        'radFoilType_Hologram
        '
        Me.radFoilType_Hologram.AutoSize = True
        Me.radFoilType_Hologram.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radFoilType_Hologram.Location = New System.Drawing.Point(3, 59)
        Me.radFoilType_Hologram.Name = "radFoilType_Hologram"
        Me.radFoilType_Hologram.Size = New System.Drawing.Size(168, 24)
        Me.radFoilType_Hologram.TabIndex = 47
        Me.radFoilType_Hologram.TabStop = True
        Me.radFoilType_Hologram.Text = "Thinfilm - Index = no"
        Me.radFoilType_Hologram.UseVisualStyleBackColor = True
        '
        'radFoilType_Patch
        '
        Me.radFoilType_Patch.AutoSize = True
        Me.radFoilType_Patch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radFoilType_Patch.Location = New System.Drawing.Point(3, 12)
        Me.radFoilType_Patch.Name = "radFoilType_Patch"
        Me.radFoilType_Patch.Size = New System.Drawing.Size(68, 24)
        Me.radFoilType_Patch.TabIndex = 46
        Me.radFoilType_Patch.TabStop = True
        Me.radFoilType_Patch.Text = "Patch"
        Me.radFoilType_Patch.UseVisualStyleBackColor = True
        '
        'labOperationMode
        '
        Me.labOperationMode.AutoSize = True
        Me.labOperationMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOperationMode.Location = New System.Drawing.Point(37, 247)
        Me.labOperationMode.Name = "labOperationMode"
        Me.labOperationMode.Size = New System.Drawing.Size(185, 20)
        Me.labOperationMode.TabIndex = 57
        Me.labOperationMode.Text = "Operation Mode (K02)"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.radOperationMode_Test_skip)
        Me.Panel30.Controls.Add(Me.radOperationMode_Normal)
        Me.Panel30.Location = New System.Drawing.Point(55, 275)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(187, 64)
        Me.Panel30.TabIndex = 58
        '
        'radOperationMode_Test_skip
        '
        Me.radOperationMode_Test_skip.AutoSize = True
        Me.radOperationMode_Test_skip.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radOperationMode_Test_skip.Location = New System.Drawing.Point(3, 35)
        Me.radOperationMode_Test_skip.Name = "radOperationMode_Test_skip"
        Me.radOperationMode_Test_skip.Size = New System.Drawing.Size(134, 24)
        Me.radOperationMode_Test_skip.TabIndex = 48
        Me.radOperationMode_Test_skip.TabStop = True
        Me.radOperationMode_Test_skip.Text = "Skip lamination"
        Me.radOperationMode_Test_skip.UseVisualStyleBackColor = True
        '
        'radOperationMode_Normal
        '
        Me.radOperationMode_Normal.AutoSize = True
        Me.radOperationMode_Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radOperationMode_Normal.Location = New System.Drawing.Point(3, 12)
        Me.radOperationMode_Normal.Name = "radOperationMode_Normal"
        Me.radOperationMode_Normal.Size = New System.Drawing.Size(77, 24)
        Me.radOperationMode_Normal.TabIndex = 46
        Me.radOperationMode_Normal.TabStop = True
        Me.radOperationMode_Normal.Text = "Normal"
        Me.radOperationMode_Normal.UseVisualStyleBackColor = True
        '
        'labEjectDirection
        '
        Me.labEjectDirection.AutoSize = True
        Me.labEjectDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labEjectDirection.Location = New System.Drawing.Point(37, 371)
        Me.labEjectDirection.Name = "labEjectDirection"
        Me.labEjectDirection.Size = New System.Drawing.Size(172, 20)
        Me.labEjectDirection.TabIndex = 59
        Me.labEjectDirection.Text = "Eject direction (K04)"
        '
        'panEjectDirection
        '
        Me.panEjectDirection.Controls.Add(Me.radEjectDirection_Frontside)
        Me.panEjectDirection.Controls.Add(Me.radEjectDirection_Backside)
        Me.panEjectDirection.Location = New System.Drawing.Point(55, 392)
        Me.panEjectDirection.Name = "panEjectDirection"
        Me.panEjectDirection.Size = New System.Drawing.Size(107, 73)
        Me.panEjectDirection.TabIndex = 60
        '
        'radEjectDirection_Frontside
        '
        Me.radEjectDirection_Frontside.AutoSize = True
        Me.radEjectDirection_Frontside.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radEjectDirection_Frontside.Location = New System.Drawing.Point(3, 30)
        Me.radEjectDirection_Frontside.Name = "radEjectDirection_Frontside"
        Me.radEjectDirection_Frontside.Size = New System.Drawing.Size(94, 24)
        Me.radEjectDirection_Frontside.TabIndex = 50
        Me.radEjectDirection_Frontside.TabStop = True
        Me.radEjectDirection_Frontside.Text = "Frontside"
        Me.radEjectDirection_Frontside.UseVisualStyleBackColor = True
        '
        'radEjectDirection_Backside
        '
        Me.radEjectDirection_Backside.AutoSize = True
        Me.radEjectDirection_Backside.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radEjectDirection_Backside.Location = New System.Drawing.Point(3, 7)
        Me.radEjectDirection_Backside.Name = "radEjectDirection_Backside"
        Me.radEjectDirection_Backside.Size = New System.Drawing.Size(92, 24)
        Me.radEjectDirection_Backside.TabIndex = 49
        Me.radEjectDirection_Backside.TabStop = True
        Me.radEjectDirection_Backside.Text = "Backside"
        Me.radEjectDirection_Backside.UseVisualStyleBackColor = True
        '
        'chkStandby
        '
        Me.chkStandby.AutoSize = True
        Me.chkStandby.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStandby.Location = New System.Drawing.Point(55, 532)
        Me.chkStandby.Name = "chkStandby"
        Me.chkStandby.Size = New System.Drawing.Size(87, 24)
        Me.chkStandby.TabIndex = 83
        Me.chkStandby.Text = "Standby"
        Me.chkStandby.UseVisualStyleBackColor = True
        '
        'cmdDefDevice
        '
        Me.cmdDefDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefDevice.Location = New System.Drawing.Point(572, 543)
        Me.cmdDefDevice.Name = "cmdDefDevice"
        Me.cmdDefDevice.Size = New System.Drawing.Size(144, 35)
        Me.cmdDefDevice.TabIndex = 84
        Me.cmdDefDevice.Text = "Factory setting"
        Me.cmdDefDevice.UseVisualStyleBackColor = True
        '
        'chkHeatingOff
        '
        Me.chkHeatingOff.AutoSize = True
        Me.chkHeatingOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeatingOff.Location = New System.Drawing.Point(55, 503)
        Me.chkHeatingOff.Name = "chkHeatingOff"
        Me.chkHeatingOff.Size = New System.Drawing.Size(107, 24)
        Me.chkHeatingOff.TabIndex = 85
        Me.chkHeatingOff.Text = "Heating off"
        Me.chkHeatingOff.UseVisualStyleBackColor = True
        '
        'chkDoubleSided
        '
        Me.chkDoubleSided.AutoSize = True
        Me.chkDoubleSided.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDoubleSided.Location = New System.Drawing.Point(55, 560)
        Me.chkDoubleSided.Name = "chkDoubleSided"
        Me.chkDoubleSided.Size = New System.Drawing.Size(119, 24)
        Me.chkDoubleSided.TabIndex = 86
        Me.chkDoubleSided.Text = "double-sided"
        Me.chkDoubleSided.UseVisualStyleBackColor = True
        '
        'labFoilCategory
        '
        Me.labFoilCategory.AutoSize = True
        Me.labFoilCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labFoilCategory.Location = New System.Drawing.Point(37, 93)
        Me.labFoilCategory.Name = "labFoilCategory"
        Me.labFoilCategory.Size = New System.Drawing.Size(112, 20)
        Me.labFoilCategory.TabIndex = 57
        Me.labFoilCategory.Text = "Foil category"
        '
        'panFoilCategory
        '
        Me.panFoilCategory.Controls.Add(Me.radMenuFoilCategory_alt)
        Me.panFoilCategory.Controls.Add(Me.radMenuFoilCategory_auto)
        Me.panFoilCategory.Controls.Add(Me.radMenuFoilCategory_normal)
        Me.panFoilCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panFoilCategory.Location = New System.Drawing.Point(55, 126)
        Me.panFoilCategory.Name = "panFoilCategory"
        Me.panFoilCategory.Size = New System.Drawing.Size(236, 84)
        Me.panFoilCategory.TabIndex = 58
        '
        'radMenuFoilCategory_alt
        '
        Me.radMenuFoilCategory_alt.AutoSize = True
        Me.radMenuFoilCategory_alt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMenuFoilCategory_alt.Location = New System.Drawing.Point(3, 36)
        Me.radMenuFoilCategory_alt.Name = "radMenuFoilCategory_alt"
        Me.radMenuFoilCategory_alt.Size = New System.Drawing.Size(199, 24)
        Me.radMenuFoilCategory_alt.TabIndex = 48
        Me.radMenuFoilCategory_alt.TabStop = True
        Me.radMenuFoilCategory_alt.Text = "manually - alternative foil"
        Me.radMenuFoilCategory_alt.UseVisualStyleBackColor = True
        '
        'radMenuFoilCategory_auto
        '
        Me.radMenuFoilCategory_auto.AutoSize = True
        Me.radMenuFoilCategory_auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMenuFoilCategory_auto.Location = New System.Drawing.Point(3, 59)
        Me.radMenuFoilCategory_auto.Name = "radMenuFoilCategory_auto"
        Me.radMenuFoilCategory_auto.Size = New System.Drawing.Size(229, 24)
        Me.radMenuFoilCategory_auto.TabIndex = 47
        Me.radMenuFoilCategory_auto.TabStop = True
        Me.radMenuFoilCategory_auto.Text = "automatically (if RFID active)"
        Me.radMenuFoilCategory_auto.UseVisualStyleBackColor = True
        '
        'radMenuFoilCategory_normal
        '
        Me.radMenuFoilCategory_normal.AutoSize = True
        Me.radMenuFoilCategory_normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMenuFoilCategory_normal.Location = New System.Drawing.Point(3, 12)
        Me.radMenuFoilCategory_normal.Name = "radMenuFoilCategory_normal"
        Me.radMenuFoilCategory_normal.Size = New System.Drawing.Size(174, 24)
        Me.radMenuFoilCategory_normal.TabIndex = 46
        Me.radMenuFoilCategory_normal.TabStop = True
        Me.radMenuFoilCategory_normal.Text = "manually - normal foil"
        Me.radMenuFoilCategory_normal.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(358, 436)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(141, 20)
        Me.Label105.TabIndex = 87
        Me.Label105.Text = "Optional devices"
        '
        'chkStaFlipper
        '
        Me.chkStaFlipper.AutoSize = True
        Me.chkStaFlipper.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStaFlipper.Location = New System.Drawing.Point(376, 491)
        Me.chkStaFlipper.Name = "chkStaFlipper"
        Me.chkStaFlipper.Size = New System.Drawing.Size(76, 24)
        Me.chkStaFlipper.TabIndex = 88
        Me.chkStaFlipper.Text = "Flipper"
        Me.chkStaFlipper.UseVisualStyleBackColor = True
        '
        'chkStaFeeder
        '
        Me.chkStaFeeder.AutoSize = True
        Me.chkStaFeeder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStaFeeder.Location = New System.Drawing.Point(376, 462)
        Me.chkStaFeeder.Name = "chkStaFeeder"
        Me.chkStaFeeder.Size = New System.Drawing.Size(79, 24)
        Me.chkStaFeeder.TabIndex = 89
        Me.chkStaFeeder.Text = "Feeder"
        Me.chkStaFeeder.UseVisualStyleBackColor = True
        '
        'chkStaRFID
        '
        Me.chkStaRFID.AutoSize = True
        Me.chkStaRFID.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStaRFID.Location = New System.Drawing.Point(376, 519)
        Me.chkStaRFID.Name = "chkStaRFID"
        Me.chkStaRFID.Size = New System.Drawing.Size(67, 24)
        Me.chkStaRFID.TabIndex = 90
        Me.chkStaRFID.Text = "RFID"
        Me.chkStaRFID.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(361, 93)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(160, 20)
        Me.Label106.TabIndex = 61
        Me.Label106.Text = "Foil category (K80)"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.radFoilCategory_alt)
    End Sub

End Class
