Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'I2Cwrite_Com_Byte_HEX
        '
        Me.I2Cwrite_Com_Byte_HEX.Name = "I2Cwrite_Com_Byte_HEX"
        Me.I2Cwrite_Com_Byte_HEX.Size = New System.Drawing.Size(36, 20)
        Me.I2Cwrite_Com_Byte_HEX.TabIndex = 282
        Me.I2Cwrite_Com_Byte_HEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cwrite_Com_Byte_BIN
        '
        Me.I2Cwrite_Com_Byte_BIN.Location = New System.Drawing.Point(126, 63)
        Me.I2Cwrite_Com_Byte_BIN.MaxLength = 8
        Me.I2Cwrite_Com_Byte_BIN.Name = "I2Cwrite_Com_Byte_BIN"
        Me.I2Cwrite_Com_Byte_BIN.ReadOnly = True
        Me.I2Cwrite_Com_Byte_BIN.Size = New System.Drawing.Size(64, 20)
        Me.I2Cwrite_Com_Byte_BIN.TabIndex = 281
        Me.I2Cwrite_Com_Byte_BIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cwrite_DEV_ADDR_HEX
        '
        Me.I2Cwrite_DEV_ADDR_HEX.AcceptsTab = True
        Me.I2Cwrite_DEV_ADDR_HEX.Location = New System.Drawing.Point(84, 37)
        Me.I2Cwrite_DEV_ADDR_HEX.MaxLength = 2
        Me.I2Cwrite_DEV_ADDR_HEX.Name = "I2Cwrite_DEV_ADDR_HEX"
        Me.I2Cwrite_DEV_ADDR_HEX.Size = New System.Drawing.Size(36, 20)
        Me.I2Cwrite_DEV_ADDR_HEX.TabIndex = 280
        Me.I2Cwrite_DEV_ADDR_HEX.Text = "68"
        Me.I2Cwrite_DEV_ADDR_HEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cwrite_DEV_ADDR_BIN
        '
        Me.I2Cwrite_DEV_ADDR_BIN.Location = New System.Drawing.Point(126, 37)
        Me.I2Cwrite_DEV_ADDR_BIN.MaxLength = 8
        Me.I2Cwrite_DEV_ADDR_BIN.Name = "I2Cwrite_DEV_ADDR_BIN"
        Me.I2Cwrite_DEV_ADDR_BIN.ReadOnly = True
        Me.I2Cwrite_DEV_ADDR_BIN.Size = New System.Drawing.Size(64, 20)
        Me.I2Cwrite_DEV_ADDR_BIN.TabIndex = 279
        Me.I2Cwrite_DEV_ADDR_BIN.Text = "01101000"
        Me.I2Cwrite_DEV_ADDR_BIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read_Registers
        '
        Me.Read_Registers.BackColor = System.Drawing.SystemColors.Control
        Me.Read_Registers.Cursor = System.Windows.Forms.Cursors.Default
        Me.Read_Registers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read_Registers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Read_Registers.Location = New System.Drawing.Point(761, 567)
        Me.Read_Registers.Name = "Read_Registers"
        Me.Read_Registers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Registers.Size = New System.Drawing.Size(147, 58)
        Me.Read_Registers.TabIndex = 122
        Me.Read_Registers.Text = "I2C Read All TCA8418 Registers"
        Me.Read_Registers.UseVisualStyleBackColor = False
        '
        'GroupBox_Register
        '
        Me.GroupBox_Register.Controls.Add(Me.Label133)
        Me.GroupBox_Register.Controls.Add(Me.Label132)
        Me.GroupBox_Register.Controls.Add(Me.Label131)
        Me.GroupBox_Register.Controls.Add(Me.Label130)
        Me.GroupBox_Register.Controls.Add(Me.Label129)
        Me.GroupBox_Register.Controls.Add(Me.rega47)
        Me.GroupBox_Register.Controls.Add(Me.regb47)
        Me.GroupBox_Register.Controls.Add(Me.rega46)
        Me.GroupBox_Register.Controls.Add(Me.regb46)
        Me.GroupBox_Register.Controls.Add(Me.rega45)
        Me.GroupBox_Register.Controls.Add(Me.regb45)
        Me.GroupBox_Register.Controls.Add(Me.rega44)
        Me.GroupBox_Register.Controls.Add(Me.regb44)
        Me.GroupBox_Register.Controls.Add(Me.rega43)
        Me.GroupBox_Register.Controls.Add(Me.regb43)
        Me.GroupBox_Register.Controls.Add(Me.rega42)
        Me.GroupBox_Register.Controls.Add(Me.regb42)
        Me.GroupBox_Register.Controls.Add(Me.rega41)
        Me.GroupBox_Register.Controls.Add(Me.regb41)
        Me.GroupBox_Register.Controls.Add(Me.rega40)
        Me.GroupBox_Register.Controls.Add(Me.regb40)
        Me.GroupBox_Register.Controls.Add(Me.rega39)
        Me.GroupBox_Register.Controls.Add(Me.regb39)
        Me.GroupBox_Register.Controls.Add(Me.rega38)
        Me.GroupBox_Register.Controls.Add(Me.regb38)
        Me.GroupBox_Register.Controls.Add(Me.rega37)
        Me.GroupBox_Register.Controls.Add(Me.regb37)
        Me.GroupBox_Register.Controls.Add(Me.rega36)
        Me.GroupBox_Register.Controls.Add(Me.regb36)
        Me.GroupBox_Register.Controls.Add(Me.rega35)
        Me.GroupBox_Register.Controls.Add(Me.regb35)
        Me.GroupBox_Register.Controls.Add(Me.rega34)
        Me.GroupBox_Register.Controls.Add(Me.regb34)
        Me.GroupBox_Register.Controls.Add(Me.rega33)
        Me.GroupBox_Register.Controls.Add(Me.regb33)
        Me.GroupBox_Register.Controls.Add(Me.rega32)
        Me.GroupBox_Register.Controls.Add(Me.regb32)
        Me.GroupBox_Register.Controls.Add(Me.rega31)
        Me.GroupBox_Register.Controls.Add(Me.regb31)
        Me.GroupBox_Register.Controls.Add(Me.rega30)
        Me.GroupBox_Register.Controls.Add(Me.regb30)
        Me.GroupBox_Register.Controls.Add(Me.rega29)
        Me.GroupBox_Register.Controls.Add(Me.regb29)
        Me.GroupBox_Register.Controls.Add(Me.rega28)
        Me.GroupBox_Register.Controls.Add(Me.regb28)
        Me.GroupBox_Register.Controls.Add(Me.rega27)
        Me.GroupBox_Register.Controls.Add(Me.regb27)
        Me.GroupBox_Register.Controls.Add(Me.rega26)
        Me.GroupBox_Register.Controls.Add(Me.regb26)
        Me.GroupBox_Register.Controls.Add(Me.rega25)
        Me.GroupBox_Register.Controls.Add(Me.regb25)
        Me.GroupBox_Register.Controls.Add(Me.rega24)
        Me.GroupBox_Register.Controls.Add(Me.regb24)
        Me.GroupBox_Register.Controls.Add(Me.rega23)
        Me.GroupBox_Register.Controls.Add(Me.regb23)
        Me.GroupBox_Register.Controls.Add(Me.rega22)
        Me.GroupBox_Register.Controls.Add(Me.regb22)
        Me.GroupBox_Register.Controls.Add(Me.rega21)
        Me.GroupBox_Register.Controls.Add(Me.regb21)
        Me.GroupBox_Register.Controls.Add(Me.rega20)
        Me.GroupBox_Register.Controls.Add(Me.regb20)
        Me.GroupBox_Register.Controls.Add(Me.rega19)
        Me.GroupBox_Register.Controls.Add(Me.regb19)
        Me.GroupBox_Register.Controls.Add(Me.rega18)
        Me.GroupBox_Register.Controls.Add(Me.regb18)
        Me.GroupBox_Register.Controls.Add(Me.rega17)
        Me.GroupBox_Register.Controls.Add(Me.regb17)
        Me.GroupBox_Register.Controls.Add(Me.rega16)
        Me.GroupBox_Register.Controls.Add(Me.regb16)
        Me.GroupBox_Register.Controls.Add(Me.rega15)
        Me.GroupBox_Register.Controls.Add(Me.regb15)
        Me.GroupBox_Register.Controls.Add(Me.rega14)
        Me.GroupBox_Register.Controls.Add(Me.regb14)
        Me.GroupBox_Register.Controls.Add(Me.rega13)
        Me.GroupBox_Register.Controls.Add(Me.regb13)
        Me.GroupBox_Register.Controls.Add(Me.rega12)
        Me.GroupBox_Register.Controls.Add(Me.regb12)
        Me.GroupBox_Register.Controls.Add(Me.rega11)
        Me.GroupBox_Register.Controls.Add(Me.regb11)
        Me.GroupBox_Register.Controls.Add(Me.rega10)
        Me.GroupBox_Register.Controls.Add(Me.regb10)
        Me.GroupBox_Register.Controls.Add(Me.rega09)
        Me.GroupBox_Register.Controls.Add(Me.regb09)
        Me.GroupBox_Register.Controls.Add(Me.rega08)
        Me.GroupBox_Register.Controls.Add(Me.regb08)
        Me.GroupBox_Register.Controls.Add(Me.rega07)
        Me.GroupBox_Register.Controls.Add(Me.regb07)
        Me.GroupBox_Register.Controls.Add(Me.rega06)
        Me.GroupBox_Register.Controls.Add(Me.regb06)
        Me.GroupBox_Register.Controls.Add(Me.rega05)
        Me.GroupBox_Register.Controls.Add(Me.regb05)
        Me.GroupBox_Register.Controls.Add(Me.rega04)
        Me.GroupBox_Register.Controls.Add(Me.regb04)
        Me.GroupBox_Register.Controls.Add(Me.rega03)
        Me.GroupBox_Register.Controls.Add(Me.regb03)
        Me.GroupBox_Register.Controls.Add(Me.rega02)
        Me.GroupBox_Register.Controls.Add(Me.regb02)
        Me.GroupBox_Register.Controls.Add(Me.rega01)
        Me.GroupBox_Register.Controls.Add(Me.regb01)
        Me.GroupBox_Register.Controls.Add(Me.rega00)
        Me.GroupBox_Register.Controls.Add(Me.regb00)
        Me.GroupBox_Register.Controls.Add(Me.Label105)
        Me.GroupBox_Register.Controls.Add(Me.Label106)
        Me.GroupBox_Register.Controls.Add(Me.Label107)
        Me.GroupBox_Register.Controls.Add(Me.Label108)
        Me.GroupBox_Register.Controls.Add(Me.Label109)
        Me.GroupBox_Register.Controls.Add(Me.Label110)
        Me.GroupBox_Register.Controls.Add(Me.Label111)
        Me.GroupBox_Register.Controls.Add(Me.Label112)
        Me.GroupBox_Register.Controls.Add(Me.Label113)
        Me.GroupBox_Register.Controls.Add(Me.Label114)
        Me.GroupBox_Register.Controls.Add(Me.Label115)
        Me.GroupBox_Register.Controls.Add(Me.Label116)
        Me.GroupBox_Register.Controls.Add(Me.Label117)
        Me.GroupBox_Register.Controls.Add(Me.Label118)
        Me.GroupBox_Register.Controls.Add(Me.Label119)
        Me.GroupBox_Register.Controls.Add(Me.Label120)
        Me.GroupBox_Register.Controls.Add(Me.Label121)
        Me.GroupBox_Register.Controls.Add(Me.Label122)
        Me.GroupBox_Register.Controls.Add(Me.Label123)
        Me.GroupBox_Register.Controls.Add(Me.Label124)
        Me.GroupBox_Register.Controls.Add(Me.Label125)
        Me.GroupBox_Register.Controls.Add(Me.Label126)
        Me.GroupBox_Register.Controls.Add(Me.Label127)
        Me.GroupBox_Register.Controls.Add(Me.Label128)
        Me.GroupBox_Register.Controls.Add(Me.Label31)
        Me.GroupBox_Register.Controls.Add(Me.Label95)
        Me.GroupBox_Register.Controls.Add(Me.Label94)
        Me.GroupBox_Register.Controls.Add(Me.Label104)
        Me.GroupBox_Register.Controls.Add(Me.Label78)
        Me.GroupBox_Register.Controls.Add(Me.Label52)
        Me.GroupBox_Register.Controls.Add(Me.Label80)
        Me.GroupBox_Register.Controls.Add(Me.Label103)
        Me.GroupBox_Register.Controls.Add(Me.Label96)
        Me.GroupBox_Register.Controls.Add(Me.Label79)
        Me.GroupBox_Register.Controls.Add(Me.Label102)
        Me.GroupBox_Register.Controls.Add(Me.Label77)
        Me.GroupBox_Register.Controls.Add(Me.Label81)
        Me.GroupBox_Register.Controls.Add(Me.Label101)
        Me.GroupBox_Register.Controls.Add(Me.Label82)
        Me.GroupBox_Register.Controls.Add(Me.Label100)
        Me.GroupBox_Register.Controls.Add(Me.Label83)
        Me.GroupBox_Register.Controls.Add(Me.Label84)
        Me.GroupBox_Register.Controls.Add(Me.Label99)
        Me.GroupBox_Register.Controls.Add(Me.Label85)
        Me.GroupBox_Register.Controls.Add(Me.Label98)
        Me.GroupBox_Register.Controls.Add(Me.Label86)
        Me.GroupBox_Register.Controls.Add(Me.Label97)
        Me.GroupBox_Register.Controls.Add(Me.Label87)
        Me.GroupBox_Register.Controls.Add(Me.Label93)
        Me.GroupBox_Register.Controls.Add(Me.Label88)
        Me.GroupBox_Register.Controls.Add(Me.Label89)
        Me.GroupBox_Register.Controls.Add(Me.Label92)
        Me.GroupBox_Register.Controls.Add(Me.Label90)
        Me.GroupBox_Register.Controls.Add(Me.Label61)
        Me.GroupBox_Register.Controls.Add(Me.Label91)
        Me.GroupBox_Register.Controls.Add(Me.Label30)
        Me.GroupBox_Register.Controls.Add(Me.Label62)
        Me.GroupBox_Register.Controls.Add(Me.Label63)
        Me.GroupBox_Register.Controls.Add(Me.Label59)
        Me.GroupBox_Register.Controls.Add(Me.Label65)
        Me.GroupBox_Register.Controls.Add(Me.Label57)
        Me.GroupBox_Register.Controls.Add(Me.Label64)
        Me.GroupBox_Register.Controls.Add(Me.Label66)
        Me.GroupBox_Register.Controls.Add(Me.Label60)
        Me.GroupBox_Register.Controls.Add(Me.Label67)
        Me.GroupBox_Register.Controls.Add(Me.Label68)
        Me.GroupBox_Register.Controls.Add(Me.Label76)
        Me.GroupBox_Register.Controls.Add(Me.Label58)
        Me.GroupBox_Register.Controls.Add(Me.Label75)
        Me.GroupBox_Register.Controls.Add(Me.Label55)
        Me.GroupBox_Register.Controls.Add(Me.Label74)
        Me.GroupBox_Register.Controls.Add(Me.Label73)
        Me.GroupBox_Register.Controls.Add(Me.Label72)
        Me.GroupBox_Register.Controls.Add(Me.Label71)
        Me.GroupBox_Register.Controls.Add(Me.Label69)
        Me.GroupBox_Register.Controls.Add(Me.Label56)
        Me.GroupBox_Register.Controls.Add(Me.Label70)
        Me.GroupBox_Register.Controls.Add(Me.Label53)
        Me.GroupBox_Register.Controls.Add(Me.Label54)
        Me.GroupBox_Register.Controls.Add(Me.Label41)
        Me.GroupBox_Register.Controls.Add(Me.Label43)
        Me.GroupBox_Register.Controls.Add(Me.Label42)
        Me.GroupBox_Register.Controls.Add(Me.Label44)
        Me.GroupBox_Register.Controls.Add(Me.Label45)
        Me.GroupBox_Register.Controls.Add(Me.Label46)
        Me.GroupBox_Register.Controls.Add(Me.Label47)
        Me.GroupBox_Register.Controls.Add(Me.Label48)
        Me.GroupBox_Register.Controls.Add(Me.Label49)
        Me.GroupBox_Register.Controls.Add(Me.Label50)
        Me.GroupBox_Register.Controls.Add(Me.Label51)
        Me.GroupBox_Register.Controls.Add(Me.Label40)
        Me.GroupBox_Register.Controls.Add(Me.Label39)
        Me.GroupBox_Register.Controls.Add(Me.Label38)
        Me.GroupBox_Register.Controls.Add(Me.Label37)
        Me.GroupBox_Register.Controls.Add(Me.Label36)
        Me.GroupBox_Register.Controls.Add(Me.Label35)
        Me.GroupBox_Register.Controls.Add(Me.Label34)
        Me.GroupBox_Register.Controls.Add(Me.Label33)
        Me.GroupBox_Register.Controls.Add(Me.Label32)
        Me.GroupBox_Register.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox_Register.Name = "GroupBox_Register"
        Me.GroupBox_Register.Size = New System.Drawing.Size(720, 660)
        Me.GroupBox_Register.TabIndex = 11
        Me.GroupBox_Register.TabStop = False
        Me.GroupBox_Register.Text = "TCA8418 Registers"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(632, 28)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(36, 13)
        Me.Label133.TabIndex = 331
        Me.Label133.Text = "Binary"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(563, 28)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(29, 13)
        Me.Label132.TabIndex = 330
        Me.Label132.Text = "HEX"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(281, 28)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(36, 13)
        Me.Label131.TabIndex = 329
        Me.Label131.Text = "Binary"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(214, 28)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(29, 13)
        Me.Label130.TabIndex = 328
        Me.Label130.Text = "HEX"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(440, 28)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(48, 13)
        Me.Label129.TabIndex = 327
        Me.Label129.Text = "Function"
        '
        'rega47
        '
        Me.rega47.Location = New System.Drawing.Point(560, 624)
        Me.rega47.Name = "rega47"
        Me.rega47.ReadOnly = True
        Me.rega47.Size = New System.Drawing.Size(36, 20)
        Me.rega47.TabIndex = 326
        Me.rega47.Text = "0x00"
        Me.rega47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb47
        '
        Me.regb47.Location = New System.Drawing.Point(620, 624)
        Me.regb47.Name = "regb47"
        Me.regb47.ReadOnly = True
        Me.regb47.Size = New System.Drawing.Size(64, 20)
        Me.regb47.TabIndex = 325
        Me.regb47.Text = "00000000"
        Me.regb47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega46
        '
        Me.rega46.Location = New System.Drawing.Point(560, 599)
        Me.rega46.Name = "rega46"
        Me.rega46.ReadOnly = True
        Me.rega46.Size = New System.Drawing.Size(36, 20)
        Me.rega46.TabIndex = 324
        Me.rega46.Text = "0x00"
        Me.rega46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb46
        '
        Me.regb46.Location = New System.Drawing.Point(620, 599)
        Me.regb46.Name = "regb46"
        Me.regb46.ReadOnly = True
        Me.regb46.Size = New System.Drawing.Size(64, 20)
        Me.regb46.TabIndex = 323
        Me.regb46.Text = "00000000"
        Me.regb46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega45
        '
        Me.rega45.Location = New System.Drawing.Point(560, 574)
        Me.rega45.Name = "rega45"
        Me.rega45.ReadOnly = True
        Me.rega45.Size = New System.Drawing.Size(36, 20)
        Me.rega45.TabIndex = 322
        Me.rega45.Text = "0x00"
        Me.rega45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb45
        '
        Me.regb45.Location = New System.Drawing.Point(620, 574)
        Me.regb45.Name = "regb45"
        Me.regb45.ReadOnly = True
        Me.regb45.Size = New System.Drawing.Size(64, 20)
        Me.regb45.TabIndex = 321
        Me.regb45.Text = "00000000"
        Me.regb45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega44
        '
        Me.rega44.Location = New System.Drawing.Point(560, 549)
        Me.rega44.Name = "rega44"
        Me.rega44.ReadOnly = True
        Me.rega44.Size = New System.Drawing.Size(36, 20)
        Me.rega44.TabIndex = 320
        Me.rega44.Text = "0x00"
        Me.rega44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb44
        '
        Me.regb44.Location = New System.Drawing.Point(620, 549)
        Me.regb44.Name = "regb44"
        Me.regb44.ReadOnly = True
        Me.regb44.Size = New System.Drawing.Size(64, 20)
        Me.regb44.TabIndex = 319
        Me.regb44.Text = "00000000"
        Me.regb44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega43
        '
        Me.rega43.Location = New System.Drawing.Point(560, 524)
        Me.rega43.Name = "rega43"
        Me.rega43.ReadOnly = True
        Me.rega43.Size = New System.Drawing.Size(36, 20)
        Me.rega43.TabIndex = 318
        Me.rega43.Text = "0x00"
        Me.rega43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb43
        '
        Me.regb43.Location = New System.Drawing.Point(620, 524)
        Me.regb43.Name = "regb43"
        Me.regb43.ReadOnly = True
        Me.regb43.Size = New System.Drawing.Size(64, 20)
        Me.regb43.TabIndex = 317
        Me.regb43.Text = "00000000"
        Me.regb43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega42
        '
        Me.rega42.Location = New System.Drawing.Point(560, 499)
        Me.rega42.Name = "rega42"
        Me.rega42.ReadOnly = True
        Me.rega42.Size = New System.Drawing.Size(36, 20)
        Me.rega42.TabIndex = 316
        Me.rega42.Text = "0x00"
        Me.rega42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb42
        '
        Me.regb42.Location = New System.Drawing.Point(620, 499)
        Me.regb42.Name = "regb42"
        Me.regb42.ReadOnly = True
        Me.regb42.Size = New System.Drawing.Size(64, 20)
        Me.regb42.TabIndex = 315
        Me.regb42.Text = "00000000"
        Me.regb42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega41
        '
        Me.rega41.Location = New System.Drawing.Point(560, 474)
        Me.rega41.Name = "rega41"
        Me.rega41.ReadOnly = True
        Me.rega41.Size = New System.Drawing.Size(36, 20)
        Me.rega41.TabIndex = 314
        Me.rega41.Text = "0x00"
        Me.rega41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb41
        '
        Me.regb41.Location = New System.Drawing.Point(620, 474)
        Me.regb41.Name = "regb41"
        Me.regb41.ReadOnly = True
        Me.regb41.Size = New System.Drawing.Size(64, 20)
        Me.regb41.TabIndex = 313
        Me.regb41.Text = "00000000"
        Me.regb41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega40
        '
        Me.rega40.Location = New System.Drawing.Point(560, 449)
        Me.rega40.Name = "rega40"
        Me.rega40.ReadOnly = True
        Me.rega40.Size = New System.Drawing.Size(36, 20)
        Me.rega40.TabIndex = 312
        Me.rega40.Text = "0x00"
        Me.rega40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb40
        '
        Me.regb40.Location = New System.Drawing.Point(620, 449)
        Me.regb40.Name = "regb40"
        Me.regb40.ReadOnly = True
        Me.regb40.Size = New System.Drawing.Size(64, 20)
        Me.regb40.TabIndex = 311
        Me.regb40.Text = "00000000"
        Me.regb40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega39
        '
        Me.rega39.Location = New System.Drawing.Point(560, 424)
        Me.rega39.Name = "rega39"
        Me.rega39.ReadOnly = True
        Me.rega39.Size = New System.Drawing.Size(36, 20)
        Me.rega39.TabIndex = 310
        Me.rega39.Text = "0x00"
        Me.rega39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb39
        '
        Me.regb39.Location = New System.Drawing.Point(620, 424)
        Me.regb39.Name = "regb39"
        Me.regb39.ReadOnly = True
        Me.regb39.Size = New System.Drawing.Size(64, 20)
        Me.regb39.TabIndex = 309
        Me.regb39.Text = "00000000"
        Me.regb39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega38
        '
        Me.rega38.Location = New System.Drawing.Point(560, 399)
        Me.rega38.Name = "rega38"
        Me.rega38.ReadOnly = True
        Me.rega38.Size = New System.Drawing.Size(36, 20)
        Me.rega38.TabIndex = 308
        Me.rega38.Text = "0x00"
        Me.rega38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb38
        '
        Me.regb38.Location = New System.Drawing.Point(620, 399)
        Me.regb38.Name = "regb38"
        Me.regb38.ReadOnly = True
        Me.regb38.Size = New System.Drawing.Size(64, 20)
        Me.regb38.TabIndex = 307
        Me.regb38.Text = "00000000"
        Me.regb38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega37
        '
        Me.rega37.Location = New System.Drawing.Point(560, 374)
        Me.rega37.Name = "rega37"
        Me.rega37.ReadOnly = True
        Me.rega37.Size = New System.Drawing.Size(36, 20)
        Me.rega37.TabIndex = 306
        Me.rega37.Text = "0x00"
        Me.rega37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb37
        '
        Me.regb37.Location = New System.Drawing.Point(620, 374)
        Me.regb37.Name = "regb37"
        Me.regb37.ReadOnly = True
        Me.regb37.Size = New System.Drawing.Size(64, 20)
        Me.regb37.TabIndex = 305
        Me.regb37.Text = "00000000"
        Me.regb37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega36
        '
        Me.rega36.Location = New System.Drawing.Point(560, 349)
        Me.rega36.Name = "rega36"
        Me.rega36.ReadOnly = True
        Me.rega36.Size = New System.Drawing.Size(36, 20)
        Me.rega36.TabIndex = 304
        Me.rega36.Text = "0x00"
        Me.rega36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb36
        '
        Me.regb36.Location = New System.Drawing.Point(620, 349)
        Me.regb36.Name = "regb36"
        Me.regb36.ReadOnly = True
        Me.regb36.Size = New System.Drawing.Size(64, 20)
        Me.regb36.TabIndex = 303
        Me.regb36.Text = "00000000"
        Me.regb36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega35
        '
        Me.rega35.Location = New System.Drawing.Point(560, 324)
        Me.rega35.Name = "rega35"
        Me.rega35.ReadOnly = True
        Me.rega35.Size = New System.Drawing.Size(36, 20)
        Me.rega35.TabIndex = 302
        Me.rega35.Text = "0x00"
        Me.rega35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb35
        '
        Me.regb35.Location = New System.Drawing.Point(620, 324)
        Me.regb35.Name = "regb35"
        Me.regb35.ReadOnly = True
        Me.regb35.Size = New System.Drawing.Size(64, 20)
        Me.regb35.TabIndex = 301
        Me.regb35.Text = "00000000"
        Me.regb35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega34
        '
        Me.rega34.Location = New System.Drawing.Point(560, 299)
        Me.rega34.Name = "rega34"
        Me.rega34.ReadOnly = True
        Me.rega34.Size = New System.Drawing.Size(36, 20)
        Me.rega34.TabIndex = 300
        Me.rega34.Text = "0x00"
        Me.rega34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb34
        '
        Me.regb34.Location = New System.Drawing.Point(620, 299)
        Me.regb34.Name = "regb34"
        Me.regb34.ReadOnly = True
        Me.regb34.Size = New System.Drawing.Size(64, 20)
        Me.regb34.TabIndex = 299
        Me.regb34.Text = "00000000"
        Me.regb34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega33
        '
        Me.rega33.Location = New System.Drawing.Point(560, 274)
        Me.rega33.Name = "rega33"
        Me.rega33.ReadOnly = True
        Me.rega33.Size = New System.Drawing.Size(36, 20)
        Me.rega33.TabIndex = 298
        Me.rega33.Text = "0x00"
        Me.rega33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb33
        '
        Me.regb33.Location = New System.Drawing.Point(620, 274)
        Me.regb33.Name = "regb33"
        Me.regb33.ReadOnly = True
        Me.regb33.Size = New System.Drawing.Size(64, 20)
        Me.regb33.TabIndex = 297
        Me.regb33.Text = "00000000"
        Me.regb33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega32
        '
        Me.rega32.Location = New System.Drawing.Point(560, 249)
        Me.rega32.Name = "rega32"
        Me.rega32.ReadOnly = True
        Me.rega32.Size = New System.Drawing.Size(36, 20)
        Me.rega32.TabIndex = 296
        Me.rega32.Text = "0x00"
        Me.rega32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb32
        '
        Me.regb32.Location = New System.Drawing.Point(620, 249)
        Me.regb32.Name = "regb32"
        Me.regb32.ReadOnly = True
        Me.regb32.Size = New System.Drawing.Size(64, 20)
        Me.regb32.TabIndex = 295
        Me.regb32.Text = "00000000"
        Me.regb32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega31
        '
        Me.rega31.Location = New System.Drawing.Point(560, 224)
        Me.rega31.Name = "rega31"
        Me.rega31.ReadOnly = True
        Me.rega31.Size = New System.Drawing.Size(36, 20)
        Me.rega31.TabIndex = 294
        Me.rega31.Text = "0x00"
        Me.rega31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb31
        '
        Me.regb31.Location = New System.Drawing.Point(620, 224)
        Me.regb31.Name = "regb31"
        Me.regb31.ReadOnly = True
        Me.regb31.Size = New System.Drawing.Size(64, 20)
        Me.regb31.TabIndex = 293
        Me.regb31.Text = "00000000"
        Me.regb31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega30
        '
        Me.rega30.Location = New System.Drawing.Point(560, 199)
        Me.rega30.Name = "rega30"
        Me.rega30.ReadOnly = True
        Me.rega30.Size = New System.Drawing.Size(36, 20)
        Me.rega30.TabIndex = 292
        Me.rega30.Text = "0x00"
        Me.rega30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb30
        '
        Me.regb30.Location = New System.Drawing.Point(620, 199)
        Me.regb30.Name = "regb30"
        Me.regb30.ReadOnly = True
        Me.regb30.Size = New System.Drawing.Size(64, 20)
        Me.regb30.TabIndex = 291
        Me.regb30.Text = "00000000"
        Me.regb30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega29
        '
        Me.rega29.Location = New System.Drawing.Point(560, 174)
        Me.rega29.Name = "rega29"
        Me.rega29.ReadOnly = True
        Me.rega29.Size = New System.Drawing.Size(36, 20)
        Me.rega29.TabIndex = 290
        Me.rega29.Text = "0x00"
        Me.rega29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb29
        '
        Me.regb29.Location = New System.Drawing.Point(620, 174)
        Me.regb29.Name = "regb29"
        Me.regb29.ReadOnly = True
        Me.regb29.Size = New System.Drawing.Size(64, 20)
        Me.regb29.TabIndex = 289
        Me.regb29.Text = "00000000"
        Me.regb29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega28
        '
        Me.rega28.Location = New System.Drawing.Point(560, 149)
        Me.rega28.Name = "rega28"
        Me.rega28.ReadOnly = True
        Me.rega28.Size = New System.Drawing.Size(36, 20)
        Me.rega28.TabIndex = 288
        Me.rega28.Text = "0x00"
        Me.rega28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb28
        '
        Me.regb28.Location = New System.Drawing.Point(620, 149)
        Me.regb28.Name = "regb28"
        Me.regb28.ReadOnly = True
        Me.regb28.Size = New System.Drawing.Size(64, 20)
        Me.regb28.TabIndex = 287
        Me.regb28.Text = "00000000"
        Me.regb28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega27
        '
        Me.rega27.Location = New System.Drawing.Point(560, 124)
        Me.rega27.Name = "rega27"
        Me.rega27.ReadOnly = True
        Me.rega27.Size = New System.Drawing.Size(36, 20)
        Me.rega27.TabIndex = 286
        Me.rega27.Text = "0x00"
        Me.rega27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb27
        '
        Me.regb27.Location = New System.Drawing.Point(620, 124)
        Me.regb27.Name = "regb27"
        Me.regb27.ReadOnly = True
        Me.regb27.Size = New System.Drawing.Size(64, 20)
        Me.regb27.TabIndex = 285
        Me.regb27.Text = "00000000"
        Me.regb27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega26
        '
        Me.rega26.Location = New System.Drawing.Point(560, 99)
        Me.rega26.Name = "rega26"
        Me.rega26.ReadOnly = True
        Me.rega26.Size = New System.Drawing.Size(36, 20)
        Me.rega26.TabIndex = 284
        Me.rega26.Text = "0x00"
        Me.rega26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb26
        '
        Me.regb26.Location = New System.Drawing.Point(620, 99)
        Me.regb26.Name = "regb26"
        Me.regb26.ReadOnly = True
        Me.regb26.Size = New System.Drawing.Size(64, 20)
        Me.regb26.TabIndex = 283
        Me.regb26.Text = "00000000"
        Me.regb26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega25
        '
        Me.rega25.Location = New System.Drawing.Point(560, 74)
        Me.rega25.Name = "rega25"
        Me.rega25.ReadOnly = True
        Me.rega25.Size = New System.Drawing.Size(36, 20)
        Me.rega25.TabIndex = 282
        Me.rega25.Text = "0x00"
        Me.rega25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb25
        '
        Me.regb25.Location = New System.Drawing.Point(620, 74)
        Me.regb25.Name = "regb25"
        Me.regb25.ReadOnly = True
        Me.regb25.Size = New System.Drawing.Size(64, 20)
        Me.regb25.TabIndex = 281
        Me.regb25.Text = "00000000"
        Me.regb25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega24
        '
        Me.rega24.Location = New System.Drawing.Point(560, 49)
        Me.rega24.Name = "rega24"
        Me.rega24.ReadOnly = True
        Me.rega24.Size = New System.Drawing.Size(36, 20)
        Me.rega24.TabIndex = 280
        Me.rega24.Text = "0x00"
        Me.rega24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb24
        '
        Me.regb24.Location = New System.Drawing.Point(620, 49)
        Me.regb24.Name = "regb24"
        Me.regb24.ReadOnly = True
        Me.regb24.Size = New System.Drawing.Size(64, 20)
        Me.regb24.TabIndex = 279
        Me.regb24.Text = "00000000"
        Me.regb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega23
        '
        Me.rega23.Location = New System.Drawing.Point(210, 624)
        Me.rega23.Name = "rega23"
        Me.rega23.ReadOnly = True
        Me.rega23.Size = New System.Drawing.Size(37, 20)
        Me.rega23.TabIndex = 278
        Me.rega23.Text = "0x00"
        Me.rega23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb23
        '
        Me.regb23.Location = New System.Drawing.Point(270, 624)
        Me.regb23.Name = "regb23"
        Me.regb23.ReadOnly = True
        Me.regb23.Size = New System.Drawing.Size(65, 20)
        Me.regb23.TabIndex = 277
        Me.regb23.Text = "00000000"
        Me.regb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega22
        '
        Me.rega22.Location = New System.Drawing.Point(210, 599)
        Me.rega22.Name = "rega22"
        Me.rega22.ReadOnly = True
        Me.rega22.Size = New System.Drawing.Size(37, 20)
        Me.rega22.TabIndex = 276
        Me.rega22.Text = "0x00"
        Me.rega22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb22
        '
        Me.regb22.Location = New System.Drawing.Point(270, 599)
        Me.regb22.Name = "regb22"
        Me.regb22.ReadOnly = True
        Me.regb22.Size = New System.Drawing.Size(65, 20)
        Me.regb22.TabIndex = 275
        Me.regb22.Text = "00000000"
        Me.regb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega21
        '
        Me.rega21.Location = New System.Drawing.Point(210, 574)
        Me.rega21.Name = "rega21"
        Me.rega21.ReadOnly = True
        Me.rega21.Size = New System.Drawing.Size(37, 20)
        Me.rega21.TabIndex = 274
        Me.rega21.Text = "0x00"
        Me.rega21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb21
        '
        Me.regb21.Location = New System.Drawing.Point(270, 574)
        Me.regb21.Name = "regb21"
        Me.regb21.ReadOnly = True
        Me.regb21.Size = New System.Drawing.Size(65, 20)
        Me.regb21.TabIndex = 273
        Me.regb21.Text = "00000000"
        Me.regb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega20
        '
        Me.rega20.Location = New System.Drawing.Point(210, 549)
        Me.rega20.Name = "rega20"
        Me.rega20.ReadOnly = True
        Me.rega20.Size = New System.Drawing.Size(37, 20)
        Me.rega20.TabIndex = 272
        Me.rega20.Text = "0x00"
        Me.rega20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb20
        '
        Me.regb20.Location = New System.Drawing.Point(270, 549)
        Me.regb20.Name = "regb20"
        Me.regb20.ReadOnly = True
        Me.regb20.Size = New System.Drawing.Size(65, 20)
        Me.regb20.TabIndex = 271
        Me.regb20.Text = "00000000"
        Me.regb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega19
        '
        Me.rega19.Location = New System.Drawing.Point(210, 524)
        Me.rega19.Name = "rega19"
        Me.rega19.ReadOnly = True
        Me.rega19.Size = New System.Drawing.Size(37, 20)
        Me.rega19.TabIndex = 270
        Me.rega19.Text = "0x00"
        Me.rega19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb19
        '
        Me.regb19.Location = New System.Drawing.Point(270, 524)
        Me.regb19.Name = "regb19"
        Me.regb19.ReadOnly = True
        Me.regb19.Size = New System.Drawing.Size(65, 20)
        Me.regb19.TabIndex = 269
        Me.regb19.Text = "00000000"
        Me.regb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega18
        '
        Me.rega18.Location = New System.Drawing.Point(210, 499)
        Me.rega18.Name = "rega18"
        Me.rega18.ReadOnly = True
        Me.rega18.Size = New System.Drawing.Size(37, 20)
        Me.rega18.TabIndex = 268
        Me.rega18.Text = "0x00"
        Me.rega18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb18
        '
        Me.regb18.Location = New System.Drawing.Point(270, 499)
        Me.regb18.Name = "regb18"
        Me.regb18.ReadOnly = True
        Me.regb18.Size = New System.Drawing.Size(65, 20)
        Me.regb18.TabIndex = 267
        Me.regb18.Text = "00000000"
        Me.regb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega17
        '
        Me.rega17.Location = New System.Drawing.Point(210, 474)
        Me.rega17.Name = "rega17"
        Me.rega17.ReadOnly = True
        Me.rega17.Size = New System.Drawing.Size(37, 20)
        Me.rega17.TabIndex = 266
        Me.rega17.Text = "0x00"
        Me.rega17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb17
        '
        Me.regb17.Location = New System.Drawing.Point(270, 474)
        Me.regb17.Name = "regb17"
        Me.regb17.ReadOnly = True
        Me.regb17.Size = New System.Drawing.Size(65, 20)
        Me.regb17.TabIndex = 265
        Me.regb17.Text = "00000000"
        Me.regb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega16
        '
        Me.rega16.Location = New System.Drawing.Point(210, 449)
        Me.rega16.Name = "rega16"
        Me.rega16.ReadOnly = True
        Me.rega16.Size = New System.Drawing.Size(37, 20)
        Me.rega16.TabIndex = 264
        Me.rega16.Text = "0x00"
        Me.rega16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb16
        '
        Me.regb16.Location = New System.Drawing.Point(270, 449)
        Me.regb16.Name = "regb16"
        Me.regb16.ReadOnly = True
        Me.regb16.Size = New System.Drawing.Size(65, 20)
        Me.regb16.TabIndex = 263
        Me.regb16.Text = "00000000"
        Me.regb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega15
        '
        Me.rega15.Location = New System.Drawing.Point(210, 424)
        Me.rega15.Name = "rega15"
        Me.rega15.ReadOnly = True
        Me.rega15.Size = New System.Drawing.Size(37, 20)
        Me.rega15.TabIndex = 262
        Me.rega15.Text = "0x00"
        Me.rega15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb15
        '
        Me.regb15.Location = New System.Drawing.Point(270, 424)
        Me.regb15.Name = "regb15"
        Me.regb15.ReadOnly = True
        Me.regb15.Size = New System.Drawing.Size(65, 20)
        Me.regb15.TabIndex = 261
        Me.regb15.Text = "00000000"
        Me.regb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega14
        '
        Me.rega14.Location = New System.Drawing.Point(210, 399)
        Me.rega14.Name = "rega14"
        Me.rega14.ReadOnly = True
        Me.rega14.Size = New System.Drawing.Size(37, 20)
        Me.rega14.TabIndex = 260
        Me.rega14.Text = "0x00"
        Me.rega14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb14
        '
        Me.regb14.Location = New System.Drawing.Point(270, 399)
        Me.regb14.Name = "regb14"
        Me.regb14.ReadOnly = True
        Me.regb14.Size = New System.Drawing.Size(65, 20)
        Me.regb14.TabIndex = 259
        Me.regb14.Text = "00000000"
        Me.regb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega13
        '
        Me.rega13.Location = New System.Drawing.Point(210, 374)
        Me.rega13.Name = "rega13"
        Me.rega13.ReadOnly = True
        Me.rega13.Size = New System.Drawing.Size(37, 20)
        Me.rega13.TabIndex = 258
        Me.rega13.Text = "0x00"
        Me.rega13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb13
        '
        Me.regb13.Location = New System.Drawing.Point(270, 374)
        Me.regb13.Name = "regb13"
        Me.regb13.ReadOnly = True
        Me.regb13.Size = New System.Drawing.Size(65, 20)
        Me.regb13.TabIndex = 257
        Me.regb13.Text = "00000000"
        Me.regb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega12
        '
        Me.rega12.Location = New System.Drawing.Point(210, 349)
        Me.rega12.Name = "rega12"
        Me.rega12.ReadOnly = True
        Me.rega12.Size = New System.Drawing.Size(37, 20)
        Me.rega12.TabIndex = 256
        Me.rega12.Text = "0x00"
        Me.rega12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb12
        '
        Me.regb12.Location = New System.Drawing.Point(270, 349)
        Me.regb12.Name = "regb12"
        Me.regb12.ReadOnly = True
        Me.regb12.Size = New System.Drawing.Size(65, 20)
        Me.regb12.TabIndex = 255
        Me.regb12.Text = "00000000"
        Me.regb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega11
        '
        Me.rega11.Location = New System.Drawing.Point(210, 324)
        Me.rega11.Name = "rega11"
        Me.rega11.ReadOnly = True
        Me.rega11.Size = New System.Drawing.Size(37, 20)
        Me.rega11.TabIndex = 254
        Me.rega11.Text = "0x00"
        Me.rega11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb11
        '
        Me.regb11.Location = New System.Drawing.Point(270, 324)
        Me.regb11.Name = "regb11"
        Me.regb11.ReadOnly = True
        Me.regb11.Size = New System.Drawing.Size(65, 20)
        Me.regb11.TabIndex = 253
        Me.regb11.Text = "00000000"
        Me.regb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega10
        '
        Me.rega10.Location = New System.Drawing.Point(210, 299)
        Me.rega10.Name = "rega10"
        Me.rega10.ReadOnly = True
        Me.rega10.Size = New System.Drawing.Size(37, 20)
        Me.rega10.TabIndex = 252
        Me.rega10.Text = "0x00"
        Me.rega10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb10
        '
        Me.regb10.Location = New System.Drawing.Point(270, 299)
        Me.regb10.Name = "regb10"
        Me.regb10.ReadOnly = True
        Me.regb10.Size = New System.Drawing.Size(65, 20)
        Me.regb10.TabIndex = 251
        Me.regb10.Text = "00000000"
        Me.regb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega09
        '
        Me.rega09.Location = New System.Drawing.Point(210, 274)
        Me.rega09.Name = "rega09"
        Me.rega09.ReadOnly = True
        Me.rega09.Size = New System.Drawing.Size(37, 20)
        Me.rega09.TabIndex = 250
        Me.rega09.Text = "0x00"
        Me.rega09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb09
        '
        Me.regb09.Location = New System.Drawing.Point(270, 274)
        Me.regb09.Name = "regb09"
        Me.regb09.ReadOnly = True
        Me.regb09.Size = New System.Drawing.Size(65, 20)
        Me.regb09.TabIndex = 249
        Me.regb09.Text = "00000000"
        Me.regb09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega08
        '
        Me.rega08.Location = New System.Drawing.Point(210, 249)
        Me.rega08.Name = "rega08"
        Me.rega08.ReadOnly = True
        Me.rega08.Size = New System.Drawing.Size(37, 20)
        Me.rega08.TabIndex = 248
        Me.rega08.Text = "0x00"
        Me.rega08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb08
        '
        Me.regb08.Location = New System.Drawing.Point(270, 249)
        Me.regb08.Name = "regb08"
        Me.regb08.ReadOnly = True
        Me.regb08.Size = New System.Drawing.Size(65, 20)
        Me.regb08.TabIndex = 247
        Me.regb08.Text = "00000000"
        Me.regb08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega07
        '
        Me.rega07.Location = New System.Drawing.Point(210, 224)
        Me.rega07.Name = "rega07"
        Me.rega07.ReadOnly = True
        Me.rega07.Size = New System.Drawing.Size(37, 20)
        Me.rega07.TabIndex = 246
        Me.rega07.Text = "0x00"
        Me.rega07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb07
        '
        Me.regb07.Location = New System.Drawing.Point(270, 224)
        Me.regb07.Name = "regb07"
        Me.regb07.ReadOnly = True
        Me.regb07.Size = New System.Drawing.Size(65, 20)
        Me.regb07.TabIndex = 245
        Me.regb07.Text = "00000000"
        Me.regb07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega06
        '
        Me.rega06.Location = New System.Drawing.Point(210, 199)
        Me.rega06.Name = "rega06"
        Me.rega06.ReadOnly = True
        Me.rega06.Size = New System.Drawing.Size(37, 20)
        Me.rega06.TabIndex = 244
        Me.rega06.Text = "0x00"
        Me.rega06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb06
        '
        Me.regb06.Location = New System.Drawing.Point(270, 199)
        Me.regb06.Name = "regb06"
        Me.regb06.ReadOnly = True
        Me.regb06.Size = New System.Drawing.Size(65, 20)
        Me.regb06.TabIndex = 243
        Me.regb06.Text = "00000000"
        Me.regb06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega05
        '
        Me.rega05.Location = New System.Drawing.Point(210, 174)
        Me.rega05.Name = "rega05"
        Me.rega05.ReadOnly = True
        Me.rega05.Size = New System.Drawing.Size(37, 20)
        Me.rega05.TabIndex = 242
        Me.rega05.Text = "0x00"
        Me.rega05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb05
        '
        Me.regb05.Location = New System.Drawing.Point(270, 174)
        Me.regb05.Name = "regb05"
        Me.regb05.ReadOnly = True
        Me.regb05.Size = New System.Drawing.Size(65, 20)
        Me.regb05.TabIndex = 241
        Me.regb05.Text = "00000000"
        Me.regb05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega04
        '
        Me.rega04.Location = New System.Drawing.Point(210, 149)
        Me.rega04.Name = "rega04"
        Me.rega04.ReadOnly = True
        Me.rega04.Size = New System.Drawing.Size(37, 20)
        Me.rega04.TabIndex = 240
        Me.rega04.Text = "0x00"
        Me.rega04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb04
        '
        Me.regb04.Location = New System.Drawing.Point(270, 149)
        Me.regb04.Name = "regb04"
        Me.regb04.ReadOnly = True
        Me.regb04.Size = New System.Drawing.Size(65, 20)
        Me.regb04.TabIndex = 239
        Me.regb04.Text = "00000000"
        Me.regb04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega03
        '
        Me.rega03.Location = New System.Drawing.Point(210, 124)
        Me.rega03.Name = "rega03"
        Me.rega03.ReadOnly = True
        Me.rega03.Size = New System.Drawing.Size(37, 20)
        Me.rega03.TabIndex = 238
        Me.rega03.Text = "0x00"
        Me.rega03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb03
        '
        Me.regb03.Location = New System.Drawing.Point(270, 124)
        Me.regb03.Name = "regb03"
        Me.regb03.ReadOnly = True
        Me.regb03.Size = New System.Drawing.Size(65, 20)
        Me.regb03.TabIndex = 237
        Me.regb03.Text = "00000000"
        Me.regb03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega02
        '
        Me.rega02.Location = New System.Drawing.Point(210, 99)
        Me.rega02.Name = "rega02"
        Me.rega02.ReadOnly = True
        Me.rega02.Size = New System.Drawing.Size(37, 20)
        Me.rega02.TabIndex = 236
        Me.rega02.Text = "0x00"
        Me.rega02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regb02
        '
        Me.regb02.Location = New System.Drawing.Point(270, 99)
        Me.regb02.Name = "regb02"
        Me.regb02.ReadOnly = True
        Me.regb02.Size = New System.Drawing.Size(65, 20)
        Me.regb02.TabIndex = 235
        Me.regb02.Text = "00000000"
        Me.regb02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rega01
        '
        Me.rega01.Location = New System.Drawing.Point(210, 74)
        Me.rega01.Name = "rega01"
        Me.rega01.ReadOnly = True
    End Sub

End Class
