Option Strict On

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.key56.UseVisualStyleBackColor = False
        Me.key30.BackColor = System.Drawing.SystemColors.Control
        Me.key30.Cursor = System.Windows.Forms.Cursors.Default
        Me.key30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key30.Location = New System.Drawing.Point(519, 93)
        Me.key30.Name = "key30"
        Me.key30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key30.Size = New System.Drawing.Size(50, 25)
        Me.key30.TabIndex = 73
        Me.key30.Text = "30"
        Me.key30.UseVisualStyleBackColor = False
        Me.key55.BackColor = System.Drawing.SystemColors.Control
        Me.key55.Cursor = System.Windows.Forms.Cursors.Default
        Me.key55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key55.Location = New System.Drawing.Point(239, 186)
        Me.key55.Name = "key55"
        Me.key55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key55.Size = New System.Drawing.Size(50, 25)
        Me.key55.TabIndex = 88
        Me.key55.Text = "55"
        Me.key55.UseVisualStyleBackColor = False
        Me.key47.BackColor = System.Drawing.SystemColors.Control
        Me.key47.Cursor = System.Windows.Forms.Cursors.Default
        Me.key47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key47.Location = New System.Drawing.Point(351, 155)
        Me.key47.Name = "key47"
        Me.key47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key47.Size = New System.Drawing.Size(50, 25)
        Me.key47.TabIndex = 74
        Me.key47.Text = "47"
        Me.key47.UseVisualStyleBackColor = False
        Me.key54.BackColor = System.Drawing.SystemColors.Control
        Me.key54.Cursor = System.Windows.Forms.Cursors.Default
        Me.key54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key54.Location = New System.Drawing.Point(183, 186)
        Me.key54.Name = "key54"
        Me.key54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key54.Size = New System.Drawing.Size(50, 25)
        Me.key54.TabIndex = 87
        Me.key54.Text = "54"
        Me.key54.UseVisualStyleBackColor = False
        Me.key48.BackColor = System.Drawing.SystemColors.Control
        Me.key48.Cursor = System.Windows.Forms.Cursors.Default
        Me.key48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key48.Location = New System.Drawing.Point(407, 155)
        Me.key48.Name = "key48"
        Me.key48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key48.Size = New System.Drawing.Size(50, 25)
        Me.key48.TabIndex = 75
        Me.key48.Text = "48"
        Me.key48.UseVisualStyleBackColor = False
        Me.key59.BackColor = System.Drawing.SystemColors.Control
        Me.key59.Cursor = System.Windows.Forms.Cursors.Default
        Me.key59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key59.Location = New System.Drawing.Point(463, 186)
        Me.key59.Name = "key59"
        Me.key59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key59.Size = New System.Drawing.Size(50, 25)
        Me.key59.TabIndex = 86
        Me.key59.Text = "59"
        Me.key59.UseVisualStyleBackColor = False
        Me.key49.BackColor = System.Drawing.SystemColors.Control
        Me.key49.Cursor = System.Windows.Forms.Cursors.Default
        Me.key49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key49.Location = New System.Drawing.Point(463, 155)
        Me.key49.Name = "key49"
        Me.key49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key49.Size = New System.Drawing.Size(50, 25)
        Me.key49.TabIndex = 76
        Me.key49.Text = "49"
        Me.key49.UseVisualStyleBackColor = False
        Me.key58.BackColor = System.Drawing.SystemColors.Control
        Me.key58.Cursor = System.Windows.Forms.Cursors.Default
        Me.key58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key58.Location = New System.Drawing.Point(407, 186)
        Me.key58.Name = "key58"
        Me.key58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key58.Size = New System.Drawing.Size(50, 25)
        Me.key58.TabIndex = 85
        Me.key58.Text = "58"
        Me.key58.UseVisualStyleBackColor = False
        Me.key44.BackColor = System.Drawing.SystemColors.Control
        Me.key44.Cursor = System.Windows.Forms.Cursors.Default
        Me.key44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key44.Location = New System.Drawing.Point(183, 155)
        Me.key44.Name = "key44"
        Me.key44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key44.Size = New System.Drawing.Size(50, 25)
        Me.key44.TabIndex = 77
        Me.key44.Text = "44"
        Me.key44.UseVisualStyleBackColor = False
        Me.key57.BackColor = System.Drawing.SystemColors.Control
        Me.key57.Cursor = System.Windows.Forms.Cursors.Default
        Me.key57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key57.Location = New System.Drawing.Point(351, 186)
        Me.key57.Name = "key57"
        Me.key57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key57.Size = New System.Drawing.Size(50, 25)
        Me.key57.TabIndex = 84
        Me.key57.Text = "57"
        Me.key57.UseVisualStyleBackColor = False
        Me.key45.BackColor = System.Drawing.SystemColors.Control
        Me.key45.Cursor = System.Windows.Forms.Cursors.Default
        Me.key45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key45.Location = New System.Drawing.Point(239, 155)
        Me.key45.Name = "key45"
        Me.key45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key45.Size = New System.Drawing.Size(50, 25)
        Me.key45.TabIndex = 78
        Me.key45.Text = "45"
        Me.key45.UseVisualStyleBackColor = False
        Me.key40.BackColor = System.Drawing.SystemColors.Control
        Me.key40.Cursor = System.Windows.Forms.Cursors.Default
        Me.key40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key40.Location = New System.Drawing.Point(519, 124)
        Me.key40.Name = "key40"
        Me.key40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key40.Size = New System.Drawing.Size(50, 25)
        Me.key40.TabIndex = 83
        Me.key40.Text = "40"
        Me.key40.UseVisualStyleBackColor = False
        Me.key46.BackColor = System.Drawing.SystemColors.Control
        Me.key46.Cursor = System.Windows.Forms.Cursors.Default
        Me.key46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key46.Location = New System.Drawing.Point(295, 155)
        Me.key46.Name = "key46"
        Me.key46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key46.Size = New System.Drawing.Size(50, 25)
        Me.key46.TabIndex = 79
        Me.key46.Text = "46"
        Me.key46.UseVisualStyleBackColor = False
        Me.key43.BackColor = System.Drawing.SystemColors.Control
        Me.key43.Cursor = System.Windows.Forms.Cursors.Default
        Me.key43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key43.Location = New System.Drawing.Point(127, 155)
        Me.key43.Name = "key43"
        Me.key43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key43.Size = New System.Drawing.Size(50, 25)
        Me.key43.TabIndex = 82
        Me.key43.Text = "43"
        Me.key43.UseVisualStyleBackColor = False
        Me.key41.BackColor = System.Drawing.SystemColors.Control
        Me.key41.Cursor = System.Windows.Forms.Cursors.Default
        Me.key41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key41.Location = New System.Drawing.Point(15, 155)
        Me.key41.Name = "key41"
        Me.key41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key41.Size = New System.Drawing.Size(50, 25)
        Me.key41.TabIndex = 80
        Me.key41.Text = "41"
        Me.key41.UseVisualStyleBackColor = False
        Me.key42.BackColor = System.Drawing.SystemColors.Control
        Me.key42.Cursor = System.Windows.Forms.Cursors.Default
        Me.key42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.key42.Location = New System.Drawing.Point(71, 155)
        Me.key42.Name = "key42"
        Me.key42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key42.Size = New System.Drawing.Size(50, 25)
        Me.key42.TabIndex = 81
        Me.key42.Text = "42"
        Me.key42.UseVisualStyleBackColor = False
        Me.GroupBox_Key_History.Controls.Add(Me.Clear_History)
        Me.GroupBox_Key_History.Controls.Add(Me.Label143)
        Me.GroupBox_Key_History.Controls.Add(Me.Label142)
        Me.GroupBox_Key_History.Controls.Add(Me.Label141)
        Me.GroupBox_Key_History.Controls.Add(Me.Label140)
        Me.GroupBox_Key_History.Controls.Add(Me.Label139)
        Me.GroupBox_Key_History.Controls.Add(Me.Label138)
        Me.GroupBox_Key_History.Controls.Add(Me.Label137)
        Me.GroupBox_Key_History.Controls.Add(Me.Label136)
        Me.GroupBox_Key_History.Controls.Add(Me.Label135)
        Me.GroupBox_Key_History.Controls.Add(Me.Label134)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_10)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_9)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_8)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_7)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_6)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_5)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_4)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_3)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_2)
        Me.GroupBox_Key_History.Controls.Add(Me.Button_State_1)
        Me.GroupBox_Key_History.Location = New System.Drawing.Point(687, 39)
        Me.GroupBox_Key_History.Name = "GroupBox_Key_History"
        Me.GroupBox_Key_History.Size = New System.Drawing.Size(229, 286)
        Me.GroupBox_Key_History.TabIndex = 151
        Me.GroupBox_Key_History.TabStop = False
        Me.GroupBox_Key_History.Text = "Key History"
        Me.Clear_History.BackColor = System.Drawing.SystemColors.Control
        Me.Clear_History.Cursor = System.Windows.Forms.Cursors.Default
        Me.Clear_History.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_History.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Clear_History.Location = New System.Drawing.Point(107, 245)
        Me.Clear_History.Name = "Clear_History"
        Me.Clear_History.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Clear_History.Size = New System.Drawing.Size(81, 22)
        Me.Clear_History.TabIndex = 168
        Me.Clear_History.Text = "Clear History"
        Me.Clear_History.UseVisualStyleBackColor = False
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(11, 224)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(19, 13)
        Me.Label143.TabIndex = 167
        Me.Label143.Text = "10"
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(11, 202)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(13, 13)
        Me.Label142.TabIndex = 166
        Me.Label142.Text = "9"
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(11, 180)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(13, 13)
        Me.Label141.TabIndex = 165
        Me.Label141.Text = "8"
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(11, 158)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(13, 13)
        Me.Label140.TabIndex = 164
        Me.Label140.Text = "7"
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(11, 136)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(13, 13)
        Me.Label139.TabIndex = 163
        Me.Label139.Text = "6"
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(11, 114)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(13, 13)
        Me.Label138.TabIndex = 162
        Me.Label138.Text = "5"
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(11, 92)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(13, 13)
        Me.Label137.TabIndex = 161
        Me.Label137.Text = "4"
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(11, 70)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(13, 13)
        Me.Label136.TabIndex = 160
        Me.Label136.Text = "3"
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(11, 48)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(13, 13)
        Me.Label135.TabIndex = 159
        Me.Label135.Text = "2"
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(11, 26)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(14, 13)
        Me.Label134.TabIndex = 158
        Me.Label134.Text = "1"
        Me.Button_State_10.AutoSize = True
        Me.Button_State_10.Location = New System.Drawing.Point(30, 224)
        Me.Button_State_10.Name = "Button_State_10"
        Me.Button_State_10.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_10.TabIndex = 156
        Me.Button_State_10.Text = "No key was pressed or released"
        Me.Button_State_9.AutoSize = True
        Me.Button_State_9.Location = New System.Drawing.Point(30, 202)
        Me.Button_State_9.Name = "Button_State_9"
        Me.Button_State_9.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_9.TabIndex = 155
        Me.Button_State_9.Text = "No key was pressed or released"
        Me.Button_State_8.AutoSize = True
        Me.Button_State_8.Location = New System.Drawing.Point(30, 180)
        Me.Button_State_8.Name = "Button_State_8"
        Me.Button_State_8.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_8.TabIndex = 154
        Me.Button_State_8.Text = "No key was pressed or released"
        Me.Button_State_7.AutoSize = True
        Me.Button_State_7.Location = New System.Drawing.Point(30, 158)
        Me.Button_State_7.Name = "Button_State_7"
        Me.Button_State_7.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_7.TabIndex = 153
        Me.Button_State_7.Text = "No key was pressed or released"
        Me.Button_State_6.AutoSize = True
        Me.Button_State_6.Location = New System.Drawing.Point(30, 136)
        Me.Button_State_6.Name = "Button_State_6"
        Me.Button_State_6.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_6.TabIndex = 152
        Me.Button_State_6.Text = "No key was pressed or released"
        Me.Button_State_5.AutoSize = True
        Me.Button_State_5.Location = New System.Drawing.Point(30, 114)
        Me.Button_State_5.Name = "Button_State_5"
        Me.Button_State_5.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_5.TabIndex = 151
        Me.Button_State_5.Text = "No key was pressed or released"
        Me.Button_State_4.AutoSize = True
        Me.Button_State_4.Location = New System.Drawing.Point(30, 92)
        Me.Button_State_4.Name = "Button_State_4"
        Me.Button_State_4.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_4.TabIndex = 150
        Me.Button_State_4.Text = "No key was pressed or released"
        Me.Button_State_3.AutoSize = True
        Me.Button_State_3.Location = New System.Drawing.Point(30, 70)
        Me.Button_State_3.Name = "Button_State_3"
        Me.Button_State_3.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_3.TabIndex = 149
        Me.Button_State_3.Text = "No key was pressed or released"
        Me.Button_State_2.AutoSize = True
        Me.Button_State_2.Location = New System.Drawing.Point(30, 48)
        Me.Button_State_2.Name = "Button_State_2"
        Me.Button_State_2.Size = New System.Drawing.Size(158, 13)
        Me.Button_State_2.TabIndex = 148
        Me.Button_State_2.Text = "No key was pressed or released"
        Me.Button_State_1.AutoSize = True
        Me.Button_State_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State_1.Location = New System.Drawing.Point(30, 26)
        Me.Button_State_1.Name = "Button_State_1"
        Me.Button_State_1.Size = New System.Drawing.Size(188, 13)
        Me.Button_State_1.TabIndex = 147
        Me.Button_State_1.Text = "No key was pressed or released"
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Arial", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(271, 50)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(329, 28)
        Me.Label144.TabIndex = 148
        Me.Label144.Text = "TCA8418 Evaluation Module"
        Me.lblDisplay.BackColor = System.Drawing.Color.White
        Me.lblDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDisplay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplay.ForeColor = System.Drawing.Color.Black
        Me.lblDisplay.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDisplay.Location = New System.Drawing.Point(220, 104)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDisplay.Size = New System.Drawing.Size(451, 215)
        Me.lblDisplay.TabIndex = 1
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 147
        Me.PictureBox1.TabStop = False
        Me.TabPage_GPIO.Controls.Add(Me.GroupBox_GPI)
        Me.TabPage_GPIO.Controls.Add(Me.Label158)
        Me.TabPage_GPIO.Controls.Add(Me.GroupBox_GPO)
        Me.TabPage_GPIO.Controls.Add(Me.TCA8418_On_State4)
        Me.TabPage_GPIO.Controls.Add(Me.TCA8418_Switch4)
        Me.TabPage_GPIO.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_GPIO.Name = "TabPage_GPIO"
        Me.TabPage_GPIO.Size = New System.Drawing.Size(939, 687)
        Me.TabPage_GPIO.TabIndex = 3
        Me.TabPage_GPIO.Text = "GPIO"
        Me.TabPage_GPIO.UseVisualStyleBackColor = True
        Me.GroupBox_GPI.Controls.Add(Me.Label176)
        Me.GroupBox_GPI.Controls.Add(Me.Label173)
        Me.GroupBox_GPI.Controls.Add(Me.Label175)
        Me.GroupBox_GPI.Controls.Add(Me.PictureBox5)
        Me.GroupBox_GPI.Controls.Add(Me.GPI_S82)
        Me.GroupBox_GPI.Controls.Add(Me.GPI_S81)
        Me.GroupBox_GPI.Controls.Add(Me.Label174)
        Me.GroupBox_GPI.Controls.Add(Me.PictureBox4)
        Me.GroupBox_GPI.Location = New System.Drawing.Point(157, 358)
        Me.GroupBox_GPI.Name = "GroupBox_GPI"
        Me.GroupBox_GPI.Size = New System.Drawing.Size(419, 292)
        Me.GroupBox_GPI.TabIndex = 169
        Me.GroupBox_GPI.TabStop = False
        Me.GroupBox_GPI.Text = "Row 6 and Row 7 Input Detect"
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(230, 27)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(38, 13)
        Me.Label174.TabIndex = 169
        Me.Label174.Text = "Row 7"
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(34, 27)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(38, 13)
        Me.Label175.TabIndex = 168
        Me.Label175.Text = "Row 6"
        Me.GPI_S82.BackColor = System.Drawing.SystemColors.Control
        Me.GPI_S82.Cursor = System.Windows.Forms.Cursors.Default
        Me.GPI_S82.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPI_S82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GPI_S82.Location = New System.Drawing.Point(317, 218)
        Me.GPI_S82.Name = "GPI_S82"
        Me.GPI_S82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPI_S82.Size = New System.Drawing.Size(61, 33)
        Me.GPI_S82.TabIndex = 167
        Me.GPI_S82.Text = "S82"
        Me.GPI_S82.UseVisualStyleBackColor = False
        Me.GPI_S81.BackColor = System.Drawing.SystemColors.Control
        Me.GPI_S81.Cursor = System.Windows.Forms.Cursors.Default
        Me.GPI_S81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPI_S81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GPI_S81.Location = New System.Drawing.Point(121, 218)
        Me.GPI_S81.Name = "GPI_S81"
        Me.GPI_S81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GPI_S81.Size = New System.Drawing.Size(61, 33)
        Me.GPI_S81.TabIndex = 166
        Me.GPI_S81.Text = "S81"
        Me.GPI_S81.UseVisualStyleBackColor = False
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(160, 27)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(446, 13)
        Me.Label158.TabIndex = 168
        Me.Label158.Text = "Please Make Sure JMP6, JMP7, JMP8, and JMP9 Are Shunted in 1-2 Position"
        Me.GroupBox_GPO.Controls.Add(Me.PictureBox3)
        Me.GroupBox_GPO.Controls.Add(Me.PictureBox2)
        Me.GroupBox_GPO.Controls.Add(Me.Label160)
        Me.GroupBox_GPO.Controls.Add(Me.Label159)
        Me.GroupBox_GPO.Controls.Add(Me.Label157)
        Me.GroupBox_GPO.Controls.Add(Me.Label156)
        Me.GroupBox_GPO.Controls.Add(Me.C9_Out)
        Me.GroupBox_GPO.Controls.Add(Me.C8_Out)
        Me.GroupBox_GPO.Location = New System.Drawing.Point(160, 55)
        Me.GroupBox_GPO.Name = "GroupBox_GPO"
        Me.GroupBox_GPO.Size = New System.Drawing.Size(416, 287)
        Me.GroupBox_GPO.TabIndex = 167
        Me.GroupBox_GPO.TabStop = False
        Me.GroupBox_GPO.Text = "Column 8 and Column 9  Output Control"
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(227, 41)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(51, 13)
        Me.Label157.TabIndex = 169
        Me.Label157.Text = "Column 9"
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(31, 41)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(51, 13)
        Me.Label156.TabIndex = 168
        Me.Label156.Text = "Column 8"
        Me.C9_Out.BackColor = System.Drawing.SystemColors.Control
        Me.C9_Out.Cursor = System.Windows.Forms.Cursors.Default
        Me.C9_Out.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C9_Out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C9_Out.Location = New System.Drawing.Point(282, 218)
        Me.C9_Out.Name = "C9_Out"
        Me.C9_Out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C9_Out.Size = New System.Drawing.Size(61, 33)
        Me.C9_Out.TabIndex = 167
        Me.C9_Out.Text = "On/Off"
        Me.C9_Out.UseVisualStyleBackColor = False
        Me.C8_Out.BackColor = System.Drawing.SystemColors.Control
        Me.C8_Out.Cursor = System.Windows.Forms.Cursors.Default
        Me.C8_Out.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C8_Out.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C8_Out.Location = New System.Drawing.Point(87, 218)
        Me.C8_Out.Name = "C8_Out"
        Me.C8_Out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C8_Out.Size = New System.Drawing.Size(61, 33)
        Me.C8_Out.TabIndex = 166
        Me.C8_Out.Text = "On/Off"
        Me.C8_Out.UseVisualStyleBackColor = False
        Me.TCA8418_On_State4.AutoSize = True
        Me.TCA8418_On_State4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_On_State4.Location = New System.Drawing.Point(30, 112)
        Me.TCA8418_On_State4.Name = "TCA8418_On_State4"
        Me.TCA8418_On_State4.Size = New System.Drawing.Size(94, 13)
        Me.TCA8418_On_State4.TabIndex = 166
        Me.TCA8418_On_State4.Text = "TCA8418 Is Off"
        Me.TCA8418_Switch4.BackColor = System.Drawing.SystemColors.Control
        Me.TCA8418_Switch4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCA8418_Switch4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_Switch4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TCA8418_Switch4.Location = New System.Drawing.Point(33, 55)
        Me.TCA8418_Switch4.Name = "TCA8418_Switch4"
        Me.TCA8418_Switch4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCA8418_Switch4.Size = New System.Drawing.Size(61, 33)
        Me.TCA8418_Switch4.TabIndex = 165
        Me.TCA8418_Switch4.Text = "On/Off"
        Me.TCA8418_Switch4.UseVisualStyleBackColor = False
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(160, 16)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(375, 13)
        Me.Label161.TabIndex = 168
        Me.Label161.Text = "Please Make Sure JMP6, JMP7, JMP8, and JMP9 Are Shunted in 1-2 Position"
        Me.GroupBox2.Controls.Add(Me.Label162)
        Me.GroupBox2.Controls.Add(Me.Label163)
        Me.GroupBox2.Controls.Add(Me.Label169)
        Me.GroupBox2.Controls.Add(Me.Label170)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(160, 55)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 154)
        Me.GroupBox2.TabIndex = 167
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Column 8 and 9 Output Control"
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(150, 57)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(27, 13)
        Me.Label162.TabIndex = 171
        Me.Label162.Text = "D83"
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(49, 57)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(27, 13)
        Me.Label163.TabIndex = 170
        Me.Label163.Text = "D82"
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(150, 37)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(51, 13)
        Me.Label169.TabIndex = 169
        Me.Label169.Text = "Column 9"
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(49, 37)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(51, 13)
        Me.Label170.TabIndex = 168
        Me.Label170.Text = "Column 8"
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(153, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(61, 33)
        Me.Button1.TabIndex = 167
        Me.Button1.Text = "On/Off"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(52, 79)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(61, 33)
        Me.Button2.TabIndex = 166
        Me.Button2.Text = "On/Off"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(30, 112)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(94, 13)
        Me.Label171.TabIndex = 166
        Me.Label171.Text = "TCA8418 Is Off"
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(33, 55)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(61, 33)
        Me.Button3.TabIndex = 165
        Me.Button3.Text = "On/Off"
        Me.Button3.UseVisualStyleBackColor = False
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(34, 57)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(145, 145)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 172
        Me.PictureBox2.TabStop = False
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(230, 57)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(145, 145)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 173
        Me.PictureBox3.TabStop = False
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(239, 228)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(27, 13)
        Me.Label160.TabIndex = 171
        Me.Label160.Text = "D83"
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(43, 228)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(27, 13)
        Me.Label159.TabIndex = 170
        Me.Label159.Text = "D82"
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(37, 43)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(145, 145)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(233, 43)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(145, 145)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(46, 228)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(59, 13)
        Me.Label173.TabIndex = 170
        Me.Label173.Text = "S81 Status"
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(242, 228)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(59, 13)
        Me.Label176.TabIndex = 171
        Me.Label176.Text = "S82 Status"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(954, 752)
        Me.Controls.Add(Me.TCA8418_TABCONTROL)
        Me.Controls.Add(Me.sb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Main"
        Me.Text = "CalteZa TCA8418 Evaluation Module"
        CType(Me.devAddrI2cWrite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Registers.ResumeLayout(False)
        Me.TabPage_Registers.PerformLayout()
        Me.GroupBox_I2C_Read.ResumeLayout(False)
        Me.GroupBox_I2C_Read.PerformLayout()
        Me.GroupBox_I2C_Write.ResumeLayout(False)
        Me.GroupBox_I2C_Write.PerformLayout()
        Me.GroupBox_Register.ResumeLayout(False)
        Me.GroupBox_Register.PerformLayout()
        Me.TabPage_Control.ResumeLayout(False)
        Me.TabPage_Control.PerformLayout()
        Me.GroupBox_Overflow.ResumeLayout(False)
        Me.GroupBox_Overflow.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TCA8418_TABCONTROL.ResumeLayout(False)
        Me.Tabpage_Display.ResumeLayout(False)
        Me.Tabpage_Display.PerformLayout()
        Me.GroupBox_Phone_Control.ResumeLayout(False)
        Me.GroupBox_Phone_Control.PerformLayout()
        Me.GroupBox_Keypad.ResumeLayout(False)
        Me.GroupBox_Key_History.ResumeLayout(False)
        Me.GroupBox_Key_History.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_GPIO.ResumeLayout(False)
        Me.TabPage_GPIO.PerformLayout()
        Me.GroupBox_GPI.ResumeLayout(False)
        Me.GroupBox_GPI.PerformLayout()
        Me.GroupBox_GPO.ResumeLayout(False)
        Me.GroupBox_GPO.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
