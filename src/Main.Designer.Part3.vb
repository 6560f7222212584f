Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.rega01.Size = New System.Drawing.Size(37, 20)
        Me.rega01.TabIndex = 234
        Me.rega01.Text = "0x00"
        Me.rega01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.regb01.Location = New System.Drawing.Point(270, 74)
        Me.regb01.Name = "regb01"
        Me.regb01.ReadOnly = True
        Me.regb01.Size = New System.Drawing.Size(65, 20)
        Me.regb01.TabIndex = 233
        Me.regb01.Text = "00000000"
        Me.regb01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rega00.Location = New System.Drawing.Point(210, 49)
        Me.rega00.Name = "rega00"
        Me.rega00.ReadOnly = True
        Me.rega00.Size = New System.Drawing.Size(37, 20)
        Me.rega00.TabIndex = 232
        Me.rega00.Text = "0x00"
        Me.rega00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.regb00.Location = New System.Drawing.Point(270, 49)
        Me.regb00.Name = "regb00"
        Me.regb00.ReadOnly = True
        Me.regb00.Size = New System.Drawing.Size(65, 20)
        Me.regb00.TabIndex = 231
        Me.regb00.Text = "00000000"
        Me.regb00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(440, 54)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(96, 13)
        Me.Label105.TabIndex = 222
        Me.Label105.Text = "GPIO_DAT_OUT2"
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(440, 626)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(53, 13)
        Me.Label106.TabIndex = 221
        Me.Label106.Text = "Reserved"
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(440, 602)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(72, 13)
        Me.Label107.TabIndex = 220
        Me.Label107.Text = "GPIO_PULL3"
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(440, 578)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(72, 13)
        Me.Label108.TabIndex = 219
        Me.Label108.Text = "GPIO_PULL2"
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(440, 554)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(72, 13)
        Me.Label109.TabIndex = 218
        Me.Label109.Text = "GPIO_PULL1"
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(440, 528)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(97, 13)
        Me.Label110.TabIndex = 217
        Me.Label110.Text = "DEBOUNCE_DIS3"
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(440, 504)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(97, 13)
        Me.Label111.TabIndex = 216
        Me.Label111.Text = "DEBOUNCE_DIS2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(440, 478)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(97, 13)
        Me.Label112.TabIndex = 215
        Me.Label112.Text = "DEBOUNCE_DIS1"
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(440, 453)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(88, 13)
        Me.Label113.TabIndex = 214
        Me.Label113.Text = "GPIO_INT_LVL3"
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(440, 428)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(88, 13)
        Me.Label114.TabIndex = 213
        Me.Label114.Text = "GPIO_INT_LVL2"
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(440, 404)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(88, 13)
        Me.Label115.TabIndex = 210
        Me.Label115.Text = "GPIO_INT_LVL1"
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(440, 378)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(64, 13)
        Me.Label116.TabIndex = 212
        Me.Label116.Text = "GPIO_DIR3"
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(440, 354)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(64, 13)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "GPIO_DIR2"
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(440, 328)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(64, 13)
        Me.Label118.TabIndex = 209
        Me.Label118.Text = "GPIO_DIR1"
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(440, 304)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(53, 13)
        Me.Label119.TabIndex = 208
        Me.Label119.Text = "GPI_EM3"
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(440, 278)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(53, 13)
        Me.Label120.TabIndex = 207
        Me.Label120.Text = "GPI_EM2"
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(440, 254)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(53, 13)
        Me.Label121.TabIndex = 206
        Me.Label121.Text = "GPI_EM1"
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(440, 228)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(59, 13)
        Me.Label122.TabIndex = 205
        Me.Label122.Text = "KP_GPIO3"
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(440, 204)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(59, 13)
        Me.Label123.TabIndex = 204
        Me.Label123.Text = "KP_GPIO2"
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(440, 178)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(59, 13)
        Me.Label124.TabIndex = 203
        Me.Label124.Text = "KP_GPIO1"
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(440, 154)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(84, 13)
        Me.Label125.TabIndex = 202
        Me.Label125.Text = "GPIO_INT_EN3"
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(440, 128)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(84, 13)
        Me.Label126.TabIndex = 201
        Me.Label126.Text = "GPIO_INT_EN2"
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(440, 104)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(84, 13)
        Me.Label127.TabIndex = 200
        Me.Label127.Text = "GPIO_INT_EN1"
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(440, 78)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(96, 13)
        Me.Label128.TabIndex = 199
        Me.Label128.Text = "GPIO_DAT_OUT3"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(90, 54)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 13)
        Me.Label31.TabIndex = 198
        Me.Label31.Text = "Reserved"
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(381, 602)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(26, 13)
        Me.Label95.TabIndex = 194
        Me.Label95.Text = "2Eh"
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(380, 626)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(25, 13)
        Me.Label94.TabIndex = 195
        Me.Label94.Text = "2Fh"
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(380, 28)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(46, 13)
        Me.Label104.TabIndex = 196
        Me.Label104.Text = "Register"
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(380, 528)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(26, 13)
        Me.Label78.TabIndex = 191
        Me.Label78.Text = "2Bh"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(30, 54)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(25, 13)
        Me.Label52.TabIndex = 197
        Me.Label52.Text = "00h"
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(380, 504)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 13)
        Me.Label80.TabIndex = 190
        Me.Label80.Text = "2Ah"
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(90, 626)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(96, 13)
        Me.Label103.TabIndex = 179
        Me.Label103.Text = "GPIO_DAT_OUT1"
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(380, 578)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(27, 13)
        Me.Label96.TabIndex = 192
        Me.Label96.Text = "2Dh"
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(380, 204)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(26, 13)
        Me.Label79.TabIndex = 177
        Me.Label79.Text = "1Eh"
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(90, 602)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(101, 13)
        Me.Label102.TabIndex = 178
        Me.Label102.Text = "GPIO_DAT_STAT3"
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(380, 554)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(26, 13)
        Me.Label77.TabIndex = 188
        Me.Label77.Text = "2Ch"
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(380, 228)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 178
        Me.Label81.Text = "1Fh"
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(90, 578)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(101, 13)
        Me.Label101.TabIndex = 177
        Me.Label101.Text = "GPIO_DAT_STAT2"
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(380, 478)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 13)
        Me.Label82.TabIndex = 189
        Me.Label82.Text = "29h"
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(90, 554)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(101, 13)
        Me.Label100.TabIndex = 176
        Me.Label100.Text = "GPIO_DAT_STAT1"
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(380, 254)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(25, 13)
        Me.Label83.TabIndex = 179
        Me.Label83.Text = "20h"
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(380, 454)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(25, 13)
        Me.Label84.TabIndex = 187
        Me.Label84.Text = "28h"
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(90, 528)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(97, 13)
        Me.Label99.TabIndex = 175
        Me.Label99.Text = "GPIO_INT_STAT3"
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(380, 278)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(25, 13)
        Me.Label85.TabIndex = 180
        Me.Label85.Text = "21h"
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(90, 504)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(97, 13)
        Me.Label98.TabIndex = 174
        Me.Label98.Text = "GPIO_INT_STAT2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(380, 428)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(25, 13)
        Me.Label86.TabIndex = 186
        Me.Label86.Text = "27h"
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(90, 478)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(97, 13)
        Me.Label97.TabIndex = 173
        Me.Label97.Text = "GPIO_INT_STAT1"
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(380, 304)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(25, 13)
        Me.Label87.TabIndex = 181
        Me.Label87.Text = "22h"
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(90, 454)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(47, 13)
        Me.Label93.TabIndex = 172
        Me.Label93.Text = "Unlock2"
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(380, 404)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(25, 13)
        Me.Label88.TabIndex = 185
        Me.Label88.Text = "26h"
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(380, 328)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(25, 13)
        Me.Label89.TabIndex = 182
        Me.Label89.Text = "23h"
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(90, 428)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(47, 13)
        Me.Label92.TabIndex = 171
        Me.Label92.Text = "Unlock1"
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(380, 378)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(25, 13)
        Me.Label90.TabIndex = 184
        Me.Label90.Text = "25h"
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(90, 28)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 13)
        Me.Label61.TabIndex = 161
        Me.Label61.Text = "Function"
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(380, 354)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(25, 13)
        Me.Label91.TabIndex = 183
        Me.Label91.Text = "24h"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(30, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Register"
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(380, 178)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(27, 13)
        Me.Label62.TabIndex = 173
        Me.Label62.Text = "1Dh"
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(380, 154)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(26, 13)
        Me.Label63.TabIndex = 176
        Me.Label63.Text = "1Ch"
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(90, 404)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 13)
        Me.Label59.TabIndex = 140
        Me.Label59.Text = "KP_LCK_TIMER"
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(380, 104)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(26, 13)
        Me.Label65.TabIndex = 174
        Me.Label65.Text = "1Ah"
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(90, 378)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(81, 13)
        Me.Label57.TabIndex = 160
        Me.Label57.Text = "KEY_EVENT_J"
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(380, 128)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(26, 13)
        Me.Label64.TabIndex = 175
        Me.Label64.Text = "1Bh"
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(380, 78)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(25, 13)
        Me.Label66.TabIndex = 172
        Me.Label66.Text = "19h"
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(30, 404)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(26, 13)
        Me.Label60.TabIndex = 131
        Me.Label60.Text = "0Eh"
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(380, 54)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(25, 13)
        Me.Label67.TabIndex = 171
        Me.Label67.Text = "18h"
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(30, 626)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(25, 13)
        Me.Label68.TabIndex = 170
        Me.Label68.Text = "17h"
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(30, 428)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(25, 13)
        Me.Label76.TabIndex = 162
        Me.Label76.Text = "0Fh"
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(30, 378)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 13)
        Me.Label58.TabIndex = 151
        Me.Label58.Text = "0Dh"
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(30, 454)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(25, 13)
        Me.Label75.TabIndex = 163
        Me.Label75.Text = "10h"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(90, 354)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 13)
        Me.Label55.TabIndex = 150
        Me.Label55.Text = "KEY_EVENT_I"
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(30, 478)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(25, 13)
        Me.Label74.TabIndex = 164
        Me.Label74.Text = "11h"
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(30, 504)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(25, 13)
        Me.Label73.TabIndex = 165
        Me.Label73.Text = "12h"
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(30, 528)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(25, 13)
        Me.Label72.TabIndex = 166
        Me.Label72.Text = "13h"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(30, 554)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(25, 13)
        Me.Label71.TabIndex = 167
        Me.Label71.Text = "14h"
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(30, 602)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(25, 13)
        Me.Label69.TabIndex = 169
        Me.Label69.Text = "16h"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(30, 354)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(26, 13)
        Me.Label56.TabIndex = 141
        Me.Label56.Text = "0Ch"
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(30, 578)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(25, 13)
        Me.Label70.TabIndex = 168
        Me.Label70.Text = "15h"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(90, 328)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 13)
        Me.Label53.TabIndex = 140
        Me.Label53.Text = "KEY_EVENT_H"
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(30, 328)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(26, 13)
        Me.Label54.TabIndex = 131
        Me.Label54.Text = "0Bh"
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(90, 304)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(84, 13)
        Me.Label41.TabIndex = 130
        Me.Label41.Text = "KEY_EVENT_G"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(30, 304)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(26, 13)
        Me.Label43.TabIndex = 121
        Me.Label43.Text = "0Ah"
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(90, 278)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(82, 13)
        Me.Label42.TabIndex = 120
        Me.Label42.Text = "KEY_EVENT_F"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(90, 254)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(83, 13)
        Me.Label44.TabIndex = 119
        Me.Label44.Text = "KEY_EVENT_E"
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(90, 228)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(84, 13)
        Me.Label45.TabIndex = 118
        Me.Label45.Text = "KEY_EVENT_D"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(90, 204)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(83, 13)
        Me.Label46.TabIndex = 117
        Me.Label46.Text = "KEY_EVENT_C"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(90, 178)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(83, 13)
        Me.Label47.TabIndex = 116
        Me.Label47.Text = "KEY_EVENT_B"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(90, 154)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(83, 13)
        Me.Label48.TabIndex = 115
        Me.Label48.Text = "KEY_EVENT_A"
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(90, 128)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(74, 13)
        Me.Label49.TabIndex = 114
        Me.Label49.Text = "KEY_LCK_EC"
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(90, 104)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(59, 13)
        Me.Label50.TabIndex = 113
        Me.Label50.Text = "INT_STAT"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(90, 78)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 13)
        Me.Label51.TabIndex = 112
        Me.Label51.Text = "CFG"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(30, 278)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 13)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "09h"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(30, 254)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(25, 13)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "08h"
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(30, 228)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 13)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "07h"
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(30, 204)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "06h"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(30, 178)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "05h"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(30, 154)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "04h"
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(30, 128)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(25, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "03h"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(30, 104)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(25, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "02h"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(30, 78)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "01h"
        '
        'TabPage_Control
        '
        Me.TabPage_Control.AutoScroll = True
        Me.TabPage_Control.Controls.Add(Me.TCA8418_Switch2)
        Me.TabPage_Control.Controls.Add(Me.TCA8418_On_State2)
        Me.TabPage_Control.Controls.Add(Me.GroupBox_Overflow)
        Me.TabPage_Control.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Control.Name = "TabPage_Control"
        Me.TabPage_Control.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Control.Size = New System.Drawing.Size(939, 687)
        Me.TabPage_Control.TabIndex = 0
        Me.TabPage_Control.Text = "Overflow Mode"
        Me.TabPage_Control.UseVisualStyleBackColor = True
        '
        'TCA8418_Switch2
        '
        Me.TCA8418_Switch2.BackColor = System.Drawing.SystemColors.Control
        Me.TCA8418_Switch2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCA8418_Switch2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_Switch2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TCA8418_Switch2.Location = New System.Drawing.Point(21, 38)
        Me.TCA8418_Switch2.Name = "TCA8418_Switch2"
        Me.TCA8418_Switch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCA8418_Switch2.Size = New System.Drawing.Size(61, 33)
        Me.TCA8418_Switch2.TabIndex = 164
        Me.TCA8418_Switch2.Text = "On/Off"
        Me.TCA8418_Switch2.UseVisualStyleBackColor = False
        '
        'TCA8418_On_State2
        '
        Me.TCA8418_On_State2.AutoSize = True
        Me.TCA8418_On_State2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_On_State2.Location = New System.Drawing.Point(18, 90)
        Me.TCA8418_On_State2.Name = "TCA8418_On_State2"
        Me.TCA8418_On_State2.Size = New System.Drawing.Size(94, 13)
        Me.TCA8418_On_State2.TabIndex = 165
        Me.TCA8418_On_State2.Text = "TCA8418 Is Off"
        '
        'GroupBox_Overflow
        '
        Me.GroupBox_Overflow.Controls.Add(Me.Label164)
        Me.GroupBox_Overflow.Controls.Add(Me.Label168)
        Me.GroupBox_Overflow.Controls.Add(Me.GroupBox1)
        Me.GroupBox_Overflow.Controls.Add(Me.Overflow_Clear)
        Me.GroupBox_Overflow.Controls.Add(Me.Overflow_Control)
        Me.GroupBox_Overflow.Controls.Add(Me.Overflow_Read)
        Me.GroupBox_Overflow.Controls.Add(Me.Label165)
        Me.GroupBox_Overflow.Controls.Add(Me.Label167)
        Me.GroupBox_Overflow.Controls.Add(Me.Overflow_Status)
        Me.GroupBox_Overflow.Controls.Add(Me.Label166)
        Me.GroupBox_Overflow.Location = New System.Drawing.Point(122, 38)
        Me.GroupBox_Overflow.Name = "GroupBox_Overflow"
        Me.GroupBox_Overflow.Size = New System.Drawing.Size(405, 578)
        Me.GroupBox_Overflow.TabIndex = 162
        Me.GroupBox_Overflow.TabStop = False
        Me.GroupBox_Overflow.Text = "Overflow Mode"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(16, 25)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(206, 13)
        Me.Label164.TabIndex = 154
        Me.Label164.Text = "Evaluating Overflow Mode (Register 0x01)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(19, 501)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(99, 13)
        Me.Label168.TabIndex = 161
        Me.Label168.Text = "4. Clear Key History"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label145)
        Me.GroupBox1.Controls.Add(Me.Label146)
        Me.GroupBox1.Controls.Add(Me.Label147)
        Me.GroupBox1.Controls.Add(Me.Label148)
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.Label150)
        Me.GroupBox1.Controls.Add(Me.Label151)
        Me.GroupBox1.Controls.Add(Me.Label152)
        Me.GroupBox1.Controls.Add(Me.Label153)
        Me.GroupBox1.Controls.Add(Me.Button_State2_10)
        Me.GroupBox1.Controls.Add(Me.Button_State2_9)
        Me.GroupBox1.Controls.Add(Me.Button_State2_8)
        Me.GroupBox1.Controls.Add(Me.Button_State2_7)
        Me.GroupBox1.Controls.Add(Me.Button_State2_6)
        Me.GroupBox1.Controls.Add(Me.Button_State2_5)
        Me.GroupBox1.Controls.Add(Me.Button_State2_4)
        Me.GroupBox1.Controls.Add(Me.Button_State2_3)
        Me.GroupBox1.Controls.Add(Me.Button_State2_2)
        Me.GroupBox1.Controls.Add(Me.Button_State2_1)
        Me.GroupBox1.Location = New System.Drawing.Point(46, 235)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 250)
        Me.GroupBox1.TabIndex = 152
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Key History"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 224)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 13)
        Me.Label14.TabIndex = 167
        Me.Label14.Text = "10"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(14, 202)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(14, 13)
        Me.Label145.TabIndex = 166
        Me.Label145.Text = "9"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(14, 180)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(14, 13)
        Me.Label146.TabIndex = 165
        Me.Label146.Text = "8"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(14, 158)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(14, 13)
        Me.Label147.TabIndex = 164
        Me.Label147.Text = "7"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(14, 136)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(14, 13)
        Me.Label148.TabIndex = 163
        Me.Label148.Text = "6"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(14, 114)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(14, 13)
        Me.Label149.TabIndex = 162
        Me.Label149.Text = "5"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(14, 92)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(14, 13)
        Me.Label150.TabIndex = 161
        Me.Label150.Text = "4"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(14, 70)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(14, 13)
        Me.Label151.TabIndex = 160
        Me.Label151.Text = "3"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(14, 48)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(14, 13)
        Me.Label152.TabIndex = 159
        Me.Label152.Text = "2"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(13, 26)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(14, 13)
        Me.Label153.TabIndex = 158
        Me.Label153.Text = "1"
        '
        'Button_State2_10
        '
        Me.Button_State2_10.AutoSize = True
        Me.Button_State2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_10.Location = New System.Drawing.Point(30, 224)
        Me.Button_State2_10.Name = "Button_State2_10"
        Me.Button_State2_10.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_10.TabIndex = 156
        Me.Button_State2_10.Text = "No key was pressed or released"
        '
        'Button_State2_9
        '
        Me.Button_State2_9.AutoSize = True
        Me.Button_State2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_9.Location = New System.Drawing.Point(30, 202)
        Me.Button_State2_9.Name = "Button_State2_9"
        Me.Button_State2_9.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_9.TabIndex = 155
        Me.Button_State2_9.Text = "No key was pressed or released"
        '
        'Button_State2_8
        '
        Me.Button_State2_8.AutoSize = True
        Me.Button_State2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_8.Location = New System.Drawing.Point(30, 180)
        Me.Button_State2_8.Name = "Button_State2_8"
        Me.Button_State2_8.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_8.TabIndex = 154
        Me.Button_State2_8.Text = "No key was pressed or released"
        '
        'Button_State2_7
        '
        Me.Button_State2_7.AutoSize = True
        Me.Button_State2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_7.Location = New System.Drawing.Point(30, 158)
        Me.Button_State2_7.Name = "Button_State2_7"
        Me.Button_State2_7.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_7.TabIndex = 153
        Me.Button_State2_7.Text = "No key was pressed or released"
        '
        'Button_State2_6
        '
        Me.Button_State2_6.AutoSize = True
        Me.Button_State2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_6.Location = New System.Drawing.Point(30, 136)
        Me.Button_State2_6.Name = "Button_State2_6"
        Me.Button_State2_6.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_6.TabIndex = 152
        Me.Button_State2_6.Text = "No key was pressed or released"
        '
        'Button_State2_5
        '
        Me.Button_State2_5.AutoSize = True
        Me.Button_State2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_5.Location = New System.Drawing.Point(30, 114)
        Me.Button_State2_5.Name = "Button_State2_5"
        Me.Button_State2_5.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_5.TabIndex = 151
        Me.Button_State2_5.Text = "No key was pressed or released"
        '
        'Button_State2_4
        '
        Me.Button_State2_4.AutoSize = True
        Me.Button_State2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_4.Location = New System.Drawing.Point(30, 92)
        Me.Button_State2_4.Name = "Button_State2_4"
        Me.Button_State2_4.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_4.TabIndex = 150
        Me.Button_State2_4.Text = "No key was pressed or released"
        '
        'Button_State2_3
        '
        Me.Button_State2_3.AutoSize = True
        Me.Button_State2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_3.Location = New System.Drawing.Point(30, 70)
        Me.Button_State2_3.Name = "Button_State2_3"
        Me.Button_State2_3.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_3.TabIndex = 149
        Me.Button_State2_3.Text = "No key was pressed or released"
        '
        'Button_State2_2
        '
        Me.Button_State2_2.AutoSize = True
        Me.Button_State2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_2.Location = New System.Drawing.Point(30, 48)
        Me.Button_State2_2.Name = "Button_State2_2"
        Me.Button_State2_2.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_2.TabIndex = 148
        Me.Button_State2_2.Text = "No key was pressed or released"
        '
        'Button_State2_1
        '
        Me.Button_State2_1.AutoSize = True
        Me.Button_State2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_State2_1.Location = New System.Drawing.Point(30, 26)
        Me.Button_State2_1.Name = "Button_State2_1"
        Me.Button_State2_1.Size = New System.Drawing.Size(188, 13)
        Me.Button_State2_1.TabIndex = 147
        Me.Button_State2_1.Text = "No key was pressed or released"
        '
        'Overflow_Clear
        '
        Me.Overflow_Clear.BackColor = System.Drawing.SystemColors.Control
        Me.Overflow_Clear.Cursor = System.Windows.Forms.Cursors.Default
        Me.Overflow_Clear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Overflow_Clear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Overflow_Clear.Location = New System.Drawing.Point(46, 532)
        Me.Overflow_Clear.Name = "Overflow_Clear"
        Me.Overflow_Clear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Overflow_Clear.Size = New System.Drawing.Size(122, 33)
        Me.Overflow_Clear.TabIndex = 160
        Me.Overflow_Clear.Text = "Clear Keys"
        Me.Overflow_Clear.UseVisualStyleBackColor = False
        '
        'Overflow_Control
        '
        Me.Overflow_Control.BackColor = System.Drawing.SystemColors.Control
        Me.Overflow_Control.Cursor = System.Windows.Forms.Cursors.Default
        Me.Overflow_Control.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Overflow_Control.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Overflow_Control.Location = New System.Drawing.Point(46, 79)
        Me.Overflow_Control.Name = "Overflow_Control"
        Me.Overflow_Control.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Overflow_Control.Size = New System.Drawing.Size(122, 33)
        Me.Overflow_Control.TabIndex = 153
        Me.Overflow_Control.Text = "Overflow On/Off"
        Me.Overflow_Control.UseVisualStyleBackColor = False
        '
        'Overflow_Read
        '
        Me.Overflow_Read.BackColor = System.Drawing.SystemColors.Control
        Me.Overflow_Read.Cursor = System.Windows.Forms.Cursors.Default
        Me.Overflow_Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Overflow_Read.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Overflow_Read.Location = New System.Drawing.Point(46, 187)
        Me.Overflow_Read.Name = "Overflow_Read"
        Me.Overflow_Read.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Overflow_Read.Size = New System.Drawing.Size(122, 33)
        Me.Overflow_Read.TabIndex = 159
        Me.Overflow_Read.Text = "Read Keys"
        Me.Overflow_Read.UseVisualStyleBackColor = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(19, 52)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(300, 13)
        Me.Label165.TabIndex = 155
        Me.Label165.Text = "1. Set Overflow Mode On or Off by Pressing the Button Below:"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(19, 158)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(380, 13)
        Me.Label167.TabIndex = 158
        Me.Label167.Text = "3. Read the Key History by Pressing the Button Below and Observe Key History"
        '
        'Overflow_Status
        '
        Me.Overflow_Status.AutoSize = True
        Me.Overflow_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Overflow_Status.Location = New System.Drawing.Point(187, 89)
        Me.Overflow_Status.Name = "Overflow_Status"
        Me.Overflow_Status.Size = New System.Drawing.Size(155, 13)
        Me.Overflow_Status.TabIndex = 156
        Me.Overflow_Status.Text = "Overflow Mode Is Now On"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(19, 126)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(110, 13)
        Me.Label166.TabIndex = 157
        Me.Label166.Text = "2. Start Pressing Keys"
        '
        'TCA8418_TABCONTROL
        '
        Me.TCA8418_TABCONTROL.Controls.Add(Me.Tabpage_Display)
        Me.TCA8418_TABCONTROL.Controls.Add(Me.TabPage_Control)
        Me.TCA8418_TABCONTROL.Controls.Add(Me.TabPage_GPIO)
        Me.TCA8418_TABCONTROL.Controls.Add(Me.TabPage_Registers)
        Me.TCA8418_TABCONTROL.Location = New System.Drawing.Point(7, 8)
        Me.TCA8418_TABCONTROL.Name = "TCA8418_TABCONTROL"
        Me.TCA8418_TABCONTROL.SelectedIndex = 0
        Me.TCA8418_TABCONTROL.Size = New System.Drawing.Size(947, 713)
        Me.TCA8418_TABCONTROL.TabIndex = 28
        '
        'Tabpage_Display
        '
        Me.Tabpage_Display.Controls.Add(Me.Label172)
    End Sub
End Class
