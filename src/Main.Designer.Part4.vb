Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Tabpage_Display
        '
        Me.Tabpage_Display.Controls.Add(Me.Clear_Screen)
        Me.Tabpage_Display.Controls.Add(Me.Label155)
        Me.Tabpage_Display.Controls.Add(Me.Label154)
        Me.Tabpage_Display.Controls.Add(Me.GroupBox_Phone_Control)
        Me.Tabpage_Display.Controls.Add(Me.GroupBox_Keypad)
        Me.Tabpage_Display.Controls.Add(Me.GroupBox_Key_History)
        Me.Tabpage_Display.Controls.Add(Me.Label144)
        Me.Tabpage_Display.Controls.Add(Me.lblDisplay)
        Me.Tabpage_Display.Controls.Add(Me.PictureBox1)
        Me.Tabpage_Display.Location = New System.Drawing.Point(4, 22)
        Me.Tabpage_Display.Name = "Tabpage_Display"
        Me.Tabpage_Display.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabpage_Display.Size = New System.Drawing.Size(939, 687)
        Me.Tabpage_Display.TabIndex = 2
        Me.Tabpage_Display.Text = "Keypad Mode"
        Me.Tabpage_Display.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(70, 336)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(446, 13)
        Me.Label172.TabIndex = 169
        Me.Label172.Text = "Please Make Sure JMP6, JMP7, JMP8, and JMP9 Are Shunted in 2-3 Position"
        '
        'Clear_Screen
        '
        Me.Clear_Screen.BackColor = System.Drawing.SystemColors.Control
        Me.Clear_Screen.Cursor = System.Windows.Forms.Cursors.Default
        Me.Clear_Screen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_Screen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Clear_Screen.Location = New System.Drawing.Point(542, 324)
        Me.Clear_Screen.Name = "Clear_Screen"
        Me.Clear_Screen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Clear_Screen.Size = New System.Drawing.Size(118, 25)
        Me.Clear_Screen.TabIndex = 157
        Me.Clear_Screen.Text = "Clear Screen"
        Me.Clear_Screen.UseVisualStyleBackColor = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(819, 408)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(37, 13)
        Me.Label155.TabIndex = 156
        Me.Label155.Text = "9 + 10"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(817, 391)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(93, 13)
        Me.Label154.TabIndex = 155
        Me.Label154.Text = "Unlock Sequence"
        '
        'GroupBox_Phone_Control
        '
        Me.GroupBox_Phone_Control.Controls.Add(Me.TCA8418_Switch)
        Me.GroupBox_Phone_Control.Controls.Add(Me.TCA8418_On_State)
        Me.GroupBox_Phone_Control.Controls.Add(Me.key_lock)
        Me.GroupBox_Phone_Control.Controls.Add(Me.TCA8418_Lock_state)
        Me.GroupBox_Phone_Control.Location = New System.Drawing.Point(24, 123)
        Me.GroupBox_Phone_Control.Name = "GroupBox_Phone_Control"
        Me.GroupBox_Phone_Control.Size = New System.Drawing.Size(177, 202)
        Me.GroupBox_Phone_Control.TabIndex = 154
        Me.GroupBox_Phone_Control.TabStop = False
        Me.GroupBox_Phone_Control.Text = "Keypad Control"
        '
        'TCA8418_Switch
        '
        Me.TCA8418_Switch.BackColor = System.Drawing.SystemColors.Control
        Me.TCA8418_Switch.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCA8418_Switch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_Switch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TCA8418_Switch.Location = New System.Drawing.Point(21, 33)
        Me.TCA8418_Switch.Name = "TCA8418_Switch"
        Me.TCA8418_Switch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCA8418_Switch.Size = New System.Drawing.Size(61, 33)
        Me.TCA8418_Switch.TabIndex = 121
        Me.TCA8418_Switch.Text = "On/Off"
        Me.TCA8418_Switch.UseVisualStyleBackColor = False
        '
        'TCA8418_On_State
        '
        Me.TCA8418_On_State.AutoSize = True
        Me.TCA8418_On_State.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_On_State.Location = New System.Drawing.Point(22, 84)
        Me.TCA8418_On_State.Name = "TCA8418_On_State"
        Me.TCA8418_On_State.Size = New System.Drawing.Size(94, 13)
        Me.TCA8418_On_State.TabIndex = 122
        Me.TCA8418_On_State.Text = "TCA8418 Is Off"
        '
        'key_lock
        '
        Me.key_lock.BackColor = System.Drawing.SystemColors.Control
        Me.key_lock.Cursor = System.Windows.Forms.Cursors.Default
        Me.key_lock.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key_lock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key_lock.Location = New System.Drawing.Point(21, 115)
        Me.key_lock.Name = "key_lock"
        Me.key_lock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key_lock.Size = New System.Drawing.Size(128, 33)
        Me.key_lock.TabIndex = 114
        Me.key_lock.Text = "LOCK/UNLOCK"
        Me.key_lock.UseVisualStyleBackColor = False
        '
        'TCA8418_Lock_state
        '
        Me.TCA8418_Lock_state.AutoSize = True
        Me.TCA8418_Lock_state.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_Lock_state.Location = New System.Drawing.Point(18, 166)
        Me.TCA8418_Lock_state.Name = "TCA8418_Lock_state"
        Me.TCA8418_Lock_state.Size = New System.Drawing.Size(144, 13)
        Me.TCA8418_Lock_state.TabIndex = 123
        Me.TCA8418_Lock_state.Text = "TCA8418 Is UNLOCKED"
        '
        'GroupBox_Keypad
        '
        Me.GroupBox_Keypad.Controls.Add(Me.key01)
        Me.GroupBox_Keypad.Controls.Add(Me.key07)
        Me.GroupBox_Keypad.Controls.Add(Me.key08)
        Me.GroupBox_Keypad.Controls.Add(Me.key04)
        Me.GroupBox_Keypad.Controls.Add(Me.key05)
        Me.GroupBox_Keypad.Controls.Add(Me.key06)
        Me.GroupBox_Keypad.Controls.Add(Me.key80)
        Me.GroupBox_Keypad.Controls.Add(Me.key03)
        Me.GroupBox_Keypad.Controls.Add(Me.key02)
        Me.GroupBox_Keypad.Controls.Add(Me.key10)
        Me.GroupBox_Keypad.Controls.Add(Me.key17)
        Me.GroupBox_Keypad.Controls.Add(Me.key09)
        Me.GroupBox_Keypad.Controls.Add(Me.key18)
        Me.GroupBox_Keypad.Controls.Add(Me.key19)
        Me.GroupBox_Keypad.Controls.Add(Me.key14)
        Me.GroupBox_Keypad.Controls.Add(Me.key70)
        Me.GroupBox_Keypad.Controls.Add(Me.key15)
        Me.GroupBox_Keypad.Controls.Add(Me.key73)
        Me.GroupBox_Keypad.Controls.Add(Me.key16)
        Me.GroupBox_Keypad.Controls.Add(Me.key72)
        Me.GroupBox_Keypad.Controls.Add(Me.key11)
        Me.GroupBox_Keypad.Controls.Add(Me.key71)
        Me.GroupBox_Keypad.Controls.Add(Me.key12)
        Me.GroupBox_Keypad.Controls.Add(Me.key76)
        Me.GroupBox_Keypad.Controls.Add(Me.key13)
        Me.GroupBox_Keypad.Controls.Add(Me.key75)
        Me.GroupBox_Keypad.Controls.Add(Me.key27)
        Me.GroupBox_Keypad.Controls.Add(Me.key74)
        Me.GroupBox_Keypad.Controls.Add(Me.key28)
        Me.GroupBox_Keypad.Controls.Add(Me.key79)
        Me.GroupBox_Keypad.Controls.Add(Me.key29)
        Me.GroupBox_Keypad.Controls.Add(Me.key78)
        Me.GroupBox_Keypad.Controls.Add(Me.key24)
        Me.GroupBox_Keypad.Controls.Add(Me.key77)
        Me.GroupBox_Keypad.Controls.Add(Me.key25)
        Me.GroupBox_Keypad.Controls.Add(Me.key60)
        Me.GroupBox_Keypad.Controls.Add(Me.key26)
        Me.GroupBox_Keypad.Controls.Add(Me.key63)
        Me.GroupBox_Keypad.Controls.Add(Me.key21)
        Me.GroupBox_Keypad.Controls.Add(Me.key62)
        Me.GroupBox_Keypad.Controls.Add(Me.key22)
        Me.GroupBox_Keypad.Controls.Add(Me.key61)
        Me.GroupBox_Keypad.Controls.Add(Me.key23)
        Me.GroupBox_Keypad.Controls.Add(Me.key66)
        Me.GroupBox_Keypad.Controls.Add(Me.key20)
        Me.GroupBox_Keypad.Controls.Add(Me.key65)
        Me.GroupBox_Keypad.Controls.Add(Me.key37)
        Me.GroupBox_Keypad.Controls.Add(Me.key64)
        Me.GroupBox_Keypad.Controls.Add(Me.key38)
        Me.GroupBox_Keypad.Controls.Add(Me.key69)
        Me.GroupBox_Keypad.Controls.Add(Me.key39)
        Me.GroupBox_Keypad.Controls.Add(Me.key68)
        Me.GroupBox_Keypad.Controls.Add(Me.key34)
        Me.GroupBox_Keypad.Controls.Add(Me.key67)
        Me.GroupBox_Keypad.Controls.Add(Me.key35)
        Me.GroupBox_Keypad.Controls.Add(Me.key50)
        Me.GroupBox_Keypad.Controls.Add(Me.key36)
        Me.GroupBox_Keypad.Controls.Add(Me.key53)
        Me.GroupBox_Keypad.Controls.Add(Me.key31)
        Me.GroupBox_Keypad.Controls.Add(Me.key52)
        Me.GroupBox_Keypad.Controls.Add(Me.key32)
        Me.GroupBox_Keypad.Controls.Add(Me.key51)
        Me.GroupBox_Keypad.Controls.Add(Me.key33)
        Me.GroupBox_Keypad.Controls.Add(Me.key56)
        Me.GroupBox_Keypad.Controls.Add(Me.key30)
        Me.GroupBox_Keypad.Controls.Add(Me.key55)
        Me.GroupBox_Keypad.Controls.Add(Me.key47)
        Me.GroupBox_Keypad.Controls.Add(Me.key54)
        Me.GroupBox_Keypad.Controls.Add(Me.key48)
        Me.GroupBox_Keypad.Controls.Add(Me.key59)
        Me.GroupBox_Keypad.Controls.Add(Me.key49)
        Me.GroupBox_Keypad.Controls.Add(Me.key58)
        Me.GroupBox_Keypad.Controls.Add(Me.key44)
        Me.GroupBox_Keypad.Controls.Add(Me.key57)
        Me.GroupBox_Keypad.Controls.Add(Me.key45)
        Me.GroupBox_Keypad.Controls.Add(Me.key40)
        Me.GroupBox_Keypad.Controls.Add(Me.key46)
        Me.GroupBox_Keypad.Controls.Add(Me.key43)
        Me.GroupBox_Keypad.Controls.Add(Me.key41)
        Me.GroupBox_Keypad.Controls.Add(Me.key42)
        Me.GroupBox_Keypad.Location = New System.Drawing.Point(149, 362)
        Me.GroupBox_Keypad.Name = "GroupBox_Keypad"
        Me.GroupBox_Keypad.Size = New System.Drawing.Size(648, 310)
        Me.GroupBox_Keypad.TabIndex = 153
        Me.GroupBox_Keypad.TabStop = False
        Me.GroupBox_Keypad.Text = "Keypad"
        '
        'key01
        '
        Me.key01.BackColor = System.Drawing.SystemColors.Control
        Me.key01.Cursor = System.Windows.Forms.Cursors.Default
        Me.key01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key01.Location = New System.Drawing.Point(15, 31)
        Me.key01.Name = "key01"
        Me.key01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key01.Size = New System.Drawing.Size(50, 25)
        Me.key01.TabIndex = 37
        Me.key01.Text = "1"
        Me.key01.UseVisualStyleBackColor = False
        '
        'key07
        '
        Me.key07.BackColor = System.Drawing.SystemColors.Control
        Me.key07.Cursor = System.Windows.Forms.Cursors.Default
        Me.key07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key07.Location = New System.Drawing.Point(351, 31)
        Me.key07.Name = "key07"
        Me.key07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key07.Size = New System.Drawing.Size(50, 25)
        Me.key07.TabIndex = 152
        Me.key07.Text = "7"
        Me.key07.UseVisualStyleBackColor = False
        '
        'key08
        '
        Me.key08.BackColor = System.Drawing.SystemColors.Control
        Me.key08.Cursor = System.Windows.Forms.Cursors.Default
        Me.key08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key08.Location = New System.Drawing.Point(407, 31)
        Me.key08.Name = "key08"
        Me.key08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key08.Size = New System.Drawing.Size(50, 25)
        Me.key08.TabIndex = 28
        Me.key08.Text = "8"
        Me.key08.UseVisualStyleBackColor = False
        '
        'key04
        '
        Me.key04.BackColor = System.Drawing.SystemColors.Control
        Me.key04.Cursor = System.Windows.Forms.Cursors.Default
        Me.key04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key04.Location = New System.Drawing.Point(183, 31)
        Me.key04.Name = "key04"
        Me.key04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key04.Size = New System.Drawing.Size(50, 25)
        Me.key04.TabIndex = 32
        Me.key04.Text = "4"
        Me.key04.UseVisualStyleBackColor = False
        '
        'key05
        '
        Me.key05.BackColor = System.Drawing.SystemColors.Control
        Me.key05.Cursor = System.Windows.Forms.Cursors.Default
        Me.key05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key05.Location = New System.Drawing.Point(239, 31)
        Me.key05.Name = "key05"
        Me.key05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key05.Size = New System.Drawing.Size(50, 25)
        Me.key05.TabIndex = 33
        Me.key05.Text = "5"
        Me.key05.UseVisualStyleBackColor = False
        '
        'key06
        '
        Me.key06.BackColor = System.Drawing.SystemColors.Control
        Me.key06.Cursor = System.Windows.Forms.Cursors.Default
        Me.key06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key06.Location = New System.Drawing.Point(295, 31)
        Me.key06.Name = "key06"
        Me.key06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key06.Size = New System.Drawing.Size(50, 25)
        Me.key06.TabIndex = 34
        Me.key06.Text = "6"
        Me.key06.UseVisualStyleBackColor = False
        '
        'key80
        '
        Me.key80.BackColor = System.Drawing.SystemColors.Control
        Me.key80.Cursor = System.Windows.Forms.Cursors.Default
        Me.key80.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key80.Location = New System.Drawing.Point(519, 248)
        Me.key80.Name = "key80"
        Me.key80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key80.Size = New System.Drawing.Size(100, 33)
        Me.key80.TabIndex = 53
        Me.key80.Text = "Backspace"
        Me.key80.UseVisualStyleBackColor = False
        '
        'key03
        '
        Me.key03.BackColor = System.Drawing.SystemColors.Control
        Me.key03.Cursor = System.Windows.Forms.Cursors.Default
        Me.key03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key03.Location = New System.Drawing.Point(127, 31)
        Me.key03.Name = "key03"
        Me.key03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key03.Size = New System.Drawing.Size(50, 25)
        Me.key03.TabIndex = 39
        Me.key03.Text = "3"
        Me.key03.UseVisualStyleBackColor = False
        '
        'key02
        '
        Me.key02.BackColor = System.Drawing.SystemColors.Control
        Me.key02.Cursor = System.Windows.Forms.Cursors.Default
        Me.key02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key02.Location = New System.Drawing.Point(71, 31)
        Me.key02.Name = "key02"
        Me.key02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key02.Size = New System.Drawing.Size(50, 25)
        Me.key02.TabIndex = 38
        Me.key02.Text = "2"
        Me.key02.UseVisualStyleBackColor = False
        '
        'key10
        '
        Me.key10.BackColor = System.Drawing.SystemColors.Control
        Me.key10.Cursor = System.Windows.Forms.Cursors.Default
        Me.key10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key10.Location = New System.Drawing.Point(518, 31)
        Me.key10.Name = "key10"
        Me.key10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key10.Size = New System.Drawing.Size(50, 25)
        Me.key10.TabIndex = 120
        Me.key10.Text = "10"
        Me.key10.UseVisualStyleBackColor = False
        '
        'key17
        '
        Me.key17.BackColor = System.Drawing.SystemColors.Control
        Me.key17.Cursor = System.Windows.Forms.Cursors.Default
        Me.key17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key17.Location = New System.Drawing.Point(351, 62)
        Me.key17.Name = "key17"
        Me.key17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key17.Size = New System.Drawing.Size(50, 25)
        Me.key17.TabIndex = 44
        Me.key17.Text = "17"
        Me.key17.UseVisualStyleBackColor = False
        '
        'key09
        '
        Me.key09.BackColor = System.Drawing.SystemColors.Control
        Me.key09.Cursor = System.Windows.Forms.Cursors.Default
        Me.key09.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key09.Location = New System.Drawing.Point(463, 31)
        Me.key09.Name = "key09"
        Me.key09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key09.Size = New System.Drawing.Size(50, 25)
        Me.key09.TabIndex = 29
        Me.key09.Text = "9"
        Me.key09.UseVisualStyleBackColor = False
        '
        'key18
        '
        Me.key18.BackColor = System.Drawing.SystemColors.Control
        Me.key18.Cursor = System.Windows.Forms.Cursors.Default
        Me.key18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key18.Location = New System.Drawing.Point(407, 62)
        Me.key18.Name = "key18"
        Me.key18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key18.Size = New System.Drawing.Size(50, 25)
        Me.key18.TabIndex = 45
        Me.key18.Text = "18"
        Me.key18.UseVisualStyleBackColor = False
        '
        'key19
        '
        Me.key19.BackColor = System.Drawing.SystemColors.Control
        Me.key19.Cursor = System.Windows.Forms.Cursors.Default
        Me.key19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key19.Location = New System.Drawing.Point(463, 62)
        Me.key19.Name = "key19"
        Me.key19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key19.Size = New System.Drawing.Size(50, 25)
        Me.key19.TabIndex = 46
        Me.key19.Text = "19"
        Me.key19.UseVisualStyleBackColor = False
        '
        'key14
        '
        Me.key14.BackColor = System.Drawing.SystemColors.Control
        Me.key14.Cursor = System.Windows.Forms.Cursors.Default
        Me.key14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key14.Location = New System.Drawing.Point(183, 62)
        Me.key14.Name = "key14"
        Me.key14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key14.Size = New System.Drawing.Size(50, 25)
        Me.key14.TabIndex = 47
        Me.key14.Text = "14"
        Me.key14.UseVisualStyleBackColor = False
        '
        'key70
        '
        Me.key70.BackColor = System.Drawing.SystemColors.Control
        Me.key70.Cursor = System.Windows.Forms.Cursors.Default
        Me.key70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key70.Location = New System.Drawing.Point(519, 217)
        Me.key70.Name = "key70"
        Me.key70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key70.Size = New System.Drawing.Size(50, 25)
        Me.key70.TabIndex = 113
        Me.key70.Text = "70"
        Me.key70.UseVisualStyleBackColor = False
        '
        'key15
        '
        Me.key15.BackColor = System.Drawing.SystemColors.Control
        Me.key15.Cursor = System.Windows.Forms.Cursors.Default
        Me.key15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key15.Location = New System.Drawing.Point(239, 62)
        Me.key15.Name = "key15"
        Me.key15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key15.Size = New System.Drawing.Size(50, 25)
        Me.key15.TabIndex = 48
        Me.key15.Text = "15"
        Me.key15.UseVisualStyleBackColor = False
        '
        'key73
        '
        Me.key73.BackColor = System.Drawing.SystemColors.Control
        Me.key73.Cursor = System.Windows.Forms.Cursors.Default
        Me.key73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key73.Location = New System.Drawing.Point(127, 248)
        Me.key73.Name = "key73"
        Me.key73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key73.Size = New System.Drawing.Size(50, 25)
        Me.key73.TabIndex = 112
        Me.key73.Text = "73"
        Me.key73.UseVisualStyleBackColor = False
        '
        'key16
        '
        Me.key16.BackColor = System.Drawing.SystemColors.Control
        Me.key16.Cursor = System.Windows.Forms.Cursors.Default
        Me.key16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key16.Location = New System.Drawing.Point(295, 62)
        Me.key16.Name = "key16"
        Me.key16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key16.Size = New System.Drawing.Size(50, 25)
        Me.key16.TabIndex = 49
        Me.key16.Text = "16"
        Me.key16.UseVisualStyleBackColor = False
        '
        'key72
        '
        Me.key72.BackColor = System.Drawing.SystemColors.Control
        Me.key72.Cursor = System.Windows.Forms.Cursors.Default
        Me.key72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key72.Location = New System.Drawing.Point(71, 248)
        Me.key72.Name = "key72"
        Me.key72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key72.Size = New System.Drawing.Size(50, 25)
        Me.key72.TabIndex = 111
        Me.key72.Text = "72"
        Me.key72.UseVisualStyleBackColor = False
        '
        'key11
        '
        Me.key11.BackColor = System.Drawing.SystemColors.Control
        Me.key11.Cursor = System.Windows.Forms.Cursors.Default
        Me.key11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key11.Location = New System.Drawing.Point(15, 62)
        Me.key11.Name = "key11"
        Me.key11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key11.Size = New System.Drawing.Size(50, 25)
        Me.key11.TabIndex = 50
        Me.key11.Text = "11"
        Me.key11.UseVisualStyleBackColor = False
        '
        'key71
        '
        Me.key71.BackColor = System.Drawing.SystemColors.Control
        Me.key71.Cursor = System.Windows.Forms.Cursors.Default
        Me.key71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key71.Location = New System.Drawing.Point(15, 248)
        Me.key71.Name = "key71"
        Me.key71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key71.Size = New System.Drawing.Size(50, 25)
        Me.key71.TabIndex = 110
        Me.key71.Text = "71"
        Me.key71.UseVisualStyleBackColor = False
        '
        'key12
        '
        Me.key12.BackColor = System.Drawing.SystemColors.Control
        Me.key12.Cursor = System.Windows.Forms.Cursors.Default
        Me.key12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key12.Location = New System.Drawing.Point(71, 62)
        Me.key12.Name = "key12"
        Me.key12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key12.Size = New System.Drawing.Size(50, 25)
        Me.key12.TabIndex = 51
        Me.key12.Text = "12"
        Me.key12.UseVisualStyleBackColor = False
        '
        'key76
        '
        Me.key76.BackColor = System.Drawing.SystemColors.Control
        Me.key76.Cursor = System.Windows.Forms.Cursors.Default
        Me.key76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key76.Location = New System.Drawing.Point(295, 248)
        Me.key76.Name = "key76"
        Me.key76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key76.Size = New System.Drawing.Size(50, 25)
        Me.key76.TabIndex = 109
        Me.key76.Text = "76"
        Me.key76.UseVisualStyleBackColor = False
        '
        'key13
        '
        Me.key13.BackColor = System.Drawing.SystemColors.Control
        Me.key13.Cursor = System.Windows.Forms.Cursors.Default
        Me.key13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key13.Location = New System.Drawing.Point(127, 62)
        Me.key13.Name = "key13"
        Me.key13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key13.Size = New System.Drawing.Size(50, 25)
        Me.key13.TabIndex = 52
        Me.key13.Text = "13"
        Me.key13.UseVisualStyleBackColor = False
        '
        'key75
        '
        Me.key75.BackColor = System.Drawing.SystemColors.Control
        Me.key75.Cursor = System.Windows.Forms.Cursors.Default
        Me.key75.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key75.Location = New System.Drawing.Point(239, 248)
        Me.key75.Name = "key75"
        Me.key75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key75.Size = New System.Drawing.Size(50, 25)
        Me.key75.TabIndex = 108
        Me.key75.Text = "75"
        Me.key75.UseVisualStyleBackColor = False
        '
        'key27
        '
        Me.key27.BackColor = System.Drawing.SystemColors.Control
        Me.key27.Cursor = System.Windows.Forms.Cursors.Default
        Me.key27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key27.Location = New System.Drawing.Point(351, 93)
        Me.key27.Name = "key27"
        Me.key27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key27.Size = New System.Drawing.Size(50, 25)
        Me.key27.TabIndex = 54
        Me.key27.Text = "27"
        Me.key27.UseVisualStyleBackColor = False
        '
        'key74
        '
        Me.key74.BackColor = System.Drawing.SystemColors.Control
        Me.key74.Cursor = System.Windows.Forms.Cursors.Default
        Me.key74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key74.Location = New System.Drawing.Point(183, 248)
        Me.key74.Name = "key74"
        Me.key74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key74.Size = New System.Drawing.Size(50, 25)
        Me.key74.TabIndex = 107
        Me.key74.Text = "74"
        Me.key74.UseVisualStyleBackColor = False
        '
        'key28
        '
        Me.key28.BackColor = System.Drawing.SystemColors.Control
        Me.key28.Cursor = System.Windows.Forms.Cursors.Default
        Me.key28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key28.Location = New System.Drawing.Point(407, 93)
        Me.key28.Name = "key28"
        Me.key28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key28.Size = New System.Drawing.Size(50, 25)
        Me.key28.TabIndex = 55
        Me.key28.Text = "28"
        Me.key28.UseVisualStyleBackColor = False
        '
        'key79
        '
        Me.key79.BackColor = System.Drawing.SystemColors.Control
        Me.key79.Cursor = System.Windows.Forms.Cursors.Default
        Me.key79.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key79.Location = New System.Drawing.Point(463, 248)
        Me.key79.Name = "key79"
        Me.key79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key79.Size = New System.Drawing.Size(50, 25)
        Me.key79.TabIndex = 106
        Me.key79.Text = "79"
        Me.key79.UseVisualStyleBackColor = False
        '
        'key29
        '
        Me.key29.BackColor = System.Drawing.SystemColors.Control
        Me.key29.Cursor = System.Windows.Forms.Cursors.Default
        Me.key29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key29.Location = New System.Drawing.Point(463, 93)
        Me.key29.Name = "key29"
        Me.key29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key29.Size = New System.Drawing.Size(50, 25)
        Me.key29.TabIndex = 56
        Me.key29.Text = "29"
        Me.key29.UseVisualStyleBackColor = False
        '
        'key78
        '
        Me.key78.BackColor = System.Drawing.SystemColors.Control
        Me.key78.Cursor = System.Windows.Forms.Cursors.Default
        Me.key78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key78.Location = New System.Drawing.Point(407, 248)
        Me.key78.Name = "key78"
        Me.key78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key78.Size = New System.Drawing.Size(50, 25)
        Me.key78.TabIndex = 105
        Me.key78.Text = "78"
        Me.key78.UseVisualStyleBackColor = False
        '
        'key24
        '
        Me.key24.BackColor = System.Drawing.SystemColors.Control
        Me.key24.Cursor = System.Windows.Forms.Cursors.Default
        Me.key24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key24.Location = New System.Drawing.Point(183, 93)
        Me.key24.Name = "key24"
        Me.key24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key24.Size = New System.Drawing.Size(50, 25)
        Me.key24.TabIndex = 57
        Me.key24.Text = "24"
        Me.key24.UseVisualStyleBackColor = False
        '
        'key77
        '
        Me.key77.BackColor = System.Drawing.SystemColors.Control
        Me.key77.Cursor = System.Windows.Forms.Cursors.Default
        Me.key77.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key77.Location = New System.Drawing.Point(351, 248)
        Me.key77.Name = "key77"
        Me.key77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key77.Size = New System.Drawing.Size(50, 25)
        Me.key77.TabIndex = 104
        Me.key77.Text = "77"
        Me.key77.UseVisualStyleBackColor = False
        '
        'key25
        '
        Me.key25.BackColor = System.Drawing.SystemColors.Control
        Me.key25.Cursor = System.Windows.Forms.Cursors.Default
        Me.key25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key25.Location = New System.Drawing.Point(239, 93)
        Me.key25.Name = "key25"
        Me.key25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key25.Size = New System.Drawing.Size(50, 25)
        Me.key25.TabIndex = 58
        Me.key25.Text = "25"
        Me.key25.UseVisualStyleBackColor = False
        '
        'key60
        '
        Me.key60.BackColor = System.Drawing.SystemColors.Control
        Me.key60.Cursor = System.Windows.Forms.Cursors.Default
        Me.key60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key60.Location = New System.Drawing.Point(519, 186)
        Me.key60.Name = "key60"
        Me.key60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key60.Size = New System.Drawing.Size(50, 25)
        Me.key60.TabIndex = 103
        Me.key60.Text = "60"
        Me.key60.UseVisualStyleBackColor = False
        '
        'key26
        '
        Me.key26.BackColor = System.Drawing.SystemColors.Control
        Me.key26.Cursor = System.Windows.Forms.Cursors.Default
        Me.key26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key26.Location = New System.Drawing.Point(295, 93)
        Me.key26.Name = "key26"
        Me.key26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key26.Size = New System.Drawing.Size(50, 25)
        Me.key26.TabIndex = 59
        Me.key26.Text = "26"
        Me.key26.UseVisualStyleBackColor = False
        '
        'key63
        '
        Me.key63.BackColor = System.Drawing.SystemColors.Control
        Me.key63.Cursor = System.Windows.Forms.Cursors.Default
        Me.key63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key63.Location = New System.Drawing.Point(127, 217)
        Me.key63.Name = "key63"
        Me.key63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key63.Size = New System.Drawing.Size(50, 25)
        Me.key63.TabIndex = 102
        Me.key63.Text = "63"
        Me.key63.UseVisualStyleBackColor = False
        '
        'key21
        '
        Me.key21.BackColor = System.Drawing.SystemColors.Control
        Me.key21.Cursor = System.Windows.Forms.Cursors.Default
        Me.key21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key21.Location = New System.Drawing.Point(15, 93)
        Me.key21.Name = "key21"
        Me.key21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key21.Size = New System.Drawing.Size(50, 25)
        Me.key21.TabIndex = 60
        Me.key21.Text = "21"
        Me.key21.UseVisualStyleBackColor = False
        '
        'key62
        '
        Me.key62.BackColor = System.Drawing.SystemColors.Control
        Me.key62.Cursor = System.Windows.Forms.Cursors.Default
        Me.key62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key62.Location = New System.Drawing.Point(71, 217)
        Me.key62.Name = "key62"
        Me.key62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key62.Size = New System.Drawing.Size(50, 25)
        Me.key62.TabIndex = 101
        Me.key62.Text = "62"
        Me.key62.UseVisualStyleBackColor = False
        '
        'key22
        '
        Me.key22.BackColor = System.Drawing.SystemColors.Control
        Me.key22.Cursor = System.Windows.Forms.Cursors.Default
        Me.key22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key22.Location = New System.Drawing.Point(71, 93)
        Me.key22.Name = "key22"
        Me.key22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key22.Size = New System.Drawing.Size(50, 25)
        Me.key22.TabIndex = 61
        Me.key22.Text = "22"
        Me.key22.UseVisualStyleBackColor = False
        '
        'key61
        '
        Me.key61.BackColor = System.Drawing.SystemColors.Control
        Me.key61.Cursor = System.Windows.Forms.Cursors.Default
        Me.key61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key61.Location = New System.Drawing.Point(15, 217)
        Me.key61.Name = "key61"
        Me.key61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key61.Size = New System.Drawing.Size(50, 25)
        Me.key61.TabIndex = 100
        Me.key61.Text = "61"
        Me.key61.UseVisualStyleBackColor = False
        '
        'key23
        '
        Me.key23.BackColor = System.Drawing.SystemColors.Control
        Me.key23.Cursor = System.Windows.Forms.Cursors.Default
        Me.key23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key23.Location = New System.Drawing.Point(127, 93)
        Me.key23.Name = "key23"
        Me.key23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key23.Size = New System.Drawing.Size(50, 25)
        Me.key23.TabIndex = 62
        Me.key23.Text = "23"
        Me.key23.UseVisualStyleBackColor = False
        '
        'key66
        '
        Me.key66.BackColor = System.Drawing.SystemColors.Control
        Me.key66.Cursor = System.Windows.Forms.Cursors.Default
        Me.key66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key66.Location = New System.Drawing.Point(295, 217)
        Me.key66.Name = "key66"
        Me.key66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key66.Size = New System.Drawing.Size(50, 25)
        Me.key66.TabIndex = 99
        Me.key66.Text = "66"
        Me.key66.UseVisualStyleBackColor = False
        '
        'key20
        '
        Me.key20.BackColor = System.Drawing.SystemColors.Control
        Me.key20.Cursor = System.Windows.Forms.Cursors.Default
        Me.key20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key20.Location = New System.Drawing.Point(519, 62)
        Me.key20.Name = "key20"
        Me.key20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key20.Size = New System.Drawing.Size(50, 25)
        Me.key20.TabIndex = 63
        Me.key20.Text = "20"
        Me.key20.UseVisualStyleBackColor = False
        '
        'key65
        '
        Me.key65.BackColor = System.Drawing.SystemColors.Control
        Me.key65.Cursor = System.Windows.Forms.Cursors.Default
        Me.key65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key65.Location = New System.Drawing.Point(239, 217)
        Me.key65.Name = "key65"
        Me.key65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key65.Size = New System.Drawing.Size(50, 25)
        Me.key65.TabIndex = 98
        Me.key65.Text = "65"
        Me.key65.UseVisualStyleBackColor = False
        '
        'key37
        '
        Me.key37.BackColor = System.Drawing.SystemColors.Control
        Me.key37.Cursor = System.Windows.Forms.Cursors.Default
        Me.key37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key37.Location = New System.Drawing.Point(351, 124)
        Me.key37.Name = "key37"
        Me.key37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key37.Size = New System.Drawing.Size(50, 25)
        Me.key37.TabIndex = 64
        Me.key37.Text = "37"
        Me.key37.UseVisualStyleBackColor = False
        '
        'key64
        '
        Me.key64.BackColor = System.Drawing.SystemColors.Control
        Me.key64.Cursor = System.Windows.Forms.Cursors.Default
        Me.key64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key64.Location = New System.Drawing.Point(183, 217)
        Me.key64.Name = "key64"
        Me.key64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key64.Size = New System.Drawing.Size(50, 25)
        Me.key64.TabIndex = 97
        Me.key64.Text = "64"
        Me.key64.UseVisualStyleBackColor = False
        '
        'key38
        '
        Me.key38.BackColor = System.Drawing.SystemColors.Control
        Me.key38.Cursor = System.Windows.Forms.Cursors.Default
        Me.key38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key38.Location = New System.Drawing.Point(407, 124)
        Me.key38.Name = "key38"
        Me.key38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key38.Size = New System.Drawing.Size(50, 25)
        Me.key38.TabIndex = 65
        Me.key38.Text = "38"
        Me.key38.UseVisualStyleBackColor = False
        '
        'key69
        '
        Me.key69.BackColor = System.Drawing.SystemColors.Control
        Me.key69.Cursor = System.Windows.Forms.Cursors.Default
        Me.key69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key69.Location = New System.Drawing.Point(463, 217)
        Me.key69.Name = "key69"
        Me.key69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key69.Size = New System.Drawing.Size(50, 25)
        Me.key69.TabIndex = 96
        Me.key69.Text = "69"
        Me.key69.UseVisualStyleBackColor = False
        '
        'key39
        '
        Me.key39.BackColor = System.Drawing.SystemColors.Control
        Me.key39.Cursor = System.Windows.Forms.Cursors.Default
        Me.key39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key39.Location = New System.Drawing.Point(463, 124)
        Me.key39.Name = "key39"
        Me.key39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key39.Size = New System.Drawing.Size(50, 25)
        Me.key39.TabIndex = 66
        Me.key39.Text = "39"
        Me.key39.UseVisualStyleBackColor = False
        '
        'key68
        '
        Me.key68.BackColor = System.Drawing.SystemColors.Control
        Me.key68.Cursor = System.Windows.Forms.Cursors.Default
        Me.key68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key68.Location = New System.Drawing.Point(407, 217)
        Me.key68.Name = "key68"
        Me.key68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key68.Size = New System.Drawing.Size(50, 25)
        Me.key68.TabIndex = 95
        Me.key68.Text = "68"
        Me.key68.UseVisualStyleBackColor = False
        '
        'key34
        '
        Me.key34.BackColor = System.Drawing.SystemColors.Control
        Me.key34.Cursor = System.Windows.Forms.Cursors.Default
        Me.key34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key34.Location = New System.Drawing.Point(183, 124)
        Me.key34.Name = "key34"
        Me.key34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key34.Size = New System.Drawing.Size(50, 25)
        Me.key34.TabIndex = 67
        Me.key34.Text = "34"
        Me.key34.UseVisualStyleBackColor = False
        '
        'key67
        '
        Me.key67.BackColor = System.Drawing.SystemColors.Control
        Me.key67.Cursor = System.Windows.Forms.Cursors.Default
        Me.key67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key67.Location = New System.Drawing.Point(351, 217)
        Me.key67.Name = "key67"
        Me.key67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key67.Size = New System.Drawing.Size(50, 25)
        Me.key67.TabIndex = 94
        Me.key67.Text = "67"
        Me.key67.UseVisualStyleBackColor = False
        '
        'key35
        '
        Me.key35.BackColor = System.Drawing.SystemColors.Control
        Me.key35.Cursor = System.Windows.Forms.Cursors.Default
        Me.key35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key35.Location = New System.Drawing.Point(239, 124)
        Me.key35.Name = "key35"
        Me.key35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key35.Size = New System.Drawing.Size(50, 25)
        Me.key35.TabIndex = 68
        Me.key35.Text = "35"
        Me.key35.UseVisualStyleBackColor = False
        '
        'key50
        '
        Me.key50.BackColor = System.Drawing.SystemColors.Control
        Me.key50.Cursor = System.Windows.Forms.Cursors.Default
        Me.key50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key50.Location = New System.Drawing.Point(519, 155)
        Me.key50.Name = "key50"
        Me.key50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key50.Size = New System.Drawing.Size(50, 25)
        Me.key50.TabIndex = 93
        Me.key50.Text = "50"
        Me.key50.UseVisualStyleBackColor = False
        '
        'key36
        '
        Me.key36.BackColor = System.Drawing.SystemColors.Control
        Me.key36.Cursor = System.Windows.Forms.Cursors.Default
        Me.key36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key36.Location = New System.Drawing.Point(295, 124)
        Me.key36.Name = "key36"
        Me.key36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key36.Size = New System.Drawing.Size(50, 25)
        Me.key36.TabIndex = 69
        Me.key36.Text = "36"
        Me.key36.UseVisualStyleBackColor = False
        '
        'key53
        '
        Me.key53.BackColor = System.Drawing.SystemColors.Control
        Me.key53.Cursor = System.Windows.Forms.Cursors.Default
        Me.key53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key53.Location = New System.Drawing.Point(127, 186)
        Me.key53.Name = "key53"
        Me.key53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key53.Size = New System.Drawing.Size(50, 25)
        Me.key53.TabIndex = 92
        Me.key53.Text = "53"
        Me.key53.UseVisualStyleBackColor = False
        '
        'key31
        '
        Me.key31.BackColor = System.Drawing.SystemColors.Control
        Me.key31.Cursor = System.Windows.Forms.Cursors.Default
        Me.key31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key31.Location = New System.Drawing.Point(15, 124)
        Me.key31.Name = "key31"
        Me.key31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key31.Size = New System.Drawing.Size(50, 25)
        Me.key31.TabIndex = 70
        Me.key31.Text = "31"
        Me.key31.UseVisualStyleBackColor = False
        '
        'key52
        '
        Me.key52.BackColor = System.Drawing.SystemColors.Control
        Me.key52.Cursor = System.Windows.Forms.Cursors.Default
        Me.key52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key52.Location = New System.Drawing.Point(71, 186)
        Me.key52.Name = "key52"
        Me.key52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key52.Size = New System.Drawing.Size(50, 25)
        Me.key52.TabIndex = 91
        Me.key52.Text = "52"
        Me.key52.UseVisualStyleBackColor = False
        '
        'key32
        '
        Me.key32.BackColor = System.Drawing.SystemColors.Control
        Me.key32.Cursor = System.Windows.Forms.Cursors.Default
        Me.key32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key32.Location = New System.Drawing.Point(71, 124)
        Me.key32.Name = "key32"
        Me.key32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key32.Size = New System.Drawing.Size(50, 25)
        Me.key32.TabIndex = 71
        Me.key32.Text = "32"
        Me.key32.UseVisualStyleBackColor = False
        '
        'key51
        '
        Me.key51.BackColor = System.Drawing.SystemColors.Control
        Me.key51.Cursor = System.Windows.Forms.Cursors.Default
        Me.key51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key51.Location = New System.Drawing.Point(15, 186)
        Me.key51.Name = "key51"
        Me.key51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key51.Size = New System.Drawing.Size(50, 25)
        Me.key51.TabIndex = 90
        Me.key51.Text = "51"
        Me.key51.UseVisualStyleBackColor = False
        '
        'key33
        '
        Me.key33.BackColor = System.Drawing.SystemColors.Control
        Me.key33.Cursor = System.Windows.Forms.Cursors.Default
        Me.key33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key33.Location = New System.Drawing.Point(127, 124)
        Me.key33.Name = "key33"
        Me.key33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key33.Size = New System.Drawing.Size(50, 25)
        Me.key33.TabIndex = 72
        Me.key33.Text = "33"
        Me.key33.UseVisualStyleBackColor = False
        '
        'key56
        '
        Me.key56.BackColor = System.Drawing.SystemColors.Control
        Me.key56.Cursor = System.Windows.Forms.Cursors.Default
        Me.key56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key56.Location = New System.Drawing.Point(295, 186)
        Me.key56.Name = "key56"
        Me.key56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key56.Size = New System.Drawing.Size(50, 25)
        Me.key56.TabIndex = 89
        Me.key56.Text = "56"
    End Sub
End Class
