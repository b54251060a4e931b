Partial Class frmSim
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSim))
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Summary:"
        Me.chkAllTimed.AutoSize = True
        Me.chkAllTimed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllTimed.Location = New System.Drawing.Point(94, 22)
        Me.chkAllTimed.Name = "chkAllTimed"
        Me.chkAllTimed.Size = New System.Drawing.Size(120, 17)
        Me.chkAllTimed.TabIndex = 3
        Me.chkAllTimed.Text = "Show Timed Effects"
        Me.chkAllTimed.UseVisualStyleBackColor = True
        Me.chkAllBonuses.AutoSize = True
        Me.chkAllBonuses.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllBonuses.Location = New System.Drawing.Point(221, 22)
        Me.chkAllBonuses.Name = "chkAllBonuses"
        Me.chkAllBonuses.Size = New System.Drawing.Size(116, 17)
        Me.chkAllBonuses.TabIndex = 4
        Me.chkAllBonuses.Text = "Show Grand Totals"
        Me.chkAllBonuses.UseVisualStyleBackColor = True
        Me.txtOut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtOut.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOut.Location = New System.Drawing.Point(4, 42)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.ReadOnly = True
        Me.txtOut.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOut.Size = New System.Drawing.Size(403, 288)
        Me.txtOut.TabIndex = 5
        Me.txtOut.WordWrap = False
        Me.splOutput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.splOutput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splOutput.Location = New System.Drawing.Point(582, 0)
        Me.splOutput.Name = "splOutput"
        Me.splOutput.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splOutput.Panel1
        '
        Me.splOutput.Panel1.Controls.Add(Me.Label1)
        Me.splOutput.Panel1.Controls.Add(Me.txtOut)
        Me.splOutput.Panel1.Controls.Add(Me.chkAllItems)
        Me.splOutput.Panel1.Controls.Add(Me.chkAllBonuses)
        Me.splOutput.Panel1.Controls.Add(Me.chkAllTimed)
        '
        'splOutput.Panel2
        '
        Me.splOutput.Panel2.Controls.Add(Me.lstMobs)
        Me.splOutput.Panel2.Controls.Add(Me.lstSort)
        Me.splOutput.Panel2.Controls.Add(Me.lstMobType)
        Me.splOutput.Panel2.Controls.Add(Me.lstMobDanger)
        Me.splOutput.Panel2.Controls.Add(Me.Label2)
        Me.splOutput.Panel2.Controls.Add(Me.txtMob)
        Me.splOutput.Size = New System.Drawing.Size(410, 666)
        Me.splOutput.SplitterDistance = 333
        Me.splOutput.TabIndex = 6
        Me.lstMobs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstMobs.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMobs.Location = New System.Drawing.Point(7, 46)
        Me.lstMobs.Name = "lstMobs"
        Me.lstMobs.Size = New System.Drawing.Size(391, 22)
        Me.lstMobs.TabIndex = 12
        Me.lstSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSort.FormattingEnabled = True
        Me.lstSort.Location = New System.Drawing.Point(261, 19)
        Me.lstSort.Name = "lstSort"
        Me.lstSort.Size = New System.Drawing.Size(137, 21)
        Me.lstSort.TabIndex = 11
        Me.lstMobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstMobType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMobType.FormattingEnabled = True
        Me.lstMobType.Location = New System.Drawing.Point(112, 19)
        Me.lstMobType.Name = "lstMobType"
        Me.lstMobType.Size = New System.Drawing.Size(143, 21)
        Me.lstMobType.TabIndex = 10
        Me.lstMobDanger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstMobDanger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMobDanger.FormattingEnabled = True
        Me.lstMobDanger.Location = New System.Drawing.Point(7, 19)
        Me.lstMobDanger.Name = "lstMobDanger"
        Me.lstMobDanger.Size = New System.Drawing.Size(99, 21)
        Me.lstMobDanger.TabIndex = 9
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Leveling:"
        Me.txtMob.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMob.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMob.Location = New System.Drawing.Point(4, 73)
        Me.txtMob.Multiline = True
        Me.txtMob.Name = "txtMob"
        Me.txtMob.ReadOnly = True
        Me.txtMob.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMob.Size = New System.Drawing.Size(403, 253)
        Me.txtMob.TabIndex = 6
        Me.txtMob.WordWrap = False
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(13, 66)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox4.TabIndex = 14
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Item Statting:"
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(491, 16)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox5.TabIndex = 12
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Primary Hand:"
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(13, 16)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(472, 21)
        Me.ComboBox6.TabIndex = 10
        Me.tabManBonus.Controls.Add(Me.cmdApplyBonus)
        Me.tabManBonus.Controls.Add(Me.txtBonus)
        Me.tabManBonus.Controls.Add(Me.lblBonus)
        Me.tabManBonus.Location = New System.Drawing.Point(4, 22)
        Me.tabManBonus.Name = "tabManBonus"
        Me.tabManBonus.Size = New System.Drawing.Size(572, 640)
        Me.tabManBonus.TabIndex = 13
        Me.tabManBonus.Text = "Manual Bonus"
        Me.tabManBonus.UseVisualStyleBackColor = True
        Me.lblBonus.AutoSize = True
        Me.lblBonus.Location = New System.Drawing.Point(10, 9)
        Me.lblBonus.Name = "lblBonus"
        Me.lblBonus.Size = New System.Drawing.Size(58, 13)
        Me.lblBonus.TabIndex = 0
        Me.lblBonus.Text = "labelBonus"
        Me.txtBonus.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBonus.Location = New System.Drawing.Point(135, 6)
        Me.txtBonus.MaximumSize = New System.Drawing.Size(150, 18)
        Me.txtBonus.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.Size = New System.Drawing.Size(100, 17)
        Me.txtBonus.TabIndex = 1
        Me.cmdApplyBonus.Location = New System.Drawing.Point(74, 5)
        Me.cmdApplyBonus.Name = "cmdApplyBonus"
        Me.cmdApplyBonus.Size = New System.Drawing.Size(56, 21)
        Me.cmdApplyBonus.TabIndex = 2
        Me.cmdApplyBonus.Text = "Apply"
        Me.cmdApplyBonus.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.tabSections)
        Me.Controls.Add(Me.splOutput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSim"
        Me.Text = "Flyff Character Simulater by Alex & Sam"
        Me.tabSections.ResumeLayout(False)
        Me.tabIntro.ResumeLayout(False)
        Me.tabIntro.PerformLayout()
        CType(Me.picGraphic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCharacter.ResumeLayout(False)
        Me.tabCharacter.PerformLayout()
        CType(Me.nudDanger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHands.ResumeLayout(False)
        Me.tabHands.PerformLayout()
        Me.tabArmor.ResumeLayout(False)
        Me.tabArmor.PerformLayout()
        Me.tabAccessories.ResumeLayout(False)
        Me.tabAccessories.PerformLayout()
        Me.tabBuffPet.ResumeLayout(False)
        Me.tabBuffPet.PerformLayout()
        Me.tabLimited.ResumeLayout(False)
        Me.tabLimited.PerformLayout()
        CType(Me.txtLinkers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAbout.ResumeLayout(False)
        Me.tabAbout.PerformLayout()
        Me.splOutput.Panel1.ResumeLayout(False)
        Me.splOutput.Panel1.PerformLayout()
        Me.splOutput.Panel2.ResumeLayout(False)
        Me.splOutput.Panel2.PerformLayout()
        Me.splOutput.ResumeLayout(False)
        Me.tabManBonus.ResumeLayout(False)
        Me.tabManBonus.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
