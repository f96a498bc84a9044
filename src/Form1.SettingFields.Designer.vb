Partial Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()


        'メモ: 以下のプロシジャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(792, 184)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(44, 20)
        Me.Command4.TabIndex = 59
        Me.Command4.Text = "Load4"
        Me.Command4.UseVisualStyleBackColor = False
        'Command3
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(792, 144)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(44, 20)
        Me.Command3.TabIndex = 58
        Me.Command3.Text = "Load3"
        Me.Command3.UseVisualStyleBackColor = False
        'Command2
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(792, 104)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(44, 20)
        Me.Command2.TabIndex = 57
        Me.Command2.Text = "Load2"
        Me.Command2.UseVisualStyleBackColor = False
        '_Text41_19
        Me._Text41_19.AcceptsReturn = True
        Me._Text41_19.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_19, CType(19, Short))
        Me._Text41_19.Location = New System.Drawing.Point(256, 360)
        Me._Text41_19.MaxLength = 0
        Me._Text41_19.Name = "_Text41_19"
        Me._Text41_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_19.Size = New System.Drawing.Size(57, 19)
        Me._Text41_19.TabIndex = 36
        Me._Text41_19.Text = "Text60"
        '_Text41_18
        Me._Text41_18.AcceptsReturn = True
        Me._Text41_18.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_18, CType(18, Short))
        Me._Text41_18.Location = New System.Drawing.Point(256, 344)
        Me._Text41_18.MaxLength = 0
        Me._Text41_18.Name = "_Text41_18"
        Me._Text41_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_18.Size = New System.Drawing.Size(57, 19)
        Me._Text41_18.TabIndex = 35
        Me._Text41_18.Text = "Text59"
        '_Text41_17
        Me._Text41_17.AcceptsReturn = True
        Me._Text41_17.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_17, CType(17, Short))
        Me._Text41_17.Location = New System.Drawing.Point(256, 328)
        Me._Text41_17.MaxLength = 0
        Me._Text41_17.Name = "_Text41_17"
        Me._Text41_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_17.Size = New System.Drawing.Size(57, 19)
        Me._Text41_17.TabIndex = 34
        Me._Text41_17.Text = "Text58"
        '_Text41_16
        Me._Text41_16.AcceptsReturn = True
        Me._Text41_16.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_16, CType(16, Short))
        Me._Text41_16.Location = New System.Drawing.Point(256, 312)
        Me._Text41_16.MaxLength = 0
        Me._Text41_16.Name = "_Text41_16"
        Me._Text41_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_16.Size = New System.Drawing.Size(57, 19)
        Me._Text41_16.TabIndex = 33
        Me._Text41_16.Text = "Text57"
        '_Text41_15
        Me._Text41_15.AcceptsReturn = True
        Me._Text41_15.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_15, CType(15, Short))
        Me._Text41_15.Location = New System.Drawing.Point(256, 296)
        Me._Text41_15.MaxLength = 0
        Me._Text41_15.Name = "_Text41_15"
        Me._Text41_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_15.Size = New System.Drawing.Size(57, 19)
        Me._Text41_15.TabIndex = 32
        Me._Text41_15.Text = "Text56"
        '_Text41_14
        Me._Text41_14.AcceptsReturn = True
        Me._Text41_14.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_14, CType(14, Short))
        Me._Text41_14.Location = New System.Drawing.Point(256, 280)
        Me._Text41_14.MaxLength = 0
        Me._Text41_14.Name = "_Text41_14"
        Me._Text41_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_14.Size = New System.Drawing.Size(57, 19)
        Me._Text41_14.TabIndex = 31
        Me._Text41_14.Text = "Text55"
        '_Text41_13
        Me._Text41_13.AcceptsReturn = True
        Me._Text41_13.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_13, CType(13, Short))
        Me._Text41_13.Location = New System.Drawing.Point(256, 264)
        Me._Text41_13.MaxLength = 0
        Me._Text41_13.Name = "_Text41_13"
        Me._Text41_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_13.Size = New System.Drawing.Size(57, 19)
        Me._Text41_13.TabIndex = 30
        Me._Text41_13.Text = "Text54"
        '_Text41_12
        Me._Text41_12.AcceptsReturn = True
        Me._Text41_12.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_12, CType(12, Short))
        Me._Text41_12.Location = New System.Drawing.Point(256, 248)
        Me._Text41_12.MaxLength = 0
        Me._Text41_12.Name = "_Text41_12"
        Me._Text41_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_12.Size = New System.Drawing.Size(57, 19)
        Me._Text41_12.TabIndex = 29
        Me._Text41_12.Text = "Text53"
        '_Text41_11
        Me._Text41_11.AcceptsReturn = True
        Me._Text41_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_11, CType(11, Short))
        Me._Text41_11.Location = New System.Drawing.Point(256, 232)
        Me._Text41_11.MaxLength = 0
        Me._Text41_11.Name = "_Text41_11"
        Me._Text41_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_11.Size = New System.Drawing.Size(57, 19)
        Me._Text41_11.TabIndex = 28
        Me._Text41_11.Text = "Text52"
        '_Text41_10
        Me._Text41_10.AcceptsReturn = True
        Me._Text41_10.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_10, CType(10, Short))
        Me._Text41_10.Location = New System.Drawing.Point(256, 216)
        Me._Text41_10.MaxLength = 0
        Me._Text41_10.Name = "_Text41_10"
        Me._Text41_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_10.Size = New System.Drawing.Size(57, 19)
        Me._Text41_10.TabIndex = 27
        Me._Text41_10.Text = "Text51"
        '_Text41_9
        Me._Text41_9.AcceptsReturn = True
        Me._Text41_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_9, CType(9, Short))
        Me._Text41_9.Location = New System.Drawing.Point(256, 200)
        Me._Text41_9.MaxLength = 0
        Me._Text41_9.Name = "_Text41_9"
        Me._Text41_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_9.Size = New System.Drawing.Size(57, 19)
        Me._Text41_9.TabIndex = 26
        Me._Text41_9.Text = "Text50"
        '_Text41_8
        Me._Text41_8.AcceptsReturn = True
        Me._Text41_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_8, CType(8, Short))
        Me._Text41_8.Location = New System.Drawing.Point(256, 184)
        Me._Text41_8.MaxLength = 0
        Me._Text41_8.Name = "_Text41_8"
        Me._Text41_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_8.Size = New System.Drawing.Size(57, 19)
        Me._Text41_8.TabIndex = 25
        Me._Text41_8.Text = "Text49"
        '_Text41_7
        Me._Text41_7.AcceptsReturn = True
        Me._Text41_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_7, CType(7, Short))
        Me._Text41_7.Location = New System.Drawing.Point(256, 168)
        Me._Text41_7.MaxLength = 0
        Me._Text41_7.Name = "_Text41_7"
        Me._Text41_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_7.Size = New System.Drawing.Size(57, 19)
        Me._Text41_7.TabIndex = 24
        Me._Text41_7.Text = "Text48"
        '_Text41_6
        Me._Text41_6.AcceptsReturn = True
        Me._Text41_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_6, CType(6, Short))
        Me._Text41_6.Location = New System.Drawing.Point(256, 152)
        Me._Text41_6.MaxLength = 0
        Me._Text41_6.Name = "_Text41_6"
        Me._Text41_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_6.Size = New System.Drawing.Size(57, 19)
        Me._Text41_6.TabIndex = 23
        Me._Text41_6.Text = "Text47"
        '_Text41_5
        Me._Text41_5.AcceptsReturn = True
        Me._Text41_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_5, CType(5, Short))
        Me._Text41_5.Location = New System.Drawing.Point(256, 136)
        Me._Text41_5.MaxLength = 0
        Me._Text41_5.Name = "_Text41_5"
        Me._Text41_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_5.Size = New System.Drawing.Size(57, 19)
        Me._Text41_5.TabIndex = 22
        Me._Text41_5.Text = "Text46"
        '_Text41_4
        Me._Text41_4.AcceptsReturn = True
        Me._Text41_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_4, CType(4, Short))
        Me._Text41_4.Location = New System.Drawing.Point(256, 120)
        Me._Text41_4.MaxLength = 0
        Me._Text41_4.Name = "_Text41_4"
        Me._Text41_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_4.Size = New System.Drawing.Size(57, 19)
        Me._Text41_4.TabIndex = 21
        Me._Text41_4.Text = "Text45"
        '_Text41_3
        Me._Text41_3.AcceptsReturn = True
        Me._Text41_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_3, CType(3, Short))
        Me._Text41_3.Location = New System.Drawing.Point(256, 104)
        Me._Text41_3.MaxLength = 0
        Me._Text41_3.Name = "_Text41_3"
        Me._Text41_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_3.Size = New System.Drawing.Size(57, 19)
        Me._Text41_3.TabIndex = 20
        Me._Text41_3.Text = "Text44"
        '_Text41_2
        Me._Text41_2.AcceptsReturn = True
        Me._Text41_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_2, CType(2, Short))
        Me._Text41_2.Location = New System.Drawing.Point(256, 88)
        Me._Text41_2.MaxLength = 0
        Me._Text41_2.Name = "_Text41_2"
        Me._Text41_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_2.Size = New System.Drawing.Size(57, 19)
        Me._Text41_2.TabIndex = 19
        Me._Text41_2.Text = "Text43"
        '_Text41_1
        Me._Text41_1.AcceptsReturn = True
        Me._Text41_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_1, CType(1, Short))
        Me._Text41_1.Location = New System.Drawing.Point(256, 72)
        Me._Text41_1.MaxLength = 0
        Me._Text41_1.Name = "_Text41_1"
        Me._Text41_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_1.Size = New System.Drawing.Size(57, 19)
        Me._Text41_1.TabIndex = 18
        Me._Text41_1.Text = "Text42"
        '_Text41_0
        Me._Text41_0.AcceptsReturn = True
        Me._Text41_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text41_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text41_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.SetIndex(Me._Text41_0, CType(0, Short))
        Me._Text41_0.Location = New System.Drawing.Point(256, 56)
        Me._Text41_0.MaxLength = 0
        Me._Text41_0.Name = "_Text41_0"
        Me._Text41_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text41_0.Size = New System.Drawing.Size(57, 19)
        Me._Text41_0.TabIndex = 17
        Me._Text41_0.Text = "Text41"
        'Text31
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.SystemColors.Window
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text31.Location = New System.Drawing.Point(112, 432)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(49, 19)
        Me.Text31.TabIndex = 10
        Me.Text31.Text = "Text31"
        'Text30
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.SystemColors.Window
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.Location = New System.Drawing.Point(112, 408)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(49, 19)
        Me.Text30.TabIndex = 9
        Me.Text30.Text = "Text30"
        'Text23
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.Color.Blue
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.ForeColor = System.Drawing.Color.White
        Me.Text23.Location = New System.Drawing.Point(344, 32)
        Me.Text23.MaxLength = 0
        Me.Text23.Name = "Text23"
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.Size = New System.Drawing.Size(89, 19)
        Me.Text23.TabIndex = 16
        Me.Text23.Text = "誘電率(虚部)"
        Me.Text23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text18
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.Location = New System.Drawing.Point(112, 280)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(49, 19)
        Me.Text18.TabIndex = 6
        Me.Text18.Text = "IN3"
        'Text17
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.Color.White
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(112, 256)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(49, 19)
        Me.Text17.TabIndex = 5
        Me.Text17.Text = "IN2"
        'Text15
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.Color.White
        Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(0, 480)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(17, 12)
        Me.Text15.TabIndex = 15
        Me.Text15.Text = "L2"
        'Text14
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(112, 456)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(49, 19)
        Me.Text14.TabIndex = 11
        Me.Text14.Text = "IDV"
        'Text11
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.Color.White
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(0, 432)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(17, 12)
        Me.Text11.TabIndex = 14
        Me.Text11.Text = "FX0"
        'Text5
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.Color.White
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(112, 144)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(49, 19)
        Me.Text5.TabIndex = 2
        Me.Text5.Text = "FREH"
        'Text3
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.Color.White
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(0, 112)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(17, 12)
        Me.Text3.TabIndex = 13
        Me.Text3.Text = "L1"
        'Text1
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.Location = New System.Drawing.Point(0, 72)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(201, 34)
        Me.Text1.TabIndex = 12
        Me.Text1.Text = "Comment"
        'Command1
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(792, 64)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(44, 20)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "Load1"
        Me.Command1.UseVisualStyleBackColor = False
        '_Text43_0
        Me._Text43_0.AcceptsReturn = True
        Me._Text43_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text43_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text43_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text43.SetIndex(Me._Text43_0, CType(0, Short))
        Me._Text43_0.Location = New System.Drawing.Point(472, 56)
        Me._Text43_0.MaxLength = 0
        Me._Text43_0.Name = "_Text43_0"
        Me._Text43_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text43_0.Size = New System.Drawing.Size(57, 19)
        Me._Text43_0.TabIndex = 209
        Me._Text43_0.Text = "Text43"
        'Label146
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(560, 32)
        Me.Label146.Name = "Label146"
        Me.Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label146.Size = New System.Drawing.Size(81, 17)
        Me.Label146.TabIndex = 302
        Me.Label146.Text = "透磁率(虚部)"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label145
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(456, 32)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(81, 17)
        Me.Label145.TabIndex = 301
        Me.Label145.Text = "透磁率(実部)"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label144
        Me.Label144.BackColor = System.Drawing.SystemColors.Control
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(664, 664)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(17, 17)
        Me.Label144.TabIndex = 299
        Me.Label144.Text = "39."
        'Label143
        Me.Label143.BackColor = System.Drawing.SystemColors.Control
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(664, 648)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(17, 17)
        Me.Label143.TabIndex = 298
        Me.Label143.Text = "38."
        'Label142
        Me.Label142.BackColor = System.Drawing.SystemColors.Control
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(664, 632)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(17, 17)
        Me.Label142.TabIndex = 297
        Me.Label142.Text = "37."
        'Label141
        Me.Label141.BackColor = System.Drawing.SystemColors.Control
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(664, 616)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(17, 17)
        Me.Label141.TabIndex = 296
        Me.Label141.Text = "36."
        'Label140
        Me.Label140.BackColor = System.Drawing.SystemColors.Control
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label140.Location = New System.Drawing.Point(664, 600)
        Me.Label140.Name = "Label140"
        Me.Label140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label140.Size = New System.Drawing.Size(17, 17)
        Me.Label140.TabIndex = 295
        Me.Label140.Text = "35."
        'Label139
        Me.Label139.BackColor = System.Drawing.SystemColors.Control
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(664, 584)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(17, 17)
        Me.Label139.TabIndex = 294
        Me.Label139.Text = "34."
        'Label138
        Me.Label138.BackColor = System.Drawing.SystemColors.Control
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(664, 568)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(17, 17)
        Me.Label138.TabIndex = 293
        Me.Label138.Text = "33."
        'Label137
        Me.Label137.BackColor = System.Drawing.SystemColors.Control
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(664, 552)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(17, 17)
        Me.Label137.TabIndex = 292
        Me.Label137.Text = "32."
        'Label136
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(664, 536)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(17, 17)
        Me.Label136.TabIndex = 291
        Me.Label136.Text = "31."
        'Label134
        Me.Label134.BackColor = System.Drawing.SystemColors.Control
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(664, 520)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(17, 17)
        Me.Label134.TabIndex = 290
        Me.Label134.Text = "30."
        'Label133
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(664, 504)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(17, 17)
        Me.Label133.TabIndex = 289
        Me.Label133.Text = "29."
        'Label132
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(664, 488)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(17, 17)
        Me.Label132.TabIndex = 288
        Me.Label132.Text = "28."
        'Label131
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(664, 472)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(17, 17)
        Me.Label131.TabIndex = 287
        Me.Label131.Text = "27."
        'Label130
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(664, 456)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(17, 17)
        Me.Label130.TabIndex = 286
        Me.Label130.Text = "26."
        'Label129
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(664, 440)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(17, 17)
        Me.Label129.TabIndex = 285
        Me.Label129.Text = "25."
        'Label128
        Me.Label128.BackColor = System.Drawing.SystemColors.Control
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(664, 424)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(17, 17)
        Me.Label128.TabIndex = 284
        Me.Label128.Text = "24."
        'Label127
        Me.Label127.BackColor = System.Drawing.SystemColors.Control
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(664, 408)
        Me.Label127.Name = "Label127"
        Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label127.Size = New System.Drawing.Size(17, 17)
        Me.Label127.TabIndex = 283
        Me.Label127.Text = "23."
        'Label126
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(664, 392)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(17, 17)
        Me.Label126.TabIndex = 282
        Me.Label126.Text = "22."
        'Label125
        Me.Label125.BackColor = System.Drawing.SystemColors.Control
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(664, 376)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(17, 17)
        Me.Label125.TabIndex = 281
        Me.Label125.Text = "21."
        'Label124
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(664, 360)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(17, 17)
        Me.Label124.TabIndex = 280
        Me.Label124.Text = "20."
        'Label123
        Me.Label123.BackColor = System.Drawing.SystemColors.Control
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(664, 344)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(17, 17)
        Me.Label123.TabIndex = 279
        Me.Label123.Text = "19."
        'Label122
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(664, 328)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(17, 17)
        Me.Label122.TabIndex = 278
        Me.Label122.Text = "18."
        'Label121
        Me.Label121.BackColor = System.Drawing.SystemColors.Control
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(664, 312)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(17, 17)
        Me.Label121.TabIndex = 277
        Me.Label121.Text = "17."
        'Label120
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(664, 296)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(17, 17)
        Me.Label120.TabIndex = 276
        Me.Label120.Text = "16."
        'Label119
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(664, 280)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(17, 17)
        Me.Label119.TabIndex = 275
        Me.Label119.Text = "15."
        'Label118
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(664, 264)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(17, 17)
        Me.Label118.TabIndex = 274
        Me.Label118.Text = "14."
        'Label117
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(664, 248)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(17, 17)
        Me.Label117.TabIndex = 273
        Me.Label117.Text = "13."
        'Label116
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(664, 232)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(17, 17)
        Me.Label116.TabIndex = 272
        Me.Label116.Text = "12."
        'Label115
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(664, 216)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(17, 17)
        Me.Label115.TabIndex = 271
        Me.Label115.Text = "11."
        'Label114
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(664, 200)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(17, 17)
        Me.Label114.TabIndex = 270
        Me.Label114.Text = "10."
        'Label113
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(664, 184)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(17, 17)
        Me.Label113.TabIndex = 269
        Me.Label113.Text = " 9."
        'Label112
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(664, 168)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(17, 17)
        Me.Label112.TabIndex = 268
        Me.Label112.Text = " 8."
        'Label111
        Me.Label111.BackColor = System.Drawing.SystemColors.Control
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(664, 152)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(17, 17)
        Me.Label111.TabIndex = 267
        Me.Label111.Text = " 7."
        'Label110
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(664, 136)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(17, 17)
        Me.Label110.TabIndex = 266
        Me.Label110.Text = " 6."
        'Label109
        Me.Label109.BackColor = System.Drawing.SystemColors.Control
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(664, 120)
        Me.Label109.Name = "Label109"
        Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label109.Size = New System.Drawing.Size(17, 17)
        Me.Label109.TabIndex = 265
        Me.Label109.Text = " 5."
        'Label108
        Me.Label108.BackColor = System.Drawing.SystemColors.Control
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(664, 104)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(17, 17)
        Me.Label108.TabIndex = 264
        Me.Label108.Text = " 4."
        'Label107
        Me.Label107.BackColor = System.Drawing.SystemColors.Control
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(664, 88)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(17, 17)
        Me.Label107.TabIndex = 263
        Me.Label107.Text = " 3."
        'Label106
        Me.Label106.BackColor = System.Drawing.SystemColors.Control
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(664, 72)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(17, 17)
        Me.Label106.TabIndex = 262
        Me.Label106.Text = " 2."
        'Label105
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(456, 680)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(17, 17)
        Me.Label105.TabIndex = 261
        Me.Label105.Text = "40."
        'Label104
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(456, 664)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(17, 17)
        Me.Label104.TabIndex = 260
        Me.Label104.Text = "39."
        'Label103
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(456, 648)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(17, 17)
        Me.Label103.TabIndex = 259
        Me.Label103.Text = "38."
        'Label102
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(456, 632)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(17, 17)
        Me.Label102.TabIndex = 258
        Me.Label102.Text = "37."
        'Label101
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(456, 616)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(17, 17)
        Me.Label101.TabIndex = 257
        Me.Label101.Text = "36."
        'Label99
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(456, 600)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(17, 17)
        Me.Label99.TabIndex = 256
        Me.Label99.Text = "35."
        'Label98
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(456, 584)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(17, 17)
        Me.Label98.TabIndex = 255
        Me.Label98.Text = "34."
        'Label97
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(456, 568)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(17, 17)
        Me.Label97.TabIndex = 254
        Me.Label97.Text = "33."
        'Label96
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(456, 552)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(17, 17)
        Me.Label96.TabIndex = 253
        Me.Label96.Text = "32."
        'Label95
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(456, 536)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(17, 17)
        Me.Label95.TabIndex = 252
        Me.Label95.Text = "31."
        'Label94
        Me.Label94.BackColor = System.Drawing.SystemColors.Control
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(456, 520)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(17, 17)
        Me.Label94.TabIndex = 251
        Me.Label94.Text = "30."
        'Label93
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(456, 504)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(17, 17)
        Me.Label93.TabIndex = 250
        Me.Label93.Text = "29."
        'Label92
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(456, 488)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(17, 17)
        Me.Label92.TabIndex = 249
        Me.Label92.Text = "28."
        'Label91
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(456, 472)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(17, 17)
        Me.Label91.TabIndex = 248
        Me.Label91.Text = "27."
        'Label90
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(456, 456)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(17, 17)
        Me.Label90.TabIndex = 247
        Me.Label90.Text = "26."
        'Label89
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(456, 440)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(17, 17)
        Me.Label89.TabIndex = 246
        Me.Label89.Text = "25."
        'Label88
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(456, 424)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(17, 17)
        Me.Label88.TabIndex = 245
        Me.Label88.Text = "24."
        'Label87
        Me.Label87.BackColor = System.Drawing.SystemColors.Control
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
#End Region
End Class
