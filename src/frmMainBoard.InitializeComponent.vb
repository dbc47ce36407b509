Partial Public Class frmMainBoard
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainBoard))
        Me.Start_Button = New System.Windows.Forms.Button
        Me.BetOneButton = New System.Windows.Forms.Button
        Me.EraseButton = New System.Windows.Forms.Button
        Me.ChangeButton = New System.Windows.Forms.Button
        Me.PlayMaxButton = New System.Windows.Forms.Button
        Me.CreditsLabel = New System.Windows.Forms.Label
        Me.AmountBetLabel = New System.Windows.Forms.Label
        Me.CenterStatusLabel = New System.Windows.Forms.Label
        Me.LowerDisplay = New System.Windows.Forms.Label
        Me.PicBoxControl1 = New System.Windows.Forms.PictureBox
        Me.NumberBox0 = New System.Windows.Forms.PictureBox
        Me.NumberBox1 = New System.Windows.Forms.PictureBox
        Me.NumberBox2 = New System.Windows.Forms.PictureBox
        Me.NumberBox3 = New System.Windows.Forms.PictureBox
        Me.NumberBox4 = New System.Windows.Forms.PictureBox
        Me.NumberBox5 = New System.Windows.Forms.PictureBox
        Me.NumberBox6 = New System.Windows.Forms.PictureBox
        Me.NumberBox7 = New System.Windows.Forms.PictureBox
        Me.NumberBox8 = New System.Windows.Forms.PictureBox
        Me.NumberBox9 = New System.Windows.Forms.PictureBox
        Me.NumberBox19 = New System.Windows.Forms.PictureBox
        Me.NumberBox18 = New System.Windows.Forms.PictureBox
        Me.NumberBox17 = New System.Windows.Forms.PictureBox
        Me.NumberBox16 = New System.Windows.Forms.PictureBox
        Me.NumberBox15 = New System.Windows.Forms.PictureBox
        Me.NumberBox14 = New System.Windows.Forms.PictureBox
        Me.NumberBox13 = New System.Windows.Forms.PictureBox
        Me.NumberBox12 = New System.Windows.Forms.PictureBox
        Me.NumberBox11 = New System.Windows.Forms.PictureBox
        Me.NumberBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.NumberBox39 = New System.Windows.Forms.PictureBox
        Me.NumberBox38 = New System.Windows.Forms.PictureBox
        Me.NumberBox37 = New System.Windows.Forms.PictureBox
        Me.NumberBox36 = New System.Windows.Forms.PictureBox
        Me.NumberBox35 = New System.Windows.Forms.PictureBox
        Me.NumberBox34 = New System.Windows.Forms.PictureBox
        Me.NumberBox33 = New System.Windows.Forms.PictureBox
        Me.NumberBox32 = New System.Windows.Forms.PictureBox
        Me.NumberBox31 = New System.Windows.Forms.PictureBox
        Me.NumberBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.NumberBox29 = New System.Windows.Forms.PictureBox
        Me.NumberBox28 = New System.Windows.Forms.PictureBox
        Me.NumberBox27 = New System.Windows.Forms.PictureBox
        Me.NumberBox26 = New System.Windows.Forms.PictureBox
        Me.NumberBox25 = New System.Windows.Forms.PictureBox
        Me.NumberBox24 = New System.Windows.Forms.PictureBox
        Me.NumberBox23 = New System.Windows.Forms.PictureBox
        Me.NumberBox22 = New System.Windows.Forms.PictureBox
        Me.NumberBox21 = New System.Windows.Forms.PictureBox
        Me.NumberBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.NumberBox79 = New System.Windows.Forms.PictureBox
        Me.NumberBox78 = New System.Windows.Forms.PictureBox
        Me.NumberBox77 = New System.Windows.Forms.PictureBox
        Me.NumberBox76 = New System.Windows.Forms.PictureBox
        Me.NumberBox75 = New System.Windows.Forms.PictureBox
        Me.NumberBox74 = New System.Windows.Forms.PictureBox
        Me.NumberBox73 = New System.Windows.Forms.PictureBox
        Me.NumberBox72 = New System.Windows.Forms.PictureBox
        Me.NumberBox71 = New System.Windows.Forms.PictureBox
        Me.NumberBox70 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.NumberBox69 = New System.Windows.Forms.PictureBox
        Me.NumberBox68 = New System.Windows.Forms.PictureBox
        Me.NumberBox67 = New System.Windows.Forms.PictureBox
        Me.NumberBox66 = New System.Windows.Forms.PictureBox
        Me.NumberBox65 = New System.Windows.Forms.PictureBox
        Me.NumberBox64 = New System.Windows.Forms.PictureBox
        Me.NumberBox63 = New System.Windows.Forms.PictureBox
        Me.NumberBox62 = New System.Windows.Forms.PictureBox
        Me.NumberBox61 = New System.Windows.Forms.PictureBox
        Me.NumberBox60 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.NumberBox59 = New System.Windows.Forms.PictureBox
        Me.NumberBox58 = New System.Windows.Forms.PictureBox
        Me.NumberBox57 = New System.Windows.Forms.PictureBox
        Me.NumberBox56 = New System.Windows.Forms.PictureBox
        Me.NumberBox55 = New System.Windows.Forms.PictureBox
        Me.NumberBox54 = New System.Windows.Forms.PictureBox
        Me.NumberBox53 = New System.Windows.Forms.PictureBox
        Me.NumberBox52 = New System.Windows.Forms.PictureBox
        Me.NumberBox51 = New System.Windows.Forms.PictureBox
        Me.NumberBox50 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.NumberBox49 = New System.Windows.Forms.PictureBox
        Me.NumberBox48 = New System.Windows.Forms.PictureBox
        Me.NumberBox47 = New System.Windows.Forms.PictureBox
        Me.NumberBox46 = New System.Windows.Forms.PictureBox
        Me.NumberBox45 = New System.Windows.Forms.PictureBox
        Me.NumberBox44 = New System.Windows.Forms.PictureBox
        Me.NumberBox43 = New System.Windows.Forms.PictureBox
        Me.NumberBox42 = New System.Windows.Forms.PictureBox
        Me.NumberBox41 = New System.Windows.Forms.PictureBox
        Me.NumberBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.SpotsMarkedLabel = New System.Windows.Forms.Label
        Me.SpotsHitLabel = New System.Windows.Forms.Label
        Me.SpeedControl = New System.Windows.Forms.TrackBar
        Me.KenoReturnLabel = New System.Windows.Forms.Label
        Me.CardsDealtLabel = New System.Windows.Forms.Label
        Me.AutoPlayButton = New System.Windows.Forms.Button
        CType(Me.PicBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Start_Button
        Me.Start_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Start_Button.BackColor = System.Drawing.Color.Transparent
        Me.Start_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Start_Button.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Start_Button.FlatAppearance.BorderSize = 0
        Me.Start_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Start_Button.Image = My.Resources.Resources.start_lit
        Me.Start_Button.Location = New System.Drawing.Point(515, 440)
        Me.Start_Button.Margin = New System.Windows.Forms.Padding(0)
        Me.Start_Button.Name = "Start_Button"
        Me.Start_Button.Size = New System.Drawing.Size(68, 28)
        Me.Start_Button.TabIndex = 0
        Me.Start_Button.UseVisualStyleBackColor = False
        'BetOneButton
        Me.BetOneButton.BackColor = System.Drawing.Color.Transparent
        Me.BetOneButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BetOneButton.FlatAppearance.BorderSize = 0
        Me.BetOneButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BetOneButton.Image = My.Resources.Resources.betone_lit
        Me.BetOneButton.Location = New System.Drawing.Point(440, 440)
        Me.BetOneButton.Name = "BetOneButton"
        Me.BetOneButton.Size = New System.Drawing.Size(72, 28)
        Me.BetOneButton.TabIndex = 1
        Me.BetOneButton.UseVisualStyleBackColor = False
        'EraseButton
        Me.EraseButton.BackColor = System.Drawing.Color.Transparent
        Me.EraseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EraseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseButton.FlatAppearance.BorderSize = 0
        Me.EraseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseButton.Image = My.Resources.Resources.erase_lit
        Me.EraseButton.Location = New System.Drawing.Point(279, 440)
        Me.EraseButton.Name = "EraseButton"
        Me.EraseButton.Size = New System.Drawing.Size(74, 28)
        Me.EraseButton.TabIndex = 2
        Me.EraseButton.UseVisualStyleBackColor = False
        'ChangeButton
        Me.ChangeButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ChangeButton.FlatAppearance.BorderSize = 0
        Me.ChangeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangeButton.Image = My.Resources.Resources.change_button_up
        Me.ChangeButton.Location = New System.Drawing.Point(54, 438)
        Me.ChangeButton.Name = "ChangeButton"
        Me.ChangeButton.Size = New System.Drawing.Size(87, 32)
        Me.ChangeButton.TabIndex = 3
        Me.ChangeButton.UseVisualStyleBackColor = False
        'PlayMaxButton
        Me.PlayMaxButton.BackColor = System.Drawing.Color.Transparent
        Me.PlayMaxButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PlayMaxButton.FlatAppearance.BorderSize = 0
        Me.PlayMaxButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayMaxButton.Image = My.Resources.Resources.play4_lit
        Me.PlayMaxButton.Location = New System.Drawing.Point(360, 440)
        Me.PlayMaxButton.Name = "PlayMaxButton"
        Me.PlayMaxButton.Size = New System.Drawing.Size(74, 28)
        Me.PlayMaxButton.TabIndex = 4
        Me.PlayMaxButton.UseVisualStyleBackColor = False
        'CreditsLabel
        Me.CreditsLabel.BackColor = System.Drawing.Color.Transparent
        Me.CreditsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditsLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CreditsLabel.Location = New System.Drawing.Point(422, 405)
        Me.CreditsLabel.Name = "CreditsLabel"
        Me.CreditsLabel.Size = New System.Drawing.Size(167, 23)
        Me.CreditsLabel.TabIndex = 6
        Me.CreditsLabel.Text = "5000000"
        Me.CreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AmountBetLabel
        Me.AmountBetLabel.AutoSize = True
        Me.AmountBetLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountBetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetLabel.ForeColor = System.Drawing.Color.White
        Me.AmountBetLabel.Location = New System.Drawing.Point(126, 403)
        Me.AmountBetLabel.Name = "AmountBetLabel"
        Me.AmountBetLabel.Size = New System.Drawing.Size(21, 24)
        Me.AmountBetLabel.TabIndex = 7
        Me.AmountBetLabel.Text = "4"
        Me.AmountBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CenterStatusLabel
        Me.CenterStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.CenterStatusLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CenterStatusLabel.ForeColor = System.Drawing.Color.White
        Me.CenterStatusLabel.Location = New System.Drawing.Point(43, 9)
        Me.CenterStatusLabel.Name = "CenterStatusLabel"
        Me.CenterStatusLabel.Size = New System.Drawing.Size(556, 17)
        Me.CenterStatusLabel.TabIndex = 8
        Me.CenterStatusLabel.Text = "Label1"
        Me.CenterStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LowerDisplay
        Me.LowerDisplay.BackColor = System.Drawing.Color.Transparent
        Me.LowerDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerDisplay.ForeColor = System.Drawing.Color.Silver
        Me.LowerDisplay.Location = New System.Drawing.Point(200, 398)
        Me.LowerDisplay.Name = "LowerDisplay"
        Me.LowerDisplay.Size = New System.Drawing.Size(232, 26)
        Me.LowerDisplay.TabIndex = 9
        Me.LowerDisplay.Text = "Label1"
        Me.LowerDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PicBoxControl1
        Me.PicBoxControl1.BackColor = System.Drawing.Color.Transparent
        Me.PicBoxControl1.Location = New System.Drawing.Point(87, 90)
        Me.PicBoxControl1.Name = "PicBoxControl1"
        Me.PicBoxControl1.Size = New System.Drawing.Size(43, 27)
        Me.PicBoxControl1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxControl1.TabIndex = 10
        Me.PicBoxControl1.TabStop = False
        'NumberBox0
        Me.NumberBox0.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox0.Location = New System.Drawing.Point(92, 87)
        Me.NumberBox0.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox0.Name = "NumberBox0"
        Me.NumberBox0.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox0.TabIndex = 11
        Me.NumberBox0.TabStop = False
        'NumberBox1
        Me.NumberBox1.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox1.Location = New System.Drawing.Point(133, 86)
        Me.NumberBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox1.Name = "NumberBox1"
        Me.NumberBox1.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox1.TabIndex = 12
        Me.NumberBox1.TabStop = False
        'NumberBox2
        Me.NumberBox2.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox2.Location = New System.Drawing.Point(183, 86)
        Me.NumberBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox2.Name = "NumberBox2"
        Me.NumberBox2.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox2.TabIndex = 13
        Me.NumberBox2.TabStop = False
        'NumberBox3
        Me.NumberBox3.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox3.Location = New System.Drawing.Point(224, 86)
        Me.NumberBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox3.Name = "NumberBox3"
        Me.NumberBox3.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox3.TabIndex = 14
        Me.NumberBox3.TabStop = False
        'NumberBox4
        Me.NumberBox4.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox4.Location = New System.Drawing.Point(279, 86)
        Me.NumberBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox4.Name = "NumberBox4"
        Me.NumberBox4.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox4.TabIndex = 15
        Me.NumberBox4.TabStop = False
        'NumberBox5
        Me.NumberBox5.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox5.Location = New System.Drawing.Point(320, 90)
        Me.NumberBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox5.Name = "NumberBox5"
        Me.NumberBox5.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox5.TabIndex = 16
        Me.NumberBox5.TabStop = False
        'NumberBox6
        Me.NumberBox6.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox6.Location = New System.Drawing.Point(370, 90)
        Me.NumberBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox6.Name = "NumberBox6"
        Me.NumberBox6.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox6.TabIndex = 17
        Me.NumberBox6.TabStop = False
        'NumberBox7
        Me.NumberBox7.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox7.Location = New System.Drawing.Point(411, 90)
        Me.NumberBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox7.Name = "NumberBox7"
        Me.NumberBox7.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox7.TabIndex = 18
        Me.NumberBox7.TabStop = False
        'NumberBox8
        Me.NumberBox8.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox8.Location = New System.Drawing.Point(457, 86)
        Me.NumberBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox8.Name = "NumberBox8"
        Me.NumberBox8.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox8.TabIndex = 19
        Me.NumberBox8.TabStop = False
        'NumberBox9
        Me.NumberBox9.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox9.Location = New System.Drawing.Point(498, 86)
        Me.NumberBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox9.Name = "NumberBox9"
        Me.NumberBox9.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox9.TabIndex = 20
        Me.NumberBox9.TabStop = False
        'NumberBox19
        Me.NumberBox19.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox19.Location = New System.Drawing.Point(498, 121)
        Me.NumberBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox19.Name = "NumberBox19"
        Me.NumberBox19.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox19.TabIndex = 31
        Me.NumberBox19.TabStop = False
        'NumberBox18
        Me.NumberBox18.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox18.Location = New System.Drawing.Point(457, 121)
        Me.NumberBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox18.Name = "NumberBox18"
        Me.NumberBox18.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox18.TabIndex = 30
        Me.NumberBox18.TabStop = False
        'NumberBox17
        Me.NumberBox17.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox17.Location = New System.Drawing.Point(411, 125)
        Me.NumberBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox17.Name = "NumberBox17"
        Me.NumberBox17.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox17.TabIndex = 29
        Me.NumberBox17.TabStop = False
        'NumberBox16
        Me.NumberBox16.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox16.Location = New System.Drawing.Point(370, 125)
        Me.NumberBox16.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox16.Name = "NumberBox16"
        Me.NumberBox16.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox16.TabIndex = 28
        Me.NumberBox16.TabStop = False
        'NumberBox15
        Me.NumberBox15.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox15.Location = New System.Drawing.Point(320, 125)
        Me.NumberBox15.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox15.Name = "NumberBox15"
        Me.NumberBox15.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox15.TabIndex = 27
        Me.NumberBox15.TabStop = False
        'NumberBox14
        Me.NumberBox14.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox14.Location = New System.Drawing.Point(279, 121)
        Me.NumberBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox14.Name = "NumberBox14"
        Me.NumberBox14.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox14.TabIndex = 26
        Me.NumberBox14.TabStop = False
        'NumberBox13
        Me.NumberBox13.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox13.Location = New System.Drawing.Point(224, 121)
        Me.NumberBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox13.Name = "NumberBox13"
        Me.NumberBox13.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox13.TabIndex = 25
        Me.NumberBox13.TabStop = False
        'NumberBox12
        Me.NumberBox12.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox12.Location = New System.Drawing.Point(183, 121)
        Me.NumberBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox12.Name = "NumberBox12"
        Me.NumberBox12.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox12.TabIndex = 24
        Me.NumberBox12.TabStop = False
        'NumberBox11
        Me.NumberBox11.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox11.Location = New System.Drawing.Point(133, 121)
        Me.NumberBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox11.Name = "NumberBox11"
        Me.NumberBox11.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox11.TabIndex = 23
        Me.NumberBox11.TabStop = False
        'NumberBox10
        Me.NumberBox10.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox10.Location = New System.Drawing.Point(92, 123)
        Me.NumberBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox10.Name = "NumberBox10"
        Me.NumberBox10.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox10.TabIndex = 22
        Me.NumberBox10.TabStop = False
        'PictureBox20
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Location = New System.Drawing.Point(87, 125)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 21
        Me.PictureBox20.TabStop = False
        'NumberBox39
        Me.NumberBox39.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox39.Location = New System.Drawing.Point(500, 189)
        Me.NumberBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox39.Name = "NumberBox39"
        Me.NumberBox39.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox39.TabIndex = 53
        Me.NumberBox39.TabStop = False
        'NumberBox38
        Me.NumberBox38.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox38.Location = New System.Drawing.Point(459, 189)
        Me.NumberBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox38.Name = "NumberBox38"
        Me.NumberBox38.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox38.TabIndex = 52
        Me.NumberBox38.TabStop = False
        'NumberBox37
        Me.NumberBox37.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox37.Location = New System.Drawing.Point(413, 193)
        Me.NumberBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox37.Name = "NumberBox37"
        Me.NumberBox37.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox37.TabIndex = 51
        Me.NumberBox37.TabStop = False
        'NumberBox36
        Me.NumberBox36.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox36.Location = New System.Drawing.Point(372, 193)
        Me.NumberBox36.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox36.Name = "NumberBox36"
        Me.NumberBox36.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox36.TabIndex = 50
        Me.NumberBox36.TabStop = False
        'NumberBox35
        Me.NumberBox35.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox35.Location = New System.Drawing.Point(322, 193)
        Me.NumberBox35.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox35.Name = "NumberBox35"
        Me.NumberBox35.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox35.TabIndex = 49
        Me.NumberBox35.TabStop = False
        'NumberBox34
        Me.NumberBox34.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox34.Location = New System.Drawing.Point(281, 189)
        Me.NumberBox34.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox34.Name = "NumberBox34"
        Me.NumberBox34.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox34.TabIndex = 48
        Me.NumberBox34.TabStop = False
        'NumberBox33
        Me.NumberBox33.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox33.Location = New System.Drawing.Point(226, 189)
        Me.NumberBox33.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox33.Name = "NumberBox33"
        Me.NumberBox33.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox33.TabIndex = 47
        Me.NumberBox33.TabStop = False
        'NumberBox32
        Me.NumberBox32.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox32.Location = New System.Drawing.Point(185, 189)
        Me.NumberBox32.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox32.Name = "NumberBox32"
        Me.NumberBox32.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox32.TabIndex = 46
        Me.NumberBox32.TabStop = False
        'NumberBox31
        Me.NumberBox31.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox31.Location = New System.Drawing.Point(135, 189)
        Me.NumberBox31.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox31.Name = "NumberBox31"
        Me.NumberBox31.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox31.TabIndex = 45
        Me.NumberBox31.TabStop = False
        'NumberBox30
        Me.NumberBox30.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox30.Location = New System.Drawing.Point(94, 191)
        Me.NumberBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox30.Name = "NumberBox30"
        Me.NumberBox30.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox30.TabIndex = 44
        Me.NumberBox30.TabStop = False
        'PictureBox31
        Me.PictureBox31.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox31.Location = New System.Drawing.Point(89, 193)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 43
        Me.PictureBox31.TabStop = False
        'NumberBox29
        Me.NumberBox29.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox29.Location = New System.Drawing.Point(500, 154)
        Me.NumberBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox29.Name = "NumberBox29"
        Me.NumberBox29.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox29.TabIndex = 42
        Me.NumberBox29.TabStop = False
        'NumberBox28
        Me.NumberBox28.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox28.Location = New System.Drawing.Point(459, 154)
        Me.NumberBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox28.Name = "NumberBox28"
        Me.NumberBox28.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox28.TabIndex = 41
        Me.NumberBox28.TabStop = False
        'NumberBox27
        Me.NumberBox27.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox27.Location = New System.Drawing.Point(413, 158)
        Me.NumberBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox27.Name = "NumberBox27"
        Me.NumberBox27.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox27.TabIndex = 40
        Me.NumberBox27.TabStop = False
        'NumberBox26
        Me.NumberBox26.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox26.Location = New System.Drawing.Point(372, 158)
        Me.NumberBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox26.Name = "NumberBox26"
        Me.NumberBox26.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox26.TabIndex = 39
        Me.NumberBox26.TabStop = False
        'NumberBox25
        Me.NumberBox25.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox25.Location = New System.Drawing.Point(322, 158)
        Me.NumberBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox25.Name = "NumberBox25"
        Me.NumberBox25.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox25.TabIndex = 38
        Me.NumberBox25.TabStop = False
        'NumberBox24
        Me.NumberBox24.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox24.Location = New System.Drawing.Point(281, 154)
        Me.NumberBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox24.Name = "NumberBox24"
        Me.NumberBox24.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox24.TabIndex = 37
        Me.NumberBox24.TabStop = False
        'NumberBox23
        Me.NumberBox23.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox23.Location = New System.Drawing.Point(226, 154)
        Me.NumberBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox23.Name = "NumberBox23"
        Me.NumberBox23.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox23.TabIndex = 36
        Me.NumberBox23.TabStop = False
        'NumberBox22
        Me.NumberBox22.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox22.Location = New System.Drawing.Point(185, 154)
        Me.NumberBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox22.Name = "NumberBox22"
        Me.NumberBox22.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox22.TabIndex = 35
        Me.NumberBox22.TabStop = False
        'NumberBox21
        Me.NumberBox21.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox21.Location = New System.Drawing.Point(135, 154)
        Me.NumberBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox21.Name = "NumberBox21"
        Me.NumberBox21.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox21.TabIndex = 34
        Me.NumberBox21.TabStop = False
        'NumberBox20
        Me.NumberBox20.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox20.Location = New System.Drawing.Point(94, 156)
        Me.NumberBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox20.Name = "NumberBox20"
        Me.NumberBox20.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox20.TabIndex = 33
        Me.NumberBox20.TabStop = False
        'PictureBox42
        Me.PictureBox42.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox42.Location = New System.Drawing.Point(89, 158)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 32
        Me.PictureBox42.TabStop = False
        'NumberBox79
        Me.NumberBox79.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox79.Location = New System.Drawing.Point(503, 340)
        Me.NumberBox79.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox79.Name = "NumberBox79"
        Me.NumberBox79.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox79.TabIndex = 97
        Me.NumberBox79.TabStop = False
        'NumberBox78
        Me.NumberBox78.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox78.Location = New System.Drawing.Point(462, 340)
        Me.NumberBox78.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox78.Name = "NumberBox78"
        Me.NumberBox78.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox78.TabIndex = 96
        Me.NumberBox78.TabStop = False
        'NumberBox77
        Me.NumberBox77.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox77.Location = New System.Drawing.Point(416, 344)
        Me.NumberBox77.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox77.Name = "NumberBox77"
        Me.NumberBox77.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox77.TabIndex = 95
        Me.NumberBox77.TabStop = False
        'NumberBox76
        Me.NumberBox76.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox76.Location = New System.Drawing.Point(375, 344)
        Me.NumberBox76.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox76.Name = "NumberBox76"
        Me.NumberBox76.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox76.TabIndex = 94
        Me.NumberBox76.TabStop = False
        'NumberBox75
        Me.NumberBox75.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox75.Location = New System.Drawing.Point(325, 344)
        Me.NumberBox75.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox75.Name = "NumberBox75"
        Me.NumberBox75.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox75.TabIndex = 93
        Me.NumberBox75.TabStop = False
        'NumberBox74
        Me.NumberBox74.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox74.Location = New System.Drawing.Point(284, 340)
        Me.NumberBox74.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox74.Name = "NumberBox74"
        Me.NumberBox74.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox74.TabIndex = 92
        Me.NumberBox74.TabStop = False
        'NumberBox73
        Me.NumberBox73.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox73.Location = New System.Drawing.Point(229, 340)
        Me.NumberBox73.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox73.Name = "NumberBox73"
        Me.NumberBox73.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox73.TabIndex = 91
        Me.NumberBox73.TabStop = False
        'NumberBox72
        Me.NumberBox72.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox72.Location = New System.Drawing.Point(188, 340)
        Me.NumberBox72.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox72.Name = "NumberBox72"
        Me.NumberBox72.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox72.TabIndex = 90
        Me.NumberBox72.TabStop = False
        'NumberBox71
        Me.NumberBox71.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox71.Location = New System.Drawing.Point(138, 340)
        Me.NumberBox71.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox71.Name = "NumberBox71"
        Me.NumberBox71.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox71.TabIndex = 89
        Me.NumberBox71.TabStop = False
        'NumberBox70
        Me.NumberBox70.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox70.Location = New System.Drawing.Point(97, 342)
        Me.NumberBox70.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox70.Name = "NumberBox70"
        Me.NumberBox70.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox70.TabIndex = 88
        Me.NumberBox70.TabStop = False
        'PictureBox11
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Location = New System.Drawing.Point(92, 344)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 87
        Me.PictureBox11.TabStop = False
        'NumberBox69
        Me.NumberBox69.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox69.Location = New System.Drawing.Point(503, 305)
        Me.NumberBox69.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox69.Name = "NumberBox69"
        Me.NumberBox69.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox69.TabIndex = 86
        Me.NumberBox69.TabStop = False
        'NumberBox68
        Me.NumberBox68.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox68.Location = New System.Drawing.Point(462, 305)
        Me.NumberBox68.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox68.Name = "NumberBox68"
        Me.NumberBox68.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox68.TabIndex = 85
        Me.NumberBox68.TabStop = False
        'NumberBox67
        Me.NumberBox67.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox67.Location = New System.Drawing.Point(416, 309)
        Me.NumberBox67.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox67.Name = "NumberBox67"
        Me.NumberBox67.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox67.TabIndex = 84
        Me.NumberBox67.TabStop = False
        'NumberBox66
        Me.NumberBox66.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox66.Location = New System.Drawing.Point(375, 309)
        Me.NumberBox66.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox66.Name = "NumberBox66"
        Me.NumberBox66.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox66.TabIndex = 83
        Me.NumberBox66.TabStop = False
        'NumberBox65
        Me.NumberBox65.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox65.Location = New System.Drawing.Point(325, 309)
        Me.NumberBox65.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox65.Name = "NumberBox65"
        Me.NumberBox65.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox65.TabIndex = 82
        Me.NumberBox65.TabStop = False
        'NumberBox64
        Me.NumberBox64.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox64.Location = New System.Drawing.Point(284, 305)
        Me.NumberBox64.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox64.Name = "NumberBox64"
        Me.NumberBox64.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox64.TabIndex = 81
        Me.NumberBox64.TabStop = False
        'NumberBox63
        Me.NumberBox63.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox63.Location = New System.Drawing.Point(229, 305)
        Me.NumberBox63.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox63.Name = "NumberBox63"
        Me.NumberBox63.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox63.TabIndex = 80
        Me.NumberBox63.TabStop = False
        'NumberBox62
        Me.NumberBox62.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox62.Location = New System.Drawing.Point(188, 305)
        Me.NumberBox62.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox62.Name = "NumberBox62"
        Me.NumberBox62.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox62.TabIndex = 79
        Me.NumberBox62.TabStop = False
        'NumberBox61
        Me.NumberBox61.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox61.Location = New System.Drawing.Point(138, 305)
        Me.NumberBox61.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox61.Name = "NumberBox61"
        Me.NumberBox61.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox61.TabIndex = 78
        Me.NumberBox61.TabStop = False
        'NumberBox60
        Me.NumberBox60.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox60.Location = New System.Drawing.Point(97, 307)
        Me.NumberBox60.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox60.Name = "NumberBox60"
        Me.NumberBox60.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox60.TabIndex = 77
        Me.NumberBox60.TabStop = False
        'PictureBox23
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.Location = New System.Drawing.Point(92, 309)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 76
        Me.PictureBox23.TabStop = False
        'NumberBox59
        Me.NumberBox59.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox59.Location = New System.Drawing.Point(501, 272)
        Me.NumberBox59.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox59.Name = "NumberBox59"
        Me.NumberBox59.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox59.TabIndex = 75
        Me.NumberBox59.TabStop = False
        'NumberBox58
        Me.NumberBox58.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox58.Location = New System.Drawing.Point(460, 272)
        Me.NumberBox58.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox58.Name = "NumberBox58"
        Me.NumberBox58.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox58.TabIndex = 74
        Me.NumberBox58.TabStop = False
        'NumberBox57
        Me.NumberBox57.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox57.Location = New System.Drawing.Point(414, 276)
        Me.NumberBox57.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox57.Name = "NumberBox57"
        Me.NumberBox57.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox57.TabIndex = 73
        Me.NumberBox57.TabStop = False
        'NumberBox56
        Me.NumberBox56.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox56.Location = New System.Drawing.Point(373, 276)
        Me.NumberBox56.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox56.Name = "NumberBox56"
        Me.NumberBox56.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox56.TabIndex = 72
        Me.NumberBox56.TabStop = False
        'NumberBox55
        Me.NumberBox55.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox55.Location = New System.Drawing.Point(323, 276)
        Me.NumberBox55.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox55.Name = "NumberBox55"
        Me.NumberBox55.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox55.TabIndex = 71
        Me.NumberBox55.TabStop = False
        'NumberBox54
        Me.NumberBox54.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox54.Location = New System.Drawing.Point(282, 272)
        Me.NumberBox54.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox54.Name = "NumberBox54"
        Me.NumberBox54.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox54.TabIndex = 70
        Me.NumberBox54.TabStop = False
        'NumberBox53
        Me.NumberBox53.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox53.Location = New System.Drawing.Point(227, 272)
        Me.NumberBox53.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox53.Name = "NumberBox53"
        Me.NumberBox53.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox53.TabIndex = 69
        Me.NumberBox53.TabStop = False
        'NumberBox52
        Me.NumberBox52.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox52.Location = New System.Drawing.Point(186, 272)
        Me.NumberBox52.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox52.Name = "NumberBox52"
        Me.NumberBox52.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox52.TabIndex = 68
        Me.NumberBox52.TabStop = False
        'NumberBox51
        Me.NumberBox51.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox51.Location = New System.Drawing.Point(136, 272)
        Me.NumberBox51.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox51.Name = "NumberBox51"
        Me.NumberBox51.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox51.TabIndex = 67
        Me.NumberBox51.TabStop = False
        'NumberBox50
        Me.NumberBox50.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox50.Location = New System.Drawing.Point(95, 274)
        Me.NumberBox50.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox50.Name = "NumberBox50"
        Me.NumberBox50.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox50.TabIndex = 66
        Me.NumberBox50.TabStop = False
        'PictureBox35
        Me.PictureBox35.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox35.Location = New System.Drawing.Point(90, 276)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 65
        Me.PictureBox35.TabStop = False
        'NumberBox49
        Me.NumberBox49.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox49.Location = New System.Drawing.Point(501, 237)
        Me.NumberBox49.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox49.Name = "NumberBox49"
        Me.NumberBox49.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox49.TabIndex = 64
        Me.NumberBox49.TabStop = False
        'NumberBox48
        Me.NumberBox48.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox48.Location = New System.Drawing.Point(460, 237)
        Me.NumberBox48.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox48.Name = "NumberBox48"
        Me.NumberBox48.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox48.TabIndex = 63
        Me.NumberBox48.TabStop = False
        'NumberBox47
        Me.NumberBox47.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox47.Location = New System.Drawing.Point(414, 241)
        Me.NumberBox47.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox47.Name = "NumberBox47"
        Me.NumberBox47.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox47.TabIndex = 62
        Me.NumberBox47.TabStop = False
        'NumberBox46
        Me.NumberBox46.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox46.Location = New System.Drawing.Point(373, 241)
        Me.NumberBox46.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox46.Name = "NumberBox46"
        Me.NumberBox46.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox46.TabIndex = 61
        Me.NumberBox46.TabStop = False
        'NumberBox45
        Me.NumberBox45.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox45.Location = New System.Drawing.Point(323, 241)
        Me.NumberBox45.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox45.Name = "NumberBox45"
        Me.NumberBox45.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox45.TabIndex = 60
        Me.NumberBox45.TabStop = False
        'NumberBox44
        Me.NumberBox44.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox44.Location = New System.Drawing.Point(282, 237)
        Me.NumberBox44.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox44.Name = "NumberBox44"
        Me.NumberBox44.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox44.TabIndex = 59
        Me.NumberBox44.TabStop = False
        'NumberBox43
        Me.NumberBox43.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox43.Location = New System.Drawing.Point(227, 237)
        Me.NumberBox43.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox43.Name = "NumberBox43"
        Me.NumberBox43.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox43.TabIndex = 58
        Me.NumberBox43.TabStop = False
        'NumberBox42
        Me.NumberBox42.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox42.Location = New System.Drawing.Point(186, 237)
        Me.NumberBox42.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox42.Name = "NumberBox42"
        Me.NumberBox42.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox42.TabIndex = 57
        Me.NumberBox42.TabStop = False
        'NumberBox41
        Me.NumberBox41.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox41.Location = New System.Drawing.Point(136, 237)
        Me.NumberBox41.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox41.Name = "NumberBox41"
        Me.NumberBox41.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox41.TabIndex = 56
        Me.NumberBox41.TabStop = False
        'NumberBox40
        Me.NumberBox40.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox40.Location = New System.Drawing.Point(95, 239)
        Me.NumberBox40.Margin = New System.Windows.Forms.Padding(0)
        Me.NumberBox40.Name = "NumberBox40"
        Me.NumberBox40.Size = New System.Drawing.Size(41, 27)
        Me.NumberBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NumberBox40.TabIndex = 55
        Me.NumberBox40.TabStop = False
        'PictureBox47
        Me.PictureBox47.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox47.Location = New System.Drawing.Point(90, 241)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(43, 27)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 54
        Me.PictureBox47.TabStop = False
        'SpotsMarkedLabel
        Me.SpotsMarkedLabel.BackColor = System.Drawing.Color.Transparent
        Me.SpotsMarkedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsMarkedLabel.ForeColor = System.Drawing.Color.White
        Me.SpotsMarkedLabel.Location = New System.Drawing.Point(69, 43)
        Me.SpotsMarkedLabel.Name = "SpotsMarkedLabel"
        Me.SpotsMarkedLabel.Size = New System.Drawing.Size(61, 31)
        Me.SpotsMarkedLabel.TabIndex = 98
        Me.SpotsMarkedLabel.Text = "4"
        Me.SpotsMarkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'SpotsHitLabel
        Me.SpotsHitLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SpotsHitLabel.AutoSize = True
        Me.SpotsHitLabel.BackColor = System.Drawing.Color.Transparent
        Me.SpotsHitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsHitLabel.ForeColor = System.Drawing.Color.White
        Me.SpotsHitLabel.Location = New System.Drawing.Point(501, 44)
        Me.SpotsHitLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.SpotsHitLabel.Name = "SpotsHitLabel"
        Me.SpotsHitLabel.Size = New System.Drawing.Size(30, 31)
        Me.SpotsHitLabel.TabIndex = 99
        Me.SpotsHitLabel.Text = "4"
        Me.SpotsHitLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        'SpeedControl
        Me.SpeedControl.AutoSize = False
        Me.SpeedControl.BackColor = System.Drawing.Color.Black
        Me.SpeedControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpeedControl.LargeChange = 20
        Me.SpeedControl.Location = New System.Drawing.Point(26, 271)
        Me.SpeedControl.Margin = New System.Windows.Forms.Padding(0)
        Me.SpeedControl.Maximum = 500
        Me.SpeedControl.Minimum = 5
        Me.SpeedControl.Name = "SpeedControl"
        Me.SpeedControl.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SpeedControl.Size = New System.Drawing.Size(20, 135)
        Me.SpeedControl.SmallChange = 10
        Me.SpeedControl.TabIndex = 100
        Me.SpeedControl.TickFrequency = 20
        Me.SpeedControl.TickStyle = System.Windows.Forms.TickStyle.None
        Me.SpeedControl.Value = 5
        'KenoReturnLabel
        Me.KenoReturnLabel.AutoSize = True
        Me.KenoReturnLabel.BackColor = System.Drawing.Color.Transparent
        Me.KenoReturnLabel.ForeColor = System.Drawing.Color.Silver
        Me.KenoReturnLabel.Location = New System.Drawing.Point(225, 44)
        Me.KenoReturnLabel.Name = "KenoReturnLabel"
        Me.KenoReturnLabel.Size = New System.Drawing.Size(0, 13)
        Me.KenoReturnLabel.TabIndex = 101
        'CardsDealtLabel
        Me.CardsDealtLabel.AutoSize = True
        Me.CardsDealtLabel.BackColor = System.Drawing.Color.Transparent
        Me.CardsDealtLabel.ForeColor = System.Drawing.Color.Silver
        Me.CardsDealtLabel.Location = New System.Drawing.Point(225, 62)
        Me.CardsDealtLabel.Name = "CardsDealtLabel"
        Me.CardsDealtLabel.Size = New System.Drawing.Size(0, 13)
        Me.CardsDealtLabel.TabIndex = 103
        'AutoPlayButton
        Me.AutoPlayButton.BackColor = System.Drawing.Color.Transparent
        Me.AutoPlayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoPlayButton.FlatAppearance.BorderSize = 0
        Me.AutoPlayButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AutoPlayButton.Image = My.Resources.Resources.autoplaybutton
        Me.AutoPlayButton.Location = New System.Drawing.Point(152, 445)
        Me.AutoPlayButton.Margin = New System.Windows.Forms.Padding(0)
        Me.AutoPlayButton.Name = "AutoPlayButton"
        Me.AutoPlayButton.Size = New System.Drawing.Size(77, 19)
        Me.AutoPlayButton.TabIndex = 104
        Me.AutoPlayButton.UseVisualStyleBackColor = False
        'frmMainBoard
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.AutoPlayButton)
        Me.Controls.Add(Me.CardsDealtLabel)
        Me.Controls.Add(Me.KenoReturnLabel)
        Me.Controls.Add(Me.SpeedControl)
        Me.Controls.Add(Me.SpotsHitLabel)
        Me.Controls.Add(Me.SpotsMarkedLabel)
        Me.Controls.Add(Me.NumberBox79)
        Me.Controls.Add(Me.NumberBox78)
        Me.Controls.Add(Me.NumberBox77)
        Me.Controls.Add(Me.NumberBox76)
        Me.Controls.Add(Me.NumberBox75)
        Me.Controls.Add(Me.NumberBox74)
        Me.Controls.Add(Me.NumberBox73)
        Me.Controls.Add(Me.NumberBox72)
        Me.Controls.Add(Me.NumberBox71)
        Me.Controls.Add(Me.NumberBox70)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.NumberBox69)
        Me.Controls.Add(Me.NumberBox68)
        Me.Controls.Add(Me.NumberBox67)
        Me.Controls.Add(Me.NumberBox66)
        Me.Controls.Add(Me.NumberBox65)
        Me.Controls.Add(Me.NumberBox64)
        Me.Controls.Add(Me.NumberBox63)
        Me.Controls.Add(Me.NumberBox62)
        Me.Controls.Add(Me.NumberBox61)
        Me.Controls.Add(Me.NumberBox60)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.NumberBox59)
        Me.Controls.Add(Me.NumberBox58)
        Me.Controls.Add(Me.NumberBox57)
        Me.Controls.Add(Me.NumberBox56)
        Me.Controls.Add(Me.NumberBox55)
        Me.Controls.Add(Me.NumberBox54)
        Me.Controls.Add(Me.NumberBox53)
        Me.Controls.Add(Me.NumberBox52)
        Me.Controls.Add(Me.NumberBox51)
        Me.Controls.Add(Me.NumberBox50)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.NumberBox49)
        Me.Controls.Add(Me.NumberBox48)
        Me.Controls.Add(Me.NumberBox47)
        Me.Controls.Add(Me.NumberBox46)
        Me.Controls.Add(Me.NumberBox45)
        Me.Controls.Add(Me.NumberBox44)
        Me.Controls.Add(Me.NumberBox43)
        Me.Controls.Add(Me.NumberBox42)
        Me.Controls.Add(Me.NumberBox41)
        Me.Controls.Add(Me.NumberBox40)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.NumberBox39)
        Me.Controls.Add(Me.NumberBox38)
        Me.Controls.Add(Me.NumberBox37)
        Me.Controls.Add(Me.NumberBox36)
        Me.Controls.Add(Me.NumberBox35)
        Me.Controls.Add(Me.NumberBox34)
        Me.Controls.Add(Me.NumberBox33)
        Me.Controls.Add(Me.NumberBox32)
        Me.Controls.Add(Me.NumberBox31)
        Me.Controls.Add(Me.NumberBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.NumberBox29)
        Me.Controls.Add(Me.NumberBox28)
        Me.Controls.Add(Me.NumberBox27)
        Me.Controls.Add(Me.NumberBox26)
        Me.Controls.Add(Me.NumberBox25)
        Me.Controls.Add(Me.NumberBox24)
        Me.Controls.Add(Me.NumberBox23)
        Me.Controls.Add(Me.NumberBox22)
        Me.Controls.Add(Me.NumberBox21)
        Me.Controls.Add(Me.NumberBox20)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.NumberBox19)
        Me.Controls.Add(Me.NumberBox18)
        Me.Controls.Add(Me.NumberBox17)
        Me.Controls.Add(Me.NumberBox16)
        Me.Controls.Add(Me.NumberBox15)
        Me.Controls.Add(Me.NumberBox14)
        Me.Controls.Add(Me.NumberBox13)
        Me.Controls.Add(Me.NumberBox12)
        Me.Controls.Add(Me.NumberBox11)
        Me.Controls.Add(Me.NumberBox10)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.NumberBox9)
        Me.Controls.Add(Me.NumberBox8)
        Me.Controls.Add(Me.NumberBox7)
        Me.Controls.Add(Me.NumberBox6)
        Me.Controls.Add(Me.NumberBox5)
        Me.Controls.Add(Me.NumberBox4)
        Me.Controls.Add(Me.NumberBox3)
        Me.Controls.Add(Me.NumberBox2)
        Me.Controls.Add(Me.NumberBox1)
        Me.Controls.Add(Me.NumberBox0)
        Me.Controls.Add(Me.PicBoxControl1)
        Me.Controls.Add(Me.LowerDisplay)
        Me.Controls.Add(Me.CenterStatusLabel)
        Me.Controls.Add(Me.AmountBetLabel)
        Me.Controls.Add(Me.CreditsLabel)
        Me.Controls.Add(Me.PlayMaxButton)
        Me.Controls.Add(Me.ChangeButton)
        Me.Controls.Add(Me.EraseButton)
        Me.Controls.Add(Me.BetOneButton)
        Me.Controls.Add(Me.Start_Button)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmMainBoard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vegas Video Keno"
        CType(Me.PicBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
