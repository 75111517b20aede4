Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel32.Controls.Add(Me.radFoilCategory_normal)
        Me.Panel32.Location = New System.Drawing.Point(385, 127)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(134, 59)
        Me.Panel32.TabIndex = 62
        '
        'radFoilCategory_alt
        '
        Me.radFoilCategory_alt.AutoSize = True
        Me.radFoilCategory_alt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radFoilCategory_alt.Location = New System.Drawing.Point(3, 30)
        Me.radFoilCategory_alt.Name = "radFoilCategory_alt"
        Me.radFoilCategory_alt.Size = New System.Drawing.Size(126, 24)
        Me.radFoilCategory_alt.TabIndex = 50
        Me.radFoilCategory_alt.TabStop = True
        Me.radFoilCategory_alt.Text = "Alternative foil"
        Me.radFoilCategory_alt.UseVisualStyleBackColor = True
        '
        'radFoilCategory_normal
        '
        Me.radFoilCategory_normal.AutoSize = True
        Me.radFoilCategory_normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radFoilCategory_normal.Location = New System.Drawing.Point(3, 7)
        Me.radFoilCategory_normal.Name = "radFoilCategory_normal"
        Me.radFoilCategory_normal.Size = New System.Drawing.Size(101, 24)
        Me.radFoilCategory_normal.TabIndex = 49
        Me.radFoilCategory_normal.TabStop = True
        Me.radFoilCategory_normal.Text = "Normal foil"
        Me.radFoilCategory_normal.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(546, 96)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(81, 13)
        Me.Label108.TabIndex = 92
        Me.Label108.Text = "flag_fun_alt_foil"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(546, 109)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 13)
        Me.Label107.TabIndex = 94
        Me.Label107.Text = "temporary"
        '
        'chkEjectRotate
        '
        Me.chkEjectRotate.AutoSize = True
        Me.chkEjectRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEjectRotate.Location = New System.Drawing.Point(187, 401)
        Me.chkEjectRotate.Name = "chkEjectRotate"
        Me.chkEjectRotate.Size = New System.Drawing.Size(70, 24)
        Me.chkEjectRotate.TabIndex = 96
        Me.chkEjectRotate.Text = "rotate"
        Me.chkEjectRotate.UseVisualStyleBackColor = True
        '
        'panDevice
        '
        Me.panDevice.BackColor = System.Drawing.SystemColors.Window
        Me.panDevice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panDevice.Controls.Add(Me.labStandby)
        Me.panDevice.Controls.Add(Me.chkEjectRotate)
        Me.panDevice.Controls.Add(Me.Label107)
        Me.panDevice.Controls.Add(Me.Label108)
        Me.panDevice.Controls.Add(Me.Panel32)
        Me.panDevice.Controls.Add(Me.Label106)
        Me.panDevice.Controls.Add(Me.chkStaRFID)
        Me.panDevice.Controls.Add(Me.chkStaFeeder)
        Me.panDevice.Controls.Add(Me.chkStaFlipper)
        Me.panDevice.Controls.Add(Me.Label105)
        Me.panDevice.Controls.Add(Me.panFoilCategory)
        Me.panDevice.Controls.Add(Me.labFoilCategory)
        Me.panDevice.Controls.Add(Me.chkDoubleSided)
        Me.panDevice.Controls.Add(Me.chkHeatingOff)
        Me.panDevice.Controls.Add(Me.cmdDefDevice)
        Me.panDevice.Controls.Add(Me.chkStandby)
        Me.panDevice.Controls.Add(Me.panEjectDirection)
        Me.panDevice.Controls.Add(Me.labEjectDirection)
        Me.panDevice.Controls.Add(Me.Panel30)
        Me.panDevice.Controls.Add(Me.labOperationMode)
        Me.panDevice.Controls.Add(Me.Panel7)
        Me.panDevice.Controls.Add(Me.Label76)
        Me.panDevice.Controls.Add(Me.Panel4)
        Me.panDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panDevice.Location = New System.Drawing.Point(981, 126)
        Me.panDevice.Name = "panDevice"
        Me.panDevice.Size = New System.Drawing.Size(768, 612)
        Me.panDevice.TabIndex = 78
        '
        'labStandby
        '
        Me.labStandby.AutoSize = True
        Me.labStandby.Location = New System.Drawing.Point(173, 536)
        Me.labStandby.Name = "labStandby"
        Me.labStandby.Size = New System.Drawing.Size(20, 16)
        Me.labStandby.TabIndex = 97
        Me.labStandby.Text = "...."
        '
        'cmdClearMonitor
        '
        Me.cmdClearMonitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearMonitor.Location = New System.Drawing.Point(1053, 682)
        Me.cmdClearMonitor.Name = "cmdClearMonitor"
        Me.cmdClearMonitor.Size = New System.Drawing.Size(203, 35)
        Me.cmdClearMonitor.TabIndex = 77
        Me.cmdClearMonitor.Text = "Clear monitor"
        Me.cmdClearMonitor.UseVisualStyleBackColor = True
        '
        'txtMonitor
        '
        Me.txtMonitor.BackColor = System.Drawing.SystemColors.Info
        Me.txtMonitor.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonitor.Location = New System.Drawing.Point(1053, 47)
        Me.txtMonitor.Multiline = True
        Me.txtMonitor.Name = "txtMonitor"
        Me.txtMonitor.ReadOnly = True
        Me.txtMonitor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMonitor.Size = New System.Drawing.Size(200, 611)
        Me.txtMonitor.TabIndex = 0
        '
        'PictureBoxCL50
        '
        Me.PictureBoxCL50.Image = CType(resources.GetObject("PictureBoxCL50.Image"), System.Drawing.Image)
        Me.PictureBoxCL50.Location = New System.Drawing.Point(12, 47)
        Me.PictureBoxCL50.Name = "PictureBoxCL50"
        Me.PictureBoxCL50.Size = New System.Drawing.Size(250, 110)
        Me.PictureBoxCL50.TabIndex = 85
        Me.PictureBoxCL50.TabStop = False
        Me.PictureBoxCL50.Visible = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.panSystem)
        Me.Controls.Add(Me.panDevice)
        Me.Controls.Add(Me.panTest)
        Me.Controls.Add(Me.panSensors)
        Me.Controls.Add(Me.panSetup)
        Me.Controls.Add(Me.panSettings)
        Me.Controls.Add(Me.panConnection)
        Me.Controls.Add(Me.panControl)
        Me.Controls.Add(Me.panExample)
        Me.Controls.Add(Me.txtMonitor)
        Me.Controls.Add(Me.PictureBoxCL50)
        Me.Controls.Add(Me.cmdClearMonitor)
        Me.Controls.Add(Me.panDisplay)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.PictureBoxVeldatro)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "Form1"
        Me.Text = "Laminator Control  v1.42"
        Me.panConnection.ResumeLayout(False)
        Me.panConnection.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.panExample.ResumeLayout(False)
        Me.panExample.PerformLayout()
        Me.panE2_5.ResumeLayout(False)
        Me.panE2_5.PerformLayout()
        Me.panE2_4.ResumeLayout(False)
        Me.panE2_4.PerformLayout()
        Me.panE1_11.ResumeLayout(False)
        Me.panE1_11.PerformLayout()
        Me.panE1_6.ResumeLayout(False)
        Me.panE1_6.PerformLayout()
        Me.panE1_10.ResumeLayout(False)
        Me.panE1_10.PerformLayout()
        Me.panE1_5.ResumeLayout(False)
        Me.panE1_5.PerformLayout()
        Me.panSettings.ResumeLayout(False)
        Me.panSettings.PerformLayout()
        CType(Me.numFoilPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFoilPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFoilFurtherMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLaminationLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCoolDownTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDelayHeatroller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLaminationSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTemperature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.panSetup.ResumeLayout(False)
        Me.panSetup.PerformLayout()
        CType(Me.numHeatingCycle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHeatingOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.numLamiLengthCorr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTofPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.numUrefStepperFP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUrefAufwickler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUrefStepperHP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTofPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBoxVeldatro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.panSensors.ResumeLayout(False)
        Me.panSensors.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.numUrefTSensorINDEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUrefTSensorLS3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.numUrefTSensorLS2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.numUrefTSensorLS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSystem.ResumeLayout(False)
        Me.panSystem.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.numTagKennung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.panTest.ResumeLayout(False)
        Me.panTest.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.panControl.ResumeLayout(False)
        Me.panControl.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.panDisplayStandard.ResumeLayout(False)
        Me.panDisplayStandard.PerformLayout()
        Me.panDisplayF1.ResumeLayout(False)
        Me.panDisplayF1.PerformLayout()
        Me.panDisplay.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.panEjectDirection.ResumeLayout(False)
        Me.panEjectDirection.PerformLayout()
        Me.panFoilCategory.ResumeLayout(False)
        Me.panFoilCategory.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.panDevice.ResumeLayout(False)
        Me.panDevice.PerformLayout()
        CType(Me.PictureBoxCL50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
