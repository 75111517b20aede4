Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))

        'numLaminationSpeed
        '
        Me.numLaminationSpeed.TabIndex = 68
        '
        'numTemperature
        '
        Me.numTemperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTemperature.Location = New System.Drawing.Point(212, 82)
        Me.numTemperature.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numTemperature.Name = "numTemperature"
        Me.numTemperature.Size = New System.Drawing.Size(81, 26)
        Me.numTemperature.TabIndex = 67
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(307, 351)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(35, 20)
        Me.Label75.TabIndex = 66
        Me.Label75.Text = "mm"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(307, 309)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(35, 20)
        Me.Label74.TabIndex = 65
        Me.Label74.Text = "mm"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(307, 263)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(47, 20)
        Me.Label73.TabIndex = 64
        Me.Label73.Text = "mm/s"
        '
        'labCoolDownTime_
        '
        Me.labCoolDownTime_.AutoSize = True
        Me.labCoolDownTime_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCoolDownTime_.Location = New System.Drawing.Point(307, 220)
        Me.labCoolDownTime_.Name = "labCoolDownTime_"
        Me.labCoolDownTime_.Size = New System.Drawing.Size(34, 20)
        Me.labCoolDownTime_.TabIndex = 63
        Me.labCoolDownTime_.Text = "sec"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(307, 174)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(30, 20)
        Me.Label69.TabIndex = 62
        Me.Label69.Text = "ms"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(44, 392)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(98, 20)
        Me.Label68.TabIndex = 60
        Me.Label68.Text = "Foil Position:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(44, 347)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(136, 20)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "Foil Further Move:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(44, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(145, 20)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "Lamination Length:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(44, 259)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 20)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Transport Speed:"
        '
        'cmdTestLaminateSpeed
        '
        Me.cmdTestLaminateSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestLaminateSpeed.Location = New System.Drawing.Point(447, 126)
        Me.cmdTestLaminateSpeed.Name = "cmdTestLaminateSpeed"
        Me.cmdTestLaminateSpeed.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestLaminateSpeed.TabIndex = 56
        Me.cmdTestLaminateSpeed.Text = "Stepper-Test"
        Me.cmdTestLaminateSpeed.UseVisualStyleBackColor = True
        '
        'cmdDefSettings
        '
        Me.cmdDefSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefSettings.Location = New System.Drawing.Point(518, 552)
        Me.cmdDefSettings.Name = "cmdDefSettings"
        Me.cmdDefSettings.Size = New System.Drawing.Size(149, 35)
        Me.cmdDefSettings.TabIndex = 55
        Me.cmdDefSettings.Text = "Factory setting"
        Me.cmdDefSettings.UseVisualStyleBackColor = True
        '
        'cmdTestTransportSpeed
        '
        Me.cmdTestTransportSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestTransportSpeed.Location = New System.Drawing.Point(447, 260)
        Me.cmdTestTransportSpeed.Name = "cmdTestTransportSpeed"
        Me.cmdTestTransportSpeed.Size = New System.Drawing.Size(110, 35)
        Me.cmdTestTransportSpeed.TabIndex = 52
        Me.cmdTestTransportSpeed.Text = "Stepper-Test"
        Me.cmdTestTransportSpeed.UseVisualStyleBackColor = True
        '
        'labPrintSpeed
        '
        Me.labPrintSpeed.AutoSize = True
        Me.labPrintSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPrintSpeed.Location = New System.Drawing.Point(307, 396)
        Me.labPrintSpeed.Name = "labPrintSpeed"
        Me.labPrintSpeed.Size = New System.Drawing.Size(77, 20)
        Me.labPrintSpeed.TabIndex = 11
        Me.labPrintSpeed.Text = "x 1/10mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(307, 130)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 20)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "mm/s"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(18, 26)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(710, 30)
        Me.Panel3.TabIndex = 34
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label8.Location = New System.Drawing.Point(17, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 20)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Settings"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(307, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Grad Celsius"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(44, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Temperature:"
        '
        'labCoolDownTime
        '
        Me.labCoolDownTime.AutoSize = True
        Me.labCoolDownTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCoolDownTime.Location = New System.Drawing.Point(44, 216)
        Me.labCoolDownTime.Name = "labCoolDownTime"
        Me.labCoolDownTime.Size = New System.Drawing.Size(128, 20)
        Me.labCoolDownTime.TabIndex = 7
        Me.labCoolDownTime.Text = "Cool Down Time:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(44, 170)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 20)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Delay Heatroller:"
        '
        'cmbTransportSpeed
        '
        Me.cmbTransportSpeed.DisplayMember = "60"
        Me.cmbTransportSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTransportSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTransportSpeed.FormattingEnabled = True
        Me.cmbTransportSpeed.Items.AddRange(New Object() {"40", "50", "60", "70", "80"})
        Me.cmbTransportSpeed.Location = New System.Drawing.Point(212, 261)
        Me.cmbTransportSpeed.Name = "cmbTransportSpeed"
        Me.cmbTransportSpeed.Size = New System.Drawing.Size(81, 28)
        Me.cmbTransportSpeed.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(44, 126)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 20)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Lamination Speed:"
        '
        'panSetup
        '
        Me.panSetup.BackColor = System.Drawing.SystemColors.Window
        Me.panSetup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSetup.Controls.Add(Me.cmdSupTestStepperHP)
        Me.panSetup.Controls.Add(Me.cmdSupTestDC)
        Me.panSetup.Controls.Add(Me.cmdSupTestStepperFP)
        Me.panSetup.Controls.Add(Me.cmdDefHeatingOffset)
        Me.panSetup.Controls.Add(Me.Label97)
        Me.panSetup.Controls.Add(Me.cmdDefHeatingCycle)
        Me.panSetup.Controls.Add(Me.numHeatingCycle)
        Me.panSetup.Controls.Add(Me.Label98)
        Me.panSetup.Controls.Add(Me.Label109)
        Me.panSetup.Controls.Add(Me.numHeatingOffset)
        Me.panSetup.Controls.Add(Me.Label110)
        Me.panSetup.Controls.Add(Me.Label111)
        Me.panSetup.Controls.Add(Me.Panel34)
        Me.panSetup.Controls.Add(Me.cmdDefLamiLengthCorr)
        Me.panSetup.Controls.Add(Me.Label92)
        Me.panSetup.Controls.Add(Me.numLamiLengthCorr)
        Me.panSetup.Controls.Add(Me.Label95)
        Me.panSetup.Controls.Add(Me.cmdDefUrefAufwickler)
        Me.panSetup.Controls.Add(Me.cmdDefUrefStepperHP)
        Me.panSetup.Controls.Add(Me.Label36)
        Me.panSetup.Controls.Add(Me.cmdDefUrefStepperFP)
        Me.panSetup.Controls.Add(Me.cmdDefTofPosition2)
        Me.panSetup.Controls.Add(Me.Label25)
        Me.panSetup.Controls.Add(Me.cmdDefTofPosition)
        Me.panSetup.Controls.Add(Me.numTofPosition)
        Me.panSetup.Controls.Add(Me.Panel9)
        Me.panSetup.Controls.Add(Me.Label26)
        Me.panSetup.Controls.Add(Me.Label27)
        Me.panSetup.Controls.Add(Me.numUrefStepperFP)
        Me.panSetup.Controls.Add(Me.Label30)
        Me.panSetup.Controls.Add(Me.Label28)
        Me.panSetup.Controls.Add(Me.numUrefAufwickler)
        Me.panSetup.Controls.Add(Me.labTofPosition2_)
        Me.panSetup.Controls.Add(Me.Label31)
        Me.panSetup.Controls.Add(Me.numUrefStepperHP)
        Me.panSetup.Controls.Add(Me.numTofPosition2)
        Me.panSetup.Controls.Add(Me.Label32)
        Me.panSetup.Controls.Add(Me.Label33)
        Me.panSetup.Controls.Add(Me.labTofPosition2)
        Me.panSetup.Controls.Add(Me.Label35)
        Me.panSetup.Controls.Add(Me.Panel8)
        Me.panSetup.Location = New System.Drawing.Point(904, 173)
        Me.panSetup.Name = "panSetup"
        Me.panSetup.Size = New System.Drawing.Size(768, 612)
        Me.panSetup.TabIndex = 5
        '
        'cmdSupTestStepperHP
        '
        Me.cmdSupTestStepperHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSupTestStepperHP.Location = New System.Drawing.Point(413, 501)
        Me.cmdSupTestStepperHP.Name = "cmdSupTestStepperHP"
        Me.cmdSupTestStepperHP.Size = New System.Drawing.Size(90, 28)
        Me.cmdSupTestStepperHP.TabIndex = 80
        Me.cmdSupTestStepperHP.Text = "Stepper-Test"
        Me.cmdSupTestStepperHP.UseVisualStyleBackColor = True
        '
        'cmdSupTestDC
        '
        Me.cmdSupTestDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSupTestDC.Location = New System.Drawing.Point(412, 540)
        Me.cmdSupTestDC.Name = "cmdSupTestDC"
        Me.cmdSupTestDC.Size = New System.Drawing.Size(90, 28)
        Me.cmdSupTestDC.TabIndex = 79
        Me.cmdSupTestDC.Text = "DC-Test"
        Me.cmdSupTestDC.UseVisualStyleBackColor = True
        '
        'cmdSupTestStepperFP
        '
        Me.cmdSupTestStepperFP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSupTestStepperFP.Location = New System.Drawing.Point(413, 461)
        Me.cmdSupTestStepperFP.Name = "cmdSupTestStepperFP"
        Me.cmdSupTestStepperFP.Size = New System.Drawing.Size(90, 28)
        Me.cmdSupTestStepperFP.TabIndex = 78
        Me.cmdSupTestStepperFP.Text = "Stepper-Test"
        Me.cmdSupTestStepperFP.UseVisualStyleBackColor = True
        '
        'cmdDefHeatingOffset
        '
        Me.cmdDefHeatingOffset.Location = New System.Drawing.Point(640, 332)
        Me.cmdDefHeatingOffset.Name = "cmdDefHeatingOffset"
        Me.cmdDefHeatingOffset.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefHeatingOffset.TabIndex = 77
        Me.cmdDefHeatingOffset.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(623, 273)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(61, 20)
        Me.Label97.TabIndex = 76
        Me.Label97.Text = "Default"
        '
        'cmdDefHeatingCycle
        '
        Me.cmdDefHeatingCycle.Location = New System.Drawing.Point(639, 296)
        Me.cmdDefHeatingCycle.Name = "cmdDefHeatingCycle"
        Me.cmdDefHeatingCycle.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefHeatingCycle.TabIndex = 75
        Me.cmdDefHeatingCycle.UseVisualStyleBackColor = True
        '
        'numHeatingCycle
        '
        Me.numHeatingCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHeatingCycle.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numHeatingCycle.Location = New System.Drawing.Point(251, 291)
        Me.numHeatingCycle.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numHeatingCycle.Name = "numHeatingCycle"
        Me.numHeatingCycle.Size = New System.Drawing.Size(81, 26)
        Me.numHeatingCycle.TabIndex = 74
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(343, 333)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(29, 20)
        Me.Label98.TabIndex = 73
        Me.Label98.Text = "oC"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(342, 291)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(30, 20)
        Me.Label109.TabIndex = 71
        Me.Label109.Text = "ms"
        '
        'numHeatingOffset
        '
        Me.numHeatingOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHeatingOffset.Location = New System.Drawing.Point(252, 333)
        Me.numHeatingOffset.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numHeatingOffset.Name = "numHeatingOffset"
        Me.numHeatingOffset.Size = New System.Drawing.Size(81, 26)
        Me.numHeatingOffset.TabIndex = 72
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(55, 334)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(113, 20)
        Me.Label110.TabIndex = 70
        Me.Label110.Text = "Heating Offset"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(55, 292)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(108, 20)
        Me.Label111.TabIndex = 69
        Me.Label111.Text = "Heating cycle "
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.SystemColors.Control
        Me.Panel34.Controls.Add(Me.Label112)
        Me.Panel34.Location = New System.Drawing.Point(28, 231)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(710, 30)
        Me.Panel34.TabIndex = 68
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label112.Location = New System.Drawing.Point(17, 5)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(132, 20)
        Me.Label112.TabIndex = 34
        Me.Label112.Text = "Heating control"
        '
        'cmdDefLamiLengthCorr
        '
        Me.cmdDefLamiLengthCorr.Location = New System.Drawing.Point(639, 166)
        Me.cmdDefLamiLengthCorr.Name = "cmdDefLamiLengthCorr"
        Me.cmdDefLamiLengthCorr.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefLamiLengthCorr.TabIndex = 67
        Me.cmdDefLamiLengthCorr.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(343, 164)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(92, 20)
        Me.Label92.TabIndex = 66
        Me.Label92.Text = "mm - 10mm"
        '
        'numLamiLengthCorr
        '
        Me.numLamiLengthCorr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLamiLengthCorr.Location = New System.Drawing.Point(251, 164)
        Me.numLamiLengthCorr.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numLamiLengthCorr.Name = "numLamiLengthCorr"
        Me.numLamiLengthCorr.Size = New System.Drawing.Size(81, 26)
        Me.numLamiLengthCorr.TabIndex = 65
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(55, 166)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(174, 20)
        Me.Label95.TabIndex = 64
        Me.Label95.Text = "Lami Length Correction"
        '
        'cmdDefUrefAufwickler
        '
        Me.cmdDefUrefAufwickler.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefUrefAufwickler.Location = New System.Drawing.Point(637, 551)
        Me.cmdDefUrefAufwickler.Name = "cmdDefUrefAufwickler"
        Me.cmdDefUrefAufwickler.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefUrefAufwickler.TabIndex = 63
        Me.cmdDefUrefAufwickler.UseVisualStyleBackColor = True
        '
        'cmdDefUrefStepperHP
        '
        Me.cmdDefUrefStepperHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefUrefStepperHP.Location = New System.Drawing.Point(637, 511)
        Me.cmdDefUrefStepperHP.Name = "cmdDefUrefStepperHP"
        Me.cmdDefUrefStepperHP.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefUrefStepperHP.TabIndex = 62
        Me.cmdDefUrefStepperHP.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(623, 442)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(61, 20)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "Default"
        '
        'cmdDefUrefStepperFP
        '
        Me.cmdDefUrefStepperFP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefUrefStepperFP.Location = New System.Drawing.Point(637, 471)
        Me.cmdDefUrefStepperFP.Name = "cmdDefUrefStepperFP"
        Me.cmdDefUrefStepperFP.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefUrefStepperFP.TabIndex = 60
        Me.cmdDefUrefStepperFP.UseVisualStyleBackColor = True
        '
        'cmdDefTofPosition2
        '
        Me.cmdDefTofPosition2.Location = New System.Drawing.Point(639, 131)
        Me.cmdDefTofPosition2.Name = "cmdDefTofPosition2"
        Me.cmdDefTofPosition2.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefTofPosition2.TabIndex = 59
        Me.cmdDefTofPosition2.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(623, 69)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 20)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Default"
        '
        'cmdDefTofPosition
        '
        Me.cmdDefTofPosition.Location = New System.Drawing.Point(639, 95)
        Me.cmdDefTofPosition.Name = "cmdDefTofPosition"
        Me.cmdDefTofPosition.Size = New System.Drawing.Size(20, 20)
        Me.cmdDefTofPosition.TabIndex = 57
        Me.cmdDefTofPosition.UseVisualStyleBackColor = True
        '
        'numTofPosition
        '
        Me.numTofPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTofPosition.Location = New System.Drawing.Point(251, 82)
        Me.numTofPosition.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTofPosition.Name = "numTofPosition"
        Me.numTofPosition.Size = New System.Drawing.Size(81, 26)
        Me.numTofPosition.TabIndex = 56
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Location = New System.Drawing.Point(28, 397)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(710, 30)
        Me.Panel9.TabIndex = 54
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label24.Location = New System.Drawing.Point(17, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(118, 20)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Motor voltage"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(342, 547)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 20)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "mV"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(55, 467)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 20)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "U(Ref) Stepper FP"
        '
        'numUrefStepperFP
        '
        Me.numUrefStepperFP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefStepperFP.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefStepperFP.Location = New System.Drawing.Point(251, 465)
        Me.numUrefStepperFP.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numUrefStepperFP.Name = "numUrefStepperFP"
        Me.numUrefStepperFP.Size = New System.Drawing.Size(81, 26)
        Me.numUrefStepperFP.TabIndex = 42
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(55, 547)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(142, 20)
        Me.Label30.TabIndex = 52
        Me.Label30.Text = "U(Ref) DC-forward"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(342, 467)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 20)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "mV"
        '
        'numUrefAufwickler
        '
        Me.numUrefAufwickler.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefAufwickler.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefAufwickler.Location = New System.Drawing.Point(251, 545)
        Me.numUrefAufwickler.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numUrefAufwickler.Name = "numUrefAufwickler"
        Me.numUrefAufwickler.Size = New System.Drawing.Size(81, 26)
        Me.numUrefAufwickler.TabIndex = 51
        '
        'labTofPosition2_
        '
        Me.labTofPosition2_.AutoSize = True
        Me.labTofPosition2_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTofPosition2_.Location = New System.Drawing.Point(343, 125)
        Me.labTofPosition2_.Name = "labTofPosition2_"
        Me.labTofPosition2_.Size = New System.Drawing.Size(77, 20)
        Me.labTofPosition2_.TabIndex = 50
        Me.labTofPosition2_.Text = "x 1/29mm"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(342, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 20)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "x 1/29mm"
        '
        'numUrefStepperHP
        '
        Me.numUrefStepperHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefStepperHP.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefStepperHP.Location = New System.Drawing.Point(251, 506)
        Me.numUrefStepperHP.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numUrefStepperHP.Name = "numUrefStepperHP"
        Me.numUrefStepperHP.Size = New System.Drawing.Size(81, 26)
        Me.numUrefStepperHP.TabIndex = 49
        '
        'numTofPosition2
        '
        Me.numTofPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTofPosition2.Location = New System.Drawing.Point(252, 123)
        Me.numTofPosition2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTofPosition2.Name = "numTofPosition2"
        Me.numTofPosition2.Size = New System.Drawing.Size(81, 26)
        Me.numTofPosition2.TabIndex = 48
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(342, 506)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 20)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "mV"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(55, 506)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(144, 20)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "U(Ref) Stepper HP"
        '
        'labTofPosition2
        '
        Me.labTofPosition2.AutoSize = True
        Me.labTofPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTofPosition2.Location = New System.Drawing.Point(55, 127)
        Me.labTofPosition2.Name = "labTofPosition2"
        Me.labTofPosition2.Size = New System.Drawing.Size(115, 20)
        Me.labTofPosition2.TabIndex = 40
        Me.labTofPosition2.Text = "Card position 2"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(55, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(106, 20)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "Card position "
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Location = New System.Drawing.Point(28, 26)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(710, 30)
        Me.Panel8.TabIndex = 35
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label23.Location = New System.Drawing.Point(17, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(115, 20)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Card position"
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(927, 682)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(110, 35)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Location = New System.Drawing.Point(12, 374)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(250, 284)
        Me.Panel1.TabIndex = 4
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuConnection, Me.menuSetting, Me.menuDevice, Me.menuSetup, Me.menuSensors, Me.menuTest, Me.menuSystem, Me.menuControl, Me.menuExample})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(205, 282)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menuConnection
        '
        Me.menuConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuConnection.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menuConnection.Name = "menuConnection"
        Me.menuConnection.Size = New System.Drawing.Size(192, 28)
        Me.menuConnection.Text = "  Connection              "
        Me.menuConnection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuSetting
        '
        Me.menuSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuSetting.Name = "menuSetting"
        Me.menuSetting.Size = New System.Drawing.Size(192, 28)
        Me.menuSetting.Text = "  Settings                    "
        Me.menuSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuDevice
        '
        Me.menuDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuDevice.Name = "menuDevice"
        Me.menuDevice.Size = New System.Drawing.Size(192, 28)
        Me.menuDevice.Text = "  Device"
        Me.menuDevice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuSetup
        '
        Me.menuSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuSetup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menuSetup.Name = "menuSetup"
        Me.menuSetup.Size = New System.Drawing.Size(192, 28)
        Me.menuSetup.Text = "  Setup"
        Me.menuSetup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuSensors
        '
        Me.menuSensors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuSensors.Name = "menuSensors"
        Me.menuSensors.Size = New System.Drawing.Size(192, 28)
        Me.menuSensors.Text = "  Sensors"
        Me.menuSensors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuTest
        '
        Me.menuTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuTest.Name = "menuTest"
        Me.menuTest.Size = New System.Drawing.Size(192, 28)
        Me.menuTest.Text = "  Test"
        Me.menuTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuSystem
        '
        Me.menuSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuSystem.Name = "menuSystem"
        Me.menuSystem.Size = New System.Drawing.Size(192, 28)
        Me.menuSystem.Text = "  System"
        Me.menuSystem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuControl
        '
        Me.menuControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.menuControl.Name = "menuControl"
        Me.menuControl.Size = New System.Drawing.Size(192, 28)
        Me.menuControl.Text = "  Control"
        Me.menuControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menuExample
        '
        Me.menuExample.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuExample.Name = "menuExample"
        Me.menuExample.Size = New System.Drawing.Size(192, 28)
        Me.menuExample.Text = "  Example"
        Me.menuExample.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxVeldatro
        '
        Me.PictureBoxVeldatro.Image = CType(resources.GetObject("PictureBoxVeldatro.Image"), System.Drawing.Image)
        Me.PictureBoxVeldatro.Location = New System.Drawing.Point(12, 47)
        Me.PictureBoxVeldatro.Name = "PictureBoxVeldatro"
        Me.PictureBoxVeldatro.Size = New System.Drawing.Size(250, 110)
        Me.PictureBoxVeldatro.TabIndex = 32
        Me.PictureBoxVeldatro.TabStop = False
        Me.PictureBoxVeldatro.Visible = False
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BearbeitenToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1264, 33)
        Me.MenuStrip2.TabIndex = 33
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(53, 29)
        Me.DateiToolStripMenuItem.Text = "File"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(114, 30)
        Me.BeendenToolStripMenuItem.Text = "Exit"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectionToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.DeviceToolStripMenuItem, Me.SetupToolStripMenuItem, Me.SensorsToolStripMenuItem, Me.TestToolStripMenuItem, Me.SystemToolStripMenuItem, Me.ControlToolStripMenuItem, Me.ExampleToolStripMenuItem})
        Me.BearbeitenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(56, 29)
        Me.BearbeitenToolStripMenuItem.Text = "Edit"
        '
        'ConnectionToolStripMenuItem
        '
        Me.ConnectionToolStripMenuItem.Name = "ConnectionToolStripMenuItem"
        Me.ConnectionToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.ConnectionToolStripMenuItem.Text = "Connection"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'DeviceToolStripMenuItem
        '
        Me.DeviceToolStripMenuItem.Name = "DeviceToolStripMenuItem"
        Me.DeviceToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.DeviceToolStripMenuItem.Text = "Device"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'SensorsToolStripMenuItem
        '
        Me.SensorsToolStripMenuItem.Name = "SensorsToolStripMenuItem"
        Me.SensorsToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.SensorsToolStripMenuItem.Text = "Sensors"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.TestToolStripMenuItem.Text = "Test"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.SystemToolStripMenuItem.Text = "System"
        '
        'ControlToolStripMenuItem
        '
        Me.ControlToolStripMenuItem.Name = "ControlToolStripMenuItem"
        Me.ControlToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.ControlToolStripMenuItem.Text = "Control"
        '
        'ExampleToolStripMenuItem
        '
        Me.ExampleToolStripMenuItem.Name = "ExampleToolStripMenuItem"
        Me.ExampleToolStripMenuItem.Size = New System.Drawing.Size(181, 30)
        Me.ExampleToolStripMenuItem.Text = "Example"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuPasswordService, Me.ToolStripMenuPasswordAdmin, Me.FirmwareToolStripFirmware})
        Me.ExtrasToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(69, 29)
        Me.ExtrasToolStripMenuItem.Text = "Tools"
        '
        'ToolStripMenuPasswordService
        '
        Me.ToolStripMenuPasswordService.Name = "ToolStripMenuPasswordService"
        Me.ToolStripMenuPasswordService.Size = New System.Drawing.Size(288, 30)
        Me.ToolStripMenuPasswordService.Text = "Password: Service"
        '
        'ToolStripMenuPasswordAdmin
        '
        Me.ToolStripMenuPasswordAdmin.Name = "ToolStripMenuPasswordAdmin"
        Me.ToolStripMenuPasswordAdmin.Size = New System.Drawing.Size(288, 30)
        Me.ToolStripMenuPasswordAdmin.Text = "Password: Administrator"
        '
        'FirmwareToolStripFirmware
        '
        Me.FirmwareToolStripFirmware.Name = "FirmwareToolStripFirmware"
        Me.FirmwareToolStripFirmware.Size = New System.Drawing.Size(288, 30)
        Me.FirmwareToolStripFirmware.Text = "Firmware update"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmwareUpdateToolStripMenuItem, Me.LamiControlUpdateToolStripMenuItem, Me.ParameterUploadToolStripMenuItem, Me.ManualLaminatorToolStripMenuItem, Me.VeldatroOnTheWebToolStripMenuItem, Me.AboutLamiControlToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(63, 29)
        Me.HilfeToolStripMenuItem.Text = "Help"
        '
        'FirmwareUpdateToolStripMenuItem
        '
        Me.FirmwareUpdateToolStripMenuItem.Name = "FirmwareUpdateToolStripMenuItem"
        Me.FirmwareUpdateToolStripMenuItem.Size = New System.Drawing.Size(293, 30)
        Me.FirmwareUpdateToolStripMenuItem.Text = "Firmware update..."
        '
        'LamiControlUpdateToolStripMenuItem
        '
        Me.LamiControlUpdateToolStripMenuItem.Name = "LamiControlUpdateToolStripMenuItem"
        Me.LamiControlUpdateToolStripMenuItem.Size = New System.Drawing.Size(293, 30)
        Me.LamiControlUpdateToolStripMenuItem.Text = "LamiControl update..."
        '
        'ParameterUploadToolStripMenuItem
        '
        Me.ParameterUploadToolStripMenuItem.Name = "ParameterUploadToolStripMenuItem"
        Me.ParameterUploadToolStripMenuItem.Size = New System.Drawing.Size(293, 30)
        Me.ParameterUploadToolStripMenuItem.Text = "Parameter upload"
        '
        'ManualLaminatorToolStripMenuItem
        '
        Me.ManualLaminatorToolStripMenuItem.Name = "ManualLaminatorToolStripMenuItem"
        Me.ManualLaminatorToolStripMenuItem.Size = New System.Drawing.Size(293, 30)
        Me.ManualLaminatorToolStripMenuItem.Text = "Manual Laminator"
        '
        'VeldatroOnTheWebToolStripMenuItem
        '
        Me.VeldatroOnTheWebToolStripMenuItem.Name = "VeldatroOnTheWebToolStripMenuItem"
        Me.VeldatroOnTheWebToolStripMenuItem.Size = New System.Drawing.Size(293, 30)
        Me.VeldatroOnTheWebToolStripMenuItem.Text = "Veldatro on the Web"
        '
        'AboutLamiControlToolStripMenuItem
        '
        Me.AboutLamiControlToolStripMenuItem.Name = "AboutLamiControlToolStripMenuItem"
        Me.AboutLamiControlToolStripMenuItem.Size = New System.Drawing.Size(293, 30)
        Me.AboutLamiControlToolStripMenuItem.Text = "About Laminator Control"
        '
        'panSensors
        '
        Me.panSensors.BackColor = System.Drawing.SystemColors.Window
        Me.panSensors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSensors.Controls.Add(Me.Panel6)
        Me.panSensors.Controls.Add(Me.cmdGoSensorINDEX)
        Me.panSensors.Controls.Add(Me.Label115)
        Me.panSensors.Controls.Add(Me.Label116)
        Me.panSensors.Controls.Add(Me.txtRSensorINDEX)
        Me.panSensors.Controls.Add(Me.numUrefTSensorINDEX)
        Me.panSensors.Controls.Add(Me.cmdGoSensorLS3)
        Me.panSensors.Controls.Add(Me.Label113)
        Me.panSensors.Controls.Add(Me.Label114)
        Me.panSensors.Controls.Add(Me.txtRSensorLS3)
        Me.panSensors.Controls.Add(Me.numUrefTSensorLS3)
        Me.panSensors.Controls.Add(Me.Panel37)
        Me.panSensors.Controls.Add(Me.Panel36)
        Me.panSensors.Controls.Add(Me.Panel35)
        Me.panSensors.Controls.Add(Me.Panel11)
        Me.panSensors.Controls.Add(Me.Panel13)
        Me.panSensors.Controls.Add(Me.Panel14)
        Me.panSensors.Controls.Add(Me.Panel16)
        Me.panSensors.Controls.Add(Me.Panel10)
        Me.panSensors.Controls.Add(Me.cmdGoSensorLS2)
        Me.panSensors.Controls.Add(Me.Label37)
        Me.panSensors.Controls.Add(Me.Label38)
        Me.panSensors.Controls.Add(Me.txtRSensorLS2)
        Me.panSensors.Controls.Add(Me.numUrefTSensorLS2)
        Me.panSensors.Controls.Add(Me.cmdGoSensorLS1)
        Me.panSensors.Controls.Add(Me.Label39)
        Me.panSensors.Controls.Add(Me.Panel15)
        Me.panSensors.Controls.Add(Me.Label40)
        Me.panSensors.Controls.Add(Me.Label42)
        Me.panSensors.Controls.Add(Me.Label54)
        Me.panSensors.Controls.Add(Me.numUrefTSensorLS1)
        Me.panSensors.Controls.Add(Me.txtRSensorLS1)
        Me.panSensors.Location = New System.Drawing.Point(833, 238)
        Me.panSensors.Name = "panSensors"
        Me.panSensors.Size = New System.Drawing.Size(768, 612)
        Me.panSensors.TabIndex = 58
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.radStaSensor8)
        Me.Panel6.Location = New System.Drawing.Point(70, 261)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(372, 30)
        Me.Panel6.TabIndex = 65
        '
        'radStaSensor8
        '
        Me.radStaSensor8.AutoSize = True
        Me.radStaSensor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor8.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor8.Name = "radStaSensor8"
        Me.radStaSensor8.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor8.TabIndex = 64
        Me.radStaSensor8.Text = "8"
        Me.radStaSensor8.UseVisualStyleBackColor = True
        '
        'cmdGoSensorINDEX
        '
        Me.cmdGoSensorINDEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGoSensorINDEX.Location = New System.Drawing.Point(520, 539)
        Me.cmdGoSensorINDEX.Name = "cmdGoSensorINDEX"
        Me.cmdGoSensorINDEX.Size = New System.Drawing.Size(45, 35)
        Me.cmdGoSensorINDEX.TabIndex = 59
        Me.cmdGoSensorINDEX.Text = "Go"
        Me.cmdGoSensorINDEX.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(392, 546)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(33, 20)
        Me.Label115.TabIndex = 63
        Me.Label115.Text = "mV"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(72, 547)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(114, 20)
        Me.Label116.TabIndex = 62
        Me.Label116.Text = "Sensor INDEX"
        '
        'txtRSensorINDEX
        '
        Me.txtRSensorINDEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSensorINDEX.Location = New System.Drawing.Point(320, 543)
        Me.txtRSensorINDEX.Name = "txtRSensorINDEX"
        Me.txtRSensorINDEX.ReadOnly = True
        Me.txtRSensorINDEX.Size = New System.Drawing.Size(66, 26)
        Me.txtRSensorINDEX.TabIndex = 61
        '
        'numUrefTSensorINDEX
        '
        Me.numUrefTSensorINDEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefTSensorINDEX.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefTSensorINDEX.Location = New System.Drawing.Point(211, 543)
        Me.numUrefTSensorINDEX.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numUrefTSensorINDEX.Name = "numUrefTSensorINDEX"
        Me.numUrefTSensorINDEX.Size = New System.Drawing.Size(75, 26)
        Me.numUrefTSensorINDEX.TabIndex = 60
        '
        'cmdGoSensorLS3
        '
        Me.cmdGoSensorLS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGoSensorLS3.Location = New System.Drawing.Point(520, 496)
        Me.cmdGoSensorLS3.Name = "cmdGoSensorLS3"
        Me.cmdGoSensorLS3.Size = New System.Drawing.Size(45, 35)
        Me.cmdGoSensorLS3.TabIndex = 54
        Me.cmdGoSensorLS3.Text = "Go"
        Me.cmdGoSensorLS3.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(392, 503)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(33, 20)
        Me.Label113.TabIndex = 58
        Me.Label113.Text = "mV"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(72, 504)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(93, 20)
        Me.Label114.TabIndex = 57
        Me.Label114.Text = "Sensor LS3"
        '
        'txtRSensorLS3
        '
        Me.txtRSensorLS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSensorLS3.Location = New System.Drawing.Point(320, 500)
        Me.txtRSensorLS3.Name = "txtRSensorLS3"
        Me.txtRSensorLS3.ReadOnly = True
        Me.txtRSensorLS3.Size = New System.Drawing.Size(66, 26)
        Me.txtRSensorLS3.TabIndex = 56
        '
        'numUrefTSensorLS3
        '
        Me.numUrefTSensorLS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numUrefTSensorLS3.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numUrefTSensorLS3.Location = New System.Drawing.Point(211, 500)
        Me.numUrefTSensorLS3.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numUrefTSensorLS3.Name = "numUrefTSensorLS3"
        Me.numUrefTSensorLS3.Size = New System.Drawing.Size(75, 26)
        Me.numUrefTSensorLS3.TabIndex = 55
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.radStaSensor7)
        Me.Panel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel37.Location = New System.Drawing.Point(70, 231)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(372, 30)
        Me.Panel37.TabIndex = 53
        '
        'radStaSensor7
        '
        Me.radStaSensor7.AutoSize = True
        Me.radStaSensor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor7.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor7.Name = "radStaSensor7"
        Me.radStaSensor7.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor7.TabIndex = 29
        Me.radStaSensor7.Text = "7"
        Me.radStaSensor7.UseVisualStyleBackColor = True
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.radStaSensor6)
        Me.Panel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel36.Location = New System.Drawing.Point(70, 206)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(372, 25)
        Me.Panel36.TabIndex = 52
        '
        'radStaSensor6
        '
        Me.radStaSensor6.AutoSize = True
        Me.radStaSensor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor6.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor6.Name = "radStaSensor6"
        Me.radStaSensor6.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor6.TabIndex = 29
        Me.radStaSensor6.Text = "6"
        Me.radStaSensor6.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.radStaSensor5)
        Me.Panel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel35.Location = New System.Drawing.Point(70, 179)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(372, 25)
        Me.Panel35.TabIndex = 51
        '
        'radStaSensor5
        '
        Me.radStaSensor5.AutoSize = True
        Me.radStaSensor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor5.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor5.Name = "radStaSensor5"
        Me.radStaSensor5.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor5.TabIndex = 29
        Me.radStaSensor5.Text = "5"
        Me.radStaSensor5.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.radStaSensor4)
        Me.Panel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel11.Location = New System.Drawing.Point(70, 156)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(372, 25)
        Me.Panel11.TabIndex = 50
        '
        'radStaSensor4
        '
        Me.radStaSensor4.AutoSize = True
        Me.radStaSensor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor4.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor4.Name = "radStaSensor4"
        Me.radStaSensor4.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor4.TabIndex = 29
        Me.radStaSensor4.Text = "4"
        Me.radStaSensor4.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.radStaSensor3)
        Me.Panel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel13.Location = New System.Drawing.Point(70, 131)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(372, 25)
        Me.Panel13.TabIndex = 47
        '
        'radStaSensor3
        '
        Me.radStaSensor3.AutoSize = True
        Me.radStaSensor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor3.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor3.Name = "radStaSensor3"
        Me.radStaSensor3.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor3.TabIndex = 27
        Me.radStaSensor3.Text = "3"
        Me.radStaSensor3.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.radStaSensor2)
        Me.Panel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel14.Location = New System.Drawing.Point(70, 106)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(372, 25)
        Me.Panel14.TabIndex = 48
        '
        'radStaSensor2
        '
        Me.radStaSensor2.AutoSize = True
        Me.radStaSensor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radStaSensor2.Location = New System.Drawing.Point(3, 3)
        Me.radStaSensor2.Name = "radStaSensor2"
        Me.radStaSensor2.Size = New System.Drawing.Size(36, 24)
        Me.radStaSensor2.TabIndex = 26
        Me.radStaSensor2.Text = "2"
        Me.radStaSensor2.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.radStaSensor1)
        Me.Panel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel16.Location = New System.Drawing.Point(70, 81)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(372, 25)
        Me.Panel16.TabIndex = 46
        '
        'radStaSensor1
        '
        Me.radStaSensor1.AutoSize = True
    End Sub

End Class
