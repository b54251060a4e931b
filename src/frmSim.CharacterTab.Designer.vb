Partial Class frmSim
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lstSkillS16
        '
        Me.lstSkillS16.TabIndex = 67
        '
        'lstSkillS15
        '
        Me.lstSkillS15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS15.Location = New System.Drawing.Point(378, 495)
        Me.lstSkillS15.Name = "lstSkillS15"
        Me.lstSkillS15.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS15.TabIndex = 66
        '
        'lstSkillS14
        '
        Me.lstSkillS14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS14.Location = New System.Drawing.Point(194, 495)
        Me.lstSkillS14.Name = "lstSkillS14"
        Me.lstSkillS14.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS14.TabIndex = 65
        '
        'lstSkillS13
        '
        Me.lstSkillS13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS13.Location = New System.Drawing.Point(10, 495)
        Me.lstSkillS13.Name = "lstSkillS13"
        Me.lstSkillS13.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS13.TabIndex = 64
        '
        'lstSkillS12
        '
        Me.lstSkillS12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS12.Location = New System.Drawing.Point(378, 472)
        Me.lstSkillS12.Name = "lstSkillS12"
        Me.lstSkillS12.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS12.TabIndex = 63
        '
        'lstSkillS11
        '
        Me.lstSkillS11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS11.Location = New System.Drawing.Point(194, 472)
        Me.lstSkillS11.Name = "lstSkillS11"
        Me.lstSkillS11.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS11.TabIndex = 62
        '
        'lstSkillS10
        '
        Me.lstSkillS10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS10.Location = New System.Drawing.Point(10, 472)
        Me.lstSkillS10.Name = "lstSkillS10"
        Me.lstSkillS10.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS10.TabIndex = 61
        '
        'lstSkillS9
        '
        Me.lstSkillS9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS9.Location = New System.Drawing.Point(378, 449)
        Me.lstSkillS9.Name = "lstSkillS9"
        Me.lstSkillS9.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS9.TabIndex = 60
        '
        'lstSkillS8
        '
        Me.lstSkillS8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS8.Location = New System.Drawing.Point(194, 449)
        Me.lstSkillS8.Name = "lstSkillS8"
        Me.lstSkillS8.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS8.TabIndex = 59
        '
        'lstSkillS7
        '
        Me.lstSkillS7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS7.Location = New System.Drawing.Point(10, 449)
        Me.lstSkillS7.Name = "lstSkillS7"
        Me.lstSkillS7.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS7.TabIndex = 58
        '
        'lstSkillS6
        '
        Me.lstSkillS6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS6.Location = New System.Drawing.Point(378, 426)
        Me.lstSkillS6.Name = "lstSkillS6"
        Me.lstSkillS6.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS6.TabIndex = 57
        '
        'lstSkillS5
        '
        Me.lstSkillS5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS5.Location = New System.Drawing.Point(194, 426)
        Me.lstSkillS5.Name = "lstSkillS5"
        Me.lstSkillS5.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS5.TabIndex = 56
        '
        'lstSkillS4
        '
        Me.lstSkillS4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS4.Location = New System.Drawing.Point(10, 426)
        Me.lstSkillS4.Name = "lstSkillS4"
        Me.lstSkillS4.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS4.TabIndex = 55
        '
        'lstSkillS3
        '
        Me.lstSkillS3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS3.Location = New System.Drawing.Point(378, 403)
        Me.lstSkillS3.Name = "lstSkillS3"
        Me.lstSkillS3.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS3.TabIndex = 54
        '
        'lstSkillS2
        '
        Me.lstSkillS2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS2.Location = New System.Drawing.Point(194, 403)
        Me.lstSkillS2.Name = "lstSkillS2"
        Me.lstSkillS2.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS2.TabIndex = 53
        '
        'lstSkillS1
        '
        Me.lstSkillS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillS1.Location = New System.Drawing.Point(10, 403)
        Me.lstSkillS1.Name = "lstSkillS1"
        Me.lstSkillS1.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillS1.TabIndex = 52
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 387)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Second Job Skills:"
        '
        'lstSkillF18
        '
        Me.lstSkillF18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF18.Location = New System.Drawing.Point(378, 354)
        Me.lstSkillF18.Name = "lstSkillF18"
        Me.lstSkillF18.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF18.TabIndex = 50
        '
        'lstSkillF17
        '
        Me.lstSkillF17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF17.Location = New System.Drawing.Point(194, 354)
        Me.lstSkillF17.Name = "lstSkillF17"
        Me.lstSkillF17.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF17.TabIndex = 49
        '
        'lstSkillF16
        '
        Me.lstSkillF16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF16.Location = New System.Drawing.Point(10, 354)
        Me.lstSkillF16.Name = "lstSkillF16"
        Me.lstSkillF16.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF16.TabIndex = 48
        '
        'lstSkillF15
        '
        Me.lstSkillF15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF15.Location = New System.Drawing.Point(378, 331)
        Me.lstSkillF15.Name = "lstSkillF15"
        Me.lstSkillF15.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF15.TabIndex = 47
        '
        'lstSkillF14
        '
        Me.lstSkillF14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF14.Location = New System.Drawing.Point(194, 331)
        Me.lstSkillF14.Name = "lstSkillF14"
        Me.lstSkillF14.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF14.TabIndex = 46
        '
        'lstSkillF13
        '
        Me.lstSkillF13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF13.Location = New System.Drawing.Point(10, 331)
        Me.lstSkillF13.Name = "lstSkillF13"
        Me.lstSkillF13.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF13.TabIndex = 45
        '
        'lstSkillF12
        '
        Me.lstSkillF12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF12.Location = New System.Drawing.Point(378, 308)
        Me.lstSkillF12.Name = "lstSkillF12"
        Me.lstSkillF12.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF12.TabIndex = 44
        '
        'lstSkillF11
        '
        Me.lstSkillF11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF11.Location = New System.Drawing.Point(194, 308)
        Me.lstSkillF11.Name = "lstSkillF11"
        Me.lstSkillF11.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF11.TabIndex = 43
        '
        'lstSkillF10
        '
        Me.lstSkillF10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF10.Location = New System.Drawing.Point(10, 308)
        Me.lstSkillF10.Name = "lstSkillF10"
        Me.lstSkillF10.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF10.TabIndex = 42
        '
        'lstSkillF9
        '
        Me.lstSkillF9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF9.Location = New System.Drawing.Point(378, 285)
        Me.lstSkillF9.Name = "lstSkillF9"
        Me.lstSkillF9.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF9.TabIndex = 41
        '
        'lstSkillF8
        '
        Me.lstSkillF8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF8.Location = New System.Drawing.Point(194, 285)
        Me.lstSkillF8.Name = "lstSkillF8"
        Me.lstSkillF8.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF8.TabIndex = 40
        '
        'lstSkillF7
        '
        Me.lstSkillF7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF7.Location = New System.Drawing.Point(10, 285)
        Me.lstSkillF7.Name = "lstSkillF7"
        Me.lstSkillF7.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF7.TabIndex = 39
        '
        'lstSkillF6
        '
        Me.lstSkillF6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF6.Location = New System.Drawing.Point(378, 262)
        Me.lstSkillF6.Name = "lstSkillF6"
        Me.lstSkillF6.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF6.TabIndex = 38
        '
        'lstSkillF5
        '
        Me.lstSkillF5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF5.Location = New System.Drawing.Point(194, 262)
        Me.lstSkillF5.Name = "lstSkillF5"
        Me.lstSkillF5.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF5.TabIndex = 37
        '
        'lstSkillF4
        '
        Me.lstSkillF4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF4.Location = New System.Drawing.Point(10, 262)
        Me.lstSkillF4.Name = "lstSkillF4"
        Me.lstSkillF4.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF4.TabIndex = 36
        '
        'lstSkillF3
        '
        Me.lstSkillF3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF3.Location = New System.Drawing.Point(378, 239)
        Me.lstSkillF3.Name = "lstSkillF3"
        Me.lstSkillF3.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF3.TabIndex = 35
        '
        'lstSkillF2
        '
        Me.lstSkillF2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF2.Location = New System.Drawing.Point(194, 239)
        Me.lstSkillF2.Name = "lstSkillF2"
        Me.lstSkillF2.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF2.TabIndex = 34
        '
        'lstSkillF1
        '
        Me.lstSkillF1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillF1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillF1.Location = New System.Drawing.Point(10, 239)
        Me.lstSkillF1.Name = "lstSkillF1"
        Me.lstSkillF1.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillF1.TabIndex = 33
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 223)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "First Job Skills:"
        '
        'lstSkillV3
        '
        Me.lstSkillV3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillV3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillV3.Location = New System.Drawing.Point(378, 185)
        Me.lstSkillV3.Name = "lstSkillV3"
        Me.lstSkillV3.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillV3.TabIndex = 31
        '
        'lstSkillV2
        '
        Me.lstSkillV2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillV2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillV2.Location = New System.Drawing.Point(194, 185)
        Me.lstSkillV2.Name = "lstSkillV2"
        Me.lstSkillV2.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillV2.TabIndex = 30
        '
        'lstSkillV1
        '
        Me.lstSkillV1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSkillV1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkillV1.Location = New System.Drawing.Point(10, 185)
        Me.lstSkillV1.Name = "lstSkillV1"
        Me.lstSkillV1.Size = New System.Drawing.Size(178, 21)
        Me.lstSkillV1.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Vagrant Skills:"
        '
        'lstINT
        '
        Me.lstINT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstINT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstINT.Location = New System.Drawing.Point(361, 63)
        Me.lstINT.Name = "lstINT"
        Me.lstINT.Size = New System.Drawing.Size(111, 21)
        Me.lstINT.TabIndex = 23
        '
        'lstDEX
        '
        Me.lstDEX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstDEX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDEX.Location = New System.Drawing.Point(244, 63)
        Me.lstDEX.Name = "lstDEX"
        Me.lstDEX.Size = New System.Drawing.Size(111, 21)
        Me.lstDEX.TabIndex = 22
        '
        'lstSTA
        '
        Me.lstSTA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSTA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSTA.Location = New System.Drawing.Point(127, 63)
        Me.lstSTA.Name = "lstSTA"
        Me.lstSTA.Size = New System.Drawing.Size(111, 21)
        Me.lstSTA.TabIndex = 21
        '
        'lstSTR
        '
        Me.lstSTR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSTR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSTR.Location = New System.Drawing.Point(10, 63)
        Me.lstSTR.Name = "lstSTR"
        Me.lstSTR.Size = New System.Drawing.Size(111, 21)
        Me.lstSTR.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(211, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Base stats (without any items/buffs/pets):"
        '
        'lstHero
        '
        Me.lstHero.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstHero.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstHero.Location = New System.Drawing.Point(361, 19)
        Me.lstHero.Name = "lstHero"
        Me.lstHero.Size = New System.Drawing.Size(111, 21)
        Me.lstHero.TabIndex = 18
        '
        'lstJob
        '
        Me.lstJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstJob.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstJob.Location = New System.Drawing.Point(244, 19)
        Me.lstJob.Name = "lstJob"
        Me.lstJob.Size = New System.Drawing.Size(111, 21)
        Me.lstJob.TabIndex = 17
        '
        'lstLevel
        '
        Me.lstLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLevel.Items.AddRange(New Object() {""})
        Me.lstLevel.Location = New System.Drawing.Point(127, 19)
        Me.lstLevel.Name = "lstLevel"
        Me.lstLevel.Size = New System.Drawing.Size(111, 21)
        Me.lstLevel.TabIndex = 16
        '
        'lstGender
        '
        Me.lstGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstGender.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGender.Items.AddRange(New Object() {""})
        Me.lstGender.Location = New System.Drawing.Point(10, 19)
        Me.lstGender.Name = "lstGender"
        Me.lstGender.Size = New System.Drawing.Size(111, 21)
        Me.lstGender.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Character Type:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(246, 95)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(103, 13)
        Me.Label34.TabIndex = 80
        Me.Label34.Text = "% Maximum Danger"
        '
        'tabHands
        '
        Me.tabHands.Controls.Add(Me.Label54)
        Me.tabHands.Controls.Add(Me.lstCardValSec9)
        Me.tabHands.Controls.Add(Me.Label49)
        Me.tabHands.Controls.Add(Me.lstCardValSec8)
        Me.tabHands.Controls.Add(Me.lstCardValPri9)
        Me.tabHands.Controls.Add(Me.lstCardValSec7)
        Me.tabHands.Controls.Add(Me.lstCardValPri8)
        Me.tabHands.Controls.Add(Me.lstCardValSec6)
        Me.tabHands.Controls.Add(Me.lstCardValPri7)
        Me.tabHands.Controls.Add(Me.lstCardValSec5)
        Me.tabHands.Controls.Add(Me.lstCardValPri6)
        Me.tabHands.Controls.Add(Me.lstCardValSec4)
        Me.tabHands.Controls.Add(Me.lstCardValPri5)
        Me.tabHands.Controls.Add(Me.lstCardValSec3)
        Me.tabHands.Controls.Add(Me.lstCardValPri4)
        Me.tabHands.Controls.Add(Me.lstCardValSec2)
        Me.tabHands.Controls.Add(Me.lstCardValPri3)
        Me.tabHands.Controls.Add(Me.lstCardValSec1)
        Me.tabHands.Controls.Add(Me.lstCardValPri2)
        Me.tabHands.Controls.Add(Me.lstCardValSec0)
        Me.tabHands.Controls.Add(Me.lstCardValPri1)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec9)
        Me.tabHands.Controls.Add(Me.lstCardValPri0)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec8)
        Me.tabHands.Controls.Add(Me.lstCardTypePri9)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec7)
        Me.tabHands.Controls.Add(Me.lstCardTypePri8)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec6)
        Me.tabHands.Controls.Add(Me.lstCardTypePri7)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec5)
        Me.tabHands.Controls.Add(Me.lstCardTypePri6)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec4)
        Me.tabHands.Controls.Add(Me.lstCardTypePri5)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec3)
        Me.tabHands.Controls.Add(Me.lstCardTypePri4)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec2)
        Me.tabHands.Controls.Add(Me.lstCardTypePri3)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec1)
        Me.tabHands.Controls.Add(Me.lstCardTypePri2)
        Me.tabHands.Controls.Add(Me.lstCardTypeSec0)
        Me.tabHands.Controls.Add(Me.lstCardTypePri1)
        Me.tabHands.Controls.Add(Me.lstCardTypePri0)
        Me.tabHands.Controls.Add(Me.lblSecWarning)
        Me.tabHands.Controls.Add(Me.lblSecDesc)
        Me.tabHands.Controls.Add(Me.Label26)
        Me.tabHands.Controls.Add(Me.lstSecSockVal5)
        Me.tabHands.Controls.Add(Me.lstSecSockType5)
        Me.tabHands.Controls.Add(Me.lstSecSockVal4)
        Me.tabHands.Controls.Add(Me.lstSecSockType4)
        Me.tabHands.Controls.Add(Me.lstSecSockVal3)
        Me.tabHands.Controls.Add(Me.lstSecSockType3)
        Me.tabHands.Controls.Add(Me.lstSecSockVal2)
        Me.tabHands.Controls.Add(Me.lstSecSockType2)
        Me.tabHands.Controls.Add(Me.lstSecSockVal1)
        Me.tabHands.Controls.Add(Me.lstSecSockType1)
        Me.tabHands.Controls.Add(Me.lstSecAwakeVal3)
        Me.tabHands.Controls.Add(Me.lstSecAwakeType3)
        Me.tabHands.Controls.Add(Me.lstSecAwakeVal2)
        Me.tabHands.Controls.Add(Me.lstSecAwakeType2)
        Me.tabHands.Controls.Add(Me.lstSecAwakeVal1)
        Me.tabHands.Controls.Add(Me.Label27)
        Me.tabHands.Controls.Add(Me.lstSecAwakeType1)
        Me.tabHands.Controls.Add(Me.Label28)
        Me.tabHands.Controls.Add(Me.lstSecEleRefine)
        Me.tabHands.Controls.Add(Me.lstSecEleType)
        Me.tabHands.Controls.Add(Me.lstSecStatVal2)
        Me.tabHands.Controls.Add(Me.lstSecStatType2)
        Me.tabHands.Controls.Add(Me.lstSecStatVal1)
        Me.tabHands.Controls.Add(Me.lstSecStatType1)
        Me.tabHands.Controls.Add(Me.Label29)
        Me.tabHands.Controls.Add(Me.lstSecRefine)
        Me.tabHands.Controls.Add(Me.Label30)
        Me.tabHands.Controls.Add(Me.lstSecName)
        Me.tabHands.Controls.Add(Me.lblPriWarning)
        Me.tabHands.Controls.Add(Me.lblPriDesc)
        Me.tabHands.Controls.Add(Me.Label21)
        Me.tabHands.Controls.Add(Me.lstPriSockVal5)
        Me.tabHands.Controls.Add(Me.lstPriSockType5)
        Me.tabHands.Controls.Add(Me.lstPriSockVal4)
        Me.tabHands.Controls.Add(Me.lstPriSockType4)
        Me.tabHands.Controls.Add(Me.lstPriSockVal3)
        Me.tabHands.Controls.Add(Me.lstPriSockType3)
        Me.tabHands.Controls.Add(Me.lstPriSockVal2)
        Me.tabHands.Controls.Add(Me.lstPriSockType2)
        Me.tabHands.Controls.Add(Me.lstPriSockVal1)
        Me.tabHands.Controls.Add(Me.lstPriSockType1)
        Me.tabHands.Controls.Add(Me.lstPriAwakeVal3)
        Me.tabHands.Controls.Add(Me.lstPriAwakeType3)
        Me.tabHands.Controls.Add(Me.lstPriAwakeVal2)
        Me.tabHands.Controls.Add(Me.lstPriAwakeType2)
        Me.tabHands.Controls.Add(Me.lstPriAwakeVal1)
        Me.tabHands.Controls.Add(Me.Label20)
        Me.tabHands.Controls.Add(Me.lstPriAwakeType1)
        Me.tabHands.Controls.Add(Me.Label19)
        Me.tabHands.Controls.Add(Me.lstPriEleRefine)
        Me.tabHands.Controls.Add(Me.lstPriEleType)
        Me.tabHands.Controls.Add(Me.lstPriStatVal2)
        Me.tabHands.Controls.Add(Me.lstPriStatType2)
        Me.tabHands.Controls.Add(Me.lstPriStatVal1)
        Me.tabHands.Controls.Add(Me.lstPriStatType1)
        Me.tabHands.Controls.Add(Me.Label16)
        Me.tabHands.Controls.Add(Me.lstPriRefine)
        Me.tabHands.Controls.Add(Me.Label15)
        Me.tabHands.Controls.Add(Me.lstPriName)
        Me.tabHands.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabHands.Location = New System.Drawing.Point(4, 22)
        Me.tabHands.Name = "tabHands"
        Me.tabHands.Size = New System.Drawing.Size(572, 640)
        Me.tabHands.TabIndex = 3
        Me.tabHands.Text = "Hand Items"
        Me.tabHands.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(291, 393)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 13)
        Me.Label54.TabIndex = 111
        Me.Label54.Text = "Piercing:"
        '
        'lstCardValSec9
        '
        Me.lstCardValSec9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec9.FormattingEnabled = True
        Me.lstCardValSec9.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec9.Location = New System.Drawing.Point(355, 613)
        Me.lstCardValSec9.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec9.Name = "lstCardValSec9"
        Me.lstCardValSec9.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec9.TabIndex = 110
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(291, 85)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 13)
        Me.Label49.TabIndex = 111
        Me.Label49.Text = "Piercing:"
        '
        'lstCardValSec8
        '
        Me.lstCardValSec8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec8.FormattingEnabled = True
        Me.lstCardValSec8.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec8.Location = New System.Drawing.Point(355, 590)
        Me.lstCardValSec8.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec8.Name = "lstCardValSec8"
        Me.lstCardValSec8.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec8.TabIndex = 110
        '
        'lstCardValPri9
        '
        Me.lstCardValPri9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri9.FormattingEnabled = True
        Me.lstCardValPri9.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri9.Location = New System.Drawing.Point(355, 305)
        Me.lstCardValPri9.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri9.Name = "lstCardValPri9"
        Me.lstCardValPri9.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri9.TabIndex = 110
        '
        'lstCardValSec7
        '
        Me.lstCardValSec7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec7.FormattingEnabled = True
        Me.lstCardValSec7.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec7.Location = New System.Drawing.Point(355, 567)
        Me.lstCardValSec7.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec7.Name = "lstCardValSec7"
        Me.lstCardValSec7.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec7.TabIndex = 110
        '
        'lstCardValPri8
        '
        Me.lstCardValPri8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri8.FormattingEnabled = True
        Me.lstCardValPri8.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri8.Location = New System.Drawing.Point(355, 282)
        Me.lstCardValPri8.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri8.Name = "lstCardValPri8"
        Me.lstCardValPri8.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri8.TabIndex = 110
        '
        'lstCardValSec6
        '
        Me.lstCardValSec6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec6.FormattingEnabled = True
        Me.lstCardValSec6.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec6.Location = New System.Drawing.Point(355, 545)
        Me.lstCardValSec6.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec6.Name = "lstCardValSec6"
        Me.lstCardValSec6.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec6.TabIndex = 110
        '
        'lstCardValPri7
        '
        Me.lstCardValPri7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri7.FormattingEnabled = True
        Me.lstCardValPri7.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri7.Location = New System.Drawing.Point(355, 259)
        Me.lstCardValPri7.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri7.Name = "lstCardValPri7"
        Me.lstCardValPri7.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri7.TabIndex = 110
        '
        'lstCardValSec5
        '
        Me.lstCardValSec5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec5.FormattingEnabled = True
        Me.lstCardValSec5.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec5.Location = New System.Drawing.Point(355, 522)
        Me.lstCardValSec5.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec5.Name = "lstCardValSec5"
        Me.lstCardValSec5.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec5.TabIndex = 110
        '
        'lstCardValPri6
        '
        Me.lstCardValPri6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri6.FormattingEnabled = True
        Me.lstCardValPri6.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri6.Location = New System.Drawing.Point(355, 237)
        Me.lstCardValPri6.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri6.Name = "lstCardValPri6"
        Me.lstCardValPri6.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri6.TabIndex = 110
        '
        'lstCardValSec4
        '
        Me.lstCardValSec4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec4.FormattingEnabled = True
        Me.lstCardValSec4.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec4.Location = New System.Drawing.Point(355, 499)
        Me.lstCardValSec4.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec4.Name = "lstCardValSec4"
        Me.lstCardValSec4.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec4.TabIndex = 110
        '
        'lstCardValPri5
        '
        Me.lstCardValPri5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri5.FormattingEnabled = True
        Me.lstCardValPri5.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri5.Location = New System.Drawing.Point(355, 214)
        Me.lstCardValPri5.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri5.Name = "lstCardValPri5"
        Me.lstCardValPri5.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri5.TabIndex = 110
        '
        'lstCardValSec3
        '
        Me.lstCardValSec3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec3.FormattingEnabled = True
        Me.lstCardValSec3.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec3.Location = New System.Drawing.Point(355, 476)
        Me.lstCardValSec3.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec3.Name = "lstCardValSec3"
        Me.lstCardValSec3.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec3.TabIndex = 110
        '
        'lstCardValPri4
        '
        Me.lstCardValPri4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri4.FormattingEnabled = True
        Me.lstCardValPri4.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri4.Location = New System.Drawing.Point(355, 191)
        Me.lstCardValPri4.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri4.Name = "lstCardValPri4"
        Me.lstCardValPri4.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri4.TabIndex = 110
        '
        'lstCardValSec2
        '
        Me.lstCardValSec2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec2.FormattingEnabled = True
        Me.lstCardValSec2.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec2.Location = New System.Drawing.Point(355, 453)
        Me.lstCardValSec2.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec2.Name = "lstCardValSec2"
        Me.lstCardValSec2.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec2.TabIndex = 110
        '
        'lstCardValPri3
        '
        Me.lstCardValPri3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri3.FormattingEnabled = True
        Me.lstCardValPri3.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri3.Location = New System.Drawing.Point(355, 168)
        Me.lstCardValPri3.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri3.Name = "lstCardValPri3"
        Me.lstCardValPri3.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri3.TabIndex = 110
        '
        'lstCardValSec1
        '
        Me.lstCardValSec1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec1.FormattingEnabled = True
        Me.lstCardValSec1.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec1.Location = New System.Drawing.Point(355, 430)
        Me.lstCardValSec1.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec1.Name = "lstCardValSec1"
        Me.lstCardValSec1.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec1.TabIndex = 110
        '
        'lstCardValPri2
        '
        Me.lstCardValPri2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri2.FormattingEnabled = True
        Me.lstCardValPri2.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri2.Location = New System.Drawing.Point(355, 145)
        Me.lstCardValPri2.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri2.Name = "lstCardValPri2"
        Me.lstCardValPri2.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri2.TabIndex = 110
        '
        'lstCardValSec0
        '
        Me.lstCardValSec0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValSec0.FormattingEnabled = True
        Me.lstCardValSec0.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValSec0.Location = New System.Drawing.Point(355, 407)
        Me.lstCardValSec0.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValSec0.Name = "lstCardValSec0"
        Me.lstCardValSec0.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValSec0.TabIndex = 110
        '
        'lstCardValPri1
        '
        Me.lstCardValPri1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri1.FormattingEnabled = True
        Me.lstCardValPri1.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri1.Location = New System.Drawing.Point(355, 122)
        Me.lstCardValPri1.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri1.Name = "lstCardValPri1"
        Me.lstCardValPri1.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri1.TabIndex = 110
        '
        'lstCardTypeSec9
        '
        Me.lstCardTypeSec9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec9.FormattingEnabled = True
        Me.lstCardTypeSec9.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec9.Location = New System.Drawing.Point(286, 613)
        Me.lstCardTypeSec9.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec9.Name = "lstCardTypeSec9"
        Me.lstCardTypeSec9.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec9.TabIndex = 109
        '
        'lstCardValPri0
        '
        Me.lstCardValPri0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardValPri0.FormattingEnabled = True
        Me.lstCardValPri0.Items.AddRange(New Object() {"", "D", "C", "B", "A"})
        Me.lstCardValPri0.Location = New System.Drawing.Point(355, 99)
        Me.lstCardValPri0.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardValPri0.Name = "lstCardValPri0"
        Me.lstCardValPri0.Size = New System.Drawing.Size(34, 21)
        Me.lstCardValPri0.TabIndex = 110
        '
        'lstCardTypeSec8
        '
        Me.lstCardTypeSec8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec8.FormattingEnabled = True
        Me.lstCardTypeSec8.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec8.Location = New System.Drawing.Point(286, 590)
        Me.lstCardTypeSec8.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec8.Name = "lstCardTypeSec8"
        Me.lstCardTypeSec8.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec8.TabIndex = 109
        '
        'lstCardTypePri9
        '
        Me.lstCardTypePri9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri9.FormattingEnabled = True
        Me.lstCardTypePri9.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypePri9.Location = New System.Drawing.Point(286, 305)
        Me.lstCardTypePri9.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypePri9.Name = "lstCardTypePri9"
        Me.lstCardTypePri9.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypePri9.TabIndex = 109
        '
        'lstCardTypeSec7
        '
        Me.lstCardTypeSec7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypeSec7.FormattingEnabled = True
        Me.lstCardTypeSec7.Items.AddRange(New Object() {"", "Fire", "Water", "Electric", "Wind", "Land"})
        Me.lstCardTypeSec7.Location = New System.Drawing.Point(286, 567)
        Me.lstCardTypeSec7.Margin = New System.Windows.Forms.Padding(1)
        Me.lstCardTypeSec7.Name = "lstCardTypeSec7"
        Me.lstCardTypeSec7.Size = New System.Drawing.Size(67, 21)
        Me.lstCardTypeSec7.TabIndex = 109
        '
        'lstCardTypePri8
        '
        Me.lstCardTypePri8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstCardTypePri8.FormattingEnabled = True
    End Sub

End Class
