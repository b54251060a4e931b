Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'tabArmor
        '
        Me.tabArmor.Controls.Add(Me.lstSuitAwakeVal2)
        Me.tabArmor.Controls.Add(Me.lstBootAwakeType2)
        Me.tabArmor.Controls.Add(Me.lstGauntAwakeType2)
        Me.tabArmor.Controls.Add(Me.lstHatAwakeType2)
        Me.tabArmor.Controls.Add(Me.lstSuitAwakeType2)
        Me.tabArmor.Controls.Add(Me.lstBootAwakeVal1)
        Me.tabArmor.Controls.Add(Me.lstGauntAwakeVal1)
        Me.tabArmor.Controls.Add(Me.lstHatAwakeVal1)
        Me.tabArmor.Controls.Add(Me.lstSuitAwakeVal1)
        Me.tabArmor.Controls.Add(Me.Label45)
        Me.tabArmor.Controls.Add(Me.lstBootAwakeType1)
        Me.tabArmor.Controls.Add(Me.Label43)
        Me.tabArmor.Controls.Add(Me.lstGauntAwakeType1)
        Me.tabArmor.Controls.Add(Me.Label40)
        Me.tabArmor.Controls.Add(Me.lstHatAwakeType1)
        Me.tabArmor.Controls.Add(Me.Label25)
        Me.tabArmor.Controls.Add(Me.lstSuitAwakeType1)
        Me.tabArmor.Controls.Add(Me.Label31)
        Me.tabArmor.Controls.Add(Me.lstSuitEleRefine)
        Me.tabArmor.Controls.Add(Me.lstSuitEleType)
        Me.tabArmor.Controls.Add(Me.lstSuitStatVal2)
        Me.tabArmor.Controls.Add(Me.lstSuitStatType2)
        Me.tabArmor.Controls.Add(Me.lstSuitStatVal1)
        Me.tabArmor.Controls.Add(Me.lstSuitStatType1)
        Me.tabArmor.Controls.Add(Me.Label32)
        Me.tabArmor.Controls.Add(Me.lstSuitRefine)
        Me.tabArmor.Controls.Add(Me.Label33)
        Me.tabArmor.Controls.Add(Me.lstSuitName)
        Me.tabArmor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabArmor.Location = New System.Drawing.Point(4, 22)
        Me.tabArmor.Name = "tabArmor"
        Me.tabArmor.Size = New System.Drawing.Size(572, 640)
        Me.tabArmor.TabIndex = 5
        Me.tabArmor.Text = "Armor Items"
        Me.tabArmor.UseVisualStyleBackColor = True
        '
        'lblSetEffects
        '
        Me.lblSetEffects.AutoSize = True
        Me.lblSetEffects.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetEffects.Location = New System.Drawing.Point(11, 605)
        Me.lblSetEffects.Name = "lblSetEffects"
        Me.lblSetEffects.Size = New System.Drawing.Size(84, 13)
        Me.lblSetEffects.TabIndex = 138
        Me.lblSetEffects.Text = "Refine Effects"
        '
        'lblArmorSet
        '
        Me.lblArmorSet.AutoSize = True
        Me.lblArmorSet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmorSet.Location = New System.Drawing.Point(11, 592)
        Me.lblArmorSet.Name = "lblArmorSet"
        Me.lblArmorSet.Size = New System.Drawing.Size(67, 13)
        Me.lblArmorSet.TabIndex = 137
        Me.lblArmorSet.Text = "Set Effects"
        '
        'lblArmorWarning
        '
        Me.lblArmorWarning.AutoSize = True
        Me.lblArmorWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmorWarning.ForeColor = System.Drawing.Color.Red
        Me.lblArmorWarning.Location = New System.Drawing.Point(10, 618)
        Me.lblArmorWarning.Name = "lblArmorWarning"
        Me.lblArmorWarning.Size = New System.Drawing.Size(48, 16)
        Me.lblArmorWarning.TabIndex = 136
        Me.lblArmorWarning.Text = "Errors"
        '
        'lblBootDesc
        '
        Me.lblBootDesc.AutoSize = True
        Me.lblBootDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBootDesc.Location = New System.Drawing.Point(399, 515)
        Me.lblBootDesc.Name = "lblBootDesc"
        Me.lblBootDesc.Size = New System.Drawing.Size(102, 13)
        Me.lblBootDesc.TabIndex = 135
        Me.lblBootDesc.Text = "Item Description"
        '
        'lstBootStatVal2
        '
        Me.lstBootStatVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootStatVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootStatVal2.FormattingEnabled = True
        Me.lstBootStatVal2.Location = New System.Drawing.Point(84, 533)
        Me.lstBootStatVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootStatVal2.Name = "lstBootStatVal2"
        Me.lstBootStatVal2.Size = New System.Drawing.Size(64, 21)
        Me.lstBootStatVal2.TabIndex = 134
        '
        'lstBootStatType2
        '
        Me.lstBootStatType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootStatType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootStatType2.FormattingEnabled = True
        Me.lstBootStatType2.Items.AddRange(New Object() {" "})
        Me.lstBootStatType2.Location = New System.Drawing.Point(10, 533)
        Me.lstBootStatType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootStatType2.Name = "lstBootStatType2"
        Me.lstBootStatType2.Size = New System.Drawing.Size(72, 21)
        Me.lstBootStatType2.TabIndex = 133
        '
        'lstBootStatVal1
        '
        Me.lstBootStatVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootStatVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootStatVal1.FormattingEnabled = True
        Me.lstBootStatVal1.Location = New System.Drawing.Point(84, 515)
        Me.lstBootStatVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootStatVal1.Name = "lstBootStatVal1"
        Me.lstBootStatVal1.Size = New System.Drawing.Size(64, 21)
        Me.lstBootStatVal1.TabIndex = 132
        '
        'lstBootStatType1
        '
        Me.lstBootStatType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootStatType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootStatType1.FormattingEnabled = True
        Me.lstBootStatType1.Location = New System.Drawing.Point(10, 515)
        Me.lstBootStatType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootStatType1.Name = "lstBootStatType1"
        Me.lstBootStatType1.Size = New System.Drawing.Size(72, 21)
        Me.lstBootStatType1.TabIndex = 131
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(11, 502)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(74, 13)
        Me.Label41.TabIndex = 130
        Me.Label41.Text = "Item Statting:"
        '
        'lstBootRefine
        '
        Me.lstBootRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootRefine.FormattingEnabled = True
        Me.lstBootRefine.Location = New System.Drawing.Point(485, 478)
        Me.lstBootRefine.Name = "lstBootRefine"
        Me.lstBootRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstBootRefine.TabIndex = 129
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(11, 462)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(42, 13)
        Me.Label42.TabIndex = 128
        Me.Label42.Text = "Boots:"
        '
        'lstBootName
        '
        Me.lstBootName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootName.FormattingEnabled = True
        Me.lstBootName.Location = New System.Drawing.Point(11, 478)
        Me.lstBootName.Name = "lstBootName"
        Me.lstBootName.Size = New System.Drawing.Size(472, 21)
        Me.lstBootName.TabIndex = 127
        '
        'lblGauntDesc
        '
        Me.lblGauntDesc.AutoSize = True
        Me.lblGauntDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauntDesc.Location = New System.Drawing.Point(399, 398)
        Me.lblGauntDesc.Name = "lblGauntDesc"
        Me.lblGauntDesc.Size = New System.Drawing.Size(102, 13)
        Me.lblGauntDesc.TabIndex = 126
        Me.lblGauntDesc.Text = "Item Description"
        '
        'lstGauntStatVal2
        '
        Me.lstGauntStatVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntStatVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntStatVal2.FormattingEnabled = True
        Me.lstGauntStatVal2.Location = New System.Drawing.Point(84, 416)
        Me.lstGauntStatVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntStatVal2.Name = "lstGauntStatVal2"
        Me.lstGauntStatVal2.Size = New System.Drawing.Size(64, 21)
        Me.lstGauntStatVal2.TabIndex = 125
        '
        'lstGauntStatType2
        '
        Me.lstGauntStatType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntStatType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntStatType2.FormattingEnabled = True
        Me.lstGauntStatType2.Items.AddRange(New Object() {" "})
        Me.lstGauntStatType2.Location = New System.Drawing.Point(10, 416)
        Me.lstGauntStatType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntStatType2.Name = "lstGauntStatType2"
        Me.lstGauntStatType2.Size = New System.Drawing.Size(72, 21)
        Me.lstGauntStatType2.TabIndex = 124
        '
        'lstGauntStatVal1
        '
        Me.lstGauntStatVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntStatVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntStatVal1.FormattingEnabled = True
        Me.lstGauntStatVal1.Location = New System.Drawing.Point(84, 398)
        Me.lstGauntStatVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntStatVal1.Name = "lstGauntStatVal1"
        Me.lstGauntStatVal1.Size = New System.Drawing.Size(64, 21)
        Me.lstGauntStatVal1.TabIndex = 123
        '
        'lstGauntStatType1
        '
        Me.lstGauntStatType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntStatType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntStatType1.FormattingEnabled = True
        Me.lstGauntStatType1.Location = New System.Drawing.Point(10, 398)
        Me.lstGauntStatType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntStatType1.Name = "lstGauntStatType1"
        Me.lstGauntStatType1.Size = New System.Drawing.Size(72, 21)
        Me.lstGauntStatType1.TabIndex = 122
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(10, 385)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 13)
        Me.Label38.TabIndex = 121
        Me.Label38.Text = "Item Statting:"
        '
        'lstGauntRefine
        '
        Me.lstGauntRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntRefine.FormattingEnabled = True
        Me.lstGauntRefine.Location = New System.Drawing.Point(484, 361)
        Me.lstGauntRefine.Name = "lstGauntRefine"
        Me.lstGauntRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstGauntRefine.TabIndex = 120
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(10, 345)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(59, 13)
        Me.Label39.TabIndex = 119
        Me.Label39.Text = "Gauntlet:"
        '
        'lstGauntName
        '
        Me.lstGauntName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntName.FormattingEnabled = True
        Me.lstGauntName.Location = New System.Drawing.Point(10, 361)
        Me.lstGauntName.Name = "lstGauntName"
        Me.lstGauntName.Size = New System.Drawing.Size(472, 21)
        Me.lstGauntName.TabIndex = 118
        '
        'lblHelmDesc
        '
        Me.lblHelmDesc.AutoSize = True
        Me.lblHelmDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelmDesc.Location = New System.Drawing.Point(400, 264)
        Me.lblHelmDesc.Name = "lblHelmDesc"
        Me.lblHelmDesc.Size = New System.Drawing.Size(102, 13)
        Me.lblHelmDesc.TabIndex = 117
        Me.lblHelmDesc.Text = "Item Description"
        '
        'lstHelmStatVal2
        '
        Me.lstHelmStatVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHelmStatVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHelmStatVal2.FormattingEnabled = True
        Me.lstHelmStatVal2.Location = New System.Drawing.Point(85, 282)
        Me.lstHelmStatVal2.Name = "lstHelmStatVal2"
        Me.lstHelmStatVal2.Size = New System.Drawing.Size(64, 21)
        Me.lstHelmStatVal2.TabIndex = 116
        '
        'lstHelmStatType2
        '
        Me.lstHelmStatType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHelmStatType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHelmStatType2.FormattingEnabled = True
        Me.lstHelmStatType2.Items.AddRange(New Object() {" "})
        Me.lstHelmStatType2.Location = New System.Drawing.Point(11, 282)
        Me.lstHelmStatType2.Name = "lstHelmStatType2"
        Me.lstHelmStatType2.Size = New System.Drawing.Size(72, 21)
        Me.lstHelmStatType2.TabIndex = 115
        '
        'lstHelmStatVal1
        '
        Me.lstHelmStatVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHelmStatVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHelmStatVal1.FormattingEnabled = True
        Me.lstHelmStatVal1.Location = New System.Drawing.Point(85, 264)
        Me.lstHelmStatVal1.Name = "lstHelmStatVal1"
        Me.lstHelmStatVal1.Size = New System.Drawing.Size(64, 21)
        Me.lstHelmStatVal1.TabIndex = 114
        '
        'lstHelmStatType1
        '
        Me.lstHelmStatType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHelmStatType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHelmStatType1.FormattingEnabled = True
        Me.lstHelmStatType1.Location = New System.Drawing.Point(11, 264)
        Me.lstHelmStatType1.Name = "lstHelmStatType1"
        Me.lstHelmStatType1.Size = New System.Drawing.Size(72, 21)
        Me.lstHelmStatType1.TabIndex = 113
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(11, 248)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 13)
        Me.Label35.TabIndex = 112
        Me.Label35.Text = "Item Statting:"
        '
        'lstHelmRefine
        '
        Me.lstHelmRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHelmRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHelmRefine.FormattingEnabled = True
        Me.lstHelmRefine.Location = New System.Drawing.Point(485, 224)
        Me.lstHelmRefine.Name = "lstHelmRefine"
        Me.lstHelmRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstHelmRefine.TabIndex = 111
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(11, 208)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(51, 13)
        Me.Label36.TabIndex = 110
        Me.Label36.Text = "Helmet:"
        '
        'lstHelmName
        '
        Me.lstHelmName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHelmName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHelmName.FormattingEnabled = True
        Me.lstHelmName.Location = New System.Drawing.Point(11, 224)
        Me.lstHelmName.Name = "lstHelmName"
        Me.lstHelmName.Size = New System.Drawing.Size(472, 21)
        Me.lstHelmName.TabIndex = 109
        '
        'lblSuitWarning
        '
        Me.lblSuitWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuitWarning.ForeColor = System.Drawing.Color.Red
        Me.lblSuitWarning.Location = New System.Drawing.Point(341, 168)
        Me.lblSuitWarning.Name = "lblSuitWarning"
        Me.lblSuitWarning.Size = New System.Drawing.Size(221, 25)
        Me.lblSuitWarning.TabIndex = 108
        Me.lblSuitWarning.Text = "Errors"
        '
        'lblSuitDesc
        '
        Me.lblSuitDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuitDesc.Location = New System.Drawing.Point(8, 155)
        Me.lblSuitDesc.Name = "lblSuitDesc"
        Me.lblSuitDesc.Size = New System.Drawing.Size(316, 38)
        Me.lblSuitDesc.TabIndex = 107
        Me.lblSuitDesc.Text = "Item Description"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(341, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 13)
        Me.Label24.TabIndex = 106
        Me.Label24.Text = "Suit Socketing:"
        '
        'lstSuitSockVal4
        '
        Me.lstSuitSockVal4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockVal4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockVal4.FormattingEnabled = True
        Me.lstSuitSockVal4.Location = New System.Drawing.Point(466, 150)
        Me.lstSuitSockVal4.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockVal4.Name = "lstSuitSockVal4"
        Me.lstSuitSockVal4.Size = New System.Drawing.Size(96, 21)
        Me.lstSuitSockVal4.TabIndex = 103
        '
        'lstSuitSockType4
        '
        Me.lstSuitSockType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockType4.FormattingEnabled = True
        Me.lstSuitSockType4.Location = New System.Drawing.Point(344, 150)
        Me.lstSuitSockType4.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockType4.Name = "lstSuitSockType4"
        Me.lstSuitSockType4.Size = New System.Drawing.Size(120, 21)
        Me.lstSuitSockType4.TabIndex = 102
        '
        'lstSuitSockVal3
        '
        Me.lstSuitSockVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockVal3.FormattingEnabled = True
        Me.lstSuitSockVal3.Location = New System.Drawing.Point(466, 132)
        Me.lstSuitSockVal3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockVal3.Name = "lstSuitSockVal3"
        Me.lstSuitSockVal3.Size = New System.Drawing.Size(96, 21)
        Me.lstSuitSockVal3.TabIndex = 101
        '
        'lstSuitSockType3
        '
        Me.lstSuitSockType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockType3.FormattingEnabled = True
        Me.lstSuitSockType3.Location = New System.Drawing.Point(344, 132)
        Me.lstSuitSockType3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockType3.Name = "lstSuitSockType3"
        Me.lstSuitSockType3.Size = New System.Drawing.Size(120, 21)
        Me.lstSuitSockType3.TabIndex = 100
        '
        'lstSuitSockVal2
        '
        Me.lstSuitSockVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockVal2.FormattingEnabled = True
        Me.lstSuitSockVal2.Location = New System.Drawing.Point(466, 114)
        Me.lstSuitSockVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockVal2.Name = "lstSuitSockVal2"
        Me.lstSuitSockVal2.Size = New System.Drawing.Size(96, 21)
        Me.lstSuitSockVal2.TabIndex = 99
        '
        'lstSuitSockType2
        '
        Me.lstSuitSockType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockType2.FormattingEnabled = True
        Me.lstSuitSockType2.Location = New System.Drawing.Point(344, 114)
        Me.lstSuitSockType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockType2.Name = "lstSuitSockType2"
        Me.lstSuitSockType2.Size = New System.Drawing.Size(120, 21)
        Me.lstSuitSockType2.TabIndex = 98
        '
        'lstSuitSockVal1
        '
        Me.lstSuitSockVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockVal1.FormattingEnabled = True
        Me.lstSuitSockVal1.Location = New System.Drawing.Point(466, 96)
        Me.lstSuitSockVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockVal1.Name = "lstSuitSockVal1"
        Me.lstSuitSockVal1.Size = New System.Drawing.Size(96, 21)
        Me.lstSuitSockVal1.TabIndex = 97
        '
        'lstSuitSockType1
        '
        Me.lstSuitSockType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitSockType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitSockType1.FormattingEnabled = True
        Me.lstSuitSockType1.Location = New System.Drawing.Point(344, 96)
        Me.lstSuitSockType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitSockType1.Name = "lstSuitSockType1"
        Me.lstSuitSockType1.Size = New System.Drawing.Size(120, 21)
        Me.lstSuitSockType1.TabIndex = 96
        '
        'lstBootAwakeVal3
        '
        Me.lstBootAwakeVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootAwakeVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootAwakeVal3.FormattingEnabled = True
        Me.lstBootAwakeVal3.ItemHeight = 13
        Me.lstBootAwakeVal3.Location = New System.Drawing.Point(324, 551)
        Me.lstBootAwakeVal3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootAwakeVal3.Name = "lstBootAwakeVal3"
        Me.lstBootAwakeVal3.Size = New System.Drawing.Size(72, 21)
        Me.lstBootAwakeVal3.TabIndex = 95
        '
        'lstGauntAwakeVal3
        '
        Me.lstGauntAwakeVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntAwakeVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntAwakeVal3.FormattingEnabled = True
        Me.lstGauntAwakeVal3.ItemHeight = 13
        Me.lstGauntAwakeVal3.Location = New System.Drawing.Point(324, 434)
        Me.lstGauntAwakeVal3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntAwakeVal3.Name = "lstGauntAwakeVal3"
        Me.lstGauntAwakeVal3.Size = New System.Drawing.Size(72, 21)
        Me.lstGauntAwakeVal3.TabIndex = 95
        '
        'lstHatAwakeVal3
        '
        Me.lstHatAwakeVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHatAwakeVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHatAwakeVal3.FormattingEnabled = True
        Me.lstHatAwakeVal3.ItemHeight = 13
        Me.lstHatAwakeVal3.Location = New System.Drawing.Point(325, 300)
        Me.lstHatAwakeVal3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstHatAwakeVal3.Name = "lstHatAwakeVal3"
        Me.lstHatAwakeVal3.Size = New System.Drawing.Size(72, 21)
        Me.lstHatAwakeVal3.TabIndex = 95
        '
        'lstSuitAwakeVal3
        '
        Me.lstSuitAwakeVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitAwakeVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitAwakeVal3.FormattingEnabled = True
        Me.lstSuitAwakeVal3.Location = New System.Drawing.Point(252, 132)
        Me.lstSuitAwakeVal3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitAwakeVal3.Name = "lstSuitAwakeVal3"
        Me.lstSuitAwakeVal3.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitAwakeVal3.TabIndex = 95
        '
        'lstBootAwakeType3
        '
        Me.lstBootAwakeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootAwakeType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootAwakeType3.FormattingEnabled = True
        Me.lstBootAwakeType3.ItemHeight = 13
        Me.lstBootAwakeType3.Location = New System.Drawing.Point(154, 551)
        Me.lstBootAwakeType3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootAwakeType3.Name = "lstBootAwakeType3"
        Me.lstBootAwakeType3.Size = New System.Drawing.Size(170, 21)
        Me.lstBootAwakeType3.TabIndex = 94
        Me.lstBootAwakeType3.Tag = "B"
        '
        'lstGauntAwakeType3
        '
        Me.lstGauntAwakeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntAwakeType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntAwakeType3.FormattingEnabled = True
        Me.lstGauntAwakeType3.ItemHeight = 13
        Me.lstGauntAwakeType3.Location = New System.Drawing.Point(154, 434)
        Me.lstGauntAwakeType3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntAwakeType3.Name = "lstGauntAwakeType3"
        Me.lstGauntAwakeType3.Size = New System.Drawing.Size(170, 21)
        Me.lstGauntAwakeType3.TabIndex = 94
        Me.lstGauntAwakeType3.Tag = "G"
        '
        'lstHatAwakeType3
        '
        Me.lstHatAwakeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHatAwakeType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHatAwakeType3.FormattingEnabled = True
        Me.lstHatAwakeType3.ItemHeight = 13
        Me.lstHatAwakeType3.Location = New System.Drawing.Point(155, 300)
        Me.lstHatAwakeType3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstHatAwakeType3.Name = "lstHatAwakeType3"
        Me.lstHatAwakeType3.Size = New System.Drawing.Size(170, 21)
        Me.lstHatAwakeType3.TabIndex = 94
        Me.lstHatAwakeType3.Tag = "H"
        '
        'lstSuitAwakeType3
        '
        Me.lstSuitAwakeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitAwakeType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitAwakeType3.FormattingEnabled = True
        Me.lstSuitAwakeType3.Location = New System.Drawing.Point(10, 132)
        Me.lstSuitAwakeType3.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitAwakeType3.Name = "lstSuitAwakeType3"
        Me.lstSuitAwakeType3.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitAwakeType3.TabIndex = 94
        '
        'lstBootAwakeVal2
        '
        Me.lstBootAwakeVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootAwakeVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootAwakeVal2.FormattingEnabled = True
        Me.lstBootAwakeVal2.ItemHeight = 13
        Me.lstBootAwakeVal2.Location = New System.Drawing.Point(324, 533)
        Me.lstBootAwakeVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootAwakeVal2.Name = "lstBootAwakeVal2"
        Me.lstBootAwakeVal2.Size = New System.Drawing.Size(72, 21)
        Me.lstBootAwakeVal2.TabIndex = 93
        '
        'lstGauntAwakeVal2
        '
        Me.lstGauntAwakeVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntAwakeVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntAwakeVal2.FormattingEnabled = True
        Me.lstGauntAwakeVal2.ItemHeight = 13
        Me.lstGauntAwakeVal2.Location = New System.Drawing.Point(324, 416)
        Me.lstGauntAwakeVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntAwakeVal2.Name = "lstGauntAwakeVal2"
        Me.lstGauntAwakeVal2.Size = New System.Drawing.Size(72, 21)
        Me.lstGauntAwakeVal2.TabIndex = 93
        '
        'lstHatAwakeVal2
        '
        Me.lstHatAwakeVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHatAwakeVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHatAwakeVal2.FormattingEnabled = True
        Me.lstHatAwakeVal2.ItemHeight = 13
        Me.lstHatAwakeVal2.Location = New System.Drawing.Point(325, 282)
        Me.lstHatAwakeVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstHatAwakeVal2.Name = "lstHatAwakeVal2"
        Me.lstHatAwakeVal2.Size = New System.Drawing.Size(72, 21)
        Me.lstHatAwakeVal2.TabIndex = 93
        '
        'lstSuitAwakeVal2
        '
        Me.lstSuitAwakeVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitAwakeVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitAwakeVal2.FormattingEnabled = True
        Me.lstSuitAwakeVal2.Location = New System.Drawing.Point(252, 114)
        Me.lstSuitAwakeVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitAwakeVal2.Name = "lstSuitAwakeVal2"
        Me.lstSuitAwakeVal2.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitAwakeVal2.TabIndex = 93
        '
        'lstBootAwakeType2
        '
        Me.lstBootAwakeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootAwakeType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootAwakeType2.FormattingEnabled = True
        Me.lstBootAwakeType2.ItemHeight = 13
        Me.lstBootAwakeType2.Location = New System.Drawing.Point(154, 532)
        Me.lstBootAwakeType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootAwakeType2.Name = "lstBootAwakeType2"
        Me.lstBootAwakeType2.Size = New System.Drawing.Size(170, 21)
        Me.lstBootAwakeType2.TabIndex = 92
        Me.lstBootAwakeType2.Tag = "B"
        '
        'lstGauntAwakeType2
        '
        Me.lstGauntAwakeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntAwakeType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntAwakeType2.FormattingEnabled = True
        Me.lstGauntAwakeType2.ItemHeight = 13
        Me.lstGauntAwakeType2.Location = New System.Drawing.Point(154, 415)
        Me.lstGauntAwakeType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntAwakeType2.Name = "lstGauntAwakeType2"
        Me.lstGauntAwakeType2.Size = New System.Drawing.Size(170, 21)
        Me.lstGauntAwakeType2.TabIndex = 92
        Me.lstGauntAwakeType2.Tag = "G"
        '
        'lstHatAwakeType2
        '
        Me.lstHatAwakeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHatAwakeType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHatAwakeType2.FormattingEnabled = True
        Me.lstHatAwakeType2.ItemHeight = 13
        Me.lstHatAwakeType2.Location = New System.Drawing.Point(155, 281)
        Me.lstHatAwakeType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstHatAwakeType2.Name = "lstHatAwakeType2"
        Me.lstHatAwakeType2.Size = New System.Drawing.Size(170, 21)
        Me.lstHatAwakeType2.TabIndex = 92
        Me.lstHatAwakeType2.Tag = "H"
        '
        'lstSuitAwakeType2
        '
        Me.lstSuitAwakeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitAwakeType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitAwakeType2.FormattingEnabled = True
        Me.lstSuitAwakeType2.Location = New System.Drawing.Point(10, 114)
        Me.lstSuitAwakeType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitAwakeType2.Name = "lstSuitAwakeType2"
        Me.lstSuitAwakeType2.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitAwakeType2.TabIndex = 92
        '
        'lstBootAwakeVal1
        '
        Me.lstBootAwakeVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootAwakeVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootAwakeVal1.FormattingEnabled = True
        Me.lstBootAwakeVal1.ItemHeight = 13
        Me.lstBootAwakeVal1.Location = New System.Drawing.Point(324, 515)
        Me.lstBootAwakeVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootAwakeVal1.Name = "lstBootAwakeVal1"
        Me.lstBootAwakeVal1.Size = New System.Drawing.Size(72, 21)
        Me.lstBootAwakeVal1.TabIndex = 91
        '
        'lstGauntAwakeVal1
        '
        Me.lstGauntAwakeVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntAwakeVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntAwakeVal1.FormattingEnabled = True
        Me.lstGauntAwakeVal1.ItemHeight = 13
        Me.lstGauntAwakeVal1.Location = New System.Drawing.Point(324, 398)
        Me.lstGauntAwakeVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntAwakeVal1.Name = "lstGauntAwakeVal1"
        Me.lstGauntAwakeVal1.Size = New System.Drawing.Size(72, 21)
        Me.lstGauntAwakeVal1.TabIndex = 91
        '
        'lstHatAwakeVal1
        '
        Me.lstHatAwakeVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHatAwakeVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHatAwakeVal1.FormattingEnabled = True
        Me.lstHatAwakeVal1.ItemHeight = 13
        Me.lstHatAwakeVal1.Location = New System.Drawing.Point(325, 264)
        Me.lstHatAwakeVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstHatAwakeVal1.Name = "lstHatAwakeVal1"
        Me.lstHatAwakeVal1.Size = New System.Drawing.Size(72, 21)
        Me.lstHatAwakeVal1.TabIndex = 91
        '
        'lstSuitAwakeVal1
        '
        Me.lstSuitAwakeVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitAwakeVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitAwakeVal1.FormattingEnabled = True
        Me.lstSuitAwakeVal1.Location = New System.Drawing.Point(252, 96)
        Me.lstSuitAwakeVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitAwakeVal1.Name = "lstSuitAwakeVal1"
        Me.lstSuitAwakeVal1.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitAwakeVal1.TabIndex = 91
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(154, 502)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(103, 13)
        Me.Label45.TabIndex = 90
        Me.Label45.Text = "Awakening Options:"
        '
        'lstBootAwakeType1
        '
        Me.lstBootAwakeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBootAwakeType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBootAwakeType1.FormattingEnabled = True
        Me.lstBootAwakeType1.ItemHeight = 13
        Me.lstBootAwakeType1.Location = New System.Drawing.Point(154, 515)
        Me.lstBootAwakeType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstBootAwakeType1.Name = "lstBootAwakeType1"
        Me.lstBootAwakeType1.Size = New System.Drawing.Size(170, 21)
        Me.lstBootAwakeType1.TabIndex = 89
        Me.lstBootAwakeType1.Tag = "B"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(154, 385)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(103, 13)
        Me.Label43.TabIndex = 90
        Me.Label43.Text = "Awakening Options:"
        '
        'lstGauntAwakeType1
        '
        Me.lstGauntAwakeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGauntAwakeType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGauntAwakeType1.FormattingEnabled = True
        Me.lstGauntAwakeType1.ItemHeight = 13
        Me.lstGauntAwakeType1.Location = New System.Drawing.Point(154, 398)
        Me.lstGauntAwakeType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstGauntAwakeType1.Name = "lstGauntAwakeType1"
        Me.lstGauntAwakeType1.Size = New System.Drawing.Size(170, 21)
        Me.lstGauntAwakeType1.TabIndex = 89
        Me.lstGauntAwakeType1.Tag = "G"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(155, 248)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(103, 13)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "Awakening Options:"
        '
        'lstHatAwakeType1
        '
        Me.lstHatAwakeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHatAwakeType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHatAwakeType1.FormattingEnabled = True
        Me.lstHatAwakeType1.ItemHeight = 13
        Me.lstHatAwakeType1.Location = New System.Drawing.Point(155, 264)
        Me.lstHatAwakeType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstHatAwakeType1.Name = "lstHatAwakeType1"
        Me.lstHatAwakeType1.Size = New System.Drawing.Size(170, 21)
        Me.lstHatAwakeType1.TabIndex = 89
        Me.lstHatAwakeType1.Tag = "H"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(103, 13)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "Awakening Options:"
        '
        'lstSuitAwakeType1
        '
        Me.lstSuitAwakeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitAwakeType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitAwakeType1.FormattingEnabled = True
        Me.lstSuitAwakeType1.Location = New System.Drawing.Point(10, 96)
        Me.lstSuitAwakeType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitAwakeType1.Name = "lstSuitAwakeType1"
        Me.lstSuitAwakeType1.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitAwakeType1.TabIndex = 89
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(341, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 13)
        Me.Label31.TabIndex = 88
        Me.Label31.Text = "Element:"
        '
        'lstSuitEleRefine
        '
        Me.lstSuitEleRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitEleRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitEleRefine.FormattingEnabled = True
        Me.lstSuitEleRefine.Location = New System.Drawing.Point(434, 59)
        Me.lstSuitEleRefine.Name = "lstSuitEleRefine"
        Me.lstSuitEleRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstSuitEleRefine.TabIndex = 87
        '
        'lstSuitEleType
        '
        Me.lstSuitEleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitEleType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitEleType.FormattingEnabled = True
        Me.lstSuitEleType.Location = New System.Drawing.Point(344, 59)
        Me.lstSuitEleType.Name = "lstSuitEleType"
        Me.lstSuitEleType.Size = New System.Drawing.Size(88, 21)
        Me.lstSuitEleType.TabIndex = 86
        '
        'lstSuitStatVal2
        '
        Me.lstSuitStatVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitStatVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitStatVal2.FormattingEnabled = True
        Me.lstSuitStatVal2.Location = New System.Drawing.Point(228, 59)
        Me.lstSuitStatVal2.Name = "lstSuitStatVal2"
        Me.lstSuitStatVal2.Size = New System.Drawing.Size(64, 21)
        Me.lstSuitStatVal2.TabIndex = 85
        '
        'lstSuitStatType2
        '
        Me.lstSuitStatType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitStatType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitStatType2.FormattingEnabled = True
        Me.lstSuitStatType2.Items.AddRange(New Object() {" "})
        Me.lstSuitStatType2.Location = New System.Drawing.Point(154, 59)
        Me.lstSuitStatType2.Name = "lstSuitStatType2"
        Me.lstSuitStatType2.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitStatType2.TabIndex = 84
        '
        'lstSuitStatVal1
        '
        Me.lstSuitStatVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitStatVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitStatVal1.FormattingEnabled = True
        Me.lstSuitStatVal1.Location = New System.Drawing.Point(84, 59)
        Me.lstSuitStatVal1.Name = "lstSuitStatVal1"
        Me.lstSuitStatVal1.Size = New System.Drawing.Size(64, 21)
        Me.lstSuitStatVal1.TabIndex = 83
        '
        'lstSuitStatType1
        '
        Me.lstSuitStatType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitStatType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitStatType1.FormattingEnabled = True
        Me.lstSuitStatType1.Location = New System.Drawing.Point(10, 59)
        Me.lstSuitStatType1.Name = "lstSuitStatType1"
        Me.lstSuitStatType1.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitStatType1.TabIndex = 82
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(10, 43)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 13)
        Me.Label32.TabIndex = 81
        Me.Label32.Text = "Item Statting:"
        '
        'lstSuitRefine
        '
        Me.lstSuitRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitRefine.FormattingEnabled = True
        Me.lstSuitRefine.Location = New System.Drawing.Point(484, 19)
        Me.lstSuitRefine.Name = "lstSuitRefine"
        Me.lstSuitRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstSuitRefine.TabIndex = 80
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(10, 3)
    End Sub

#End Region

End Class
