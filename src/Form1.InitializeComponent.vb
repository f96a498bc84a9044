Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.MRefFile = New System.Windows.Forms.ToolStripMenuItem
        Me.MRefRead = New System.Windows.Forms.ToolStripMenuItem
        Me.MRefWrite = New System.Windows.Forms.ToolStripMenuItem
        Me.MRefSp2 = New System.Windows.Forms.ToolStripSeparator
        Me.MRefEnd = New System.Windows.Forms.ToolStripMenuItem
        Me.MRefHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.MRefWay = New System.Windows.Forms.ToolStripMenuItem
        Me.MRefSp = New System.Windows.Forms.ToolStripSeparator
        Me.MRefVer = New System.Windows.Forms.ToolStripMenuItem
        Me._Text45_39 = New System.Windows.Forms.TextBox
        Me._Text45_38 = New System.Windows.Forms.TextBox
        Me._Text45_37 = New System.Windows.Forms.TextBox
        Me._Text45_36 = New System.Windows.Forms.TextBox
        Me._Text45_35 = New System.Windows.Forms.TextBox
        Me._Text45_34 = New System.Windows.Forms.TextBox
        Me._Text45_33 = New System.Windows.Forms.TextBox
        Me._Text45_32 = New System.Windows.Forms.TextBox
        Me._Text45_31 = New System.Windows.Forms.TextBox
        Me._Text45_30 = New System.Windows.Forms.TextBox
        Me._Text45_29 = New System.Windows.Forms.TextBox
        Me._Text45_28 = New System.Windows.Forms.TextBox
        Me._Text45_27 = New System.Windows.Forms.TextBox
        Me._Text45_26 = New System.Windows.Forms.TextBox
        Me._Text45_25 = New System.Windows.Forms.TextBox
        Me._Text45_24 = New System.Windows.Forms.TextBox
        Me._Text45_23 = New System.Windows.Forms.TextBox
        Me._Text45_22 = New System.Windows.Forms.TextBox
        Me._Text45_21 = New System.Windows.Forms.TextBox
        Me._Text45_20 = New System.Windows.Forms.TextBox
        Me._Text45_19 = New System.Windows.Forms.TextBox
        Me._Text45_18 = New System.Windows.Forms.TextBox
        Me._Text45_17 = New System.Windows.Forms.TextBox
        Me._Text45_16 = New System.Windows.Forms.TextBox
        Me._Text45_15 = New System.Windows.Forms.TextBox
        Me._Text45_14 = New System.Windows.Forms.TextBox
        Me._Text45_13 = New System.Windows.Forms.TextBox
        Me._Text45_12 = New System.Windows.Forms.TextBox
        Me._Text45_11 = New System.Windows.Forms.TextBox
        Me._Text45_10 = New System.Windows.Forms.TextBox
        Me._Text45_9 = New System.Windows.Forms.TextBox
        Me._Text45_8 = New System.Windows.Forms.TextBox
        Me._Text45_7 = New System.Windows.Forms.TextBox
        Me._Text45_6 = New System.Windows.Forms.TextBox
        Me._Text45_5 = New System.Windows.Forms.TextBox
        Me._Text45_4 = New System.Windows.Forms.TextBox
        Me._Text45_3 = New System.Windows.Forms.TextBox
        Me._Text45_2 = New System.Windows.Forms.TextBox
        Me._Text45_1 = New System.Windows.Forms.TextBox
        Me._Text45_0 = New System.Windows.Forms.TextBox
        Me._Text44_39 = New System.Windows.Forms.TextBox
        Me._Text44_38 = New System.Windows.Forms.TextBox
        Me._Text44_37 = New System.Windows.Forms.TextBox
        Me._Text44_36 = New System.Windows.Forms.TextBox
        Me._Text44_35 = New System.Windows.Forms.TextBox
        Me._Text44_34 = New System.Windows.Forms.TextBox
        Me._Text44_33 = New System.Windows.Forms.TextBox
        Me._Text44_32 = New System.Windows.Forms.TextBox
        Me._Text44_31 = New System.Windows.Forms.TextBox
        Me._Text44_30 = New System.Windows.Forms.TextBox
        Me._Text44_29 = New System.Windows.Forms.TextBox
        Me._Text44_28 = New System.Windows.Forms.TextBox
        Me._Text44_27 = New System.Windows.Forms.TextBox
        Me._Text44_26 = New System.Windows.Forms.TextBox
        Me._Text44_25 = New System.Windows.Forms.TextBox
        Me._Text44_24 = New System.Windows.Forms.TextBox
        Me._Text44_23 = New System.Windows.Forms.TextBox
        Me._Text44_22 = New System.Windows.Forms.TextBox
        Me._Text44_21 = New System.Windows.Forms.TextBox
        Me._Text44_20 = New System.Windows.Forms.TextBox
        Me._Text44_19 = New System.Windows.Forms.TextBox
        Me._Text44_18 = New System.Windows.Forms.TextBox
        Me._Text44_17 = New System.Windows.Forms.TextBox
        Me._Text44_16 = New System.Windows.Forms.TextBox
        Me._Text44_15 = New System.Windows.Forms.TextBox
        Me._Text44_14 = New System.Windows.Forms.TextBox
        Me._Text44_13 = New System.Windows.Forms.TextBox
        Me._Text44_12 = New System.Windows.Forms.TextBox
        Me._Text44_11 = New System.Windows.Forms.TextBox
        Me._Text44_10 = New System.Windows.Forms.TextBox
        Me._Text44_9 = New System.Windows.Forms.TextBox
        Me._Text44_8 = New System.Windows.Forms.TextBox
        Me._Text44_7 = New System.Windows.Forms.TextBox
        Me._Text44_6 = New System.Windows.Forms.TextBox
        Me._Text44_5 = New System.Windows.Forms.TextBox
        Me._Text44_4 = New System.Windows.Forms.TextBox
        Me._Text44_3 = New System.Windows.Forms.TextBox
        Me._Text44_2 = New System.Windows.Forms.TextBox
        Me._Text44_1 = New System.Windows.Forms.TextBox
        Me._Text44_0 = New System.Windows.Forms.TextBox
        Me.Command19 = New System.Windows.Forms.Button
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me._Text43_39 = New System.Windows.Forms.TextBox
        Me._Text43_38 = New System.Windows.Forms.TextBox
        Me._Text43_37 = New System.Windows.Forms.TextBox
        Me._Text43_36 = New System.Windows.Forms.TextBox
        Me._Text43_35 = New System.Windows.Forms.TextBox
        Me._Text43_34 = New System.Windows.Forms.TextBox
        Me._Text43_33 = New System.Windows.Forms.TextBox
        Me._Text43_32 = New System.Windows.Forms.TextBox
        Me._Text43_31 = New System.Windows.Forms.TextBox
        Me._Text43_30 = New System.Windows.Forms.TextBox
        Me._Text43_29 = New System.Windows.Forms.TextBox
        Me._Text43_28 = New System.Windows.Forms.TextBox
        Me._Text43_27 = New System.Windows.Forms.TextBox
        Me._Text43_26 = New System.Windows.Forms.TextBox
        Me._Text43_25 = New System.Windows.Forms.TextBox
        Me._Text43_24 = New System.Windows.Forms.TextBox
        Me._Text43_23 = New System.Windows.Forms.TextBox
        Me._Text43_22 = New System.Windows.Forms.TextBox
        Me._Text43_21 = New System.Windows.Forms.TextBox
        Me._Text43_20 = New System.Windows.Forms.TextBox
        Me._Text43_19 = New System.Windows.Forms.TextBox
        Me._Text43_18 = New System.Windows.Forms.TextBox
        Me._Text43_17 = New System.Windows.Forms.TextBox
        Me._Text43_16 = New System.Windows.Forms.TextBox
        Me._Text43_15 = New System.Windows.Forms.TextBox
        Me._Text43_14 = New System.Windows.Forms.TextBox
        Me._Text43_13 = New System.Windows.Forms.TextBox
        Me._Text43_12 = New System.Windows.Forms.TextBox
        Me._Text43_11 = New System.Windows.Forms.TextBox
        Me._Text43_10 = New System.Windows.Forms.TextBox
        Me._Text43_9 = New System.Windows.Forms.TextBox
        Me._Text43_8 = New System.Windows.Forms.TextBox
        Me._Text43_7 = New System.Windows.Forms.TextBox
        Me._Text43_6 = New System.Windows.Forms.TextBox
        Me._Text43_5 = New System.Windows.Forms.TextBox
        Me._Text43_4 = New System.Windows.Forms.TextBox
        Me._Text43_3 = New System.Windows.Forms.TextBox
        Me._Text43_2 = New System.Windows.Forms.TextBox
        Me._Text43_1 = New System.Windows.Forms.TextBox
        Me._Text42_39 = New System.Windows.Forms.TextBox
        Me._Text42_38 = New System.Windows.Forms.TextBox
        Me._Text42_37 = New System.Windows.Forms.TextBox
        Me._Text42_36 = New System.Windows.Forms.TextBox
        Me._Text42_35 = New System.Windows.Forms.TextBox
        Me._Text42_34 = New System.Windows.Forms.TextBox
        Me._Text42_33 = New System.Windows.Forms.TextBox
        Me._Text42_32 = New System.Windows.Forms.TextBox
        Me._Text42_31 = New System.Windows.Forms.TextBox
        Me._Text42_30 = New System.Windows.Forms.TextBox
        Me._Text42_29 = New System.Windows.Forms.TextBox
        Me._Text42_28 = New System.Windows.Forms.TextBox
        Me._Text42_27 = New System.Windows.Forms.TextBox
        Me._Text42_26 = New System.Windows.Forms.TextBox
        Me._Text42_25 = New System.Windows.Forms.TextBox
        Me._Text42_24 = New System.Windows.Forms.TextBox
        Me._Text42_23 = New System.Windows.Forms.TextBox
        Me._Text42_22 = New System.Windows.Forms.TextBox
        Me._Text42_21 = New System.Windows.Forms.TextBox
        Me._Text42_20 = New System.Windows.Forms.TextBox
        Me._Text42_19 = New System.Windows.Forms.TextBox
        Me._Text42_18 = New System.Windows.Forms.TextBox
        Me._Text42_17 = New System.Windows.Forms.TextBox
        Me._Text42_16 = New System.Windows.Forms.TextBox
        Me._Text42_15 = New System.Windows.Forms.TextBox
        Me._Text42_14 = New System.Windows.Forms.TextBox
        Me._Text42_13 = New System.Windows.Forms.TextBox
        Me._Text42_12 = New System.Windows.Forms.TextBox
        Me._Text42_11 = New System.Windows.Forms.TextBox
        Me._Text42_10 = New System.Windows.Forms.TextBox
        Me._Text42_9 = New System.Windows.Forms.TextBox
        Me._Text42_8 = New System.Windows.Forms.TextBox
        Me._Text42_7 = New System.Windows.Forms.TextBox
        Me._Text42_6 = New System.Windows.Forms.TextBox
        Me._Text42_5 = New System.Windows.Forms.TextBox
        Me._Text42_4 = New System.Windows.Forms.TextBox
        Me._Text42_3 = New System.Windows.Forms.TextBox
        Me._Text42_2 = New System.Windows.Forms.TextBox
        Me._Text42_1 = New System.Windows.Forms.TextBox
        Me._Text42_0 = New System.Windows.Forms.TextBox
        Me._Text41_39 = New System.Windows.Forms.TextBox
        Me._Text41_38 = New System.Windows.Forms.TextBox
        Me._Text41_37 = New System.Windows.Forms.TextBox
        Me._Text41_36 = New System.Windows.Forms.TextBox
        Me._Text41_35 = New System.Windows.Forms.TextBox
        Me._Text41_34 = New System.Windows.Forms.TextBox
        Me._Text41_33 = New System.Windows.Forms.TextBox
        Me._Text41_32 = New System.Windows.Forms.TextBox
        Me._Text41_31 = New System.Windows.Forms.TextBox
        Me._Text41_30 = New System.Windows.Forms.TextBox
        Me._Text41_29 = New System.Windows.Forms.TextBox
        Me._Text41_28 = New System.Windows.Forms.TextBox
        Me._Text41_27 = New System.Windows.Forms.TextBox
        Me._Text41_26 = New System.Windows.Forms.TextBox
        Me._Text41_25 = New System.Windows.Forms.TextBox
        Me._Text41_24 = New System.Windows.Forms.TextBox
        Me._Text41_23 = New System.Windows.Forms.TextBox
        Me._Text41_22 = New System.Windows.Forms.TextBox
        Me._Text41_21 = New System.Windows.Forms.TextBox
        Me._Text41_20 = New System.Windows.Forms.TextBox
        Me.Command31 = New System.Windows.Forms.Button
        Me.Command29 = New System.Windows.Forms.Button
        Me.Command26 = New System.Windows.Forms.Button
        Me.Command25 = New System.Windows.Forms.Button
        Me.Command18 = New System.Windows.Forms.Button
        Me.Command17 = New System.Windows.Forms.Button
        Me.Command16 = New System.Windows.Forms.Button
        Me.Command15 = New System.Windows.Forms.Button
        Me.Command14 = New System.Windows.Forms.Button
        Me.Command13 = New System.Windows.Forms.Button
        Me.Command12 = New System.Windows.Forms.Button
        Me.Command11 = New System.Windows.Forms.Button
        Me.Command9 = New System.Windows.Forms.Button
        Me.Command8 = New System.Windows.Forms.Button
        Me.Command7 = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me._Text41_19 = New System.Windows.Forms.TextBox
        Me._Text41_18 = New System.Windows.Forms.TextBox
        Me._Text41_17 = New System.Windows.Forms.TextBox
        Me._Text41_16 = New System.Windows.Forms.TextBox
        Me._Text41_15 = New System.Windows.Forms.TextBox
        Me._Text41_14 = New System.Windows.Forms.TextBox
        Me._Text41_13 = New System.Windows.Forms.TextBox
        Me._Text41_12 = New System.Windows.Forms.TextBox
        Me._Text41_11 = New System.Windows.Forms.TextBox
        Me._Text41_10 = New System.Windows.Forms.TextBox
        Me._Text41_9 = New System.Windows.Forms.TextBox
        Me._Text41_8 = New System.Windows.Forms.TextBox
        Me._Text41_7 = New System.Windows.Forms.TextBox
        Me._Text41_6 = New System.Windows.Forms.TextBox
        Me._Text41_5 = New System.Windows.Forms.TextBox
        Me._Text41_4 = New System.Windows.Forms.TextBox
        Me._Text41_3 = New System.Windows.Forms.TextBox
        Me._Text41_2 = New System.Windows.Forms.TextBox
        Me._Text41_1 = New System.Windows.Forms.TextBox
        Me._Text41_0 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text23 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me._Text43_0 = New System.Windows.Forms.TextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text41 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text42 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text43 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text44 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text45 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MainMenu1.SuspendLayout()
        CType(Me.Text41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(112, 360)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(49, 19)
        Me.Text7.TabIndex = 7
        Me.Text7.Text = "FY1"
        Me.ToolTip1.SetToolTip(Me.Text7, "<=1 かつ >0")
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.Color.White
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(112, 384)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(49, 19)
        Me.Text8.TabIndex = 8
        Me.Text8.Text = "FY0"
        Me.ToolTip1.SetToolTip(Me.Text8, ">=0 かつ <1")
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.Color.White
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(112, 176)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(49, 19)
        Me.Text4.TabIndex = 3
        Me.Text4.Text = "N0"
        Me.ToolTip1.SetToolTip(Me.Text4, "繰り返しの層を除きます")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(32, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 204
        Me.Label4.Text = "始めの層 ="
        Me.ToolTip1.SetToolTip(Me.Label4, "入力値 > 1")
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(32, 280)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(81, 17)
        Me.Label26.TabIndex = 132
        Me.Label26.Text = "繰返ペア数 ="
        Me.ToolTip1.SetToolTip(Me.Label26, "１ならば繰り返しは無いのと同じ")
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(32, 256)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(81, 17)
        Me.Label21.TabIndex = 87
        Me.Label21.Text = "終りの層 ="
        Me.ToolTip1.SetToolTip(Me.Label21, "入力値 < 層数")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(40, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(73, 17)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "周　波　数 ="
        Me.ToolTip1.SetToolTip(Me.Label7, "伝搬する光（電磁波）の真空中での波長")
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(32, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(91, 19)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "(除繰返)層数 ="
        Me.ToolTip1.SetToolTip(Me.Label5, "繰り返しの層を除く全層数")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line3, Me.Line5, Me.Line4, Me.Shape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(932, 703)
        Me.ShapeContainer1.TabIndex = 382
        Me.ShapeContainer1.TabStop = False
        '
        'Line3
        '
        Me.Line3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line3.BorderWidth = 5
        Me.Line3.Name = "Line3"
        Me.Line3.X1 = 232
        Me.Line3.X2 = 232
        Me.Line3.Y1 = 144
        Me.Line3.Y2 = 32
        '
        'Line5
        '
        Me.Line5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line5.BorderWidth = 2
        Me.Line5.Name = "Line5"
        Me.Line5.X1 = 232
        Me.Line5.X2 = 240
        Me.Line5.Y1 = 152
        Me.Line5.Y2 = 136
        '
        'Line4
        '
        Me.Line4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line4.BorderWidth = 2
        Me.Line4.Name = "Line4"
        Me.Line4.X1 = 224
        Me.Line4.X2 = 232
        Me.Line4.Y1 = 136
        Me.Line4.Y2 = 152
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.Window
        Me.Shape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1.CornerRadius = 17
        Me.Shape1.FillColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(16, 168)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(185, 145)
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MRefFile, Me.MRefHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(932, 26)
        Me.MainMenu1.TabIndex = 383
        '
        'MRefFile
        '
        Me.MRefFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MRefRead, Me.MRefWrite, Me.MRefSp2, Me.MRefEnd})
        Me.MRefFile.Name = "MRefFile"
        Me.MRefFile.Size = New System.Drawing.Size(97, 22)
        Me.MRefFile.Text = "　ファイル(&F)"
        '
        'MRefRead
        '
        Me.MRefRead.Name = "MRefRead"
        Me.MRefRead.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.MRefRead.Size = New System.Drawing.Size(220, 22)
        Me.MRefRead.Text = "　ファイルの読込"
        '
        'MRefWrite
        '
        Me.MRefWrite.Name = "MRefWrite"
        Me.MRefWrite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MRefWrite.Size = New System.Drawing.Size(220, 22)
        Me.MRefWrite.Text = "　ファイルの保存"
        '
        'MRefSp2
        '
        Me.MRefSp2.Name = "MRefSp2"
        Me.MRefSp2.Size = New System.Drawing.Size(217, 6)
        '
        'MRefEnd
        '
        Me.MRefEnd.Name = "MRefEnd"
        Me.MRefEnd.Size = New System.Drawing.Size(220, 22)
        Me.MRefEnd.Text = "　終　　了"
        '
        'MRefHelp
        '
        Me.MRefHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MRefWay, Me.MRefSp, Me.MRefVer})
        Me.MRefHelp.Name = "MRefHelp"
        Me.MRefHelp.Size = New System.Drawing.Size(87, 22)
        Me.MRefHelp.Text = "　ヘルプ(&H)"
        '
        'MRefWay
        '
        Me.MRefWay.Name = "MRefWay"
        Me.MRefWay.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.MRefWay.Size = New System.Drawing.Size(160, 22)
        Me.MRefWay.Text = "使用法"
        '
        'MRefSp
        '
        Me.MRefSp.Name = "MRefSp"
        Me.MRefSp.Size = New System.Drawing.Size(157, 6)
        '
        'MRefVer
        '
        Me.MRefVer.Name = "MRefVer"
        Me.MRefVer.Size = New System.Drawing.Size(160, 22)
        Me.MRefVer.Text = "バージョン情報"
        '
        '_Text45_39
        '
        Me._Text45_39.AcceptsReturn = True
        Me._Text45_39.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Text45_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_39, CType(39, Short))
        Me._Text45_39.Location = New System.Drawing.Point(680, 687)
        Me._Text45_39.MaxLength = 0
        Me._Text45_39.Name = "_Text45_39"
        Me._Text45_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_39.Size = New System.Drawing.Size(57, 12)
        Me._Text45_39.TabIndex = 381
        Me._Text45_39.Text = "Text60"
        '
        '_Text45_38
        '
        Me._Text45_38.AcceptsReturn = True
        Me._Text45_38.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_38, CType(38, Short))
        Me._Text45_38.Location = New System.Drawing.Point(680, 664)
        Me._Text45_38.MaxLength = 0
        Me._Text45_38.Name = "_Text45_38"
        Me._Text45_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_38.Size = New System.Drawing.Size(57, 19)
        Me._Text45_38.TabIndex = 380
        Me._Text45_38.Text = "Text59"
        '
        '_Text45_37
        '
        Me._Text45_37.AcceptsReturn = True
        Me._Text45_37.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_37, CType(37, Short))
        Me._Text45_37.Location = New System.Drawing.Point(680, 648)
        Me._Text45_37.MaxLength = 0
        Me._Text45_37.Name = "_Text45_37"
        Me._Text45_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_37.Size = New System.Drawing.Size(57, 19)
        Me._Text45_37.TabIndex = 379
        Me._Text45_37.Text = "Text58"
        '
        '_Text45_36
        '
        Me._Text45_36.AcceptsReturn = True
        Me._Text45_36.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_36, CType(36, Short))
        Me._Text45_36.Location = New System.Drawing.Point(680, 632)
        Me._Text45_36.MaxLength = 0
        Me._Text45_36.Name = "_Text45_36"
        Me._Text45_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_36.Size = New System.Drawing.Size(57, 19)
        Me._Text45_36.TabIndex = 378
        Me._Text45_36.Text = "Text57"
        '
        '_Text45_35
        '
        Me._Text45_35.AcceptsReturn = True
        Me._Text45_35.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_35, CType(35, Short))
        Me._Text45_35.Location = New System.Drawing.Point(680, 616)
        Me._Text45_35.MaxLength = 0
        Me._Text45_35.Name = "_Text45_35"
        Me._Text45_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_35.Size = New System.Drawing.Size(57, 19)
        Me._Text45_35.TabIndex = 377
        Me._Text45_35.Text = "Text56"
        '
        '_Text45_34
        '
        Me._Text45_34.AcceptsReturn = True
        Me._Text45_34.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_34, CType(34, Short))
        Me._Text45_34.Location = New System.Drawing.Point(680, 600)
        Me._Text45_34.MaxLength = 0
        Me._Text45_34.Name = "_Text45_34"
        Me._Text45_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_34.Size = New System.Drawing.Size(57, 19)
        Me._Text45_34.TabIndex = 376
        Me._Text45_34.Text = "Text55"
        '
        '_Text45_33
        '
        Me._Text45_33.AcceptsReturn = True
        Me._Text45_33.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_33, CType(33, Short))
        Me._Text45_33.Location = New System.Drawing.Point(680, 584)
        Me._Text45_33.MaxLength = 0
        Me._Text45_33.Name = "_Text45_33"
        Me._Text45_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_33.Size = New System.Drawing.Size(57, 19)
        Me._Text45_33.TabIndex = 375
        Me._Text45_33.Text = "Text54"
        '
        '_Text45_32
        '
        Me._Text45_32.AcceptsReturn = True
        Me._Text45_32.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_32, CType(32, Short))
        Me._Text45_32.Location = New System.Drawing.Point(680, 568)
        Me._Text45_32.MaxLength = 0
        Me._Text45_32.Name = "_Text45_32"
        Me._Text45_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_32.Size = New System.Drawing.Size(57, 19)
        Me._Text45_32.TabIndex = 374
        Me._Text45_32.Text = "Text53"
        '
        '_Text45_31
        '
        Me._Text45_31.AcceptsReturn = True
        Me._Text45_31.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_31, CType(31, Short))
        Me._Text45_31.Location = New System.Drawing.Point(680, 552)
        Me._Text45_31.MaxLength = 0
        Me._Text45_31.Name = "_Text45_31"
        Me._Text45_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_31.Size = New System.Drawing.Size(57, 19)
        Me._Text45_31.TabIndex = 373
        Me._Text45_31.Text = "Text52"
        '
        '_Text45_30
        '
        Me._Text45_30.AcceptsReturn = True
        Me._Text45_30.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_30, CType(30, Short))
        Me._Text45_30.Location = New System.Drawing.Point(680, 536)
        Me._Text45_30.MaxLength = 0
        Me._Text45_30.Name = "_Text45_30"
        Me._Text45_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_30.Size = New System.Drawing.Size(57, 19)
        Me._Text45_30.TabIndex = 372
        Me._Text45_30.Text = "Text51"
        '
        '_Text45_29
        '
        Me._Text45_29.AcceptsReturn = True
        Me._Text45_29.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_29, CType(29, Short))
        Me._Text45_29.Location = New System.Drawing.Point(680, 520)
        Me._Text45_29.MaxLength = 0
        Me._Text45_29.Name = "_Text45_29"
        Me._Text45_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_29.Size = New System.Drawing.Size(57, 19)
        Me._Text45_29.TabIndex = 371
        Me._Text45_29.Text = "Text50"
        '
        '_Text45_28
        '
        Me._Text45_28.AcceptsReturn = True
        Me._Text45_28.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_28, CType(28, Short))
        Me._Text45_28.Location = New System.Drawing.Point(680, 504)
        Me._Text45_28.MaxLength = 0
        Me._Text45_28.Name = "_Text45_28"
        Me._Text45_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_28.Size = New System.Drawing.Size(57, 19)
        Me._Text45_28.TabIndex = 370
        Me._Text45_28.Text = "Text49"
        '
        '_Text45_27
        '
        Me._Text45_27.AcceptsReturn = True
        Me._Text45_27.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_27, CType(27, Short))
        Me._Text45_27.Location = New System.Drawing.Point(680, 488)
        Me._Text45_27.MaxLength = 0
        Me._Text45_27.Name = "_Text45_27"
        Me._Text45_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_27.Size = New System.Drawing.Size(57, 19)
        Me._Text45_27.TabIndex = 369
        Me._Text45_27.Text = "Text48"
        '
        '_Text45_26
        '
        Me._Text45_26.AcceptsReturn = True
        Me._Text45_26.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_26, CType(26, Short))
        Me._Text45_26.Location = New System.Drawing.Point(680, 472)
        Me._Text45_26.MaxLength = 0
        Me._Text45_26.Name = "_Text45_26"
        Me._Text45_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_26.Size = New System.Drawing.Size(57, 19)
        Me._Text45_26.TabIndex = 368
        Me._Text45_26.Text = "Text47"
        '
        '_Text45_25
        '
        Me._Text45_25.AcceptsReturn = True
        Me._Text45_25.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_25, CType(25, Short))
        Me._Text45_25.Location = New System.Drawing.Point(680, 456)
        Me._Text45_25.MaxLength = 0
        Me._Text45_25.Name = "_Text45_25"
        Me._Text45_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_25.Size = New System.Drawing.Size(57, 19)
        Me._Text45_25.TabIndex = 367
        Me._Text45_25.Text = "Text46"
        '
        '_Text45_24
        '
        Me._Text45_24.AcceptsReturn = True
        Me._Text45_24.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_24, CType(24, Short))
        Me._Text45_24.Location = New System.Drawing.Point(680, 440)
        Me._Text45_24.MaxLength = 0
        Me._Text45_24.Name = "_Text45_24"
        Me._Text45_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_24.Size = New System.Drawing.Size(57, 19)
        Me._Text45_24.TabIndex = 366
        Me._Text45_24.Text = "Text40"
        '
        '_Text45_23
        '
        Me._Text45_23.AcceptsReturn = True
        Me._Text45_23.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_23, CType(23, Short))
        Me._Text45_23.Location = New System.Drawing.Point(680, 424)
        Me._Text45_23.MaxLength = 0
        Me._Text45_23.Name = "_Text45_23"
        Me._Text45_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_23.Size = New System.Drawing.Size(57, 19)
        Me._Text45_23.TabIndex = 365
        Me._Text45_23.Text = "Text39"
        '
        '_Text45_22
        '
        Me._Text45_22.AcceptsReturn = True
        Me._Text45_22.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_22, CType(22, Short))
        Me._Text45_22.Location = New System.Drawing.Point(680, 408)
        Me._Text45_22.MaxLength = 0
        Me._Text45_22.Name = "_Text45_22"
        Me._Text45_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_22.Size = New System.Drawing.Size(57, 19)
        Me._Text45_22.TabIndex = 364
        Me._Text45_22.Text = "Text38"
        '
        '_Text45_21
        '
        Me._Text45_21.AcceptsReturn = True
        Me._Text45_21.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_21, CType(21, Short))
        Me._Text45_21.Location = New System.Drawing.Point(680, 392)
        Me._Text45_21.MaxLength = 0
        Me._Text45_21.Name = "_Text45_21"
        Me._Text45_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_21.Size = New System.Drawing.Size(57, 19)
        Me._Text45_21.TabIndex = 363
        Me._Text45_21.Text = "Text37"
        '
        '_Text45_20
        '
        Me._Text45_20.AcceptsReturn = True
        Me._Text45_20.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_20, CType(20, Short))
        Me._Text45_20.Location = New System.Drawing.Point(680, 376)
        Me._Text45_20.MaxLength = 0
        Me._Text45_20.Name = "_Text45_20"
        Me._Text45_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_20.Size = New System.Drawing.Size(57, 19)
        Me._Text45_20.TabIndex = 362
        Me._Text45_20.Text = "Text36"
        '
        '_Text45_19
        '
        Me._Text45_19.AcceptsReturn = True
        Me._Text45_19.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_19, CType(19, Short))
        Me._Text45_19.Location = New System.Drawing.Point(680, 360)
        Me._Text45_19.MaxLength = 0
        Me._Text45_19.Name = "_Text45_19"
        Me._Text45_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_19.Size = New System.Drawing.Size(57, 19)
        Me._Text45_19.TabIndex = 361
        Me._Text45_19.Text = "Text35"
        '
        '_Text45_18
        '
        Me._Text45_18.AcceptsReturn = True
        Me._Text45_18.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_18, CType(18, Short))
        Me._Text45_18.Location = New System.Drawing.Point(680, 344)
        Me._Text45_18.MaxLength = 0
        Me._Text45_18.Name = "_Text45_18"
        Me._Text45_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_18.Size = New System.Drawing.Size(57, 19)
        Me._Text45_18.TabIndex = 360
        Me._Text45_18.Text = "Text34"
        '
        '_Text45_17
        '
        Me._Text45_17.AcceptsReturn = True
        Me._Text45_17.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_17, CType(17, Short))
        Me._Text45_17.Location = New System.Drawing.Point(680, 328)
        Me._Text45_17.MaxLength = 0
        Me._Text45_17.Name = "_Text45_17"
        Me._Text45_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_17.Size = New System.Drawing.Size(57, 19)
        Me._Text45_17.TabIndex = 359
        Me._Text45_17.Text = "Text33"
        '
        '_Text45_16
        '
        Me._Text45_16.AcceptsReturn = True
        Me._Text45_16.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_16, CType(16, Short))
        Me._Text45_16.Location = New System.Drawing.Point(680, 312)
        Me._Text45_16.MaxLength = 0
        Me._Text45_16.Name = "_Text45_16"
        Me._Text45_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_16.Size = New System.Drawing.Size(57, 19)
        Me._Text45_16.TabIndex = 358
        Me._Text45_16.Text = "Text32"
        '
        '_Text45_15
        '
        Me._Text45_15.AcceptsReturn = True
        Me._Text45_15.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_15, CType(15, Short))
        Me._Text45_15.Location = New System.Drawing.Point(680, 296)
        Me._Text45_15.MaxLength = 0
        Me._Text45_15.Name = "_Text45_15"
        Me._Text45_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_15.Size = New System.Drawing.Size(57, 19)
        Me._Text45_15.TabIndex = 357
        Me._Text45_15.Text = "Text29"
        '
        '_Text45_14
        '
        Me._Text45_14.AcceptsReturn = True
        Me._Text45_14.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_14, CType(14, Short))
        Me._Text45_14.Location = New System.Drawing.Point(680, 280)
        Me._Text45_14.MaxLength = 0
        Me._Text45_14.Name = "_Text45_14"
        Me._Text45_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_14.Size = New System.Drawing.Size(57, 19)
        Me._Text45_14.TabIndex = 356
        Me._Text45_14.Text = "Text28"
        '
        '_Text45_13
        '
        Me._Text45_13.AcceptsReturn = True
        Me._Text45_13.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_13, CType(13, Short))
        Me._Text45_13.Location = New System.Drawing.Point(680, 264)
        Me._Text45_13.MaxLength = 0
        Me._Text45_13.Name = "_Text45_13"
        Me._Text45_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_13.Size = New System.Drawing.Size(57, 19)
        Me._Text45_13.TabIndex = 355
        Me._Text45_13.Text = "Text27"
        '
        '_Text45_12
        '
        Me._Text45_12.AcceptsReturn = True
        Me._Text45_12.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_12, CType(12, Short))
        Me._Text45_12.Location = New System.Drawing.Point(680, 248)
        Me._Text45_12.MaxLength = 0
        Me._Text45_12.Name = "_Text45_12"
        Me._Text45_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_12.Size = New System.Drawing.Size(57, 19)
        Me._Text45_12.TabIndex = 354
        Me._Text45_12.Text = "Text26"
        '
        '_Text45_11
        '
        Me._Text45_11.AcceptsReturn = True
        Me._Text45_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_11, CType(11, Short))
        Me._Text45_11.Location = New System.Drawing.Point(680, 232)
        Me._Text45_11.MaxLength = 0
        Me._Text45_11.Name = "_Text45_11"
        Me._Text45_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_11.Size = New System.Drawing.Size(57, 19)
        Me._Text45_11.TabIndex = 353
        Me._Text45_11.Text = "Text25"
        '
        '_Text45_10
        '
        Me._Text45_10.AcceptsReturn = True
        Me._Text45_10.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_10, CType(10, Short))
        Me._Text45_10.Location = New System.Drawing.Point(680, 216)
        Me._Text45_10.MaxLength = 0
        Me._Text45_10.Name = "_Text45_10"
        Me._Text45_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_10.Size = New System.Drawing.Size(57, 19)
        Me._Text45_10.TabIndex = 352
        Me._Text45_10.Text = "Text24"
        '
        '_Text45_9
        '
        Me._Text45_9.AcceptsReturn = True
        Me._Text45_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_9, CType(9, Short))
        Me._Text45_9.Location = New System.Drawing.Point(680, 200)
        Me._Text45_9.MaxLength = 0
        Me._Text45_9.Name = "_Text45_9"
        Me._Text45_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_9.Size = New System.Drawing.Size(57, 19)
        Me._Text45_9.TabIndex = 351
        Me._Text45_9.Text = "Text22"
        '
        '_Text45_8
        '
        Me._Text45_8.AcceptsReturn = True
        Me._Text45_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_8, CType(8, Short))
        Me._Text45_8.Location = New System.Drawing.Point(680, 184)
        Me._Text45_8.MaxLength = 0
        Me._Text45_8.Name = "_Text45_8"
        Me._Text45_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_8.Size = New System.Drawing.Size(57, 19)
        Me._Text45_8.TabIndex = 350
        Me._Text45_8.Text = "Text21"
        '
        '_Text45_7
        '
        Me._Text45_7.AcceptsReturn = True
        Me._Text45_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_7, CType(7, Short))
        Me._Text45_7.Location = New System.Drawing.Point(680, 168)
        Me._Text45_7.MaxLength = 0
        Me._Text45_7.Name = "_Text45_7"
        Me._Text45_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_7.Size = New System.Drawing.Size(57, 19)
        Me._Text45_7.TabIndex = 349
        Me._Text45_7.Text = "Text20"
        '
        '_Text45_6
        '
        Me._Text45_6.AcceptsReturn = True
        Me._Text45_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_6, CType(6, Short))
        Me._Text45_6.Location = New System.Drawing.Point(680, 152)
        Me._Text45_6.MaxLength = 0
        Me._Text45_6.Name = "_Text45_6"
        Me._Text45_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_6.Size = New System.Drawing.Size(57, 19)
        Me._Text45_6.TabIndex = 348
        Me._Text45_6.Text = "Text19"
        '
        '_Text45_5
        '
        Me._Text45_5.AcceptsReturn = True
        Me._Text45_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text45_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text45_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.SetIndex(Me._Text45_5, CType(5, Short))
        Me._Text45_5.Location = New System.Drawing.Point(680, 136)
        Me._Text45_5.MaxLength = 0
        Me._Text45_5.Name = "_Text45_5"
        Me._Text45_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text45_5.Size = New System.Drawing.Size(57, 19)
        Me._Text45_5.TabIndex = 347
        Me._Text45_5.Text = "Text13"
        '
        '_Text45_4
        '
        Me._Text45_4.AcceptsReturn = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region
End Class
