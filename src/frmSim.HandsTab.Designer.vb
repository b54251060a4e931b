Partial Class frmSim
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lstCardTypePri8
        '
        Me.lstCardTypePri8.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri8.Location = New System.Drawing.Point(286, 282)
        Me.lstCardTypePri8.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri8.Name = "lstCardTypePri8"
        Me.lstCardTypePri8.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri8.TabIndex = 109
        '
        'lstCardTypeSec6
        '
        Me.lstCardTypeSec6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec6.FormattingEnabled = True
        Me.lstCardTypeSec6.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec6.Location = New System.Drawing.Point(286, 545)
        Me.lstCardTypeSec6.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec6.Name = "lstCardTypeSec6"
        Me.lstCardTypeSec6.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec6.TabIndex = 109
        '
        'lstCardTypePri7
        '
        Me.lstCardTypePri7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri7.FormattingEnabled = True
        Me.lstCardTypePri7.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri7.Location = New System.Drawing.Point(286, 259)
        Me.lstCardTypePri7.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri7.Name = "lstCardTypePri7"
        Me.lstCardTypePri7.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri7.TabIndex = 109
        '
        'lstCardTypeSec5
        '
        Me.lstCardTypeSec5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec5.FormattingEnabled = True
        Me.lstCardTypeSec5.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec5.Location = New System.Drawing.Point(286, 522)
        Me.lstCardTypeSec5.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec5.Name = "lstCardTypeSec5"
        Me.lstCardTypeSec5.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec5.TabIndex = 109
        '
        'lstCardTypePri6
        '
        Me.lstCardTypePri6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri6.FormattingEnabled = True
        Me.lstCardTypePri6.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri6.Location = New System.Drawing.Point(286, 237)
        Me.lstCardTypePri6.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri6.Name = "lstCardTypePri6"
        Me.lstCardTypePri6.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri6.TabIndex = 109
        '
        'lstCardTypeSec4
        '
        Me.lstCardTypeSec4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec4.FormattingEnabled = True
        Me.lstCardTypeSec4.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec4.Location = New System.Drawing.Point(286, 499)
        Me.lstCardTypeSec4.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec4.Name = "lstCardTypeSec4"
        Me.lstCardTypeSec4.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec4.TabIndex = 109
        '
        'lstCardTypePri5
        '
        Me.lstCardTypePri5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri5.FormattingEnabled = True
        Me.lstCardTypePri5.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri5.Location = New System.Drawing.Point(286, 214)
        Me.lstCardTypePri5.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri5.Name = "lstCardTypePri5"
        Me.lstCardTypePri5.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri5.TabIndex = 109
        '
        'lstCardTypeSec3
        '
        Me.lstCardTypeSec3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec3.FormattingEnabled = True
        Me.lstCardTypeSec3.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec3.Location = New System.Drawing.Point(286, 476)
        Me.lstCardTypeSec3.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec3.Name = "lstCardTypeSec3"
        Me.lstCardTypeSec3.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec3.TabIndex = 109
        '
        'lstCardTypePri4
        '
        Me.lstCardTypePri4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri4.FormattingEnabled = True
        Me.lstCardTypePri4.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri4.Location = New System.Drawing.Point(286, 191)
        Me.lstCardTypePri4.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri4.Name = "lstCardTypePri4"
        Me.lstCardTypePri4.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri4.TabIndex = 109
        '
        'lstCardTypeSec2
        '
        Me.lstCardTypeSec2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec2.FormattingEnabled = True
        Me.lstCardTypeSec2.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec2.Location = New System.Drawing.Point(286, 453)
        Me.lstCardTypeSec2.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec2.Name = "lstCardTypeSec2"
        Me.lstCardTypeSec2.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec2.TabIndex = 109
        '
        'lstCardTypePri3
        '
        Me.lstCardTypePri3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri3.FormattingEnabled = True
        Me.lstCardTypePri3.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri3.Location = New System.Drawing.Point(286, 168)
        Me.lstCardTypePri3.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri3.Name = "lstCardTypePri3"
        Me.lstCardTypePri3.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri3.TabIndex = 109
        '
        'lstCardTypeSec1
        '
        Me.lstCardTypeSec1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec1.FormattingEnabled = True
        Me.lstCardTypeSec1.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec1.Location = New System.Drawing.Point(286, 430)
        Me.lstCardTypeSec1.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec1.Name = "lstCardTypeSec1"
        Me.lstCardTypeSec1.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec1.TabIndex = 109
        '
        'lstCardTypePri2
        '
        Me.lstCardTypePri2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri2.FormattingEnabled = True
        Me.lstCardTypePri2.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri2.Location = New System.Drawing.Point(286, 145)
        Me.lstCardTypePri2.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri2.Name = "lstCardTypePri2"
        Me.lstCardTypePri2.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri2.TabIndex = 109
        '
        'lstCardTypeSec0
        '
        Me.lstCardTypeSec0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec0.FormattingEnabled = True
        Me.lstCardTypeSec0.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec0.Location = New System.Drawing.Point(286, 407)
        Me.lstCardTypeSec0.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec0.Name = "lstCardTypeSec0"
        Me.lstCardTypeSec0.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec0.TabIndex = 109
        '
        'lstCardTypePri1
        '
        Me.lstCardTypePri1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri1.FormattingEnabled = True
        Me.lstCardTypePri1.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri1.Location = New System.Drawing.Point(286, 122)
        Me.lstCardTypePri1.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri1.Name = "lstCardTypePri1"
        Me.lstCardTypePri1.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri1.TabIndex = 109
        '
        'lstCardTypePri0
        '
        Me.lstCardTypePri0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri0.FormattingEnabled = True
        Me.lstCardTypePri0.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri0.Location = New System.Drawing.Point(286, 99)
        Me.lstCardTypePri0.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri0.Name = "lstCardTypePri0"
        Me.lstCardTypePri0.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri0.TabIndex = 109
        '
        'lblSecWarning
        '
        Me.lblSecWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecWarning.ForeColor = System.Drawing.Color.Red
        Me.lblSecWarning.Location = New System.Drawing.Point(404, 575)
        Me.lblSecWarning.Name = "lblSecWarning"
        Me.lblSecWarning.Size = New System.Drawing.Size(144, 59)
        Me.lblSecWarning.TabIndex = 108
        Me.lblSecWarning.Text = "Errors"
        '
        'lblSecDesc
        '
        Me.lblSecDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecDesc.Location = New System.Drawing.Point(404, 393)
        Me.lblSecDesc.Name = "lblSecDesc"
        Me.lblSecDesc.Size = New System.Drawing.Size(144, 174)
        Me.lblSecDesc.TabIndex = 107
        Me.lblSecDesc.Text = "Item Description"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(99, 13)
        Me.Label26.TabIndex = 106
        Me.Label26.Text = "Ultimate Socketing:"
        '
        'lstSecSockVal5
        '
        Me.lstSecSockVal5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockVal5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockVal5.FormattingEnabled = True
        Me.lstSecSockVal5.Location = New System.Drawing.Point(113, 593)
        Me.lstSecSockVal5.Name = "lstSecSockVal5"
        Me.lstSecSockVal5.Size = New System.Drawing.Size(78, 21)
        Me.lstSecSockVal5.TabIndex = 105
        '
        'lstSecSockType5
        '
        Me.lstSecSockType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockType5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockType5.FormattingEnabled = True
        Me.lstSecSockType5.Items.AddRange(New Object() {" "})
        Me.lstSecSockType5.Location = New System.Drawing.Point(13, 593)
        Me.lstSecSockType5.Name = "lstSecSockType5"
        Me.lstSecSockType5.Size = New System.Drawing.Size(95, 21)
        Me.lstSecSockType5.TabIndex = 104
        '
        'lstSecSockVal4
        '
        Me.lstSecSockVal4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockVal4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockVal4.FormattingEnabled = True
        Me.lstSecSockVal4.Location = New System.Drawing.Point(113, 570)
        Me.lstSecSockVal4.Name = "lstSecSockVal4"
        Me.lstSecSockVal4.Size = New System.Drawing.Size(78, 21)
        Me.lstSecSockVal4.TabIndex = 103
        '
        'lstSecSockType4
        '
        Me.lstSecSockType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockType4.FormattingEnabled = True
        Me.lstSecSockType4.Items.AddRange(New Object() {" "})
        Me.lstSecSockType4.Location = New System.Drawing.Point(13, 570)
        Me.lstSecSockType4.Name = "lstSecSockType4"
        Me.lstSecSockType4.Size = New System.Drawing.Size(95, 21)
        Me.lstSecSockType4.TabIndex = 102
        '
        'lstSecSockVal3
        '
        Me.lstSecSockVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockVal3.FormattingEnabled = True
        Me.lstSecSockVal3.Location = New System.Drawing.Point(113, 546)
        Me.lstSecSockVal3.Name = "lstSecSockVal3"
        Me.lstSecSockVal3.Size = New System.Drawing.Size(78, 21)
        Me.lstSecSockVal3.TabIndex = 101
        '
        'lstSecSockType3
        '
        Me.lstSecSockType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockType3.FormattingEnabled = True
        Me.lstSecSockType3.Items.AddRange(New Object() {" "})
        Me.lstSecSockType3.Location = New System.Drawing.Point(13, 546)
        Me.lstSecSockType3.Name = "lstSecSockType3"
        Me.lstSecSockType3.Size = New System.Drawing.Size(95, 21)
        Me.lstSecSockType3.TabIndex = 100
        '
        'lstSecSockVal2
        '
        Me.lstSecSockVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockVal2.FormattingEnabled = True
        Me.lstSecSockVal2.Location = New System.Drawing.Point(113, 523)
        Me.lstSecSockVal2.Name = "lstSecSockVal2"
        Me.lstSecSockVal2.Size = New System.Drawing.Size(78, 21)
        Me.lstSecSockVal2.TabIndex = 99
        '
        'lstSecSockType2
        '
        Me.lstSecSockType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockType2.FormattingEnabled = True
        Me.lstSecSockType2.Items.AddRange(New Object() {" "})
        Me.lstSecSockType2.Location = New System.Drawing.Point(13, 523)
        Me.lstSecSockType2.Name = "lstSecSockType2"
        Me.lstSecSockType2.Size = New System.Drawing.Size(95, 21)
        Me.lstSecSockType2.TabIndex = 98
        '
        'lstSecSockVal1
        '
        Me.lstSecSockVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockVal1.FormattingEnabled = True
        Me.lstSecSockVal1.Location = New System.Drawing.Point(113, 500)
        Me.lstSecSockVal1.Name = "lstSecSockVal1"
        Me.lstSecSockVal1.Size = New System.Drawing.Size(78, 21)
        Me.lstSecSockVal1.TabIndex = 97
        '
        'lstSecSockType1
        '
        Me.lstSecSockType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecSockType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecSockType1.FormattingEnabled = True
        Me.lstSecSockType1.Items.AddRange(New Object() {" "})
        Me.lstSecSockType1.Location = New System.Drawing.Point(13, 500)
        Me.lstSecSockType1.Name = "lstSecSockType1"
        Me.lstSecSockType1.Size = New System.Drawing.Size(95, 21)
        Me.lstSecSockType1.TabIndex = 96
        '
        'lstSecAwakeVal3
        '
        Me.lstSecAwakeVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecAwakeVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecAwakeVal3.FormattingEnabled = True
        Me.lstSecAwakeVal3.Location = New System.Drawing.Point(218, 453)
        Me.lstSecAwakeVal3.Name = "lstSecAwakeVal3"
        Me.lstSecAwakeVal3.Size = New System.Drawing.Size(56, 21)
        Me.lstSecAwakeVal3.TabIndex = 95
        '
        'lstSecAwakeType3
        '
        Me.lstSecAwakeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecAwakeType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecAwakeType3.FormattingEnabled = True
        Me.lstSecAwakeType3.Location = New System.Drawing.Point(10, 453)
        Me.lstSecAwakeType3.Name = "lstSecAwakeType3"
        Me.lstSecAwakeType3.Size = New System.Drawing.Size(202, 21)
        Me.lstSecAwakeType3.TabIndex = 94
        '
        'lstSecAwakeVal2
        '
        Me.lstSecAwakeVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecAwakeVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecAwakeVal2.FormattingEnabled = True
        Me.lstSecAwakeVal2.Location = New System.Drawing.Point(218, 430)
        Me.lstSecAwakeVal2.Name = "lstSecAwakeVal2"
        Me.lstSecAwakeVal2.Size = New System.Drawing.Size(56, 21)
        Me.lstSecAwakeVal2.TabIndex = 93
        '
        'lstSecAwakeType2
        '
        Me.lstSecAwakeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecAwakeType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecAwakeType2.FormattingEnabled = True
        Me.lstSecAwakeType2.Location = New System.Drawing.Point(10, 430)
        Me.lstSecAwakeType2.Name = "lstSecAwakeType2"
        Me.lstSecAwakeType2.Size = New System.Drawing.Size(202, 21)
        Me.lstSecAwakeType2.TabIndex = 92
        '
        'lstSecAwakeVal1
        '
        Me.lstSecAwakeVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecAwakeVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecAwakeVal1.FormattingEnabled = True
        Me.lstSecAwakeVal1.Location = New System.Drawing.Point(218, 407)
        Me.lstSecAwakeVal1.Name = "lstSecAwakeVal1"
        Me.lstSecAwakeVal1.Size = New System.Drawing.Size(56, 21)
        Me.lstSecAwakeVal1.TabIndex = 91
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 391)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 13)
        Me.Label27.TabIndex = 90
        Me.Label27.Text = "Awakening Options:"
        '
        'lstSecAwakeType1
        '
        Me.lstSecAwakeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecAwakeType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecAwakeType1.FormattingEnabled = True
        Me.lstSecAwakeType1.Location = New System.Drawing.Point(10, 407)
        Me.lstSecAwakeType1.Name = "lstSecAwakeType1"
        Me.lstSecAwakeType1.Size = New System.Drawing.Size(202, 21)
        Me.lstSecAwakeType1.TabIndex = 89
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(283, 352)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 13)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "Element:"
        '
        'lstSecEleRefine
        '
        Me.lstSecEleRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecEleRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecEleRefine.FormattingEnabled = True
        Me.lstSecEleRefine.Location = New System.Drawing.Point(387, 368)
        Me.lstSecEleRefine.Name = "lstSecEleRefine"
        Me.lstSecEleRefine.Size = New System.Drawing.Size(77, 21)
        Me.lstSecEleRefine.TabIndex = 87
        '
        'lstSecEleType
        '
        Me.lstSecEleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecEleType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecEleType.FormattingEnabled = True
        Me.lstSecEleType.Location = New System.Drawing.Point(286, 368)
        Me.lstSecEleType.Name = "lstSecEleType"
        Me.lstSecEleType.Size = New System.Drawing.Size(95, 21)
        Me.lstSecEleType.TabIndex = 86
        '
        'lstSecStatVal2
        '
        Me.lstSecStatVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecStatVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecStatVal2.FormattingEnabled = True
        Me.lstSecStatVal2.Location = New System.Drawing.Point(196, 368)
        Me.lstSecStatVal2.Name = "lstSecStatVal2"
        Me.lstSecStatVal2.Size = New System.Drawing.Size(54, 21)
        Me.lstSecStatVal2.TabIndex = 85
        '
        'lstSecStatType2
        '
        Me.lstSecStatType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecStatType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecStatType2.FormattingEnabled = True
        Me.lstSecStatType2.Items.AddRange(New Object() {" "})
        Me.lstSecStatType2.Location = New System.Drawing.Point(128, 368)
        Me.lstSecStatType2.Name = "lstSecStatType2"
        Me.lstSecStatType2.Size = New System.Drawing.Size(62, 21)
        Me.lstSecStatType2.TabIndex = 84
        '
        'lstSecStatVal1
        '
        Me.lstSecStatVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecStatVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecStatVal1.FormattingEnabled = True
        Me.lstSecStatVal1.Location = New System.Drawing.Point(72, 368)
        Me.lstSecStatVal1.Name = "lstSecStatVal1"
        Me.lstSecStatVal1.Size = New System.Drawing.Size(50, 21)
        Me.lstSecStatVal1.TabIndex = 83
        '
        'lstSecStatType1
        '
        Me.lstSecStatType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecStatType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecStatType1.FormattingEnabled = True
        Me.lstSecStatType1.Location = New System.Drawing.Point(10, 368)
        Me.lstSecStatType1.Name = "lstSecStatType1"
        Me.lstSecStatType1.Size = New System.Drawing.Size(56, 21)
        Me.lstSecStatType1.TabIndex = 82
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 352)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 13)
        Me.Label29.TabIndex = 81
        Me.Label29.Text = "Item Statting:"
        '
        'lstSecRefine
        '
        Me.lstSecRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecRefine.FormattingEnabled = True
        Me.lstSecRefine.Location = New System.Drawing.Point(484, 328)
        Me.lstSecRefine.Name = "lstSecRefine"
        Me.lstSecRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstSecRefine.TabIndex = 80
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 312)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 13)
        Me.Label30.TabIndex = 79
        Me.Label30.Text = "Other Hand:"
        '
        'lstSecName
        '
        Me.lstSecName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSecName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSecName.FormattingEnabled = True
        Me.lstSecName.Location = New System.Drawing.Point(10, 328)
        Me.lstSecName.Name = "lstSecName"
        Me.lstSecName.Size = New System.Drawing.Size(472, 21)
        Me.lstSecName.TabIndex = 78
        '
        'lblPriWarning
        '
        Me.lblPriWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriWarning.ForeColor = System.Drawing.Color.Red
        Me.lblPriWarning.Location = New System.Drawing.Point(404, 254)
        Me.lblPriWarning.Name = "lblPriWarning"
        Me.lblPriWarning.Size = New System.Drawing.Size(144, 65)
        Me.lblPriWarning.TabIndex = 77
        Me.lblPriWarning.Text = "Errors"
        '
        'lblPriDesc
        '
        Me.lblPriDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriDesc.Location = New System.Drawing.Point(404, 85)
        Me.lblPriDesc.Name = "lblPriDesc"
        Me.lblPriDesc.Size = New System.Drawing.Size(144, 150)
        Me.lblPriDesc.TabIndex = 40
        Me.lblPriDesc.Text = "Item Description"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 169)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(99, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Ultimate Socketing:"
        '
        'lstPriSockVal5
        '
        Me.lstPriSockVal5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockVal5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockVal5.FormattingEnabled = True
        Me.lstPriSockVal5.Location = New System.Drawing.Point(112, 277)
        Me.lstPriSockVal5.Name = "lstPriSockVal5"
        Me.lstPriSockVal5.Size = New System.Drawing.Size(77, 21)
        Me.lstPriSockVal5.TabIndex = 38
        '
        'lstPriSockType5
        '
        Me.lstPriSockType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockType5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockType5.FormattingEnabled = True
        Me.lstPriSockType5.Items.AddRange(New Object() {" "})
        Me.lstPriSockType5.Location = New System.Drawing.Point(10, 277)
        Me.lstPriSockType5.Name = "lstPriSockType5"
        Me.lstPriSockType5.Size = New System.Drawing.Size(96, 21)
        Me.lstPriSockType5.TabIndex = 37
        '
        'lstPriSockVal4
        '
        Me.lstPriSockVal4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockVal4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockVal4.FormattingEnabled = True
        Me.lstPriSockVal4.Location = New System.Drawing.Point(112, 254)
        Me.lstPriSockVal4.Name = "lstPriSockVal4"
        Me.lstPriSockVal4.Size = New System.Drawing.Size(77, 21)
        Me.lstPriSockVal4.TabIndex = 36
        '
        'lstPriSockType4
        '
        Me.lstPriSockType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockType4.FormattingEnabled = True
        Me.lstPriSockType4.Items.AddRange(New Object() {" "})
        Me.lstPriSockType4.Location = New System.Drawing.Point(10, 254)
        Me.lstPriSockType4.Name = "lstPriSockType4"
        Me.lstPriSockType4.Size = New System.Drawing.Size(96, 21)
        Me.lstPriSockType4.TabIndex = 35
        '
        'lstPriSockVal3
        '
        Me.lstPriSockVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockVal3.FormattingEnabled = True
        Me.lstPriSockVal3.Location = New System.Drawing.Point(112, 231)
        Me.lstPriSockVal3.Name = "lstPriSockVal3"
        Me.lstPriSockVal3.Size = New System.Drawing.Size(77, 21)
        Me.lstPriSockVal3.TabIndex = 34
        '
        'lstPriSockType3
        '
        Me.lstPriSockType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockType3.FormattingEnabled = True
        Me.lstPriSockType3.Items.AddRange(New Object() {" "})
        Me.lstPriSockType3.Location = New System.Drawing.Point(10, 231)
        Me.lstPriSockType3.Name = "lstPriSockType3"
        Me.lstPriSockType3.Size = New System.Drawing.Size(96, 21)
        Me.lstPriSockType3.TabIndex = 33
        '
        'lstPriSockVal2
        '
        Me.lstPriSockVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockVal2.FormattingEnabled = True
        Me.lstPriSockVal2.Location = New System.Drawing.Point(111, 208)
        Me.lstPriSockVal2.Name = "lstPriSockVal2"
        Me.lstPriSockVal2.Size = New System.Drawing.Size(78, 21)
        Me.lstPriSockVal2.TabIndex = 32
        '
        'lstPriSockType2
        '
        Me.lstPriSockType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockType2.FormattingEnabled = True
        Me.lstPriSockType2.Items.AddRange(New Object() {" "})
        Me.lstPriSockType2.Location = New System.Drawing.Point(10, 208)
        Me.lstPriSockType2.Name = "lstPriSockType2"
        Me.lstPriSockType2.Size = New System.Drawing.Size(96, 21)
        Me.lstPriSockType2.TabIndex = 31
        '
        'lstPriSockVal1
        '
        Me.lstPriSockVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockVal1.FormattingEnabled = True
        Me.lstPriSockVal1.Location = New System.Drawing.Point(111, 185)
        Me.lstPriSockVal1.Name = "lstPriSockVal1"
        Me.lstPriSockVal1.Size = New System.Drawing.Size(78, 21)
        Me.lstPriSockVal1.TabIndex = 30
        '
        'lstPriSockType1
        '
        Me.lstPriSockType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriSockType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriSockType1.FormattingEnabled = True
        Me.lstPriSockType1.Items.AddRange(New Object() {" "})
        Me.lstPriSockType1.Location = New System.Drawing.Point(10, 185)
        Me.lstPriSockType1.Name = "lstPriSockType1"
        Me.lstPriSockType1.Size = New System.Drawing.Size(96, 21)
        Me.lstPriSockType1.TabIndex = 29
        '
        'lstPriAwakeVal3
        '
        Me.lstPriAwakeVal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriAwakeVal3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriAwakeVal3.FormattingEnabled = True
        Me.lstPriAwakeVal3.Location = New System.Drawing.Point(218, 145)
        Me.lstPriAwakeVal3.Name = "lstPriAwakeVal3"
        Me.lstPriAwakeVal3.Size = New System.Drawing.Size(56, 21)
        Me.lstPriAwakeVal3.TabIndex = 28
        '
        'lstPriAwakeType3
        '
        Me.lstPriAwakeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriAwakeType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriAwakeType3.FormattingEnabled = True
        Me.lstPriAwakeType3.Location = New System.Drawing.Point(10, 145)
        Me.lstPriAwakeType3.Name = "lstPriAwakeType3"
        Me.lstPriAwakeType3.Size = New System.Drawing.Size(202, 21)
        Me.lstPriAwakeType3.TabIndex = 27
        '
        'lstPriAwakeVal2
        '
        Me.lstPriAwakeVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriAwakeVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriAwakeVal2.FormattingEnabled = True
        Me.lstPriAwakeVal2.Location = New System.Drawing.Point(218, 122)
        Me.lstPriAwakeVal2.Name = "lstPriAwakeVal2"
        Me.lstPriAwakeVal2.Size = New System.Drawing.Size(56, 21)
        Me.lstPriAwakeVal2.TabIndex = 26
        '
        'lstPriAwakeType2
        '
        Me.lstPriAwakeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriAwakeType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriAwakeType2.FormattingEnabled = True
        Me.lstPriAwakeType2.Location = New System.Drawing.Point(10, 122)
        Me.lstPriAwakeType2.Name = "lstPriAwakeType2"
        Me.lstPriAwakeType2.Size = New System.Drawing.Size(202, 21)
        Me.lstPriAwakeType2.TabIndex = 25
        '
        'lstPriAwakeVal1
        '
        Me.lstPriAwakeVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriAwakeVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriAwakeVal1.FormattingEnabled = True
        Me.lstPriAwakeVal1.Location = New System.Drawing.Point(218, 99)
        Me.lstPriAwakeVal1.Name = "lstPriAwakeVal1"
        Me.lstPriAwakeVal1.Size = New System.Drawing.Size(56, 21)
        Me.lstPriAwakeVal1.TabIndex = 24
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 83)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Awakening Options:"
        '
        'lstPriAwakeType1
        '
        Me.lstPriAwakeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriAwakeType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriAwakeType1.FormattingEnabled = True
        Me.lstPriAwakeType1.Location = New System.Drawing.Point(10, 99)
        Me.lstPriAwakeType1.Name = "lstPriAwakeType1"
        Me.lstPriAwakeType1.Size = New System.Drawing.Size(202, 21)
        Me.lstPriAwakeType1.TabIndex = 21
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(283, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Element:"
        '
        'lstPriEleRefine
        '
        Me.lstPriEleRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriEleRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriEleRefine.FormattingEnabled = True
        Me.lstPriEleRefine.Location = New System.Drawing.Point(387, 59)
        Me.lstPriEleRefine.Name = "lstPriEleRefine"
        Me.lstPriEleRefine.Size = New System.Drawing.Size(77, 21)
        Me.lstPriEleRefine.TabIndex = 19
        '
        'lstPriEleType
        '
        Me.lstPriEleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriEleType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriEleType.FormattingEnabled = True
        Me.lstPriEleType.Location = New System.Drawing.Point(286, 59)
        Me.lstPriEleType.Name = "lstPriEleType"
        Me.lstPriEleType.Size = New System.Drawing.Size(95, 21)
        Me.lstPriEleType.TabIndex = 18
        '
        'lstPriStatVal2
        '
        Me.lstPriStatVal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriStatVal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriStatVal2.FormattingEnabled = True
        Me.lstPriStatVal2.Location = New System.Drawing.Point(196, 59)
        Me.lstPriStatVal2.Name = "lstPriStatVal2"
        Me.lstPriStatVal2.Size = New System.Drawing.Size(54, 21)
        Me.lstPriStatVal2.TabIndex = 17
        '
        'lstPriStatType2
        '
        Me.lstPriStatType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriStatType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriStatType2.FormattingEnabled = True
        Me.lstPriStatType2.Items.AddRange(New Object() {" "})
        Me.lstPriStatType2.Location = New System.Drawing.Point(128, 59)
        Me.lstPriStatType2.Name = "lstPriStatType2"
        Me.lstPriStatType2.Size = New System.Drawing.Size(62, 21)
        Me.lstPriStatType2.TabIndex = 16
        '
        'lstPriStatVal1
        '
        Me.lstPriStatVal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriStatVal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriStatVal1.FormattingEnabled = True
        Me.lstPriStatVal1.Location = New System.Drawing.Point(72, 59)
        Me.lstPriStatVal1.Name = "lstPriStatVal1"
        Me.lstPriStatVal1.Size = New System.Drawing.Size(50, 21)
        Me.lstPriStatVal1.TabIndex = 15
        '
        'lstPriStatType1
        '
        Me.lstPriStatType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriStatType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriStatType1.FormattingEnabled = True
        Me.lstPriStatType1.Location = New System.Drawing.Point(10, 59)
        Me.lstPriStatType1.Name = "lstPriStatType1"
        Me.lstPriStatType1.Size = New System.Drawing.Size(56, 21)
        Me.lstPriStatType1.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Item Statting:"
        '
        'lstPriRefine
        '
        Me.lstPriRefine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriRefine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriRefine.FormattingEnabled = True
        Me.lstPriRefine.Location = New System.Drawing.Point(484, 19)
        Me.lstPriRefine.Name = "lstPriRefine"
        Me.lstPriRefine.Size = New System.Drawing.Size(64, 21)
        Me.lstPriRefine.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Primary Hand:"
        '
        'lstPriName
        '
        Me.lstPriName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstPriName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPriName.FormattingEnabled = True
        Me.lstPriName.Location = New System.Drawing.Point(10, 19)
        Me.lstPriName.Name = "lstPriName"
        Me.lstPriName.Size = New System.Drawing.Size(472, 21)
        Me.lstPriName.TabIndex = 10
        '
        'tabArmor
        '
        Me.tabArmor.Controls.Add(Me.lblSetEffects)
        Me.tabArmor.Controls.Add(Me.lblArmorSet)
        Me.tabArmor.Controls.Add(Me.lblArmorWarning)
        Me.tabArmor.Controls.Add(Me.lblBootDesc)
        Me.tabArmor.Controls.Add(Me.lstBootStatVal2)
        Me.tabArmor.Controls.Add(Me.lstBootStatType2)
        Me.tabArmor.Controls.Add(Me.lstBootStatVal1)
        Me.tabArmor.Controls.Add(Me.lstBootStatType1)
        Me.tabArmor.Controls.Add(Me.Label41)
        Me.tabArmor.Controls.Add(Me.lstBootRefine)
        Me.tabArmor.Controls.Add(Me.Label42)
        Me.tabArmor.Controls.Add(Me.lstBootName)
        Me.tabArmor.Controls.Add(Me.lblGauntDesc)
        Me.tabArmor.Controls.Add(Me.lstGauntStatVal2)
        Me.tabArmor.Controls.Add(Me.lstGauntStatType2)
        Me.tabArmor.Controls.Add(Me.lstGauntStatVal1)
        Me.tabArmor.Controls.Add(Me.lstGauntStatType1)
        Me.tabArmor.Controls.Add(Me.Label38)
        Me.tabArmor.Controls.Add(Me.lstGauntRefine)
        Me.tabArmor.Controls.Add(Me.Label39)
        Me.tabArmor.Controls.Add(Me.lstGauntName)
        Me.tabArmor.Controls.Add(Me.lblHelmDesc)
        Me.tabArmor.Controls.Add(Me.lstHelmStatVal2)
        Me.tabArmor.Controls.Add(Me.lstHelmStatType2)
        Me.tabArmor.Controls.Add(Me.lstHelmStatVal1)
        Me.tabArmor.Controls.Add(Me.lstHelmStatType1)
        Me.tabArmor.Controls.Add(Me.Label35)
        Me.tabArmor.Controls.Add(Me.lstHelmRefine)
        Me.tabArmor.Controls.Add(Me.Label36)
        Me.tabArmor.Controls.Add(Me.lstHelmName)
        Me.tabArmor.Controls.Add(Me.lblSuitWarning)
        Me.tabArmor.Controls.Add(Me.lblSuitDesc)
        Me.tabArmor.Controls.Add(Me.Label24)
        Me.tabArmor.Controls.Add(Me.lstSuitSockVal4)
        Me.tabArmor.Controls.Add(Me.lstSuitSockType4)
        Me.tabArmor.Controls.Add(Me.lstSuitSockVal3)
        Me.tabArmor.Controls.Add(Me.lstSuitSockType3)
        Me.tabArmor.Controls.Add(Me.lstSuitSockVal2)
        Me.tabArmor.Controls.Add(Me.lstSuitSockType2)
        Me.tabArmor.Controls.Add(Me.lstSuitSockVal1)
        Me.tabArmor.Controls.Add(Me.lstSuitSockType1)
        Me.tabArmor.Controls.Add(Me.lstBootAwakeVal3)
        Me.tabArmor.Controls.Add(Me.lstGauntAwakeVal3)
        Me.tabArmor.Controls.Add(Me.lstHatAwakeVal3)
        Me.tabArmor.Controls.Add(Me.lstSuitAwakeVal3)
        Me.tabArmor.Controls.Add(Me.lstBootAwakeType3)
        Me.tabArmor.Controls.Add(Me.lstGauntAwakeType3)
        Me.tabArmor.Controls.Add(Me.lstHatAwakeType3)
        Me.tabArmor.Controls.Add(Me.lstSuitAwakeType3)
        Me.tabArmor.Controls.Add(Me.lstBootAwakeVal2)
        Me.tabArmor.Controls.Add(Me.lstGauntAwakeVal2)
        Me.tabArmor.Controls.Add(Me.lstHatAwakeVal2)
    End Sub

End Class
