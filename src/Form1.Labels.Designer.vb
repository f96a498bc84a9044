Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'
		'Label87
		'
		Me.Label87.Location = New System.Drawing.Point(456, 408)
		Me.Label87.Name = "Label87"
		Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label87.Size = New System.Drawing.Size(17, 17)
		Me.Label87.TabIndex = 244
		Me.Label87.Text = "23."
		'
		'Label86
		'
		Me.Label86.BackColor = System.Drawing.SystemColors.Control
		Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label86.Location = New System.Drawing.Point(456, 392)
		Me.Label86.Name = "Label86"
		Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label86.Size = New System.Drawing.Size(17, 17)
		Me.Label86.TabIndex = 243
		Me.Label86.Text = "22."
		'
		'Label85
		'
		Me.Label85.BackColor = System.Drawing.SystemColors.Control
		Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label85.Location = New System.Drawing.Point(456, 376)
		Me.Label85.Name = "Label85"
		Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label85.Size = New System.Drawing.Size(17, 17)
		Me.Label85.TabIndex = 242
		Me.Label85.Text = "21."
		'
		'Label84
		'
		Me.Label84.BackColor = System.Drawing.SystemColors.Control
		Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label84.Location = New System.Drawing.Point(456, 360)
		Me.Label84.Name = "Label84"
		Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label84.Size = New System.Drawing.Size(17, 17)
		Me.Label84.TabIndex = 241
		Me.Label84.Text = "20."
		'
		'Label83
		'
		Me.Label83.BackColor = System.Drawing.SystemColors.Control
		Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label83.Location = New System.Drawing.Point(456, 344)
		Me.Label83.Name = "Label83"
		Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label83.Size = New System.Drawing.Size(17, 17)
		Me.Label83.TabIndex = 240
		Me.Label83.Text = "19."
		'
		'Label82
		'
		Me.Label82.BackColor = System.Drawing.SystemColors.Control
		Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label82.Location = New System.Drawing.Point(456, 328)
		Me.Label82.Name = "Label82"
		Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label82.Size = New System.Drawing.Size(17, 17)
		Me.Label82.TabIndex = 239
		Me.Label82.Text = "18."
		'
		'Label81
		'
		Me.Label81.BackColor = System.Drawing.SystemColors.Control
		Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label81.Location = New System.Drawing.Point(456, 312)
		Me.Label81.Name = "Label81"
		Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label81.Size = New System.Drawing.Size(17, 17)
		Me.Label81.TabIndex = 238
		Me.Label81.Text = "17."
		'
		'Label80
		'
		Me.Label80.BackColor = System.Drawing.SystemColors.Control
		Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label80.Location = New System.Drawing.Point(456, 296)
		Me.Label80.Name = "Label80"
		Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label80.Size = New System.Drawing.Size(17, 17)
		Me.Label80.TabIndex = 237
		Me.Label80.Text = "16."
		'
		'Label79
		'
		Me.Label79.BackColor = System.Drawing.SystemColors.Control
		Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label79.Location = New System.Drawing.Point(456, 280)
		Me.Label79.Name = "Label79"
		Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label79.Size = New System.Drawing.Size(17, 17)
		Me.Label79.TabIndex = 236
		Me.Label79.Text = "15."
		'
		'Label78
		'
		Me.Label78.BackColor = System.Drawing.SystemColors.Control
		Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label78.Location = New System.Drawing.Point(456, 264)
		Me.Label78.Name = "Label78"
		Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label78.Size = New System.Drawing.Size(17, 17)
		Me.Label78.TabIndex = 235
		Me.Label78.Text = "14."
		'
		'Label77
		'
		Me.Label77.BackColor = System.Drawing.SystemColors.Control
		Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label77.Location = New System.Drawing.Point(456, 248)
		Me.Label77.Name = "Label77"
		Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label77.Size = New System.Drawing.Size(17, 17)
		Me.Label77.TabIndex = 234
		Me.Label77.Text = "13."
		'
		'Label76
		'
		Me.Label76.BackColor = System.Drawing.SystemColors.Control
		Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label76.Location = New System.Drawing.Point(456, 232)
		Me.Label76.Name = "Label76"
		Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label76.Size = New System.Drawing.Size(17, 17)
		Me.Label76.TabIndex = 233
		Me.Label76.Text = "12."
		'
		'Label75
		'
		Me.Label75.BackColor = System.Drawing.SystemColors.Control
		Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label75.Location = New System.Drawing.Point(456, 216)
		Me.Label75.Name = "Label75"
		Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label75.Size = New System.Drawing.Size(17, 17)
		Me.Label75.TabIndex = 232
		Me.Label75.Text = "11."
		'
		'Label74
		'
		Me.Label74.BackColor = System.Drawing.SystemColors.Control
		Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label74.Location = New System.Drawing.Point(456, 200)
		Me.Label74.Name = "Label74"
		Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label74.Size = New System.Drawing.Size(17, 17)
		Me.Label74.TabIndex = 231
		Me.Label74.Text = "10."
		'
		'Label73
		'
		Me.Label73.BackColor = System.Drawing.SystemColors.Control
		Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label73.Location = New System.Drawing.Point(456, 184)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(17, 17)
		Me.Label73.TabIndex = 230
		Me.Label73.Text = " 9."
		'
		'Label72
		'
		Me.Label72.BackColor = System.Drawing.SystemColors.Control
		Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label72.Location = New System.Drawing.Point(456, 168)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(17, 17)
		Me.Label72.TabIndex = 229
		Me.Label72.Text = " 8."
		'
		'Label71
		'
		Me.Label71.BackColor = System.Drawing.SystemColors.Control
		Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label71.Location = New System.Drawing.Point(456, 152)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(17, 17)
		Me.Label71.TabIndex = 228
		Me.Label71.Text = " 7."
		'
		'Label70
		'
		Me.Label70.BackColor = System.Drawing.SystemColors.Control
		Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label70.Location = New System.Drawing.Point(456, 136)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(17, 17)
		Me.Label70.TabIndex = 227
		Me.Label70.Text = " 6."
		'
		'Label69
		'
		Me.Label69.BackColor = System.Drawing.SystemColors.Control
		Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label69.Location = New System.Drawing.Point(456, 120)
		Me.Label69.Name = "Label69"
		Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label69.Size = New System.Drawing.Size(17, 17)
		Me.Label69.TabIndex = 226
		Me.Label69.Text = " 5."
		'
		'Label68
		'
		Me.Label68.BackColor = System.Drawing.SystemColors.Control
		Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label68.Location = New System.Drawing.Point(456, 104)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(17, 17)
		Me.Label68.TabIndex = 225
		Me.Label68.Text = " 4."
		'
		'Label67
		'
		Me.Label67.BackColor = System.Drawing.SystemColors.Control
		Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.Location = New System.Drawing.Point(456, 88)
		Me.Label67.Name = "Label67"
		Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label67.Size = New System.Drawing.Size(17, 17)
		Me.Label67.TabIndex = 224
		Me.Label67.Text = " 3."
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(456, 72)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(17, 17)
		Me.Label18.TabIndex = 223
		Me.Label18.Text = " 2."
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(456, 56)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(17, 17)
		Me.Label15.TabIndex = 222
		Me.Label15.Text = " 1."
		'
		'Label66
		'
		Me.Label66.BackColor = System.Drawing.SystemColors.Control
		Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label66.Location = New System.Drawing.Point(240, 680)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(17, 17)
		Me.Label66.TabIndex = 73
		Me.Label66.Text = "40."
		'
		'Label65
		'
		Me.Label65.BackColor = System.Drawing.SystemColors.Control
		Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label65.Location = New System.Drawing.Point(240, 664)
		Me.Label65.Name = "Label65"
		Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label65.Size = New System.Drawing.Size(17, 17)
		Me.Label65.TabIndex = 220
		Me.Label65.Text = "39."
		'
		'Label64
		'
		Me.Label64.BackColor = System.Drawing.SystemColors.Control
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(240, 648)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(17, 17)
		Me.Label64.TabIndex = 219
		Me.Label64.Text = "38."
		'
		'Label63
		'
		Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label63.Location = New System.Drawing.Point(240, 632)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(17, 17)
		Me.Label63.TabIndex = 218
		Me.Label63.Text = "37."
		'
		'Label62
		'
		Me.Label62.BackColor = System.Drawing.SystemColors.Control
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.Location = New System.Drawing.Point(240, 616)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(17, 17)
		Me.Label62.TabIndex = 217
		Me.Label62.Text = "36."
		'
		'Label61
		'
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(240, 600)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(17, 17)
		Me.Label61.TabIndex = 216
		Me.Label61.Text = "35."
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(240, 584)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(17, 17)
		Me.Label60.TabIndex = 215
		Me.Label60.Text = "34."
		'
		'Label59
		'
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(240, 568)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(17, 25)
		Me.Label59.TabIndex = 214
		Me.Label59.Text = "33."
		'
		'Label58
		'
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(240, 552)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(17, 17)
		Me.Label58.TabIndex = 213
		Me.Label58.Text = "32."
		'
		'Label57
		'
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(240, 536)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(17, 17)
		Me.Label57.TabIndex = 212
		Me.Label57.Text = "31."
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(216, 56)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(17, 113)
		Me.Label20.TabIndex = 211
		Me.Label20.Text = "電磁波の進行方向"
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(128, Byte), CType(128, Byte))
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.ForeColor = System.Drawing.Color.White
		Me.Label35.Location = New System.Drawing.Point(104, 480)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(57, 17)
		Me.Label35.TabIndex = 210
		Me.Label35.Text = "Label35"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label100
		'
		Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(128, Byte), CType(128, Byte))
		Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label100.ForeColor = System.Drawing.Color.White
		Me.Label100.Location = New System.Drawing.Point(0, 56)
		Me.Label100.Name = "Label100"
		Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label100.Size = New System.Drawing.Size(105, 17)
		Me.Label100.TabIndex = 208
		Me.Label100.Text = "REF-0"
		Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Blue
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.Color.White
		Me.Label14.Location = New System.Drawing.Point(240, 32)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(81, 17)
		Me.Label14.TabIndex = 206
		Me.Label14.Text = "誘電率(実部)"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Blue
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.Color.White
		Me.Label10.Location = New System.Drawing.Point(48, 208)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(113, 17)
		Me.Label10.TabIndex = 205
		Me.Label10.Text = "繰返部分の設定"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(32, 384)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(81, 17)
		Me.Label22.TabIndex = 203
		Me.Label22.Text = "縦軸最小値 ="
		'
		'Label56
		'
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(240, 520)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(17, 17)
		Me.Label56.TabIndex = 163
		Me.Label56.Text = "30."
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.Location = New System.Drawing.Point(240, 504)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(17, 17)
		Me.Label55.TabIndex = 162
		Me.Label55.Text = "29."
		'
		'Label54
		'
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(240, 488)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(17, 17)
		Me.Label54.TabIndex = 161
		Me.Label54.Text = "28."
		'
		'Label53
		'
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(240, 472)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(17, 17)
		Me.Label53.TabIndex = 160
		Me.Label53.Text = "27."
		'
		'Label52
		'
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(240, 456)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(17, 17)
		Me.Label52.TabIndex = 159
		Me.Label52.Text = "26."
		'
		'Label51
		'
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(240, 440)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(17, 17)
		Me.Label51.TabIndex = 158
		Me.Label51.Text = "25."
		'
		'Label50
		'
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(240, 424)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(17, 17)
		Me.Label50.TabIndex = 157
		Me.Label50.Text = "24."
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(240, 408)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(17, 17)
		Me.Label49.TabIndex = 156
		Me.Label49.Text = "23."
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Location = New System.Drawing.Point(240, 392)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(17, 17)
		Me.Label48.TabIndex = 155
		Me.Label48.Text = "22."
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(240, 376)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(17, 17)
		Me.Label47.TabIndex = 154
		Me.Label47.Text = "21."
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(240, 360)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(17, 17)
		Me.Label46.TabIndex = 153
		Me.Label46.Text = "20."
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(240, 344)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(17, 17)
		Me.Label45.TabIndex = 152
		Me.Label45.Text = "19."
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.SystemColors.Control
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label44.Location = New System.Drawing.Point(240, 328)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(17, 17)
		Me.Label44.TabIndex = 151
		Me.Label44.Text = "18."
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.SystemColors.Control
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(240, 312)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(17, 17)
		Me.Label43.TabIndex = 150
		Me.Label43.Text = "17."
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(240, 296)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(17, 17)
		Me.Label42.TabIndex = 149
		Me.Label42.Text = "16."
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.Location = New System.Drawing.Point(240, 280)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(17, 17)
		Me.Label41.TabIndex = 148
		Me.Label41.Text = "15."
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(240, 264)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(17, 17)
		Me.Label40.TabIndex = 147
		Me.Label40.Text = "14."
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(240, 248)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(17, 17)
		Me.Label39.TabIndex = 146
		Me.Label39.Text = "13."
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(240, 232)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(17, 17)
		Me.Label38.TabIndex = 145
		Me.Label38.Text = "12."
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(240, 216)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(17, 17)
		Me.Label37.TabIndex = 144
		Me.Label37.Text = "11."
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(240, 200)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(17, 17)
		Me.Label36.TabIndex = 143
		Me.Label36.Text = "10."
		'
		'Label135
		'
		Me.Label135.BackColor = System.Drawing.SystemColors.Control
		Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label135.Location = New System.Drawing.Point(240, 184)
		Me.Label135.Name = "Label135"
		Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label135.Size = New System.Drawing.Size(17, 17)
		Me.Label135.TabIndex = 142
		Me.Label135.Text = " 9."
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(240, 168)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(17, 17)
		Me.Label34.TabIndex = 141
		Me.Label34.Text = " 8."
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(240, 152)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(17, 17)
		Me.Label33.TabIndex = 140
		Me.Label33.Text = " 7."
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(240, 136)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(17, 17)
		Me.Label32.TabIndex = 139
		Me.Label32.Text = " 6."
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(240, 120)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(17, 17)
		Me.Label31.TabIndex = 138
		Me.Label31.Text = " 5."
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(240, 104)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(17, 17)
		Me.Label30.TabIndex = 137
		Me.Label30.Text = " 4."
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(240, 88)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(17, 17)
		Me.Label29.TabIndex = 136
		Me.Label29.Text = " 3."
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(240, 72)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(17, 17)
		Me.Label28.TabIndex = 135
		Me.Label28.Text = " 2."
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(240, 56)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(17, 17)
		Me.Label11.TabIndex = 134
		Me.Label11.Text = " 1."
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(688, 56)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(41, 9)
		Me.Label27.TabIndex = 133
		Me.Label27.Text = "→∞"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.Blue
		Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.Color.White
		Me.Label23.Location = New System.Drawing.Point(792, 32)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(89, 17)
		Me.Label23.TabIndex = 91
		Me.Label23.Text = "ファイル"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(32, 480)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(73, 17)
		Me.Label19.TabIndex = 86
		Me.Label19.Text = "計算結果は"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(176, 408)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(33, 17)
		Me.Label17.TabIndex = 85
		Me.Label17.Text = "mm"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(32, 456)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(81, 19)
		Me.Label16.TabIndex = 84
		Me.Label16.Text = "密度(1～10)="
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(32, 432)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(81, 17)
		Me.Label13.TabIndex = 83
		Me.Label13.Text = "X=D 時の値 ="
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(32, 408)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(81, 17)
		Me.Label12.TabIndex = 82
		Me.Label12.Text = "断面の深さ ="
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(32, 360)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(81, 17)
		Me.Label9.TabIndex = 81
		Me.Label9.Text = "縦軸最大値 ="
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(168, 144)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(33, 17)
		Me.Label8.TabIndex = 80
		Me.Label8.Text = "GHz"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(168, 176)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(25, 17)
		Me.Label6.TabIndex = 78
		Me.Label6.Text = "層"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Blue
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.Color.White
		Me.Label3.Location = New System.Drawing.Point(48, 336)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(113, 17)
		Me.Label3.TabIndex = 76
		Me.Label3.Text = "グラフ表示の定数"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Blue
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(664, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(89, 17)
		Me.Label2.TabIndex = 75
		Me.Label2.Text = "層 厚[ｍｍ]"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Blue
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(56, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(97, 17)
		Me.Label1.TabIndex = 74
		Me.Label1.Text = "構 造・環 境"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(932, 703)
		Me.Controls.Add(Me._Text45_39)
		Me.Controls.Add(Me._Text45_38)
		Me.Controls.Add(Me._Text45_37)
		Me.Controls.Add(Me._Text45_36)
		Me.Controls.Add(Me._Text45_35)
		Me.Controls.Add(Me._Text45_34)
		Me.Controls.Add(Me._Text45_33)
		Me.Controls.Add(Me._Text45_32)
		Me.Controls.Add(Me._Text45_31)
		Me.Controls.Add(Me._Text45_30)
		Me.Controls.Add(Me._Text45_29)
		Me.Controls.Add(Me._Text45_28)
		Me.Controls.Add(Me._Text45_27)
		Me.Controls.Add(Me._Text45_26)
		Me.Controls.Add(Me._Text45_25)
		Me.Controls.Add(Me._Text45_24)
		Me.Controls.Add(Me._Text45_23)
		Me.Controls.Add(Me._Text45_22)
		Me.Controls.Add(Me._Text45_21)
		Me.Controls.Add(Me._Text45_20)
		Me.Controls.Add(Me._Text45_19)
		Me.Controls.Add(Me._Text45_18)
		Me.Controls.Add(Me._Text45_17)
		Me.Controls.Add(Me._Text45_16)
		Me.Controls.Add(Me._Text45_15)
		Me.Controls.Add(Me._Text45_14)
		Me.Controls.Add(Me._Text45_13)
		Me.Controls.Add(Me._Text45_12)
		Me.Controls.Add(Me._Text45_11)
		Me.Controls.Add(Me._Text45_10)
		Me.Controls.Add(Me._Text45_9)
		Me.Controls.Add(Me._Text45_8)
		Me.Controls.Add(Me._Text45_7)
		Me.Controls.Add(Me._Text45_6)
		Me.Controls.Add(Me._Text45_5)
		Me.Controls.Add(Me._Text45_4)
		Me.Controls.Add(Me._Text45_3)
		Me.Controls.Add(Me._Text45_2)
		Me.Controls.Add(Me._Text45_1)
		Me.Controls.Add(Me._Text45_0)
		Me.Controls.Add(Me._Text44_39)
		Me.Controls.Add(Me._Text44_38)
		Me.Controls.Add(Me._Text44_37)
		Me.Controls.Add(Me._Text44_36)
		Me.Controls.Add(Me._Text44_35)
		Me.Controls.Add(Me._Text44_34)
		Me.Controls.Add(Me._Text44_33)
		Me.Controls.Add(Me._Text44_32)
		Me.Controls.Add(Me._Text44_31)
		Me.Controls.Add(Me._Text44_30)
		Me.Controls.Add(Me._Text44_29)
		Me.Controls.Add(Me._Text44_28)
		Me.Controls.Add(Me._Text44_27)
		Me.Controls.Add(Me._Text44_26)
		Me.Controls.Add(Me._Text44_25)
		Me.Controls.Add(Me._Text44_24)
		Me.Controls.Add(Me._Text44_23)
		Me.Controls.Add(Me._Text44_22)
		Me.Controls.Add(Me._Text44_21)
		Me.Controls.Add(Me._Text44_20)
		Me.Controls.Add(Me._Text44_19)
		Me.Controls.Add(Me._Text44_18)
		Me.Controls.Add(Me._Text44_17)
		Me.Controls.Add(Me._Text44_16)
		Me.Controls.Add(Me._Text44_15)
		Me.Controls.Add(Me._Text44_14)
		Me.Controls.Add(Me._Text44_13)
		Me.Controls.Add(Me._Text44_12)
		Me.Controls.Add(Me._Text44_11)
		Me.Controls.Add(Me._Text44_10)
		Me.Controls.Add(Me._Text44_9)
		Me.Controls.Add(Me._Text44_8)
		Me.Controls.Add(Me._Text44_7)
		Me.Controls.Add(Me._Text44_6)
		Me.Controls.Add(Me._Text44_5)
		Me.Controls.Add(Me._Text44_4)
		Me.Controls.Add(Me._Text44_3)
		Me.Controls.Add(Me._Text44_2)
		Me.Controls.Add(Me._Text44_1)
		Me.Controls.Add(Me._Text44_0)
		Me.Controls.Add(Me.Command19)
		Me.Controls.Add(Me.Text10)
		Me.Controls.Add(Me.Text16)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me._Text43_39)
		Me.Controls.Add(Me._Text43_38)
		Me.Controls.Add(Me._Text43_37)
		Me.Controls.Add(Me._Text43_36)
		Me.Controls.Add(Me._Text43_35)
		Me.Controls.Add(Me._Text43_34)
		Me.Controls.Add(Me._Text43_33)
		Me.Controls.Add(Me._Text43_32)
		Me.Controls.Add(Me._Text43_31)
		Me.Controls.Add(Me._Text43_30)
		Me.Controls.Add(Me._Text43_29)
		Me.Controls.Add(Me._Text43_28)
		Me.Controls.Add(Me._Text43_27)
		Me.Controls.Add(Me._Text43_26)
		Me.Controls.Add(Me._Text43_25)
		Me.Controls.Add(Me._Text43_24)
		Me.Controls.Add(Me._Text43_23)
		Me.Controls.Add(Me._Text43_22)
		Me.Controls.Add(Me._Text43_21)
		Me.Controls.Add(Me._Text43_20)
		Me.Controls.Add(Me._Text43_19)
		Me.Controls.Add(Me._Text43_18)
		Me.Controls.Add(Me._Text43_17)
		Me.Controls.Add(Me._Text43_16)
		Me.Controls.Add(Me._Text43_15)
		Me.Controls.Add(Me._Text43_14)
		Me.Controls.Add(Me._Text43_13)
		Me.Controls.Add(Me._Text43_12)
		Me.Controls.Add(Me._Text43_11)
		Me.Controls.Add(Me._Text43_10)
		Me.Controls.Add(Me._Text43_9)
		Me.Controls.Add(Me._Text43_8)
		Me.Controls.Add(Me._Text43_7)
		Me.Controls.Add(Me._Text43_6)
		Me.Controls.Add(Me._Text43_5)
		Me.Controls.Add(Me._Text43_4)
		Me.Controls.Add(Me._Text43_3)
		Me.Controls.Add(Me._Text43_2)
		Me.Controls.Add(Me._Text43_1)
		Me.Controls.Add(Me._Text42_39)
		Me.Controls.Add(Me._Text42_38)
		Me.Controls.Add(Me._Text42_37)
		Me.Controls.Add(Me._Text42_36)
		Me.Controls.Add(Me._Text42_35)
		Me.Controls.Add(Me._Text42_34)
		Me.Controls.Add(Me._Text42_33)
		Me.Controls.Add(Me._Text42_32)
		Me.Controls.Add(Me._Text42_31)
		Me.Controls.Add(Me._Text42_30)
		Me.Controls.Add(Me._Text42_29)
		Me.Controls.Add(Me._Text42_28)
		Me.Controls.Add(Me._Text42_27)
		Me.Controls.Add(Me._Text42_26)
		Me.Controls.Add(Me._Text42_25)
		Me.Controls.Add(Me._Text42_24)
		Me.Controls.Add(Me._Text42_23)
		Me.Controls.Add(Me._Text42_22)
		Me.Controls.Add(Me._Text42_21)
		Me.Controls.Add(Me._Text42_20)
		Me.Controls.Add(Me._Text42_19)
		Me.Controls.Add(Me._Text42_18)
		Me.Controls.Add(Me._Text42_17)
		Me.Controls.Add(Me._Text42_16)
		Me.Controls.Add(Me._Text42_15)
		Me.Controls.Add(Me._Text42_14)
		Me.Controls.Add(Me._Text42_13)
		Me.Controls.Add(Me._Text42_12)
		Me.Controls.Add(Me._Text42_11)
		Me.Controls.Add(Me._Text42_10)
		Me.Controls.Add(Me._Text42_9)
		Me.Controls.Add(Me._Text42_8)

	End Sub
#End Region
End Class
