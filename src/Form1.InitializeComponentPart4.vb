Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	'注 : 次のプロシージャは 'Windows フォーム デザイナで必要です。
	'     変更するには、Windows フォーム デザイナを使用してください。
	'     コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Label72.BackColor = System.Drawing.SystemColors.Control
		Label72.Cursor = System.Windows.Forms.Cursors.Default
		Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Label72.Location = New System.Drawing.Point(352, 168)
		Label72.Name = "Label72"
		Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label72.Size = New System.Drawing.Size(17, 17)
		Label72.TabIndex = 232
		Label72.Text = " 8."
		Label71.BackColor = System.Drawing.SystemColors.Control
		Label71.Cursor = System.Windows.Forms.Cursors.Default
		Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Label71.Location = New System.Drawing.Point(352, 152)
		Label71.Name = "Label71"
		Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label71.Size = New System.Drawing.Size(17, 17)
		Label71.TabIndex = 231
		Label71.Text = " 7."
		Label70.BackColor = System.Drawing.SystemColors.Control
		Label70.Cursor = System.Windows.Forms.Cursors.Default
		Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Label70.Location = New System.Drawing.Point(352, 136)
		Label70.Name = "Label70"
		Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label70.Size = New System.Drawing.Size(17, 17)
		Label70.TabIndex = 230
		Label70.Text = " 6."
		Label69.BackColor = System.Drawing.SystemColors.Control
		Label69.Cursor = System.Windows.Forms.Cursors.Default
		Label69.ForeColor = System.Drawing.SystemColors.ControlText
		Label69.Location = New System.Drawing.Point(352, 120)
		Label69.Name = "Label69"
		Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label69.Size = New System.Drawing.Size(17, 17)
		Label69.TabIndex = 229
		Label69.Text = " 5."
		Label68.BackColor = System.Drawing.SystemColors.Control
		Label68.Cursor = System.Windows.Forms.Cursors.Default
		Label68.ForeColor = System.Drawing.SystemColors.ControlText
		Label68.Location = New System.Drawing.Point(352, 104)
		Label68.Name = "Label68"
		Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label68.Size = New System.Drawing.Size(17, 17)
		Label68.TabIndex = 228
		Label68.Text = " 4."
		Label67.BackColor = System.Drawing.SystemColors.Control
		Label67.Cursor = System.Windows.Forms.Cursors.Default
		Label67.ForeColor = System.Drawing.SystemColors.ControlText
		Label67.Location = New System.Drawing.Point(352, 88)
		Label67.Name = "Label67"
		Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label67.Size = New System.Drawing.Size(17, 17)
		Label67.TabIndex = 227
		Label67.Text = " 3."
		Label18.BackColor = System.Drawing.SystemColors.Control
		Label18.Cursor = System.Windows.Forms.Cursors.Default
		Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Label18.Location = New System.Drawing.Point(352, 72)
		Label18.Name = "Label18"
		Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label18.Size = New System.Drawing.Size(17, 17)
		Label18.TabIndex = 226
		Label18.Text = " 2."
		Label15.BackColor = System.Drawing.SystemColors.Control
		Label15.Cursor = System.Windows.Forms.Cursors.Default
		Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Label15.Location = New System.Drawing.Point(352, 56)
		Label15.Name = "Label15"
		Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label15.Size = New System.Drawing.Size(17, 17)
		Label15.TabIndex = 225
		Label15.Text = " 1."
		Label66.BackColor = System.Drawing.SystemColors.Control
		Label66.Cursor = System.Windows.Forms.Cursors.Default
		Label66.ForeColor = System.Drawing.SystemColors.ControlText
		Label66.Location = New System.Drawing.Point(240, 680)
		Label66.Name = "Label66"
		Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label66.Size = New System.Drawing.Size(17, 17)
		Label66.TabIndex = 73
		Label66.Text = "40."
		Label65.BackColor = System.Drawing.SystemColors.Control
		Label65.Cursor = System.Windows.Forms.Cursors.Default
		Label65.ForeColor = System.Drawing.SystemColors.ControlText
		Label65.Location = New System.Drawing.Point(240, 664)
		Label65.Name = "Label65"
		Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label65.Size = New System.Drawing.Size(17, 17)
		Label65.TabIndex = 223
		Label65.Text = "39."
		Label64.BackColor = System.Drawing.SystemColors.Control
		Label64.Cursor = System.Windows.Forms.Cursors.Default
		Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Label64.Location = New System.Drawing.Point(240, 648)
		Label64.Name = "Label64"
		Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label64.Size = New System.Drawing.Size(17, 17)
		Label64.TabIndex = 222
		Label64.Text = "38."
		Label63.BackColor = System.Drawing.SystemColors.Control
		Label63.Cursor = System.Windows.Forms.Cursors.Default
		Label63.ForeColor = System.Drawing.SystemColors.ControlText
		Label63.Location = New System.Drawing.Point(240, 632)
		Label63.Name = "Label63"
		Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label63.Size = New System.Drawing.Size(17, 17)
		Label63.TabIndex = 221
		Label63.Text = "37."
		Label62.BackColor = System.Drawing.SystemColors.Control
		Label62.Cursor = System.Windows.Forms.Cursors.Default
		Label62.ForeColor = System.Drawing.SystemColors.ControlText
		Label62.Location = New System.Drawing.Point(240, 616)
		Label62.Name = "Label62"
		Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label62.Size = New System.Drawing.Size(17, 17)
		Label62.TabIndex = 220
		Label62.Text = "36."
		Label61.BackColor = System.Drawing.SystemColors.Control
		Label61.Cursor = System.Windows.Forms.Cursors.Default
		Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Label61.Location = New System.Drawing.Point(240, 600)
		Label61.Name = "Label61"
		Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label61.Size = New System.Drawing.Size(17, 17)
		Label61.TabIndex = 219
		Label61.Text = "35."
		Label60.BackColor = System.Drawing.SystemColors.Control
		Label60.Cursor = System.Windows.Forms.Cursors.Default
		Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Label60.Location = New System.Drawing.Point(240, 584)
		Label60.Name = "Label60"
		Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label60.Size = New System.Drawing.Size(17, 17)
		Label60.TabIndex = 218
		Label60.Text = "34."
		Label59.BackColor = System.Drawing.SystemColors.Control
		Label59.Cursor = System.Windows.Forms.Cursors.Default
		Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Label59.Location = New System.Drawing.Point(240, 568)
		Label59.Name = "Label59"
		Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label59.Size = New System.Drawing.Size(17, 25)
		Label59.TabIndex = 217
		Label59.Text = "33."
		Label58.BackColor = System.Drawing.SystemColors.Control
		Label58.Cursor = System.Windows.Forms.Cursors.Default
		Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Label58.Location = New System.Drawing.Point(240, 552)
		Label58.Name = "Label58"
		Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label58.Size = New System.Drawing.Size(17, 17)
		Label58.TabIndex = 216
		Label58.Text = "32."
		Label57.BackColor = System.Drawing.SystemColors.Control
		Label57.Cursor = System.Windows.Forms.Cursors.Default
		Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Label57.Location = New System.Drawing.Point(240, 536)
		Label57.Name = "Label57"
		Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label57.Size = New System.Drawing.Size(17, 17)
		Label57.TabIndex = 215
		Label57.Text = "31."
		Label20.BackColor = System.Drawing.SystemColors.Control
		Label20.Cursor = System.Windows.Forms.Cursors.Default
		Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Label20.Location = New System.Drawing.Point(211, 55)
		Label20.Name = "Label20"
		Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label20.Size = New System.Drawing.Size(17, 80)
		Label20.TabIndex = 214
		Label20.Text = "光の進行方向"
		Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Label35.Cursor = System.Windows.Forms.Cursors.Default
		Label35.ForeColor = System.Drawing.Color.White
		Label35.Location = New System.Drawing.Point(104, 480)
		Label35.Name = "Label35"
		Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label35.Size = New System.Drawing.Size(57, 17)
		Label35.TabIndex = 212
		Label35.Text = "Label35"
		Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Label100.Cursor = System.Windows.Forms.Cursors.Default
		Label100.ForeColor = System.Drawing.Color.White
		Label100.Location = New System.Drawing.Point(0, 56)
		Label100.Name = "Label100"
		Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label100.Size = New System.Drawing.Size(65, 17)
		Label100.TabIndex = 210
		Label100.Text = "COAT-0"
		Label100.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label14.BackColor = System.Drawing.Color.Goldenrod
		Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label14.Cursor = System.Windows.Forms.Cursors.Default
		Label14.ForeColor = System.Drawing.Color.Brown
		Label14.Location = New System.Drawing.Point(240, 32)
		Label14.Name = "Label14"
		Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label14.Size = New System.Drawing.Size(81, 17)
		Label14.TabIndex = 208
		Label14.Text = "屈折率(実部)"
		Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label10.BackColor = System.Drawing.Color.Goldenrod
		Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label10.Cursor = System.Windows.Forms.Cursors.Default
		Label10.ForeColor = System.Drawing.Color.Brown
		Label10.Location = New System.Drawing.Point(48, 208)
		Label10.Name = "Label10"
		Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label10.Size = New System.Drawing.Size(113, 17)
		Label10.TabIndex = 207
		Label10.Text = "繰返部分の設定"
		Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label22.BackColor = System.Drawing.SystemColors.Control
		Label22.Cursor = System.Windows.Forms.Cursors.Default
		Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Label22.Location = New System.Drawing.Point(32, 384)
		Label22.Name = "Label22"
		Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label22.Size = New System.Drawing.Size(81, 17)
		Label22.TabIndex = 205
		Label22.Text = "縦軸最小値 ="
		Label56.BackColor = System.Drawing.SystemColors.Control
		Label56.Cursor = System.Windows.Forms.Cursors.Default
		Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Label56.Location = New System.Drawing.Point(240, 520)
		Label56.Name = "Label56"
		Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label56.Size = New System.Drawing.Size(17, 17)
		Label56.TabIndex = 165
		Label56.Text = "30."
		Label55.BackColor = System.Drawing.SystemColors.Control
		Label55.Cursor = System.Windows.Forms.Cursors.Default
		Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Label55.Location = New System.Drawing.Point(240, 504)
		Label55.Name = "Label55"
		Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label55.Size = New System.Drawing.Size(17, 17)
		Label55.TabIndex = 164
		Label55.Text = "29."
		Label54.BackColor = System.Drawing.SystemColors.Control
		Label54.Cursor = System.Windows.Forms.Cursors.Default
		Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Label54.Location = New System.Drawing.Point(240, 488)
		Label54.Name = "Label54"
		Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label54.Size = New System.Drawing.Size(17, 17)
		Label54.TabIndex = 163
		Label54.Text = "28."
		Label53.BackColor = System.Drawing.SystemColors.Control
		Label53.Cursor = System.Windows.Forms.Cursors.Default
		Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Label53.Location = New System.Drawing.Point(240, 472)
		Label53.Name = "Label53"
		Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label53.Size = New System.Drawing.Size(17, 17)
		Label53.TabIndex = 162
		Label53.Text = "27."
		Label52.BackColor = System.Drawing.SystemColors.Control
		Label52.Cursor = System.Windows.Forms.Cursors.Default
		Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Label52.Location = New System.Drawing.Point(240, 456)
		Label52.Name = "Label52"
		Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label52.Size = New System.Drawing.Size(17, 17)
		Label52.TabIndex = 161
		Label52.Text = "26."
		Label51.BackColor = System.Drawing.SystemColors.Control
		Label51.Cursor = System.Windows.Forms.Cursors.Default
		Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Label51.Location = New System.Drawing.Point(240, 440)
		Label51.Name = "Label51"
		Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label51.Size = New System.Drawing.Size(17, 17)
		Label51.TabIndex = 160
		Label51.Text = "25."
		Label50.BackColor = System.Drawing.SystemColors.Control
		Label50.Cursor = System.Windows.Forms.Cursors.Default
		Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Label50.Location = New System.Drawing.Point(240, 424)
		Label50.Name = "Label50"
		Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label50.Size = New System.Drawing.Size(17, 17)
		Label50.TabIndex = 159
		Label50.Text = "24."
		Label49.BackColor = System.Drawing.SystemColors.Control
		Label49.Cursor = System.Windows.Forms.Cursors.Default
		Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Label49.Location = New System.Drawing.Point(240, 408)
		Label49.Name = "Label49"
		Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label49.Size = New System.Drawing.Size(17, 17)
		Label49.TabIndex = 158
		Label49.Text = "23."
		Label48.BackColor = System.Drawing.SystemColors.Control
		Label48.Cursor = System.Windows.Forms.Cursors.Default
		Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Label48.Location = New System.Drawing.Point(240, 392)
		Label48.Name = "Label48"
		Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label48.Size = New System.Drawing.Size(17, 17)
		Label48.TabIndex = 157
		Label48.Text = "22."
		Label47.BackColor = System.Drawing.SystemColors.Control
		Label47.Cursor = System.Windows.Forms.Cursors.Default
		Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Label47.Location = New System.Drawing.Point(240, 376)
		Label47.Name = "Label47"
		Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label47.Size = New System.Drawing.Size(17, 17)
		Label47.TabIndex = 156
		Label47.Text = "21."
		Label46.BackColor = System.Drawing.SystemColors.Control
		Label46.Cursor = System.Windows.Forms.Cursors.Default
		Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Label46.Location = New System.Drawing.Point(240, 360)
		Label46.Name = "Label46"
		Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label46.Size = New System.Drawing.Size(17, 17)
		Label46.TabIndex = 155
		Label46.Text = "20."
		Label45.BackColor = System.Drawing.SystemColors.Control
		Label45.Cursor = System.Windows.Forms.Cursors.Default
		Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Label45.Location = New System.Drawing.Point(240, 344)
		Label45.Name = "Label45"
		Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label45.Size = New System.Drawing.Size(17, 17)
		Label45.TabIndex = 154
		Label45.Text = "19."
		Label44.BackColor = System.Drawing.SystemColors.Control
		Label44.Cursor = System.Windows.Forms.Cursors.Default
		Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Label44.Location = New System.Drawing.Point(240, 328)
		Label44.Name = "Label44"
		Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label44.Size = New System.Drawing.Size(17, 17)
		Label44.TabIndex = 153
		Label44.Text = "18."
		Label43.BackColor = System.Drawing.SystemColors.Control
		Label43.Cursor = System.Windows.Forms.Cursors.Default
		Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Label43.Location = New System.Drawing.Point(240, 312)
		Label43.Name = "Label43"
		Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label43.Size = New System.Drawing.Size(17, 17)
		Label43.TabIndex = 152
		Label43.Text = "17."
		Label42.BackColor = System.Drawing.SystemColors.Control
		Label42.Cursor = System.Windows.Forms.Cursors.Default
		Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Label42.Location = New System.Drawing.Point(240, 296)
		Label42.Name = "Label42"
		Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label42.Size = New System.Drawing.Size(17, 17)
		Label42.TabIndex = 151
		Label42.Text = "16."
		Label41.BackColor = System.Drawing.SystemColors.Control
		Label41.Cursor = System.Windows.Forms.Cursors.Default
		Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Label41.Location = New System.Drawing.Point(240, 280)
		Label41.Name = "Label41"
		Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label41.Size = New System.Drawing.Size(17, 17)
		Label41.TabIndex = 150
		Label41.Text = "15."
		Label40.BackColor = System.Drawing.SystemColors.Control
		Label40.Cursor = System.Windows.Forms.Cursors.Default
		Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Label40.Location = New System.Drawing.Point(240, 264)
		Label40.Name = "Label40"
		Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label40.Size = New System.Drawing.Size(17, 17)
		Label40.TabIndex = 149
		Label40.Text = "14."
		Label39.BackColor = System.Drawing.SystemColors.Control
		Label39.Cursor = System.Windows.Forms.Cursors.Default
		Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Label39.Location = New System.Drawing.Point(240, 248)
		Label39.Name = "Label39"
		Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label39.Size = New System.Drawing.Size(17, 17)
		Label39.TabIndex = 148
		Label39.Text = "13."
		Label38.BackColor = System.Drawing.SystemColors.Control
		Label38.Cursor = System.Windows.Forms.Cursors.Default
		Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Label38.Location = New System.Drawing.Point(240, 232)
		Label38.Name = "Label38"
		Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label38.Size = New System.Drawing.Size(17, 17)
		Label38.TabIndex = 147
		Label38.Text = "12."
		Label37.BackColor = System.Drawing.SystemColors.Control
		Label37.Cursor = System.Windows.Forms.Cursors.Default
		Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Label37.Location = New System.Drawing.Point(240, 216)
		Label37.Name = "Label37"
		Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label37.Size = New System.Drawing.Size(17, 17)
		Label37.TabIndex = 146
		Label37.Text = "11."
		Label36.BackColor = System.Drawing.SystemColors.Control
		Label36.Cursor = System.Windows.Forms.Cursors.Default
		Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Label36.Location = New System.Drawing.Point(240, 200)
		Label36.Name = "Label36"
		Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label36.Size = New System.Drawing.Size(17, 17)
		Label36.TabIndex = 145
		Label36.Text = "10."
		Label135.BackColor = System.Drawing.SystemColors.Control
		Label135.Cursor = System.Windows.Forms.Cursors.Default
		Label135.ForeColor = System.Drawing.SystemColors.ControlText
		Label135.Location = New System.Drawing.Point(240, 184)
		Label135.Name = "Label135"
		Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label135.Size = New System.Drawing.Size(17, 17)
		Label135.TabIndex = 144
		Label135.Text = " 9."
		Label34.BackColor = System.Drawing.SystemColors.Control
		Label34.Cursor = System.Windows.Forms.Cursors.Default
		Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Label34.Location = New System.Drawing.Point(240, 168)
		Label34.Name = "Label34"
		Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label34.Size = New System.Drawing.Size(17, 17)
		Label34.TabIndex = 143
		Label34.Text = " 8."
		Label33.BackColor = System.Drawing.SystemColors.Control
		Label33.Cursor = System.Windows.Forms.Cursors.Default
		Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Label33.Location = New System.Drawing.Point(240, 152)
		Label33.Name = "Label33"
		Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label33.Size = New System.Drawing.Size(17, 17)
		Label33.TabIndex = 142
		Label33.Text = " 7."
		Label32.BackColor = System.Drawing.SystemColors.Control
		Label32.Cursor = System.Windows.Forms.Cursors.Default
		Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Label32.Location = New System.Drawing.Point(240, 136)
		Label32.Name = "Label32"
		Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label32.Size = New System.Drawing.Size(17, 17)
		Label32.TabIndex = 141
		Label32.Text = " 6."
		Label31.BackColor = System.Drawing.SystemColors.Control
		Label31.Cursor = System.Windows.Forms.Cursors.Default
		Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Label31.Location = New System.Drawing.Point(240, 120)
		Label31.Name = "Label31"
		Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label31.Size = New System.Drawing.Size(17, 17)
		Label31.TabIndex = 140
		Label31.Text = " 5."
		Label30.BackColor = System.Drawing.SystemColors.Control
		Label30.Cursor = System.Windows.Forms.Cursors.Default
		Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Label30.Location = New System.Drawing.Point(240, 104)
		Label30.Name = "Label30"
		Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label30.Size = New System.Drawing.Size(17, 17)
		Label30.TabIndex = 139
		Label30.Text = " 4."
		Label29.BackColor = System.Drawing.SystemColors.Control
		Label29.Cursor = System.Windows.Forms.Cursors.Default
		Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Label29.Location = New System.Drawing.Point(240, 88)
		Label29.Name = "Label29"
		Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label29.Size = New System.Drawing.Size(17, 17)
		Label29.TabIndex = 138
		Label29.Text = " 3."
		Label28.BackColor = System.Drawing.SystemColors.Control
		Label28.Cursor = System.Windows.Forms.Cursors.Default
		Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Label28.Location = New System.Drawing.Point(240, 72)
		Label28.Name = "Label28"
		Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label28.Size = New System.Drawing.Size(17, 17)
		Label28.TabIndex = 137
		Label28.Text = " 2."
		Label11.BackColor = System.Drawing.SystemColors.Control
		Label11.Cursor = System.Windows.Forms.Cursors.Default
		Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Label11.Location = New System.Drawing.Point(240, 56)
		Label11.Name = "Label11"
		Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label11.Size = New System.Drawing.Size(17, 17)
		Label11.TabIndex = 136
		Label11.Text = " 1."
		Label27.BackColor = System.Drawing.SystemColors.Control
		Label27.Cursor = System.Windows.Forms.Cursors.Default
		Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Label27.Location = New System.Drawing.Point(488, 56)
		Label27.Name = "Label27"
		Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label27.Size = New System.Drawing.Size(41, 9)
		Label27.TabIndex = 135
		Label27.Text = "→∞"
		Label23.BackColor = System.Drawing.Color.Goldenrod
		Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label23.Cursor = System.Windows.Forms.Cursors.Default
		Label23.ForeColor = System.Drawing.Color.Brown
		Label23.Location = New System.Drawing.Point(608, 32)
		Label23.Name = "Label23"
		Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label23.Size = New System.Drawing.Size(89, 17)
		Label23.TabIndex = 92
		Label23.Text = "ファイル"
		Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label19.BackColor = System.Drawing.SystemColors.Control
		Label19.Cursor = System.Windows.Forms.Cursors.Default
		Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Label19.Location = New System.Drawing.Point(32, 480)
		Label19.Name = "Label19"
		Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label19.Size = New System.Drawing.Size(73, 17)
		Label19.TabIndex = 87
		Label19.Text = "計算結果は"
		Label17.BackColor = System.Drawing.SystemColors.Control
		Label17.Cursor = System.Windows.Forms.Cursors.Default
		Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Label17.Location = New System.Drawing.Point(176, 408)
		Label17.Name = "Label17"
		Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label17.Size = New System.Drawing.Size(33, 17)
		Label17.TabIndex = 86
		Label17.Text = "μm"
		Label16.BackColor = System.Drawing.SystemColors.Control
		Label16.Cursor = System.Windows.Forms.Cursors.Default
		Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Label16.Location = New System.Drawing.Point(32, 456)
		Label16.Name = "Label16"
		Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label16.Size = New System.Drawing.Size(81, 17)
		Label16.TabIndex = 85
		Label16.Text = "密度(1～10)="
		Label13.BackColor = System.Drawing.SystemColors.Control
		Label13.Cursor = System.Windows.Forms.Cursors.Default
		Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Label13.Location = New System.Drawing.Point(32, 432)
		Label13.Name = "Label13"
		Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label13.Size = New System.Drawing.Size(81, 17)
		Label13.TabIndex = 84
		Label13.Text = "X=D 時の値 ="
		Label12.BackColor = System.Drawing.SystemColors.Control
		Label12.Cursor = System.Windows.Forms.Cursors.Default
		Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Label12.Location = New System.Drawing.Point(32, 408)
		Label12.Name = "Label12"
		Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label12.Size = New System.Drawing.Size(81, 17)
		Label12.TabIndex = 83
		Label12.Text = "断面の深さ ="
		Label9.BackColor = System.Drawing.SystemColors.Control
		Label9.Cursor = System.Windows.Forms.Cursors.Default
		Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Label9.Location = New System.Drawing.Point(32, 360)
		Label9.Name = "Label9"
		Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label9.Size = New System.Drawing.Size(81, 17)
		Label9.TabIndex = 82
		Label9.Text = "縦軸最大値 ="
		Label8.BackColor = System.Drawing.SystemColors.Control
		Label8.Cursor = System.Windows.Forms.Cursors.Default
		Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Label8.Location = New System.Drawing.Point(168, 144)
		Label8.Name = "Label8"
		Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label8.Size = New System.Drawing.Size(33, 17)
		Label8.TabIndex = 81
		Label8.Text = "μm"
		Label6.BackColor = System.Drawing.SystemColors.Control
		Label6.Cursor = System.Windows.Forms.Cursors.Default
		Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Label6.Location = New System.Drawing.Point(168, 176)
		Label6.Name = "Label6"
		Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label6.Size = New System.Drawing.Size(25, 17)
		Label6.TabIndex = 79
		Label6.Text = "層"
		Label3.BackColor = System.Drawing.Color.Goldenrod
		Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label3.Cursor = System.Windows.Forms.Cursors.Default
		Label3.ForeColor = System.Drawing.Color.Brown
		Label3.Location = New System.Drawing.Point(48, 336)
		Label3.Name = "Label3"
		Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3.Size = New System.Drawing.Size(113, 17)
		Label3.TabIndex = 77
		Label3.Text = "グラフ表示の定数"
		Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label2.BackColor = System.Drawing.Color.Goldenrod
		Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label2.Cursor = System.Windows.Forms.Cursors.Default
		Label2.ForeColor = System.Drawing.Color.Brown
		Label2.Location = New System.Drawing.Point(464, 32)
		Label2.Name = "Label2"
		Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2.Size = New System.Drawing.Size(89, 17)
		Label2.TabIndex = 76
		Label2.Text = "層 厚[μｍ]"
		Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label1.BackColor = System.Drawing.Color.Goldenrod
		Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.ForeColor = System.Drawing.Color.Brown
		Label1.Location = New System.Drawing.Point(56, 32)
		Label1.Name = "Label1"
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.Size = New System.Drawing.Size(97, 17)
		Label1.TabIndex = 75
		Label1.Text = "構 造・環 境"
		Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		OpenFileDialog1.FileName = "OpenFileDialog1"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(752, 703)
		Me.Controls.Add(Command19)
		Me.Controls.Add(_Text43_0)
		Me.Controls.Add(Text10)
		Me.Controls.Add(Text16)
		Me.Controls.Add(Text7)
		Me.Controls.Add(_Text43_39)
		Me.Controls.Add(_Text43_38)
		Me.Controls.Add(_Text43_37)
		Me.Controls.Add(_Text43_36)
		Me.Controls.Add(_Text43_35)
		Me.Controls.Add(_Text43_34)
		Me.Controls.Add(_Text43_33)
		Me.Controls.Add(_Text43_32)
		Me.Controls.Add(_Text43_31)
		Me.Controls.Add(_Text43_30)
		Me.Controls.Add(_Text43_29)
		Me.Controls.Add(_Text43_28)
		Me.Controls.Add(_Text43_27)
		Me.Controls.Add(_Text43_26)
		Me.Controls.Add(_Text43_25)
		Me.Controls.Add(_Text43_24)
		Me.Controls.Add(_Text43_23)
		Me.Controls.Add(_Text43_22)
		Me.Controls.Add(_Text43_21)
		Me.Controls.Add(_Text43_20)
		Me.Controls.Add(_Text43_19)
		Me.Controls.Add(_Text43_18)
		Me.Controls.Add(_Text43_17)
		Me.Controls.Add(_Text43_16)
		Me.Controls.Add(_Text43_15)
		Me.Controls.Add(_Text43_14)
		Me.Controls.Add(_Text43_13)
		Me.Controls.Add(_Text43_12)
		Me.Controls.Add(_Text43_11)
		Me.Controls.Add(_Text43_10)
		Me.Controls.Add(_Text43_9)
		Me.Controls.Add(_Text43_8)
		Me.Controls.Add(_Text43_7)
		Me.Controls.Add(_Text43_6)
		Me.Controls.Add(_Text43_5)
		Me.Controls.Add(_Text43_4)
		Me.Controls.Add(_Text43_3)
		Me.Controls.Add(_Text43_2)
		Me.Controls.Add(_Text43_1)
		Me.Controls.Add(_Text42_39)
		Me.Controls.Add(_Text42_38)
		Me.Controls.Add(_Text42_37)
		Me.Controls.Add(_Text42_36)
		Me.Controls.Add(_Text42_35)
		Me.Controls.Add(_Text42_34)
		Me.Controls.Add(_Text42_33)
		Me.Controls.Add(_Text42_32)
		Me.Controls.Add(_Text42_31)
		Me.Controls.Add(_Text42_30)
		Me.Controls.Add(_Text42_29)
		Me.Controls.Add(_Text42_28)
		Me.Controls.Add(_Text42_27)
		Me.Controls.Add(_Text42_26)
		Me.Controls.Add(_Text42_25)
		Me.Controls.Add(_Text42_24)
		Me.Controls.Add(_Text42_23)
		Me.Controls.Add(_Text42_22)
		Me.Controls.Add(_Text42_21)
		Me.Controls.Add(_Text42_20)
		Me.Controls.Add(_Text42_19)
		Me.Controls.Add(_Text42_18)
		Me.Controls.Add(_Text42_17)
		Me.Controls.Add(_Text42_16)
		Me.Controls.Add(_Text42_15)
		Me.Controls.Add(_Text42_14)
		Me.Controls.Add(_Text42_13)
		Me.Controls.Add(_Text42_12)
		Me.Controls.Add(_Text42_11)
		Me.Controls.Add(_Text42_10)
		Me.Controls.Add(_Text42_9)
		Me.Controls.Add(_Text42_8)
		Me.Controls.Add(_Text42_7)
		Me.Controls.Add(_Text42_6)
		Me.Controls.Add(_Text42_5)
		Me.Controls.Add(_Text42_4)
		Me.Controls.Add(_Text42_3)
		Me.Controls.Add(_Text42_2)
		Me.Controls.Add(_Text42_1)
	End Sub
End Class
