Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'radStaSensor1
        '
        Me.radStaSensor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor1.Location = New System.Drawing.Point(3, 4)
        Me.radStaSensor1.Name = "radStaSensor1"
        Me.radStaSensor1.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor1.TabIndex = 25
        Me.radStaSensor1.Text = "1"
        Me.radStaSensor1.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.Controls.Add(Me.Label41)
        Me.Panel10.Location = New System.Drawing.Point(28, 332)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(710, 30)
        Me.Panel10.TabIndex = 35
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label41.Location = New System.Drawing.Point(17, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(135, 20)
        Me.Label41.TabIndex = 34
        Me.Label41.Text = "Sensor settings"
        '
        'cmdGoSensorLS2
        '
        Me.cmdGoSensorLS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGoSensorLS2.Location = New System.Drawing.Point(520, 453)
        Me.cmdGoSensorLS2.Name = "cmdGoSensorLS2"
        Me.cmdGoSensorLS2.Size = New System.Drawing.Size(45, 35)
        Me.cmdGoSensorLS2.TabIndex = 35
        Me.cmdGoSensorLS2.Text = "Go"
        Me.cmdGoSensorLS2.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(392, 460)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 20)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "mV"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(72, 461)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(93, 20)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "Sensor LS2"
        '
        'txtRSensorLS2
        '
        Me.txtRSensorLS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSensorLS2.Location = New System.Drawing.Point(320, 457)
        Me.txtRSensorLS2.Name = "txtRSensorLS2"
        Me.txtRSensorLS2.ReadOnly = True
        Me.txtRSensorLS2.Size = New System.Drawing.Size(66, 26)
        Me.txtRSensorLS2.TabIndex = 37
        '
        'numUrefTSensorLS2
        '
        Me.numUrefTSensorLS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefTSensorLS2.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefTSensorLS2.Location = New System.Drawing.Point(211, 457)
        Me.numUrefTSensorLS2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numUrefTSensorLS2.Name = "numUrefTSensorLS2"
        Me.numUrefTSensorLS2.Size = New System.Drawing.Size(75, 26)
        Me.numUrefTSensorLS2.TabIndex = 36
        '
        'cmdGoSensorLS1
        '
        Me.cmdGoSensorLS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGoSensorLS1.Location = New System.Drawing.Point(520, 411)
        Me.cmdGoSensorLS1.Name = "cmdGoSensorLS1"
        Me.cmdGoSensorLS1.Size = New System.Drawing.Size(45, 35)
        Me.cmdGoSensorLS1.TabIndex = 9
        Me.cmdGoSensorLS1.Text = "Go"
        Me.cmdGoSensorLS1.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(392, 417)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 20)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "mV"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.Control
        Me.Panel15.Controls.Add(Me.Label47)
        Me.Panel15.Location = New System.Drawing.Point(18, 26)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(710, 30)
        Me.Panel15.TabIndex = 34
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label47.Location = New System.Drawing.Point(17, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(130, 20)
        Me.Label47.TabIndex = 34
        Me.Label47.Text = "Status sensors"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(322, 385)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(71, 20)
        Me.Label40.TabIndex = 33
        Me.Label40.Text = "Receiver"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(210, 385)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(89, 20)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = "Transmitter"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(72, 418)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(93, 20)
        Me.Label54.TabIndex = 31
        Me.Label54.Text = "Sensor LS1"
        '
        'numUrefTSensorLS1
        '
        Me.numUrefTSensorLS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefTSensorLS1.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefTSensorLS1.Location = New System.Drawing.Point(211, 415)
        Me.numUrefTSensorLS1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numUrefTSensorLS1.Name = "numUrefTSensorLS1"
        Me.numUrefTSensorLS1.Size = New System.Drawing.Size(75, 26)
        Me.numUrefTSensorLS1.TabIndex = 18
        '
        'txtRSensorLS1
        '
        Me.txtRSensorLS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSensorLS1.Location = New System.Drawing.Point(320, 415)
        Me.txtRSensorLS1.Name = "txtRSensorLS1"
        Me.txtRSensorLS1.ReadOnly = True
        Me.txtRSensorLS1.Size = New System.Drawing.Size(66, 26)
        Me.txtRSensorLS1.TabIndex = 30
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Location = New System.Drawing.Point(661, 682)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(110, 35)
        Me.cmdRefresh.TabIndex = 59
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'panSystem
        '
        Me.panSystem.BackColor = System.Drawing.SystemColors.Window
        Me.panSystem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSystem.Controls.Add(Me.Label17)
        Me.panSystem.Controls.Add(Me.chkFlipL006)
        Me.panSystem.Controls.Add(Me.Panel12)
        Me.panSystem.Controls.Add(Me.labTagCounterMax)
        Me.panSystem.Controls.Add(Me.labTagCounter)
        Me.panSystem.Controls.Add(Me.Label141)
        Me.panSystem.Controls.Add(Me.numTagKennung)
        Me.panSystem.Controls.Add(Me.cmdINIT2)
        Me.panSystem.Controls.Add(Me.cmdINIT1)
        Me.panSystem.Controls.Add(Me.txtCtrErrRFID2)
        Me.panSystem.Controls.Add(Me.Label121)
        Me.panSystem.Controls.Add(Me.txtCtrErrRFID1)
        Me.panSystem.Controls.Add(Me.Label122)
        Me.panSystem.Controls.Add(Me.txtCtrTest)
        Me.panSystem.Controls.Add(Me.Label123)
        Me.panSystem.Controls.Add(Me.txtCtrErrLaminate)
        Me.panSystem.Controls.Add(Me.Label124)
        Me.panSystem.Controls.Add(Me.Label125)
        Me.panSystem.Controls.Add(Me.txtCtrLaminate)
        Me.panSystem.Controls.Add(Me.Label120)
        Me.panSystem.Controls.Add(Me.txtCtrRetract)
        Me.panSystem.Controls.Add(Me.Label119)
        Me.panSystem.Controls.Add(Me.txtCtrBSZ)
        Me.panSystem.Controls.Add(Me.Label118)
        Me.panSystem.Controls.Add(Me.chkEEPROM)
        Me.panSystem.Controls.Add(Me.txtCtrPowerOn)
        Me.panSystem.Controls.Add(Me.Panel5)
        Me.panSystem.Controls.Add(Me.txtAdrRDK1)
        Me.panSystem.Controls.Add(Me.cmbFehlertoleranz)
        Me.panSystem.Controls.Add(Me.chkRFID_Modul)
        Me.panSystem.Controls.Add(Me.Label59)
        Me.panSystem.Controls.Add(Me.Panel22)
        Me.panSystem.Controls.Add(Me.cmdInit)
        Me.panSystem.Controls.Add(Me.cmdClearEEPROM)
        Me.panSystem.Controls.Add(Me.Label45)
        Me.panSystem.Controls.Add(Me.Panel17)
        Me.panSystem.Controls.Add(Me.cmdClearMacro)
        Me.panSystem.Controls.Add(Me.cmdClearSetup)
        Me.panSystem.Controls.Add(Me.chkMakro)
        Me.panSystem.Controls.Add(Me.chkSetup)
        Me.panSystem.Controls.Add(Me.Label48)
        Me.panSystem.Controls.Add(Me.Label51)
        Me.panSystem.Controls.Add(Me.txtTypeBoard)
        Me.panSystem.Controls.Add(Me.txtTypeDevice)
        Me.panSystem.Controls.Add(Me.Label43)
        Me.panSystem.Controls.Add(Me.Panel21)
        Me.panSystem.Location = New System.Drawing.Point(271, 49)
        Me.panSystem.Name = "panSystem"
        Me.panSystem.Size = New System.Drawing.Size(768, 612)
        Me.panSystem.TabIndex = 60
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(58, 515)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 20)
        Me.Label17.TabIndex = 86
        Me.Label17.Text = "Tag Kennung"
        '
        'chkFlipL006
        '
        Me.chkFlipL006.AutoSize = True
        Me.chkFlipL006.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlipL006.Location = New System.Drawing.Point(506, 536)
        Me.chkFlipL006.Name = "chkFlipL006"
        Me.chkFlipL006.Size = New System.Drawing.Size(217, 24)
        Me.chkFlipL006.TabIndex = 116
        Me.chkFlipL006.Text = "integr. Flipper (Lamina006)"
        Me.chkFlipL006.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.Control
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Location = New System.Drawing.Point(495, 465)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(232, 30)
        Me.Panel12.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Location = New System.Drawing.Point(17, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 20)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Optionen"
        '
        'labTagCounterMax
        '
        Me.labTagCounterMax.AutoSize = True
        Me.labTagCounterMax.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTagCounterMax.Location = New System.Drawing.Point(360, 549)
        Me.labTagCounterMax.Name = "labTagCounterMax"
        Me.labTagCounterMax.Size = New System.Drawing.Size(68, 18)
        Me.labTagCounterMax.TabIndex = 115
        Me.labTagCounterMax.Text = "(----)"
        '
        'labTagCounter
        '
        Me.labTagCounter.AutoSize = True
        Me.labTagCounter.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTagCounter.Location = New System.Drawing.Point(307, 549)
        Me.labTagCounter.Name = "labTagCounter"
        Me.labTagCounter.Size = New System.Drawing.Size(78, 18)
        Me.labTagCounter.TabIndex = 114
        Me.labTagCounter.Text = "-------"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(304, 515)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(102, 20)
        Me.Label141.TabIndex = 113
        Me.Label141.Text = "Tag-Counter:"
        '
        'numTagKennung
        '
        Me.numTagKennung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTagKennung.Location = New System.Drawing.Point(174, 511)
        Me.numTagKennung.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTagKennung.Name = "numTagKennung"
        Me.numTagKennung.Size = New System.Drawing.Size(81, 26)
        Me.numTagKennung.TabIndex = 112
        '
        'cmdINIT2
        '
        Me.cmdINIT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdINIT2.Location = New System.Drawing.Point(542, 331)
        Me.cmdINIT2.Name = "cmdINIT2"
        Me.cmdINIT2.Size = New System.Drawing.Size(19, 119)
        Me.cmdINIT2.TabIndex = 111
        Me.cmdINIT2.Text = "INIT"
        Me.cmdINIT2.UseVisualStyleBackColor = True
        '
        'cmdINIT1
        '
        Me.cmdINIT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdINIT1.Location = New System.Drawing.Point(247, 329)
        Me.cmdINIT1.Name = "cmdINIT1"
        Me.cmdINIT1.Size = New System.Drawing.Size(19, 120)
        Me.cmdINIT1.TabIndex = 110
        Me.cmdINIT1.Text = " INIT"
        Me.cmdINIT1.UseVisualStyleBackColor = True
        '
        'txtCtrErrRFID2
        '
        Me.txtCtrErrRFID2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrErrRFID2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrErrRFID2.Location = New System.Drawing.Point(437, 391)
        Me.txtCtrErrRFID2.MaxLength = 15
        Me.txtCtrErrRFID2.Name = "txtCtrErrRFID2"
        Me.txtCtrErrRFID2.Size = New System.Drawing.Size(87, 26)
        Me.txtCtrErrRFID2.TabIndex = 109
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(334, 393)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(82, 20)
        Me.Label121.TabIndex = 108
        Me.Label121.Text = "Err RFID2"
        '
        'txtCtrErrRFID1
        '
        Me.txtCtrErrRFID1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrErrRFID1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrErrRFID1.Location = New System.Drawing.Point(437, 361)
        Me.txtCtrErrRFID1.MaxLength = 15
        Me.txtCtrErrRFID1.Name = "txtCtrErrRFID1"
        Me.txtCtrErrRFID1.Size = New System.Drawing.Size(87, 26)
        Me.txtCtrErrRFID1.TabIndex = 107
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(334, 363)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(82, 20)
        Me.Label122.TabIndex = 106
        Me.Label122.Text = "Err RFID1"
        '
        'txtCtrTest
        '
        Me.txtCtrTest.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrTest.Location = New System.Drawing.Point(437, 422)
        Me.txtCtrTest.MaxLength = 15
        Me.txtCtrTest.Name = "txtCtrTest"
        Me.txtCtrTest.Size = New System.Drawing.Size(87, 26)
        Me.txtCtrTest.TabIndex = 105
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(334, 424)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(40, 20)
        Me.Label123.TabIndex = 104
        Me.Label123.Text = "Test"
        '
        'txtCtrErrLaminate
        '
        Me.txtCtrErrLaminate.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrErrLaminate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrErrLaminate.Location = New System.Drawing.Point(437, 330)
        Me.txtCtrErrLaminate.MaxLength = 15
        Me.txtCtrErrLaminate.Name = "txtCtrErrLaminate"
        Me.txtCtrErrLaminate.Size = New System.Drawing.Size(87, 26)
        Me.txtCtrErrLaminate.TabIndex = 103
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(334, 332)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(100, 20)
        Me.Label124.TabIndex = 102
        Me.Label124.Text = "Err Laminate"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(334, 332)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(13, 20)
        Me.Label125.TabIndex = 101
        Me.Label125.Text = " "
        '
        'txtCtrLaminate
        '
        Me.txtCtrLaminate.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrLaminate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrLaminate.Location = New System.Drawing.Point(139, 423)
        Me.txtCtrLaminate.MaxLength = 15
        Me.txtCtrLaminate.Name = "txtCtrLaminate"
        Me.txtCtrLaminate.Size = New System.Drawing.Size(90, 26)
        Me.txtCtrLaminate.TabIndex = 100
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(55, 425)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(75, 20)
        Me.Label120.TabIndex = 99
        Me.Label120.Text = "Laminate"
        '
        'txtCtrRetract
        '
        Me.txtCtrRetract.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrRetract.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrRetract.Location = New System.Drawing.Point(139, 391)
        Me.txtCtrRetract.MaxLength = 15
        Me.txtCtrRetract.Name = "txtCtrRetract"
        Me.txtCtrRetract.Size = New System.Drawing.Size(89, 26)
        Me.txtCtrRetract.TabIndex = 98
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(55, 393)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(62, 20)
        Me.Label119.TabIndex = 97
        Me.Label119.Text = "Retract"
        '
        'txtCtrBSZ
        '
        Me.txtCtrBSZ.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrBSZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrBSZ.Location = New System.Drawing.Point(139, 361)
        Me.txtCtrBSZ.MaxLength = 15
        Me.txtCtrBSZ.Name = "txtCtrBSZ"
        Me.txtCtrBSZ.Size = New System.Drawing.Size(89, 26)
        Me.txtCtrBSZ.TabIndex = 96
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(55, 363)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(41, 20)
        Me.Label118.TabIndex = 95
        Me.Label118.Text = "BSZ"
        '
        'chkEEPROM
        '
        Me.chkEEPROM.AutoSize = True
        Me.chkEEPROM.Enabled = False
        Me.chkEEPROM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEEPROM.Location = New System.Drawing.Point(486, 118)
        Me.chkEEPROM.Name = "chkEEPROM"
        Me.chkEEPROM.Size = New System.Drawing.Size(153, 24)
        Me.chkEEPROM.TabIndex = 94
        Me.chkEEPROM.Text = "EEPROM cleared"
        Me.chkEEPROM.UseVisualStyleBackColor = True
        '
        'txtCtrPowerOn
        '
        Me.txtCtrPowerOn.BackColor = System.Drawing.SystemColors.Window
        Me.txtCtrPowerOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtrPowerOn.Location = New System.Drawing.Point(139, 330)
        Me.txtCtrPowerOn.MaxLength = 15
        Me.txtCtrPowerOn.Name = "txtCtrPowerOn"
        Me.txtCtrPowerOn.Size = New System.Drawing.Size(89, 26)
        Me.txtCtrPowerOn.TabIndex = 92
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Location = New System.Drawing.Point(17, 163)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(710, 30)
        Me.Panel5.TabIndex = 37
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label64.Location = New System.Drawing.Point(17, 5)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(195, 20)
        Me.Label64.TabIndex = 34
        Me.Label64.Text = "Typenschild (EEPROM)"
        '
        'txtAdrRDK1
        '
        Me.txtAdrRDK1.Enabled = False
        Me.txtAdrRDK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdrRDK1.Location = New System.Drawing.Point(620, 506)
        Me.txtAdrRDK1.MaxLength = 4
        Me.txtAdrRDK1.Name = "txtAdrRDK1"
        Me.txtAdrRDK1.Size = New System.Drawing.Size(30, 26)
        Me.txtAdrRDK1.TabIndex = 91
        '
        'cmbFehlertoleranz
        '
        Me.cmbFehlertoleranz.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFehlertoleranz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFehlertoleranz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFehlertoleranz.FormattingEnabled = True
        Me.cmbFehlertoleranz.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cmbFehlertoleranz.Location = New System.Drawing.Point(174, 548)
        Me.cmbFehlertoleranz.Name = "cmbFehlertoleranz"
        Me.cmbFehlertoleranz.Size = New System.Drawing.Size(81, 28)
        Me.cmbFehlertoleranz.TabIndex = 83
        Me.cmbFehlertoleranz.Tag = ""
        '
        'chkRFID_Modul
        '
        Me.chkRFID_Modul.AutoSize = True
        Me.chkRFID_Modul.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRFID_Modul.Location = New System.Drawing.Point(506, 508)
        Me.chkRFID_Modul.Name = "chkRFID_Modul"
        Me.chkRFID_Modul.Size = New System.Drawing.Size(115, 24)
        Me.chkRFID_Modul.TabIndex = 82
        Me.chkRFID_Modul.Text = "RFID-Modul"
        Me.chkRFID_Modul.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(58, 548)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(111, 20)
        Me.Label59.TabIndex = 81
        Me.Label59.Text = "Fehlertoleranz"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.Control
        Me.Panel22.Controls.Add(Me.Label57)
        Me.Panel22.Location = New System.Drawing.Point(17, 283)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(710, 30)
        Me.Panel22.TabIndex = 36
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label57.Location = New System.Drawing.Point(17, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(165, 20)
        Me.Label57.TabIndex = 34
        Me.Label57.Text = "Counter (EEPROM)"
        '
        'cmdInit
        '
        Me.cmdInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInit.Location = New System.Drawing.Point(339, 95)
        Me.cmdInit.Name = "cmdInit"
        Me.cmdInit.Size = New System.Drawing.Size(90, 25)
        Me.cmdInit.TabIndex = 75
        Me.cmdInit.Text = "Init"
        Me.cmdInit.UseVisualStyleBackColor = True
        '
        'cmdClearEEPROM
        '
        Me.cmdClearEEPROM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearEEPROM.Location = New System.Drawing.Point(486, 77)
        Me.cmdClearEEPROM.Name = "cmdClearEEPROM"
        Me.cmdClearEEPROM.Size = New System.Drawing.Size(90, 25)
        Me.cmdClearEEPROM.TabIndex = 74
        Me.cmdClearEEPROM.Text = "Clear EEPROM"
        Me.cmdClearEEPROM.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(55, 332)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 20)
        Me.Label45.TabIndex = 72
        Me.Label45.Text = "PowerOn"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.Control
        Me.Panel17.Controls.Add(Me.Label44)
        Me.Panel17.Location = New System.Drawing.Point(17, 465)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(452, 30)
        Me.Panel17.TabIndex = 35
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label44.Location = New System.Drawing.Point(17, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(117, 20)
        Me.Label44.TabIndex = 34
        Me.Label44.Text = "RFID (Setup)"
        '
        'cmdClearMacro
        '
        Me.cmdClearMacro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearMacro.Location = New System.Drawing.Point(219, 110)
        Me.cmdClearMacro.Name = "cmdClearMacro"
        Me.cmdClearMacro.Size = New System.Drawing.Size(90, 25)
        Me.cmdClearMacro.TabIndex = 69
        Me.cmdClearMacro.Text = "Clear Macro"
        Me.cmdClearMacro.UseVisualStyleBackColor = True
        '
        'cmdClearSetup
        '
        Me.cmdClearSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearSetup.Location = New System.Drawing.Point(219, 77)
        Me.cmdClearSetup.Name = "cmdClearSetup"
        Me.cmdClearSetup.Size = New System.Drawing.Size(90, 25)
        Me.cmdClearSetup.TabIndex = 68
        Me.cmdClearSetup.Text = "Clear Setup"
        Me.cmdClearSetup.UseVisualStyleBackColor = True
        '
        'chkMakro
        '
        Me.chkMakro.AutoSize = True
        Me.chkMakro.Enabled = False
        Me.chkMakro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMakro.Location = New System.Drawing.Point(59, 110)
        Me.chkMakro.Name = "chkMakro"
        Me.chkMakro.Size = New System.Drawing.Size(137, 24)
        Me.chkMakro.TabIndex = 67
        Me.chkMakro.Text = "Macro available"
        Me.chkMakro.UseVisualStyleBackColor = True
        '
        'chkSetup
        '
        Me.chkSetup.AutoSize = True
        Me.chkSetup.Enabled = False
        Me.chkSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetup.Location = New System.Drawing.Point(59, 77)
        Me.chkSetup.Name = "chkSetup"
        Me.chkSetup.Size = New System.Drawing.Size(136, 24)
        Me.chkSetup.TabIndex = 66
        Me.chkSetup.Text = "Setup available"
        Me.chkSetup.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(55, 234)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 20)
        Me.Label48.TabIndex = 63
        Me.Label48.Text = "Device:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(55, 208)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 20)
        Me.Label51.TabIndex = 62
        Me.Label51.Text = "Board:"
        '
        'txtTypeBoard
        '
        Me.txtTypeBoard.BackColor = System.Drawing.SystemColors.Window
        Me.txtTypeBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTypeBoard.Location = New System.Drawing.Point(156, 208)
        Me.txtTypeBoard.MaxLength = 15
        Me.txtTypeBoard.Name = "txtTypeBoard"
        Me.txtTypeBoard.Size = New System.Drawing.Size(239, 26)
        Me.txtTypeBoard.TabIndex = 60
        '
        'txtTypeDevice
        '
        Me.txtTypeDevice.BackColor = System.Drawing.SystemColors.Window
        Me.txtTypeDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTypeDevice.Location = New System.Drawing.Point(156, 234)
        Me.txtTypeDevice.MaxLength = 15
        Me.txtTypeDevice.Name = "txtTypeDevice"
        Me.txtTypeDevice.Size = New System.Drawing.Size(239, 26)
        Me.txtTypeDevice.TabIndex = 59
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(55, 332)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 20)
        Me.Label43.TabIndex = 57
        Me.Label43.Text = " "
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.Control
        Me.Panel21.Controls.Add(Me.Label53)
        Me.Panel21.Location = New System.Drawing.Point(17, 35)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(710, 30)
        Me.Panel21.TabIndex = 35
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label53.Location = New System.Drawing.Point(17, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(213, 20)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "Setup / Makro (EEPROM)"
        '
        'cmdReset
        '
        Me.cmdReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReset.Location = New System.Drawing.Point(545, 682)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(110, 35)
        Me.cmdReset.TabIndex = 61
        Me.cmdReset.Text = "Reset"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'labDisplayStatus
        '
        Me.labDisplayStatus.AutoSize = True
        Me.labDisplayStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.labDisplayStatus.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDisplayStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labDisplayStatus.Location = New System.Drawing.Point(16, 80)
        Me.labDisplayStatus.Name = "labDisplayStatus"
        Me.labDisplayStatus.Size = New System.Drawing.Size(88, 23)
        Me.labDisplayStatus.TabIndex = 75
        Me.labDisplayStatus.Text = "------"
        '
        'labMessage
        '
        Me.labMessage.AutoSize = True
        Me.labMessage.BackColor = System.Drawing.SystemColors.Control
        Me.labMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMessage.Location = New System.Drawing.Point(28, 22)
        Me.labMessage.MaximumSize = New System.Drawing.Size(600, 20)
        Me.labMessage.Name = "labMessage"
        Me.labMessage.Size = New System.Drawing.Size(74, 20)
        Me.labMessage.TabIndex = 76
        Me.labMessage.Text = "message"
        '
        'panTest
        '
        Me.panTest.BackColor = System.Drawing.SystemColors.Window
        Me.panTest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panTest.Controls.Add(Me.cmdTestFlipperRotate)
        Me.panTest.Controls.Add(Me.cmdTestFlipperTransport)
        Me.panTest.Controls.Add(Me.cmdTestFlipperHome)
        Me.panTest.Controls.Add(Me.cmdTestStepperHP)
        Me.panTest.Controls.Add(Me.Label117)
        Me.panTest.Controls.Add(Me.cmdTestStepperFP)
        Me.panTest.Controls.Add(Me.Label67)
        Me.panTest.Controls.Add(Me.cmdTestDCfeeder)
        Me.panTest.Controls.Add(Me.Label19)
        Me.panTest.Controls.Add(Me.cmdWalze)
        Me.panTest.Controls.Add(Me.cmdWalzeOpen)
        Me.panTest.Controls.Add(Me.Label18)
        Me.panTest.Controls.Add(Me.cmdTestDCrecoiler)
        Me.panTest.Controls.Add(Me.cmdWalzeClose)
        Me.panTest.Controls.Add(Me.Panel19)
        Me.panTest.Location = New System.Drawing.Point(765, 303)
        Me.panTest.Name = "panTest"
        Me.panTest.Size = New System.Drawing.Size(768, 612)
        Me.panTest.TabIndex = 77
        '
        'cmdTestFlipperRotate
        '
        Me.cmdTestFlipperRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestFlipperRotate.Location = New System.Drawing.Point(334, 243)
        Me.cmdTestFlipperRotate.Name = "cmdTestFlipperRotate"
        Me.cmdTestFlipperRotate.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestFlipperRotate.TabIndex = 80
        Me.cmdTestFlipperRotate.Text = "180 Degree"
        Me.cmdTestFlipperRotate.UseVisualStyleBackColor = True
        '
        'cmdTestFlipperTransport
        '
        Me.cmdTestFlipperTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestFlipperTransport.Location = New System.Drawing.Point(516, 243)
        Me.cmdTestFlipperTransport.Name = "cmdTestFlipperTransport"
        Me.cmdTestFlipperTransport.Size = New System.Drawing.Size(122, 35)
        Me.cmdTestFlipperTransport.TabIndex = 79
        Me.cmdTestFlipperTransport.Text = "Transport"
        Me.cmdTestFlipperTransport.UseVisualStyleBackColor = True
        '
        'cmdTestFlipperHome
        '
        Me.cmdTestFlipperHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestFlipperHome.Location = New System.Drawing.Point(162, 244)
        Me.cmdTestFlipperHome.Name = "cmdTestFlipperHome"
        Me.cmdTestFlipperHome.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestFlipperHome.TabIndex = 78
        Me.cmdTestFlipperHome.Text = "0 Degree"
        Me.cmdTestFlipperHome.UseVisualStyleBackColor = True
        '
        'cmdTestStepperHP
        '
        Me.cmdTestStepperHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestStepperHP.Location = New System.Drawing.Point(334, 96)
        Me.cmdTestStepperHP.Name = "cmdTestStepperHP"
        Me.cmdTestStepperHP.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestStepperHP.TabIndex = 77
        Me.cmdTestStepperHP.Text = "Half Power"
        Me.cmdTestStepperHP.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(47, 103)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(70, 20)
        Me.Label117.TabIndex = 76
        Me.Label117.Text = "Stepper "
        '
        'cmdTestStepperFP
        '
        Me.cmdTestStepperFP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestStepperFP.Location = New System.Drawing.Point(162, 96)
        Me.cmdTestStepperFP.Name = "cmdTestStepperFP"
        Me.cmdTestStepperFP.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestStepperFP.TabIndex = 75
        Me.cmdTestStepperFP.Text = "Full Power"
        Me.cmdTestStepperFP.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(47, 249)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(96, 20)
        Me.Label67.TabIndex = 67
        Me.Label67.Text = "Flipper (ext.)"
        '
        'cmdTestDCfeeder
        '
        Me.cmdTestDCfeeder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestDCfeeder.Location = New System.Drawing.Point(334, 197)
        Me.cmdTestDCfeeder.Name = "cmdTestDCfeeder"
        Me.cmdTestDCfeeder.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestDCfeeder.TabIndex = 66
        Me.cmdTestDCfeeder.Text = "feeder"
        Me.cmdTestDCfeeder.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(47, 202)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 20)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "DC motors"
        '
        'cmdWalze
        '
        Me.cmdWalze.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWalze.Location = New System.Drawing.Point(516, 145)
        Me.cmdWalze.Name = "cmdWalze"
        Me.cmdWalze.Size = New System.Drawing.Size(122, 35)
        Me.cmdWalze.TabIndex = 64
        Me.cmdWalze.Text = "... close / open"
        Me.cmdWalze.UseVisualStyleBackColor = True
        '
        'cmdWalzeOpen
        '
        Me.cmdWalzeOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWalzeOpen.Location = New System.Drawing.Point(334, 146)
        Me.cmdWalzeOpen.Name = "cmdWalzeOpen"
        Me.cmdWalzeOpen.Size = New System.Drawing.Size(110, 35)
        Me.cmdWalzeOpen.TabIndex = 63
        Me.cmdWalzeOpen.Text = "... open (2-Loch)"
        Me.cmdWalzeOpen.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(47, 150)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 20)
        Me.Label18.TabIndex = 62
        Me.Label18.Text = "DC heatroller"
        '
        'cmdTestDCrecoiler
        '
        Me.cmdTestDCrecoiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestDCrecoiler.Location = New System.Drawing.Point(162, 195)
        Me.cmdTestDCrecoiler.Name = "cmdTestDCrecoiler"
        Me.cmdTestDCrecoiler.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestDCrecoiler.TabIndex = 59
        Me.cmdTestDCrecoiler.Text = "re-coiler"
        Me.cmdTestDCrecoiler.UseVisualStyleBackColor = True
        '
        'cmdWalzeClose
        '
        Me.cmdWalzeClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWalzeClose.Location = New System.Drawing.Point(162, 146)
        Me.cmdWalzeClose.Name = "cmdWalzeClose"
        Me.cmdWalzeClose.Size = New System.Drawing.Size(110, 35)
        Me.cmdWalzeClose.TabIndex = 54
        Me.cmdWalzeClose.Text = "...close (1-Loch)"
        Me.cmdWalzeClose.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.Control
        Me.Panel19.Controls.Add(Me.Label66)
        Me.Panel19.Location = New System.Drawing.Point(30, 45)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(710, 30)
        Me.Panel19.TabIndex = 35
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label66.Location = New System.Drawing.Point(17, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(110, 20)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = "Components"
        '
        'panControl
        '
        Me.panControl.BackColor = System.Drawing.SystemColors.Window
        Me.panControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panControl.Controls.Add(Me.chkStaNextCleaning)
        Me.panControl.Controls.Add(Me.chkStaNextDoubleSided)
        Me.panControl.Controls.Add(Me.GroupBox5)
        Me.panControl.Controls.Add(Me.GroupBox4)
        Me.panControl.Controls.Add(Me.GroupBox3)
        Me.panControl.Controls.Add(Me.GroupBox2)
        Me.panControl.Controls.Add(Me.GroupBox1)
        Me.panControl.Controls.Add(Me.Panel39)
        Me.panControl.Location = New System.Drawing.Point(640, 443)
        Me.panControl.Name = "panControl"
        Me.panControl.Size = New System.Drawing.Size(768, 612)
        Me.panControl.TabIndex = 79
        '
        'chkStaNextCleaning
        '
        Me.chkStaNextCleaning.AutoSize = True
        Me.chkStaNextCleaning.Enabled = False
        Me.chkStaNextCleaning.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStaNextCleaning.Location = New System.Drawing.Point(567, 546)
        Me.chkStaNextCleaning.Name = "chkStaNextCleaning"
        Me.chkStaNextCleaning.Size = New System.Drawing.Size(156, 24)
        Me.chkStaNextCleaning.TabIndex = 115
        Me.chkStaNextCleaning.Text = "next card cleaning"
        Me.chkStaNextCleaning.UseVisualStyleBackColor = True
        '
        'chkStaNextDoubleSided
        '
        Me.chkStaNextDoubleSided.AutoSize = True
        Me.chkStaNextDoubleSided.Enabled = False
        Me.chkStaNextDoubleSided.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStaNextDoubleSided.Location = New System.Drawing.Point(567, 514)
        Me.chkStaNextDoubleSided.Name = "chkStaNextDoubleSided"
        Me.chkStaNextDoubleSided.Size = New System.Drawing.Size(187, 24)
        Me.chkStaNextDoubleSided.TabIndex = 97
        Me.chkStaNextDoubleSided.Text = "next card double sided"
        Me.chkStaNextDoubleSided.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdRC)
        Me.GroupBox5.Controls.Add(Me.cmdRB)
        Me.GroupBox5.Controls.Add(Me.cmdRS)
        Me.GroupBox5.Controls.Add(Me.cmdRN)
        Me.GroupBox5.Controls.Add(Me.cmdE)
        Me.GroupBox5.Controls.Add(Me.cmdClear)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(18, 473)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(518, 117)
        Me.GroupBox5.TabIndex = 114
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Commands"
        '
        'cmdRC
        '
        Me.cmdRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRC.Location = New System.Drawing.Point(180, 64)
        Me.cmdRC.Name = "cmdRC"
        Me.cmdRC.Size = New System.Drawing.Size(150, 35)
        Me.cmdRC.TabIndex = 97
        Me.cmdRC.Text = "Cleaning (RC)"
        Me.cmdRC.UseVisualStyleBackColor = True
        '
        'cmdRB
        '
        Me.cmdRB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRB.Location = New System.Drawing.Point(180, 26)
        Me.cmdRB.Name = "cmdRB"
        Me.cmdRB.Size = New System.Drawing.Size(150, 35)
        Me.cmdRB.TabIndex = 96
        Me.cmdRB.Text = "Double Sided (RB)"
        Me.cmdRB.UseVisualStyleBackColor = True
        '
        'cmdRS
        '
        Me.cmdRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRS.Location = New System.Drawing.Point(25, 64)
        Me.cmdRS.Name = "cmdRS"
        Me.cmdRS.Size = New System.Drawing.Size(146, 35)
        Me.cmdRS.TabIndex = 95
        Me.cmdRS.Text = "Synch Patch (RS)"
        Me.cmdRS.UseVisualStyleBackColor = True
        '
        'cmdRN
        '
        Me.cmdRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRN.Location = New System.Drawing.Point(26, 26)
        Me.cmdRN.Name = "cmdRN"
        Me.cmdRN.Size = New System.Drawing.Size(145, 35)
        Me.cmdRN.TabIndex = 94
        Me.cmdRN.Text = "Next Patch (RN)"
        Me.cmdRN.UseVisualStyleBackColor = True
        '
        'cmdE
        '
        Me.cmdE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE.Location = New System.Drawing.Point(350, 26)
        Me.cmdE.Name = "cmdE"
        Me.cmdE.Size = New System.Drawing.Size(130, 35)
        Me.cmdE.TabIndex = 91
        Me.cmdE.Text = "Eject (E)"
        Me.cmdE.UseVisualStyleBackColor = True
        '
        'cmdClear
        '
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.Location = New System.Drawing.Point(350, 64)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(130, 35)
        Me.cmdClear.TabIndex = 90
        Me.cmdClear.Text = "Clear Error (!c)"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.rad_RSTA_BUSY)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.Label94)
        Me.GroupBox4.Controls.Add(Me.Label96)
        Me.GroupBox4.Controls.Add(Me.rad_RSTA_VERSO)
        Me.GroupBox4.Controls.Add(Me.rad_RSTA_RECTO)
        Me.GroupBox4.Controls.Add(Me.rad_RSTA_UNKNOWN)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(392, 195)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(356, 110)
        Me.GroupBox4.TabIndex = 113
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ribbon-Status"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(21, 86)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 20)
        Me.Label86.TabIndex = 97
        Me.Label86.Text = "3:"
        '
        'rad_RSTA_BUSY
        '
        Me.rad_RSTA_BUSY.AutoCheck = False
        Me.rad_RSTA_BUSY.AutoSize = True
        Me.rad_RSTA_BUSY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_RSTA_BUSY.Location = New System.Drawing.Point(44, 84)
        Me.rad_RSTA_BUSY.Name = "rad_RSTA_BUSY"
        Me.rad_RSTA_BUSY.Size = New System.Drawing.Size(208, 24)
        Me.rad_RSTA_BUSY.TabIndex = 96
        Me.rad_RSTA_BUSY.TabStop = True
        Me.rad_RSTA_BUSY.Text = "BUSY                in process"
        Me.rad_RSTA_BUSY.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(21, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(22, 20)
        Me.Label93.TabIndex = 86
        Me.Label93.Text = "1:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(21, 65)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(22, 20)
        Me.Label94.TabIndex = 85
        Me.Label94.Text = "2:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(21, 25)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(22, 20)
        Me.Label96.TabIndex = 83
        Me.Label96.Text = "0:"
        '
        'rad_RSTA_VERSO
        '
        Me.rad_RSTA_VERSO.AutoCheck = False
        Me.rad_RSTA_VERSO.AutoSize = True
        Me.rad_RSTA_VERSO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_RSTA_VERSO.Location = New System.Drawing.Point(44, 63)
        Me.rad_RSTA_VERSO.Name = "rad_RSTA_VERSO"
        Me.rad_RSTA_VERSO.Size = New System.Drawing.Size(267, 24)
        Me.rad_RSTA_VERSO.TabIndex = 82
        Me.rad_RSTA_VERSO.TabStop = True
        Me.rad_RSTA_VERSO.Text = "VERSO             next patch is verso"
        Me.rad_RSTA_VERSO.UseVisualStyleBackColor = True
        '
        'rad_RSTA_RECTO
        '
        Me.rad_RSTA_RECTO.AutoCheck = False
        Me.rad_RSTA_RECTO.AutoSize = True
        Me.rad_RSTA_RECTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_RSTA_RECTO.Location = New System.Drawing.Point(44, 43)
        Me.rad_RSTA_RECTO.Name = "rad_RSTA_RECTO"
        Me.rad_RSTA_RECTO.Size = New System.Drawing.Size(263, 24)
        Me.rad_RSTA_RECTO.TabIndex = 80
        Me.rad_RSTA_RECTO.TabStop = True
        Me.rad_RSTA_RECTO.Text = "RECTO             next patch is recto"
        Me.rad_RSTA_RECTO.UseVisualStyleBackColor = True
        '
        'rad_RSTA_UNKNOWN
        '
        Me.rad_RSTA_UNKNOWN.AutoCheck = False
        Me.rad_RSTA_UNKNOWN.AutoSize = True
        Me.rad_RSTA_UNKNOWN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_RSTA_UNKNOWN.Location = New System.Drawing.Point(44, 23)
        Me.rad_RSTA_UNKNOWN.Name = "rad_RSTA_UNKNOWN"
        Me.rad_RSTA_UNKNOWN.Size = New System.Drawing.Size(293, 24)
        Me.rad_RSTA_UNKNOWN.TabIndex = 79
        Me.rad_RSTA_UNKNOWN.TabStop = True
        Me.rad_RSTA_UNKNOWN.Text = "UNKNOWN      unknown ribbon status"
        Me.rad_RSTA_UNKNOWN.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.Controls.Add(Me.Label90)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.rad_ASTA_BUSY)
        Me.GroupBox3.Controls.Add(Me.rad_ASTA_ERROR)
        Me.GroupBox3.Controls.Add(Me.rad_ASTA_WAIT)
        Me.GroupBox3.Controls.Add(Me.rad_ASTA_READY)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(18, 193)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(364, 110)
        Me.GroupBox3.TabIndex = 112
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Alife-Status"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(2, 44)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(22, 20)
        Me.Label88.TabIndex = 77
        Me.Label88.Text = "1:"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(2, 64)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(22, 20)
        Me.Label89.TabIndex = 76
        Me.Label89.Text = "2:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(2, 84)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(22, 20)
        Me.Label90.TabIndex = 75
        Me.Label90.Text = "4:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(2, 24)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(22, 20)
        Me.Label91.TabIndex = 74
        Me.Label91.Text = "0:"
        '
        'rad_ASTA_BUSY
        '
        Me.rad_ASTA_BUSY.AutoCheck = False
        Me.rad_ASTA_BUSY.AutoSize = True
        Me.rad_ASTA_BUSY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad_ASTA_BUSY.Location = New System.Drawing.Point(25, 62)
        Me.rad_ASTA_BUSY.Name = "rad_ASTA_BUSY"
        Me.rad_ASTA_BUSY.Size = New System.Drawing.Size(258, 24)
        Me.rad_ASTA_BUSY.TabIndex = 73
        Me.rad_ASTA_BUSY.TabStop = True
        Me.rad_ASTA_BUSY.Text = "BUSY                Laminator is activ"
        Me.rad_ASTA_BUSY.UseVisualStyleBackColor = True
        '
        'rad_ASTA_ERROR
        '
        Me.rad_ASTA_ERROR.AutoCheck = False
        Me.rad_ASTA_ERROR.AutoSize = True
    End Sub
End Class
