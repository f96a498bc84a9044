Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(600, 20)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "名称"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(16, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(200, 20)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "周波数"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(224, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(180, 20)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "層数"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(412, 32)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(220, 20)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "全厚"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(16, 56)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(300, 20)
		Me.Label5.TabIndex = 7
		Me.Label5.Text = "表面の反射係数"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(324, 56)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(140, 20)
		Me.Label6.TabIndex = 8
		Me.Label6.Text = "|Γ0|"
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(16, 80)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(200, 20)
		Me.Label7.TabIndex = 9
		Me.Label7.Text = "位相"
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(224, 80)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(180, 20)
		Me.Label8.TabIndex = 10
		Me.Label8.Text = "dB"
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(8, 112)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(56, 20)
		Me.Label9.TabIndex = 11
		Me.Label9.Text = "FY1"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(8, 404)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(56, 20)
		Me.Label10.TabIndex = 12
		Me.Label10.Text = "FY0"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(64, 428)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(80, 20)
		Me.Label11.TabIndex = 13
		Me.Label11.Text = "0"
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(480, 428)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(120, 20)
		Me.Label12.TabIndex = 14
		Me.Label12.Text = "D"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(224, 428)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(200, 20)
		Me.Label13.TabIndex = 15
		Me.Label13.Text = "|反射係数| − 深さ"
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.Color.White
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Location = New System.Drawing.Point(64, 112)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.Size = New System.Drawing.Size(536, 312)
		Me.Picture1.TabIndex = 2
		Me.Picture1.TabStop = False
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(440, 80)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(73, 25)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "戻　る"
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(527, 80)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(73, 25)
		Me.Command2.TabIndex = 1
		Me.Command2.Text = "終　了"
		'
		'Form2
		'
		Me.ClientSize = New System.Drawing.Size(624, 456)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Picture1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label13)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form2"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "M REF. 計算結果"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
