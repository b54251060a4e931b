Partial Public Class frmSim
    Inherits System.Windows.Forms.Form
#Region "Designer"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 79
        Me.Label33.Text = "Suit:"
        '
        'lstSuitName
        '
        Me.lstSuitName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitName.FormattingEnabled = True
        Me.lstSuitName.Location = New System.Drawing.Point(10, 19)
        Me.lstSuitName.Name = "lstSuitName"
        Me.lstSuitName.Size = New System.Drawing.Size(472, 21)
        Me.lstSuitName.TabIndex = 78
        '
        'tabAccessories
        '
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessVal2)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessVal1)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessVal0)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessVal)
        Me.tabAccessories.Controls.Add(Me.Label53)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessType2)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessType1)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessType0)
        Me.tabAccessories.Controls.Add(Me.lstSuitBlessType)
        Me.tabAccessories.Controls.Add(Me.lstCloakBlessVal)
        Me.tabAccessories.Controls.Add(Me.Label52)
        Me.tabAccessories.Controls.Add(Me.lstCloakBlessType)
        Me.tabAccessories.Controls.Add(Me.lblCloakDesc)
        Me.tabAccessories.Controls.Add(Me.Label51)
        Me.tabAccessories.Controls.Add(Me.lstCloakName)
        Me.tabAccessories.Controls.Add(Me.lblMaskDesc)
        Me.tabAccessories.Controls.Add(Me.Label44)
        Me.tabAccessories.Controls.Add(Me.lstMaskName)
        Me.tabAccessories.Controls.Add(Me.lblRing2Desc)
        Me.tabAccessories.Controls.Add(Me.lstRing2Refine)
        Me.tabAccessories.Controls.Add(Me.Label50)
        Me.tabAccessories.Controls.Add(Me.lstRing2Name)
        Me.tabAccessories.Controls.Add(Me.lblRing1Desc)
        Me.tabAccessories.Controls.Add(Me.lstRing1Refine)
        Me.tabAccessories.Controls.Add(Me.Label48)
        Me.tabAccessories.Controls.Add(Me.lstRing1Name)
        Me.tabAccessories.Controls.Add(Me.lblEar2Desc)
        Me.tabAccessories.Controls.Add(Me.lstEar2Refine)
        Me.tabAccessories.Controls.Add(Me.Label46)
        Me.tabAccessories.Controls.Add(Me.lstEar2Name)
        Me.tabAccessories.Controls.Add(Me.lblEar1Desc)
        Me.tabAccessories.Controls.Add(Me.lstEar1Refine)
        Me.tabAccessories.Controls.Add(Me.Label37)
        Me.tabAccessories.Controls.Add(Me.lstEar1Name)
        Me.tabAccessories.Controls.Add(Me.lblNecklaceDesc)
        Me.tabAccessories.Controls.Add(Me.lstNecklaceRefine)
        Me.tabAccessories.Controls.Add(Me.Label22)
        Me.tabAccessories.Controls.Add(Me.lstNecklaceName)
        Me.tabAccessories.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAccessories.Location = New System.Drawing.Point(4, 22)
        Me.tabAccessories.Name = "tabAccessories"
        Me.tabAccessories.Size = New System.Drawing.Size(572, 640)
        Me.tabAccessories.TabIndex = 7
        Me.tabAccessories.Text = "Accessories"
        Me.tabAccessories.UseVisualStyleBackColor = True
        '
        'lstSuitBlessVal2
        '
        Me.lstSuitBlessVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessVal2.FormattingEnabled = True
        Me.lstSuitBlessVal2.Location = New System.Drawing.Point(252, 599)
        Me.lstSuitBlessVal2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessVal2.Name = "lstSuitBlessVal2"
        Me.lstSuitBlessVal2.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitBlessVal2.TabIndex = 137
        '
        'lstSuitBlessVal1
        '
        Me.lstSuitBlessVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessVal1.FormattingEnabled = True
        Me.lstSuitBlessVal1.Location = New System.Drawing.Point(252, 578)
        Me.lstSuitBlessVal1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessVal1.Name = "lstSuitBlessVal1"
        Me.lstSuitBlessVal1.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitBlessVal1.TabIndex = 137
        '
        'lstSuitBlessVal0
        '
        Me.lstSuitBlessVal0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessVal0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessVal0.FormattingEnabled = True
        Me.lstSuitBlessVal0.Location = New System.Drawing.Point(252, 560)
        Me.lstSuitBlessVal0.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessVal0.Name = "lstSuitBlessVal0"
        Me.lstSuitBlessVal0.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitBlessVal0.TabIndex = 137
        '
        'lstSuitBlessVal
        '
        Me.lstSuitBlessVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessVal.FormattingEnabled = True
        Me.lstSuitBlessVal.Location = New System.Drawing.Point(252, 539)
        Me.lstSuitBlessVal.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessVal.Name = "lstSuitBlessVal"
        Me.lstSuitBlessVal.Size = New System.Drawing.Size(72, 21)
        Me.lstSuitBlessVal.TabIndex = 137
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(10, 523)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(194, 13)
        Me.Label53.TabIndex = 136
        Me.Label53.Text = "Cashshop Set Blessing of the Goddess:"
        '
        'lstSuitBlessType2
        '
        Me.lstSuitBlessType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessType2.FormattingEnabled = True
        Me.lstSuitBlessType2.Location = New System.Drawing.Point(10, 599)
        Me.lstSuitBlessType2.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessType2.Name = "lstSuitBlessType2"
        Me.lstSuitBlessType2.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitBlessType2.TabIndex = 135
        '
        'lstSuitBlessType1
        '
        Me.lstSuitBlessType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessType1.FormattingEnabled = True
        Me.lstSuitBlessType1.Location = New System.Drawing.Point(10, 578)
        Me.lstSuitBlessType1.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessType1.Name = "lstSuitBlessType1"
        Me.lstSuitBlessType1.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitBlessType1.TabIndex = 135
        '
        'lstSuitBlessType0
        '
        Me.lstSuitBlessType0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessType0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessType0.FormattingEnabled = True
        Me.lstSuitBlessType0.Location = New System.Drawing.Point(10, 560)
        Me.lstSuitBlessType0.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessType0.Name = "lstSuitBlessType0"
        Me.lstSuitBlessType0.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitBlessType0.TabIndex = 135
        '
        'lstSuitBlessType
        '
        Me.lstSuitBlessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSuitBlessType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuitBlessType.FormattingEnabled = True
        Me.lstSuitBlessType.Location = New System.Drawing.Point(10, 539)
        Me.lstSuitBlessType.Margin = New System.Windows.Forms.Padding(0)
        Me.lstSuitBlessType.Name = "lstSuitBlessType"
        Me.lstSuitBlessType.Size = New System.Drawing.Size(240, 21)
        Me.lstSuitBlessType.TabIndex = 135
        '
        'lstCloakBlessVal
        '
        Me.lstCloakBlessVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCloakBlessVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCloakBlessVal.FormattingEnabled = True
        Me.lstCloakBlessVal.Location = New System.Drawing.Point(252, 473)
        Me.lstCloakBlessVal.Name = "lstCloakBlessVal"
        Me.lstCloakBlessVal.Size = New System.Drawing.Size(72, 21)
        Me.lstCloakBlessVal.TabIndex = 134
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(10, 457)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(154, 13)
        Me.Label52.TabIndex = 133
        Me.Label52.Text = "Cloak Blessing of the Goddess:"
        '
        'lstCloakBlessType
        '
        Me.lstCloakBlessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCloakBlessType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCloakBlessType.FormattingEnabled = True
        Me.lstCloakBlessType.Location = New System.Drawing.Point(10, 473)
        Me.lstCloakBlessType.Name = "lstCloakBlessType"
        Me.lstCloakBlessType.Size = New System.Drawing.Size(240, 21)
        Me.lstCloakBlessType.TabIndex = 132
        '
        'lblCloakDesc
        '
        Me.lblCloakDesc.AutoSize = True
        Me.lblCloakDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloakDesc.Location = New System.Drawing.Point(11, 501)
        Me.lblCloakDesc.Name = "lblCloakDesc"
        Me.lblCloakDesc.Size = New System.Drawing.Size(102, 13)
        Me.lblCloakDesc.TabIndex = 131
        Me.lblCloakDesc.Text = "Item Description"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(10, 417)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 13)
        Me.Label51.TabIndex = 130
        Me.Label51.Text = "Cloak:"
        '
        'lstCloakName
        '
        Me.lstCloakName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCloakName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCloakName.FormattingEnabled = True
        Me.lstCloakName.Location = New System.Drawing.Point(10, 433)
        Me.lstCloakName.Name = "lstCloakName"
        Me.lstCloakName.Size = New System.Drawing.Size(472, 21)
        Me.lstCloakName.TabIndex = 129
        '
        'lblMaskDesc
        '
        Me.lblMaskDesc.AutoSize = True
        Me.lblMaskDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaskDesc.Location = New System.Drawing.Point(10, 388)
        Me.lblMaskDesc.Name = "lblMaskDesc"
        Me.lblMaskDesc.Size = New System.Drawing.Size(102, 13)
        Me.lblMaskDesc.TabIndex = 128
        Me.lblMaskDesc.Text = "Item Description"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 344)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 13)
        Me.Label44.TabIndex = 126
        Me.Label44.Text = "Mask:"
        '
        'lstMaskName
        '
        Me.lstMaskName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstMaskName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMaskName.FormattingEnabled = True
        Me.lstMaskName.Location = New System.Drawing.Point(10, 360)
        Me.lstMaskName.Name = "lstMaskName"
        Me.lstMaskName.Size = New System.Drawing.Size(472, 21)
        Me.lstMaskName.TabIndex = 125
        '
        'lblRing2Desc
        '
        Me.lblRing2Desc.AutoSize = True
        Me.lblRing2Desc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing2Desc.Location = New System.Drawing.Point(10, 323)
        Me.lblRing2Desc.Name = "lblRing2Desc"
        Me.lblRing2Desc.Size = New System.Drawing.Size(102, 13)
        Me.lblRing2Desc.TabIndex = 124
        Me.lblRing2Desc.Text = "Item Description"
        '
        'lstRing2Refine
        '
        Me.lstRing2Refine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstRing2Refine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRing2Refine.FormattingEnabled = True
        Me.lstRing2Refine.Location = New System.Drawing.Point(484, 295)
        Me.lstRing2Refine.Name = "lstRing2Refine"
        Me.lstRing2Refine.Size = New System.Drawing.Size(64, 21)
        Me.lstRing2Refine.TabIndex = 123
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(10, 279)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(68, 13)
        Me.Label50.TabIndex = 122
        Me.Label50.Text = "Right Ring:"
        '
        'lstRing2Name
        '
        Me.lstRing2Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstRing2Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRing2Name.FormattingEnabled = True
        Me.lstRing2Name.Location = New System.Drawing.Point(10, 295)
        Me.lstRing2Name.Name = "lstRing2Name"
        Me.lstRing2Name.Size = New System.Drawing.Size(472, 21)
        Me.lstRing2Name.TabIndex = 121
        '
        'lblRing1Desc
        '
        Me.lblRing1Desc.AutoSize = True
        Me.lblRing1Desc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing1Desc.Location = New System.Drawing.Point(10, 254)
        Me.lblRing1Desc.Name = "lblRing1Desc"
        Me.lblRing1Desc.Size = New System.Drawing.Size(102, 13)
        Me.lblRing1Desc.TabIndex = 120
        Me.lblRing1Desc.Text = "Item Description"
        '
        'lstRing1Refine
        '
        Me.lstRing1Refine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstRing1Refine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRing1Refine.FormattingEnabled = True
        Me.lstRing1Refine.Location = New System.Drawing.Point(484, 226)
        Me.lstRing1Refine.Name = "lstRing1Refine"
        Me.lstRing1Refine.Size = New System.Drawing.Size(64, 21)
        Me.lstRing1Refine.TabIndex = 119
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(10, 210)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 13)
        Me.Label48.TabIndex = 118
        Me.Label48.Text = "Left Ring:"
        '
        'lstRing1Name
        '
        Me.lstRing1Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstRing1Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRing1Name.FormattingEnabled = True
        Me.lstRing1Name.Location = New System.Drawing.Point(10, 226)
        Me.lstRing1Name.Name = "lstRing1Name"
        Me.lstRing1Name.Size = New System.Drawing.Size(472, 21)
        Me.lstRing1Name.TabIndex = 117
        '
        'lblEar2Desc
        '
        Me.lblEar2Desc.AutoSize = True
        Me.lblEar2Desc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEar2Desc.Location = New System.Drawing.Point(10, 185)
        Me.lblEar2Desc.Name = "lblEar2Desc"
        Me.lblEar2Desc.Size = New System.Drawing.Size(102, 13)
        Me.lblEar2Desc.TabIndex = 116
        Me.lblEar2Desc.Text = "Item Description"
        '
        'lstEar2Refine
        '
        Me.lstEar2Refine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstEar2Refine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEar2Refine.FormattingEnabled = True
        Me.lstEar2Refine.Location = New System.Drawing.Point(484, 157)
        Me.lstEar2Refine.Name = "lstEar2Refine"
        Me.lstEar2Refine.Size = New System.Drawing.Size(64, 21)
        Me.lstEar2Refine.TabIndex = 115
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(10, 141)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(83, 13)
        Me.Label46.TabIndex = 114
        Me.Label46.Text = "Right Earring:"
        '
        'lstEar2Name
        '
        Me.lstEar2Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstEar2Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEar2Name.FormattingEnabled = True
        Me.lstEar2Name.Location = New System.Drawing.Point(10, 157)
        Me.lstEar2Name.Name = "lstEar2Name"
        Me.lstEar2Name.Size = New System.Drawing.Size(472, 21)
        Me.lstEar2Name.TabIndex = 113
        '
        'lblEar1Desc
        '
        Me.lblEar1Desc.AutoSize = True
        Me.lblEar1Desc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEar1Desc.Location = New System.Drawing.Point(10, 116)
        Me.lblEar1Desc.Name = "lblEar1Desc"
        Me.lblEar1Desc.Size = New System.Drawing.Size(102, 13)
        Me.lblEar1Desc.TabIndex = 112
        Me.lblEar1Desc.Text = "Item Description"
        '
        'lstEar1Refine
        '
        Me.lstEar1Refine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstEar1Refine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEar1Refine.FormattingEnabled = True
        Me.lstEar1Refine.Location = New System.Drawing.Point(484, 88)
        Me.lstEar1Refine.Name = "lstEar1Refine"
        Me.lstEar1Refine.Size = New System.Drawing.Size(64, 21)
        Me.lstEar1Refine.TabIndex = 111
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(75, 13)
        Me.Label37.TabIndex = 110
        Me.Label37.Text = "Left Earring:"
        '
        'lstEar1Name
        '
        Me.lstEar1Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstEar1Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEar1Name.FormattingEnabled = True
        Me.lstEar1Name.Location = New System.Drawing.Point(10, 88)
        Me.lstEar1Name.Name = "lstEar1Name"
        Me.lstEar1Name.Size = New System.Drawing.Size(472, 21)
        Me.lstEar1Name.TabIndex = 109
        '
        'lblNecklaceDesc
        '
        Me.lblNecklaceDesc.AutoSize = True
        Me.lblNecklaceDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNecklaceDesc.Location = New System.Drawing.Point(10, 47)
        Me.lblNecklaceDesc.Name = "lblNecklaceDesc"
        Me.lblNecklaceDesc.Size = New System.Drawing.Size(102, 13)
        Me.lblNecklaceDesc.TabIndex = 108
        Me.lblNecklaceDesc.Text = "Item Description"
        '
        'lstNecklaceRefine
        '
        Me.lstNecklaceRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstNecklaceRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNecklaceRefine.FormattingEnabled = True
        Me.lstNecklaceRefine.Location = New System.Drawing.Point(484, 19)
        Me.lstNecklaceRefine.Name = "lstNecklaceRefine"
        Me.lstNecklaceRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstNecklaceRefine.TabIndex = 83
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 82
        Me.Label22.Text = "Necklace:"
        '
        'lstNecklaceName
        '
        Me.lstNecklaceName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstNecklaceName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNecklaceName.FormattingEnabled = True
        Me.lstNecklaceName.Location = New System.Drawing.Point(10, 19)
        Me.lstNecklaceName.Name = "lstNecklaceName"
        Me.lstNecklaceName.Size = New System.Drawing.Size(472, 21)
        Me.lstNecklaceName.TabIndex = 81
        '
        'tabBuffPet
        '
        Me.tabBuffPet.Controls.Add(Me.lblPetLevelFeed)
        Me.tabBuffPet.Controls.Add(Me.Label61)
        Me.tabBuffPet.Controls.Add(Me.lblPetLevelTime)
        Me.tabBuffPet.Controls.Add(Me.Label58)
        Me.tabBuffPet.Controls.Add(Me.Label57)
        Me.tabBuffPet.Controls.Add(Me.txtPetExp)
        Me.tabBuffPet.Controls.Add(Me.cmdBuffPang)
        Me.tabBuffPet.Controls.Add(Me.cmdBuffAss)
        Me.tabBuffPet.Controls.Add(Me.cmdBuffRM)
        Me.tabBuffPet.Controls.Add(Me.Label56)
        Me.tabBuffPet.Controls.Add(Me.Label47)
        Me.tabBuffPet.Controls.Add(Me.lstCSPetAwakenVal3)
        Me.tabBuffPet.Controls.Add(Me.lstPetAwakenVal3)
        Me.tabBuffPet.Controls.Add(Me.lstCSPetAwakenType3)
        Me.tabBuffPet.Controls.Add(Me.lstCSPetAwakenVal2)
        Me.tabBuffPet.Controls.Add(Me.lstPetAwakenType3)
        Me.tabBuffPet.Controls.Add(Me.lstCSPetAwakenType2)
        Me.tabBuffPet.Controls.Add(Me.lstPetAwakenVal2)
        Me.tabBuffPet.Controls.Add(Me.lstCSPetAwakenVal1)
        Me.tabBuffPet.Controls.Add(Me.lstPetAwakenType2)
        Me.tabBuffPet.Controls.Add(Me.lstCSPetAwakenType1)
        Me.tabBuffPet.Controls.Add(Me.lstPetAwakenVal1)
        Me.tabBuffPet.Controls.Add(Me.lstPetAwakenType1)
        Me.tabBuffPet.Controls.Add(Me.btnClearBuffs)
        Me.tabBuffPet.Controls.Add(Me.btnOptimizeBuffs)
        Me.tabBuffPet.Controls.Add(Me.lblBuffWarning)
        Me.tabBuffPet.Controls.Add(Me.lblPetDesc)
        Me.tabBuffPet.Controls.Add(Me.lstPetS)
        Me.tabBuffPet.Controls.Add(Me.lstPetA)
        Me.tabBuffPet.Controls.Add(Me.lstPetB)
        Me.tabBuffPet.Controls.Add(Me.lstPetC)
        Me.tabBuffPet.Controls.Add(Me.Label63)
        Me.tabBuffPet.Controls.Add(Me.lstPetD)
        Me.tabBuffPet.Controls.Add(Me.Label62)
        Me.tabBuffPet.Controls.Add(Me.lstPetName)
        Me.tabBuffPet.Controls.Add(Me.lblBuff14)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv14)
        Me.tabBuffPet.Controls.Add(Me.lstBuff14)
        Me.tabBuffPet.Controls.Add(Me.lblBuff13)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv13)
        Me.tabBuffPet.Controls.Add(Me.lstBuff13)
        Me.tabBuffPet.Controls.Add(Me.lblBuff12)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv12)
        Me.tabBuffPet.Controls.Add(Me.lstBuff12)
        Me.tabBuffPet.Controls.Add(Me.lblBuff11)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv11)
        Me.tabBuffPet.Controls.Add(Me.lstBuff11)
        Me.tabBuffPet.Controls.Add(Me.lblBuff10)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv10)
        Me.tabBuffPet.Controls.Add(Me.lstBuff10)
        Me.tabBuffPet.Controls.Add(Me.lblBuff9)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv9)
        Me.tabBuffPet.Controls.Add(Me.lstBuff9)
        Me.tabBuffPet.Controls.Add(Me.lblBuff8)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv8)
        Me.tabBuffPet.Controls.Add(Me.lstBuff8)
        Me.tabBuffPet.Controls.Add(Me.lblBuff7)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv7)
        Me.tabBuffPet.Controls.Add(Me.lstBuff7)
        Me.tabBuffPet.Controls.Add(Me.lblBuff6)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv6)
        Me.tabBuffPet.Controls.Add(Me.lstBuff6)
        Me.tabBuffPet.Controls.Add(Me.lblBuff5)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv5)
        Me.tabBuffPet.Controls.Add(Me.lstBuff5)
        Me.tabBuffPet.Controls.Add(Me.lblBuff4)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv4)
        Me.tabBuffPet.Controls.Add(Me.lstBuff4)
        Me.tabBuffPet.Controls.Add(Me.lblBuff3)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv3)
        Me.tabBuffPet.Controls.Add(Me.lstBuff3)
        Me.tabBuffPet.Controls.Add(Me.lblBuff2)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv2)
        Me.tabBuffPet.Controls.Add(Me.lstBuff2)
        Me.tabBuffPet.Controls.Add(Me.lblBuff1)
        Me.tabBuffPet.Controls.Add(Me.lstBuffLv1)
        Me.tabBuffPet.Controls.Add(Me.Label23)
        Me.tabBuffPet.Controls.Add(Me.lstBuff1)
        Me.tabBuffPet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabBuffPet.Location = New System.Drawing.Point(4, 22)
        Me.tabBuffPet.Name = "tabBuffPet"
        Me.tabBuffPet.Size = New System.Drawing.Size(572, 640)
        Me.tabBuffPet.TabIndex = 9
        Me.tabBuffPet.Text = "Buffs & Pet"
        Me.tabBuffPet.UseVisualStyleBackColor = True
        '
        'lblPetLevelFeed
        '
        Me.lblPetLevelFeed.AutoSize = True
        Me.lblPetLevelFeed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPetLevelFeed.Location = New System.Drawing.Point(241, 602)
        Me.lblPetLevelFeed.Name = "lblPetLevelFeed"
        Me.lblPetLevelFeed.Size = New System.Drawing.Size(12, 13)
        Me.lblPetLevelFeed.TabIndex = 123
        Me.lblPetLevelFeed.Text = "-"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(147, 602)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(101, 13)
        Me.Label61.TabIndex = 123
        Me.Label61.Text = "Feed till next level: "
        '
        'lblPetLevelTime
        '
        Me.lblPetLevelTime.AutoSize = True
        Me.lblPetLevelTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPetLevelTime.Location = New System.Drawing.Point(241, 590)
        Me.lblPetLevelTime.Name = "lblPetLevelTime"
        Me.lblPetLevelTime.Size = New System.Drawing.Size(12, 13)
        Me.lblPetLevelTime.TabIndex = 123
        Me.lblPetLevelTime.Text = "-"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(147, 589)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 13)
        Me.Label58.TabIndex = 123
        Me.Label58.Text = "Time till next level: "
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(11, 593)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(84, 13)
        Me.Label57.TabIndex = 122
        Me.Label57.Text = "Current Pet Exp"
        '
        'txtPetExp
        '
        Me.txtPetExp.Location = New System.Drawing.Point(97, 590)
        Me.txtPetExp.MaxLength = 5
        Me.txtPetExp.Name = "txtPetExp"
        Me.txtPetExp.Size = New System.Drawing.Size(44, 21)
        Me.txtPetExp.TabIndex = 121
        Me.txtPetExp.Text = "0"
        Me.txtPetExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPetExp.WordWrap = False
        '
        'cmdBuffPang
        '
        Me.cmdBuffPang.Location = New System.Drawing.Point(413, 345)
        Me.cmdBuffPang.Name = "cmdBuffPang"
        Me.cmdBuffPang.Size = New System.Drawing.Size(94, 23)
        Me.cmdBuffPang.TabIndex = 120
        Me.cmdBuffPang.Text = "Pang Buffs"
        Me.cmdBuffPang.UseVisualStyleBackColor = True
        '
        'cmdBuffAss
        '
        Me.cmdBuffAss.Location = New System.Drawing.Point(313, 345)
        Me.cmdBuffAss.Name = "cmdBuffAss"
        Me.cmdBuffAss.Size = New System.Drawing.Size(94, 23)
        Me.cmdBuffAss.TabIndex = 120
        Me.cmdBuffAss.Text = "Assist Buffs"
        Me.cmdBuffAss.UseVisualStyleBackColor = True
        '
        'cmdBuffRM
        '
        Me.cmdBuffRM.Location = New System.Drawing.Point(213, 345)
        Me.cmdBuffRM.Name = "cmdBuffRM"
        Me.cmdBuffRM.Size = New System.Drawing.Size(94, 23)
        Me.cmdBuffRM.TabIndex = 120
        Me.cmdBuffRM.Text = "RM Buffs"
        Me.cmdBuffRM.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(328, 524)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 13)
        Me.Label56.TabIndex = 119
        Me.Label56.Text = "Loot Pet ""Awakening"" Options:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(328, 411)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(103, 13)
        Me.Label47.TabIndex = 119
        Me.Label47.Text = "Awakening Options:"
        '
        'lstCSPetAwakenVal3
        '
        Me.lstCSPetAwakenVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCSPetAwakenVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCSPetAwakenVal3.FormattingEnabled = True
        Me.lstCSPetAwakenVal3.Location = New System.Drawing.Point(509, 586)
        Me.lstCSPetAwakenVal3.Name = "lstCSPetAwakenVal3"
        Me.lstCSPetAwakenVal3.Size = New System.Drawing.Size(58, 21)
        Me.lstCSPetAwakenVal3.TabIndex = 118
        Me.lstCSPetAwakenVal3.Visible = False
        '
        'lstPetAwakenVal3
        '
        Me.lstPetAwakenVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetAwakenVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetAwakenVal3.FormattingEnabled = True
        Me.lstPetAwakenVal3.Location = New System.Drawing.Point(509, 473)
        Me.lstPetAwakenVal3.Name = "lstPetAwakenVal3"
        Me.lstPetAwakenVal3.Size = New System.Drawing.Size(58, 21)
        Me.lstPetAwakenVal3.TabIndex = 118
        '
        'lstCSPetAwakenType3
        '
        Me.lstCSPetAwakenType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCSPetAwakenType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCSPetAwakenType3.FormattingEnabled = True
        Me.lstCSPetAwakenType3.Location = New System.Drawing.Point(331, 586)
        Me.lstCSPetAwakenType3.Name = "lstCSPetAwakenType3"
        Me.lstCSPetAwakenType3.Size = New System.Drawing.Size(172, 21)
        Me.lstCSPetAwakenType3.TabIndex = 117
        Me.lstCSPetAwakenType3.Visible = False
        '
        'lstCSPetAwakenVal2
        '
        Me.lstCSPetAwakenVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCSPetAwakenVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCSPetAwakenVal2.FormattingEnabled = True
        Me.lstCSPetAwakenVal2.Location = New System.Drawing.Point(509, 563)
        Me.lstCSPetAwakenVal2.Name = "lstCSPetAwakenVal2"
        Me.lstCSPetAwakenVal2.Size = New System.Drawing.Size(58, 21)
        Me.lstCSPetAwakenVal2.TabIndex = 116
        Me.lstCSPetAwakenVal2.Visible = False
        '
        'lstPetAwakenType3
        '
        Me.lstPetAwakenType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetAwakenType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetAwakenType3.FormattingEnabled = True
        Me.lstPetAwakenType3.Location = New System.Drawing.Point(331, 473)
        Me.lstPetAwakenType3.Name = "lstPetAwakenType3"
        Me.lstPetAwakenType3.Size = New System.Drawing.Size(172, 21)
        Me.lstPetAwakenType3.TabIndex = 117
        '
        'lstCSPetAwakenType2
        '
        Me.lstCSPetAwakenType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCSPetAwakenType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCSPetAwakenType2.FormattingEnabled = True
        Me.lstCSPetAwakenType2.Location = New System.Drawing.Point(331, 563)
        Me.lstCSPetAwakenType2.Name = "lstCSPetAwakenType2"
        Me.lstCSPetAwakenType2.Size = New System.Drawing.Size(172, 21)
        Me.lstCSPetAwakenType2.TabIndex = 115
        Me.lstCSPetAwakenType2.Visible = False
        '
        'lstPetAwakenVal2
        '
        Me.lstPetAwakenVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetAwakenVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetAwakenVal2.FormattingEnabled = True
        Me.lstPetAwakenVal2.Location = New System.Drawing.Point(509, 450)
        Me.lstPetAwakenVal2.Name = "lstPetAwakenVal2"
        Me.lstPetAwakenVal2.Size = New System.Drawing.Size(58, 21)
        Me.lstPetAwakenVal2.TabIndex = 116
        '
        'lstCSPetAwakenVal1
        '
        Me.lstCSPetAwakenVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCSPetAwakenVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCSPetAwakenVal1.FormattingEnabled = True
        Me.lstCSPetAwakenVal1.Location = New System.Drawing.Point(509, 540)
        Me.lstCSPetAwakenVal1.Name = "lstCSPetAwakenVal1"
        Me.lstCSPetAwakenVal1.Size = New System.Drawing.Size(58, 21)
        Me.lstCSPetAwakenVal1.TabIndex = 114
        '
        'lstPetAwakenType2
        '
        Me.lstPetAwakenType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetAwakenType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetAwakenType2.FormattingEnabled = True
        Me.lstPetAwakenType2.Location = New System.Drawing.Point(331, 450)
        Me.lstPetAwakenType2.Name = "lstPetAwakenType2"
        Me.lstPetAwakenType2.Size = New System.Drawing.Size(172, 21)
        Me.lstPetAwakenType2.TabIndex = 115
        '
        'lstCSPetAwakenType1
        '
        Me.lstCSPetAwakenType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCSPetAwakenType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCSPetAwakenType1.FormattingEnabled = True
        Me.lstCSPetAwakenType1.Location = New System.Drawing.Point(331, 540)
        Me.lstCSPetAwakenType1.Name = "lstCSPetAwakenType1"
        Me.lstCSPetAwakenType1.Size = New System.Drawing.Size(172, 21)
        Me.lstCSPetAwakenType1.TabIndex = 113
        '
        'lstPetAwakenVal1
        '
        Me.lstPetAwakenVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetAwakenVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetAwakenVal1.FormattingEnabled = True
        Me.lstPetAwakenVal1.Location = New System.Drawing.Point(509, 427)
        Me.lstPetAwakenVal1.Name = "lstPetAwakenVal1"
        Me.lstPetAwakenVal1.Size = New System.Drawing.Size(58, 21)
        Me.lstPetAwakenVal1.TabIndex = 114
        '
        'lstPetAwakenType1
        '
        Me.lstPetAwakenType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetAwakenType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetAwakenType1.FormattingEnabled = True
        Me.lstPetAwakenType1.Location = New System.Drawing.Point(331, 427)
        Me.lstPetAwakenType1.Name = "lstPetAwakenType1"
        Me.lstPetAwakenType1.Size = New System.Drawing.Size(172, 21)
        Me.lstPetAwakenType1.TabIndex = 113
        '
        'btnClearBuffs
        '
        Me.btnClearBuffs.Location = New System.Drawing.Point(113, 345)
        Me.btnClearBuffs.Name = "btnClearBuffs"
        Me.btnClearBuffs.Size = New System.Drawing.Size(94, 23)
        Me.btnClearBuffs.TabIndex = 112
        Me.btnClearBuffs.Text = "Clear All"
        Me.btnClearBuffs.UseVisualStyleBackColor = True
        '
        'btnOptimizeBuffs
        '
        Me.btnOptimizeBuffs.Location = New System.Drawing.Point(13, 345)
        Me.btnOptimizeBuffs.Name = "btnOptimizeBuffs"
        Me.btnOptimizeBuffs.Size = New System.Drawing.Size(94, 23)
        Me.btnOptimizeBuffs.TabIndex = 111
        Me.btnOptimizeBuffs.Text = "Optimize Buffs!"
        Me.btnOptimizeBuffs.UseVisualStyleBackColor = True
        '
        'lblBuffWarning
        '
        Me.lblBuffWarning.AutoSize = True
        Me.lblBuffWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuffWarning.ForeColor = System.Drawing.Color.Red
        Me.lblBuffWarning.Location = New System.Drawing.Point(7, 387)
        Me.lblBuffWarning.Name = "lblBuffWarning"
        Me.lblBuffWarning.Size = New System.Drawing.Size(48, 16)
        Me.lblBuffWarning.TabIndex = 109
        Me.lblBuffWarning.Text = "Errors"
        '
        'lblPetDesc
        '
        Me.lblPetDesc.AutoSize = True
        Me.lblPetDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPetDesc.Location = New System.Drawing.Point(147, 471)
        Me.lblPetDesc.Name = "lblPetDesc"
        Me.lblPetDesc.Size = New System.Drawing.Size(71, 13)
        Me.lblPetDesc.TabIndex = 61
        Me.lblPetDesc.Text = "Description"
        '
        'lstPetS
        '
        Me.lstPetS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetS.FormattingEnabled = True
        Me.lstPetS.Location = New System.Drawing.Point(13, 563)
        Me.lstPetS.Name = "lstPetS"
        Me.lstPetS.Size = New System.Drawing.Size(128, 21)
        Me.lstPetS.TabIndex = 60
        '
        'lstPetA
        '
        Me.lstPetA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetA.FormattingEnabled = True
        Me.lstPetA.Location = New System.Drawing.Point(13, 540)
        Me.lstPetA.Name = "lstPetA"
        Me.lstPetA.Size = New System.Drawing.Size(128, 21)
        Me.lstPetA.TabIndex = 59
        '
        'lstPetB
        '
        Me.lstPetB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetB.FormattingEnabled = True
        Me.lstPetB.Location = New System.Drawing.Point(13, 517)
        Me.lstPetB.Name = "lstPetB"
        Me.lstPetB.Size = New System.Drawing.Size(128, 21)
        Me.lstPetB.TabIndex = 58
        '
        'lstPetC
        '
        Me.lstPetC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetC.FormattingEnabled = True
        Me.lstPetC.Location = New System.Drawing.Point(13, 494)
        Me.lstPetC.Name = "lstPetC"
        Me.lstPetC.Size = New System.Drawing.Size(128, 21)
        Me.lstPetC.TabIndex = 57
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(10, 455)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 13)
        Me.Label63.TabIndex = 56
        Me.Label63.Text = "Ranks:"
        '
        'lstPetD
        '
        Me.lstPetD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetD.FormattingEnabled = True
        Me.lstPetD.Location = New System.Drawing.Point(13, 471)
        Me.lstPetD.Name = "lstPetD"
        Me.lstPetD.Size = New System.Drawing.Size(128, 21)
        Me.lstPetD.TabIndex = 55
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(10, 411)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 13)
        Me.Label62.TabIndex = 54
        Me.Label62.Text = "Pet:"
        '
        'lstPetName
        '
        Me.lstPetName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPetName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPetName.FormattingEnabled = True
        Me.lstPetName.Location = New System.Drawing.Point(13, 427)
        Me.lstPetName.Name = "lstPetName"
        Me.lstPetName.Size = New System.Drawing.Size(240, 21)
        Me.lstPetName.TabIndex = 53
        '
        'lblBuff14
        '
        Me.lblBuff14.AutoSize = True
        Me.lblBuff14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuff14.Location = New System.Drawing.Point(253, 321)
        Me.lblBuff14.Name = "lblBuff14"
        Me.lblBuff14.Size = New System.Drawing.Size(71, 13)
        Me.lblBuff14.TabIndex = 52
        Me.lblBuff14.Text = "Description"
        '
        'lstBuffLv14
        '
        Me.lstBuffLv14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBuffLv14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBuffLv14.FormattingEnabled = True
        Me.lstBuffLv14.Location = New System.Drawing.Point(191, 318)
        Me.lstBuffLv14.Name = "lstBuffLv14"
        Me.lstBuffLv14.Size = New System.Drawing.Size(56, 21)
        Me.lstBuffLv14.TabIndex = 51
        '
        'lstBuff14
        '
        Me.lstBuff14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBuff14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBuff14.FormattingEnabled = True
        Me.lstBuff14.Location = New System.Drawing.Point(13, 318)
        Me.lstBuff14.Name = "lstBuff14"
        Me.lstBuff14.Size = New System.Drawing.Size(176, 21)
        Me.lstBuff14.TabIndex = 50
        '
        'lblBuff13
        '
        Me.lblBuff13.AutoSize = True
        Me.lblBuff13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuff13.Location = New System.Drawing.Point(253, 298)
        Me.lblBuff13.Name = "lblBuff13"
        Me.lblBuff13.Size = New System.Drawing.Size(71, 13)
        Me.lblBuff13.TabIndex = 49
        Me.lblBuff13.Text = "Description"
        '
        'lstBuffLv13
        '
        Me.lstBuffLv13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBuffLv13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBuffLv13.FormattingEnabled = True
        Me.lstBuffLv13.Location = New System.Drawing.Point(191, 295)
        Me.lstBuffLv13.Name = "lstBuffLv13"
        Me.lstBuffLv13.Size = New System.Drawing.Size(56, 21)
        Me.lstBuffLv13.TabIndex = 48
        '
        'lstBuff13
        '
        Me.lstBuff13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstBuff13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBuff13.FormattingEnabled = True
        Me.lstBuff13.Location = New System.Drawing.Point(13, 295)
        Me.lstBuff13.Name = "lstBuff13"
        Me.lstBuff13.Size = New System.Drawing.Size(176, 21)
        Me.lstBuff13.TabIndex = 47
        '
        'lblBuff12
        '
        Me.lblBuff12.AutoSize = True
    End Sub
#End Region
End Class
