Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox4B = New System.Windows.Forms.TextBox
        Me.PanelRGB4 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox4G = New System.Windows.Forms.TextBox
        Me.TextBox4R = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PickedColor = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextColor_b = New System.Windows.Forms.TextBox
        Me.TextColor_r = New System.Windows.Forms.TextBox
        Me.TextBrightness = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextValue = New System.Windows.Forms.TextBox
        Me.TextSaturation = New System.Windows.Forms.TextBox
        Me.TextHue = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBlack = New System.Windows.Forms.TextBox
        Me.TextYellow = New System.Windows.Forms.TextBox
        Me.TextMagenta = New System.Windows.Forms.TextBox
        Me.TextCyan = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBlueHex = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextGreenHex = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextRed = New System.Windows.Forms.TextBox
        Me.TextRedHex = New System.Windows.Forms.TextBox
        Me.TextGreen = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBlue = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ColorPalette = New System.Windows.Forms.PictureBox
        Me.ExitButton = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.PanelRGB3 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox3B = New System.Windows.Forms.TextBox
        Me.TextBox3G = New System.Windows.Forms.TextBox
        Me.TextBox3R = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.PanelRGB2 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox2B = New System.Windows.Forms.TextBox
        Me.TextBox2G = New System.Windows.Forms.TextBox
        Me.TextBox2R = New System.Windows.Forms.TextBox
        Me.TextBox6G = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.PanelRGB8 = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox8B = New System.Windows.Forms.TextBox
        Me.TextBox8G = New System.Windows.Forms.TextBox
        Me.TextBox8R = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.PanelRGB7 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox7B = New System.Windows.Forms.TextBox
        Me.TextBox7G = New System.Windows.Forms.TextBox
        Me.TextBox7R = New System.Windows.Forms.TextBox
        Me.PanelRGB6 = New System.Windows.Forms.Panel
        Me.TextBox6B = New System.Windows.Forms.TextBox
        Me.TextBox6R = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox5B = New System.Windows.Forms.TextBox
        Me.PanelRGB1 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox1B = New System.Windows.Forms.TextBox
        Me.TextBox1G = New System.Windows.Forms.TextBox
        Me.TextBox1R = New System.Windows.Forms.TextBox
        Me.PanelRGB5 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox5G = New System.Windows.Forms.TextBox
        Me.TextBox5R = New System.Windows.Forms.TextBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox9B = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ValueData = New System.Windows.Forms.TextBox
        Me.SatData = New System.Windows.Forms.TextBox
        Me.ValuePicture = New System.Windows.Forms.PictureBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.ValueBar = New System.Windows.Forms.TrackBar
        Me.SatPicture = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.SatBar = New System.Windows.Forms.TrackBar
        Me.HueData = New System.Windows.Forms.TextBox
        Me.HuePicture = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.HueBar = New System.Windows.Forms.TrackBar
        Me.BlueDataHex = New System.Windows.Forms.TextBox
        Me.GreenDataHex = New System.Windows.Forms.TextBox
        Me.RedDataHex = New System.Windows.Forms.TextBox
        Me.BluePicture = New System.Windows.Forms.PictureBox
        Me.GreenPicture = New System.Windows.Forms.PictureBox
        Me.RedPicture = New System.Windows.Forms.PictureBox
        Me.BlueData = New System.Windows.Forms.TextBox
        Me.GreenData = New System.Windows.Forms.TextBox
        Me.RedData = New System.Windows.Forms.TextBox
        Me.RedBar = New System.Windows.Forms.TrackBar
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.BlueBar = New System.Windows.Forms.TrackBar
        Me.GreenBar = New System.Windows.Forms.TrackBar
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.PanelRGB11 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox11B = New System.Windows.Forms.TextBox
        Me.TextBox11G = New System.Windows.Forms.TextBox
        Me.TextBox11R = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.PanelRGB10 = New System.Windows.Forms.Panel
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox10B = New System.Windows.Forms.TextBox
        Me.TextBox10G = New System.Windows.Forms.TextBox
        Me.TextBox10R = New System.Windows.Forms.TextBox
        Me.PanelRGB9 = New System.Windows.Forms.Panel
        Me.TextBox9G = New System.Windows.Forms.TextBox
        Me.TextBox9R = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox12B = New System.Windows.Forms.TextBox
        Me.TextBox12G = New System.Windows.Forms.TextBox
        Me.PanelRGB12 = New System.Windows.Forms.Panel
        Me.TextBox12R = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelRGB4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PickedColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ColorPalette, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRGB3.SuspendLayout()
        Me.PanelRGB2.SuspendLayout()
        Me.PanelRGB8.SuspendLayout()
        Me.PanelRGB7.SuspendLayout()
        Me.PanelRGB6.SuspendLayout()
        Me.PanelRGB1.SuspendLayout()
        Me.PanelRGB5.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.ValuePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValueBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HuePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HueBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BluePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRGB11.SuspendLayout()
        Me.PanelRGB10.SuspendLayout()
        Me.PanelRGB9.SuspendLayout()
        Me.PanelRGB12.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(105, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 12)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "B"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(57, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 12)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "G"
        '
        'TextBox4B
        '
        Me.TextBox4B.BackColor = System.Drawing.Color.White
        Me.TextBox4B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox4B.Name = "TextBox4B"
        Me.TextBox4B.ReadOnly = True
        Me.TextBox4B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox4B.TabIndex = 94
        Me.TextBox4B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelRGB4
        '
        Me.PanelRGB4.Controls.Add(Me.Label32)
        Me.PanelRGB4.Controls.Add(Me.Label33)
        Me.PanelRGB4.Controls.Add(Me.Label34)
        Me.PanelRGB4.Controls.Add(Me.TextBox4B)
        Me.PanelRGB4.Controls.Add(Me.TextBox4G)
        Me.PanelRGB4.Controls.Add(Me.TextBox4R)
        Me.PanelRGB4.Location = New System.Drawing.Point(9, 185)
        Me.PanelRGB4.Name = "PanelRGB4"
        Me.PanelRGB4.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB4.TabIndex = 96
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 12)
        Me.Label34.TabIndex = 95
        Me.Label34.Text = "R"
        '
        'TextBox4G
        '
        Me.TextBox4G.BackColor = System.Drawing.Color.White
        Me.TextBox4G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox4G.Name = "TextBox4G"
        Me.TextBox4G.ReadOnly = True
        Me.TextBox4G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox4G.TabIndex = 93
        Me.TextBox4G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4R
        '
        Me.TextBox4R.BackColor = System.Drawing.Color.White
        Me.TextBox4R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox4R.Name = "TextBox4R"
        Me.TextBox4R.ReadOnly = True
        Me.TextBox4R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox4R.TabIndex = 92
        Me.TextBox4R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(105, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 12)
        Me.Label35.TabIndex = 97
        Me.Label35.Text = "B"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(57, 7)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 12)
        Me.Label36.TabIndex = 96
        Me.Label36.Text = "G"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PickedColor)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.ColorPalette)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(736, 529)
        Me.Panel1.TabIndex = 29
        '
        'PickedColor
        '
        Me.PickedColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PickedColor.Location = New System.Drawing.Point(535, 269)
        Me.PickedColor.Name = "PickedColor"
        Me.PickedColor.Size = New System.Drawing.Size(198, 138)
        Me.PickedColor.TabIndex = 16
        Me.PickedColor.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextColor_b)
        Me.Panel3.Controls.Add(Me.TextColor_r)
        Me.Panel3.Controls.Add(Me.TextBrightness)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.TextValue)
        Me.Panel3.Controls.Add(Me.TextSaturation)
        Me.Panel3.Controls.Add(Me.TextHue)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TextBlack)
        Me.Panel3.Controls.Add(Me.TextYellow)
        Me.Panel3.Controls.Add(Me.TextMagenta)
        Me.Panel3.Controls.Add(Me.TextCyan)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.TextBlueHex)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.TextGreenHex)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.TextRed)
        Me.Panel3.Controls.Add(Me.TextRedHex)
        Me.Panel3.Controls.Add(Me.TextGreen)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.TextBlue)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(535, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(198, 253)
        Me.Panel3.TabIndex = 15
        '
        'TextColor_b
        '
        Me.TextColor_b.Location = New System.Drawing.Point(156, 192)
        Me.TextColor_b.Name = "TextColor_b"
        Me.TextColor_b.Size = New System.Drawing.Size(33, 19)
        Me.TextColor_b.TabIndex = 34
        Me.TextColor_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextColor_r
        '
        Me.TextColor_r.Location = New System.Drawing.Point(156, 163)
        Me.TextColor_r.Name = "TextColor_r"
        Me.TextColor_r.Size = New System.Drawing.Size(33, 19)
        Me.TextColor_r.TabIndex = 33
        Me.TextColor_r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBrightness
        '
        Me.TextBrightness.Location = New System.Drawing.Point(156, 134)
        Me.TextBrightness.Name = "TextBrightness"
        Me.TextBrightness.Size = New System.Drawing.Size(33, 19)
        Me.TextBrightness.TabIndex = 32
        Me.TextBrightness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(136, 195)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 12)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Cb"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(136, 166)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Cr"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(136, 137)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 12)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "Y"
        '
        'TextValue
        '
        Me.TextValue.Location = New System.Drawing.Point(90, 192)
        Me.TextValue.Name = "TextValue"
        Me.TextValue.Size = New System.Drawing.Size(33, 19)
        Me.TextValue.TabIndex = 28
        Me.TextValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextSaturation
        '
        Me.TextSaturation.Location = New System.Drawing.Point(90, 163)
        Me.TextSaturation.Name = "TextSaturation"
        Me.TextSaturation.Size = New System.Drawing.Size(33, 19)
        Me.TextSaturation.TabIndex = 27
        Me.TextSaturation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextHue
        '
        Me.TextHue.Location = New System.Drawing.Point(90, 134)
        Me.TextHue.Name = "TextHue"
        Me.TextHue.Size = New System.Drawing.Size(33, 19)
        Me.TextHue.TabIndex = 26
        Me.TextHue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(71, 195)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 12)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "V"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(71, 166)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 12)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "S"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(71, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 12)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "H"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(134, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 12)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "HEX"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(63, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 12)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "DEC"
        '
        'TextBlack
        '
        Me.TextBlack.Location = New System.Drawing.Point(30, 221)
        Me.TextBlack.Name = "TextBlack"
        Me.TextBlack.Size = New System.Drawing.Size(33, 19)
        Me.TextBlack.TabIndex = 20
        Me.TextBlack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextYellow
        '
        Me.TextYellow.Location = New System.Drawing.Point(30, 192)
        Me.TextYellow.Name = "TextYellow"
        Me.TextYellow.Size = New System.Drawing.Size(33, 19)
        Me.TextYellow.TabIndex = 19
        Me.TextYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextMagenta
        '
        Me.TextMagenta.Location = New System.Drawing.Point(30, 163)
        Me.TextMagenta.Name = "TextMagenta"
        Me.TextMagenta.Size = New System.Drawing.Size(33, 19)
        Me.TextMagenta.TabIndex = 18
        Me.TextMagenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextCyan
        '
        Me.TextCyan.Location = New System.Drawing.Point(30, 134)
        Me.TextCyan.Name = "TextCyan"
        Me.TextCyan.Size = New System.Drawing.Size(33, 19)
        Me.TextCyan.TabIndex = 17
        Me.TextCyan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "K"
        '
        'TextBlueHex
        '
        Me.TextBlueHex.Location = New System.Drawing.Point(135, 90)
        Me.TextBlueHex.Name = "TextBlueHex"
        Me.TextBlueHex.Size = New System.Drawing.Size(33, 19)
        Me.TextBlueHex.TabIndex = 12
        Me.TextBlueHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Red"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Green"
        '
        'TextGreenHex
        '
        Me.TextGreenHex.Location = New System.Drawing.Point(135, 62)
        Me.TextGreenHex.Name = "TextGreenHex"
        Me.TextGreenHex.Size = New System.Drawing.Size(33, 19)
        Me.TextGreenHex.TabIndex = 11
        Me.TextGreenHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Blue"
        '
        'TextRed
        '
        Me.TextRed.Location = New System.Drawing.Point(65, 33)
        Me.TextRed.Name = "TextRed"
        Me.TextRed.Size = New System.Drawing.Size(33, 19)
        Me.TextRed.TabIndex = 4
        Me.TextRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextRedHex
        '
        Me.TextRedHex.Location = New System.Drawing.Point(135, 33)
        Me.TextRedHex.Name = "TextRedHex"
        Me.TextRedHex.Size = New System.Drawing.Size(33, 19)
        Me.TextRedHex.TabIndex = 10
        Me.TextRedHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextGreen
        '
        Me.TextGreen.Location = New System.Drawing.Point(65, 62)
        Me.TextGreen.Name = "TextGreen"
        Me.TextGreen.Size = New System.Drawing.Size(33, 19)
        Me.TextGreen.TabIndex = 5
        Me.TextGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Y"
        '
        'TextBlue
        '
        Me.TextBlue.Location = New System.Drawing.Point(65, 90)
        Me.TextBlue.Name = "TextBlue"
        Me.TextBlue.Size = New System.Drawing.Size(33, 19)
        Me.TextBlue.TabIndex = 6
        Me.TextBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "M"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "C"
        '
        'ColorPalette
        '
        Me.ColorPalette.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorPalette.Location = New System.Drawing.Point(11, 3)
        Me.ColorPalette.Name = "ColorPalette"
        Me.ColorPalette.Size = New System.Drawing.Size(512, 520)
        Me.ColorPalette.TabIndex = 0
        Me.ColorPalette.TabStop = False
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(842, 758)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(70, 28)
        Me.ExitButton.TabIndex = 14
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(4, 7)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 12)
        Me.Label37.TabIndex = 95
        Me.Label37.Text = "R"
        '
        'PanelRGB3
        '
        Me.PanelRGB3.Controls.Add(Me.Label26)
        Me.PanelRGB3.Controls.Add(Me.Label27)
        Me.PanelRGB3.Controls.Add(Me.Label28)
        Me.PanelRGB3.Controls.Add(Me.TextBox3B)
        Me.PanelRGB3.Controls.Add(Me.TextBox3G)
        Me.PanelRGB3.Controls.Add(Me.TextBox3R)
        Me.PanelRGB3.Location = New System.Drawing.Point(9, 127)
        Me.PanelRGB3.Name = "PanelRGB3"
        Me.PanelRGB3.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB3.TabIndex = 95
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(105, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 12)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "B"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(57, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 12)
        Me.Label27.TabIndex = 96
        Me.Label27.Text = "G"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(4, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 12)
        Me.Label28.TabIndex = 95
        Me.Label28.Text = "R"
        '
        'TextBox3B
        '
        Me.TextBox3B.BackColor = System.Drawing.Color.White
        Me.TextBox3B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox3B.Name = "TextBox3B"
        Me.TextBox3B.ReadOnly = True
        Me.TextBox3B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox3B.TabIndex = 94
        Me.TextBox3B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3G
        '
        Me.TextBox3G.BackColor = System.Drawing.Color.White
        Me.TextBox3G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox3G.Name = "TextBox3G"
        Me.TextBox3G.ReadOnly = True
        Me.TextBox3G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox3G.TabIndex = 93
        Me.TextBox3G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3R
        '
        Me.TextBox3R.BackColor = System.Drawing.Color.White
        Me.TextBox3R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox3R.Name = "TextBox3R"
        Me.TextBox3R.ReadOnly = True
        Me.TextBox3R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox3R.TabIndex = 92
        Me.TextBox3R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(105, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 12)
        Me.Label23.TabIndex = 97
        Me.Label23.Text = "B"
        '
        'PanelRGB2
        '
        Me.PanelRGB2.Controls.Add(Me.Label23)
        Me.PanelRGB2.Controls.Add(Me.Label24)
        Me.PanelRGB2.Controls.Add(Me.Label25)
        Me.PanelRGB2.Controls.Add(Me.TextBox2B)
        Me.PanelRGB2.Controls.Add(Me.TextBox2G)
        Me.PanelRGB2.Controls.Add(Me.TextBox2R)
        Me.PanelRGB2.Location = New System.Drawing.Point(9, 74)
        Me.PanelRGB2.Name = "PanelRGB2"
        Me.PanelRGB2.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB2.TabIndex = 94
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(57, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 12)
        Me.Label24.TabIndex = 96
        Me.Label24.Text = "G"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(4, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 12)
        Me.Label25.TabIndex = 95
        Me.Label25.Text = "R"
        '
        'TextBox2B
        '
        Me.TextBox2B.BackColor = System.Drawing.Color.White
        Me.TextBox2B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox2B.Name = "TextBox2B"
        Me.TextBox2B.ReadOnly = True
        Me.TextBox2B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox2B.TabIndex = 94
        Me.TextBox2B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2G
        '
        Me.TextBox2G.BackColor = System.Drawing.Color.White
        Me.TextBox2G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox2G.Name = "TextBox2G"
        Me.TextBox2G.ReadOnly = True
        Me.TextBox2G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox2G.TabIndex = 93
        Me.TextBox2G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2R
        '
        Me.TextBox2R.BackColor = System.Drawing.Color.White
        Me.TextBox2R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox2R.Name = "TextBox2R"
        Me.TextBox2R.ReadOnly = True
        Me.TextBox2R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox2R.TabIndex = 92
        Me.TextBox2R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6G
        '
        Me.TextBox6G.BackColor = System.Drawing.Color.White
        Me.TextBox6G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox6G.Name = "TextBox6G"
        Me.TextBox6G.ReadOnly = True
        Me.TextBox6G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox6G.TabIndex = 93
        Me.TextBox6G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(105, 6)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(13, 12)
        Me.Label41.TabIndex = 97
        Me.Label41.Text = "B"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(57, 7)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(13, 12)
        Me.Label42.TabIndex = 96
        Me.Label42.Text = "G"
        '
        'PanelRGB8
        '
        Me.PanelRGB8.Controls.Add(Me.Label41)
        Me.PanelRGB8.Controls.Add(Me.Label42)
        Me.PanelRGB8.Controls.Add(Me.Label43)
        Me.PanelRGB8.Controls.Add(Me.TextBox8B)
        Me.PanelRGB8.Controls.Add(Me.TextBox8G)
        Me.PanelRGB8.Controls.Add(Me.TextBox8R)
        Me.PanelRGB8.Location = New System.Drawing.Point(9, 404)
        Me.PanelRGB8.Name = "PanelRGB8"
        Me.PanelRGB8.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB8.TabIndex = 99
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(4, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 12)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "R"
        '
        'TextBox8B
        '
        Me.TextBox8B.BackColor = System.Drawing.Color.White
        Me.TextBox8B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox8B.Name = "TextBox8B"
        Me.TextBox8B.ReadOnly = True
        Me.TextBox8B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox8B.TabIndex = 94
        Me.TextBox8B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8G
        '
        Me.TextBox8G.BackColor = System.Drawing.Color.White
        Me.TextBox8G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox8G.Name = "TextBox8G"
        Me.TextBox8G.ReadOnly = True
        Me.TextBox8G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox8G.TabIndex = 93
        Me.TextBox8G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8R
        '
        Me.TextBox8R.BackColor = System.Drawing.Color.White
        Me.TextBox8R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox8R.Name = "TextBox8R"
        Me.TextBox8R.ReadOnly = True
        Me.TextBox8R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox8R.TabIndex = 92
        Me.TextBox8R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(105, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 12)
        Me.Label44.TabIndex = 97
        Me.Label44.Text = "B"
        '
        'PanelRGB7
        '
        Me.PanelRGB7.Controls.Add(Me.Label38)
        Me.PanelRGB7.Controls.Add(Me.Label39)
        Me.PanelRGB7.Controls.Add(Me.Label40)
        Me.PanelRGB7.Controls.Add(Me.TextBox7B)
        Me.PanelRGB7.Controls.Add(Me.TextBox7G)
        Me.PanelRGB7.Controls.Add(Me.TextBox7R)
        Me.PanelRGB7.Location = New System.Drawing.Point(8, 348)
        Me.PanelRGB7.Name = "PanelRGB7"
        Me.PanelRGB7.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB7.TabIndex = 98
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(105, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 12)
        Me.Label38.TabIndex = 97
        Me.Label38.Text = "B"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(57, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(13, 12)
        Me.Label39.TabIndex = 96
        Me.Label39.Text = "G"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(4, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 12)
        Me.Label40.TabIndex = 95
        Me.Label40.Text = "R"
        '
        'TextBox7B
        '
        Me.TextBox7B.BackColor = System.Drawing.Color.White
        Me.TextBox7B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox7B.Name = "TextBox7B"
        Me.TextBox7B.ReadOnly = True
        Me.TextBox7B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox7B.TabIndex = 94
        Me.TextBox7B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7G
        '
        Me.TextBox7G.BackColor = System.Drawing.Color.White
        Me.TextBox7G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox7G.Name = "TextBox7G"
        Me.TextBox7G.ReadOnly = True
        Me.TextBox7G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox7G.TabIndex = 93
        Me.TextBox7G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7R
        '
        Me.TextBox7R.BackColor = System.Drawing.Color.White
        Me.TextBox7R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox7R.Name = "TextBox7R"
        Me.TextBox7R.ReadOnly = True
        Me.TextBox7R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox7R.TabIndex = 92
        Me.TextBox7R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelRGB6
        '
        Me.PanelRGB6.Controls.Add(Me.Label35)
        Me.PanelRGB6.Controls.Add(Me.Label36)
        Me.PanelRGB6.Controls.Add(Me.Label37)
        Me.PanelRGB6.Controls.Add(Me.TextBox6B)
        Me.PanelRGB6.Controls.Add(Me.TextBox6G)
        Me.PanelRGB6.Controls.Add(Me.TextBox6R)
        Me.PanelRGB6.Location = New System.Drawing.Point(8, 290)
        Me.PanelRGB6.Name = "PanelRGB6"
        Me.PanelRGB6.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB6.TabIndex = 97
        '
        'TextBox6B
        '
        Me.TextBox6B.BackColor = System.Drawing.Color.White
        Me.TextBox6B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox6B.Name = "TextBox6B"
        Me.TextBox6B.ReadOnly = True
        Me.TextBox6B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox6B.TabIndex = 94
        Me.TextBox6B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6R
        '
        Me.TextBox6R.BackColor = System.Drawing.Color.White
        Me.TextBox6R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox6R.Name = "TextBox6R"
        Me.TextBox6R.ReadOnly = True
        Me.TextBox6R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox6R.TabIndex = 92
        Me.TextBox6R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 7)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 12)
        Me.Label31.TabIndex = 95
        Me.Label31.Text = "R"
        '
        'TextBox5B
        '
        Me.TextBox5B.BackColor = System.Drawing.Color.White
        Me.TextBox5B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox5B.Name = "TextBox5B"
        Me.TextBox5B.ReadOnly = True
        Me.TextBox5B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox5B.TabIndex = 94
        Me.TextBox5B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelRGB1
        '
        Me.PanelRGB1.Controls.Add(Me.Label20)
        Me.PanelRGB1.Controls.Add(Me.Label21)
        Me.PanelRGB1.Controls.Add(Me.Label22)
        Me.PanelRGB1.Controls.Add(Me.TextBox1B)
        Me.PanelRGB1.Controls.Add(Me.TextBox1G)
        Me.PanelRGB1.Controls.Add(Me.TextBox1R)
        Me.PanelRGB1.Location = New System.Drawing.Point(8, 17)
        Me.PanelRGB1.Name = "PanelRGB1"
        Me.PanelRGB1.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB1.TabIndex = 93
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(105, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 12)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "B"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(57, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 12)
        Me.Label21.TabIndex = 96
        Me.Label21.Text = "G"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 12)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "R"
        '
        'TextBox1B
        '
        Me.TextBox1B.BackColor = System.Drawing.Color.White
        Me.TextBox1B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox1B.Name = "TextBox1B"
        Me.TextBox1B.ReadOnly = True
        Me.TextBox1B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox1B.TabIndex = 94
        Me.TextBox1B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1G
        '
        Me.TextBox1G.BackColor = System.Drawing.Color.White
        Me.TextBox1G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox1G.Name = "TextBox1G"
        Me.TextBox1G.ReadOnly = True
        Me.TextBox1G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox1G.TabIndex = 93
        Me.TextBox1G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1R
        '
        Me.TextBox1R.BackColor = System.Drawing.Color.White
        Me.TextBox1R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox1R.Name = "TextBox1R"
        Me.TextBox1R.ReadOnly = True
        Me.TextBox1R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox1R.TabIndex = 92
        Me.TextBox1R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelRGB5
        '
        Me.PanelRGB5.Controls.Add(Me.Label29)
        Me.PanelRGB5.Controls.Add(Me.Label30)
        Me.PanelRGB5.Controls.Add(Me.Label31)
        Me.PanelRGB5.Controls.Add(Me.TextBox5B)
        Me.PanelRGB5.Controls.Add(Me.TextBox5G)
        Me.PanelRGB5.Controls.Add(Me.TextBox5R)
        Me.PanelRGB5.Location = New System.Drawing.Point(9, 240)
        Me.PanelRGB5.Name = "PanelRGB5"
        Me.PanelRGB5.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB5.TabIndex = 92
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(105, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 12)
        Me.Label29.TabIndex = 97
        Me.Label29.Text = "B"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(57, 7)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 12)
        Me.Label30.TabIndex = 96
        Me.Label30.Text = "G"
        '
        'TextBox5G
        '
        Me.TextBox5G.BackColor = System.Drawing.Color.White
        Me.TextBox5G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox5G.Name = "TextBox5G"
        Me.TextBox5G.ReadOnly = True
        Me.TextBox5G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox5G.TabIndex = 93
        Me.TextBox5G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5R
        '
        Me.TextBox5R.BackColor = System.Drawing.Color.White
        Me.TextBox5R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox5R.Name = "TextBox5R"
        Me.TextBox5R.ReadOnly = True
        Me.TextBox5R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox5R.TabIndex = 92
        Me.TextBox5R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(72, 588)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox12.TabIndex = 56
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(72, 542)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox11.TabIndex = 53
        Me.PictureBox11.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(72, 440)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox9.TabIndex = 47
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(72, 495)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox10.TabIndex = 50
        Me.PictureBox10.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(72, 385)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox8.TabIndex = 44
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(72, 330)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox7.TabIndex = 41
        Me.PictureBox7.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(8, 543)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(57, 19)
        Me.TextBox11.TabIndex = 40
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(8, 588)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(57, 19)
        Me.TextBox12.TabIndex = 39
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(71, 275)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox6.TabIndex = 38
        Me.PictureBox6.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(9, 440)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(57, 19)
        Me.TextBox9.TabIndex = 37
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(9, 495)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(57, 19)
        Me.TextBox10.TabIndex = 36
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(72, 219)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox5.TabIndex = 35
        Me.PictureBox5.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(9, 330)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(57, 19)
        Me.TextBox7.TabIndex = 34
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(9, 385)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(57, 19)
        Me.TextBox8.TabIndex = 33
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(71, 165)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox4.TabIndex = 32
        Me.PictureBox4.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(9, 220)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(57, 19)
        Me.TextBox5.TabIndex = 31
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(9, 275)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(57, 19)
        Me.TextBox6.TabIndex = 30
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(72, 110)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox3.TabIndex = 29
        Me.PictureBox3.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(9, 110)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(57, 19)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(9, 165)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(57, 19)
        Me.TextBox4.TabIndex = 27
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(72, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(9, 55)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(57, 19)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(57, 7)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 12)
        Me.Label45.TabIndex = 96
        Me.Label45.Text = "G"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(9, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(57, 19)
        Me.TextBox1.TabIndex = 24
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(4, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(13, 12)
        Me.Label46.TabIndex = 95
        Me.Label46.Text = "R"
        '
        'TextBox9B
        '
        Me.TextBox9B.BackColor = System.Drawing.Color.White
        Me.TextBox9B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox9B.Name = "TextBox9B"
        Me.TextBox9B.ReadOnly = True
        Me.TextBox9B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox9B.TabIndex = 94
        Me.TextBox9B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ValueData)
        Me.Panel4.Controls.Add(Me.SatData)
        Me.Panel4.Controls.Add(Me.ValuePicture)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.ValueBar)
        Me.Panel4.Controls.Add(Me.SatPicture)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Controls.Add(Me.SatBar)
        Me.Panel4.Controls.Add(Me.HueData)
        Me.Panel4.Controls.Add(Me.HuePicture)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.HueBar)
        Me.Panel4.Controls.Add(Me.BlueDataHex)
        Me.Panel4.Controls.Add(Me.GreenDataHex)
        Me.Panel4.Controls.Add(Me.RedDataHex)
        Me.Panel4.Controls.Add(Me.BluePicture)
        Me.Panel4.Controls.Add(Me.GreenPicture)
        Me.Panel4.Controls.Add(Me.RedPicture)
        Me.Panel4.Controls.Add(Me.BlueData)
        Me.Panel4.Controls.Add(Me.GreenData)
        Me.Panel4.Controls.Add(Me.RedData)
        Me.Panel4.Controls.Add(Me.RedBar)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.BlueBar)
        Me.Panel4.Controls.Add(Me.GreenBar)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(12, 547)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(696, 239)
        Me.Panel4.TabIndex = 30
        '
        'ValueData
        '
        Me.ValueData.Location = New System.Drawing.Point(616, 205)
        Me.ValueData.MaxLength = 4
        Me.ValueData.Name = "ValueData"
        Me.ValueData.Size = New System.Drawing.Size(42, 19)
        Me.ValueData.TabIndex = 48
        Me.ValueData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SatData
        '
        Me.SatData.Location = New System.Drawing.Point(616, 167)
        Me.SatData.MaxLength = 4
        Me.SatData.Name = "SatData"
        Me.SatData.Size = New System.Drawing.Size(42, 19)
        Me.SatData.TabIndex = 47
        Me.SatData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ValuePicture
        '
        Me.ValuePicture.Location = New System.Drawing.Point(56, 222)
        Me.ValuePicture.Name = "ValuePicture"
        Me.ValuePicture.Size = New System.Drawing.Size(542, 11)
        Me.ValuePicture.TabIndex = 46
        Me.ValuePicture.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(11, 208)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 12)
        Me.Label57.TabIndex = 45
        Me.Label57.Text = "V"
        '
        'ValueBar
        '
        Me.ValueBar.AutoSize = False
        Me.ValueBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.ValueBar.Location = New System.Drawing.Point(44, 199)
        Me.ValueBar.Maximum = 100
        Me.ValueBar.Name = "ValueBar"
        Me.ValueBar.Size = New System.Drawing.Size(566, 25)
        Me.ValueBar.TabIndex = 44
        Me.ValueBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ValueBar.Value = 100
        '
        'SatPicture
        '
        Me.SatPicture.Location = New System.Drawing.Point(56, 182)
        Me.SatPicture.Name = "SatPicture"
        Me.SatPicture.Size = New System.Drawing.Size(542, 11)
        Me.SatPicture.TabIndex = 43
        Me.SatPicture.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(11, 170)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(12, 12)
        Me.Label56.TabIndex = 42
        Me.Label56.Text = "S"
        '
        'SatBar
        '
        Me.SatBar.AutoSize = False
        Me.SatBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.SatBar.Location = New System.Drawing.Point(44, 161)
        Me.SatBar.Maximum = 100
        Me.SatBar.Name = "SatBar"
        Me.SatBar.Size = New System.Drawing.Size(566, 25)
        Me.SatBar.TabIndex = 41
        Me.SatBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'HueData
        '
        Me.HueData.Location = New System.Drawing.Point(616, 128)
        Me.HueData.MaxLength = 4
        Me.HueData.Name = "HueData"
        Me.HueData.Size = New System.Drawing.Size(42, 19)
        Me.HueData.TabIndex = 40
        Me.HueData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HuePicture
        '
        Me.HuePicture.Location = New System.Drawing.Point(56, 148)
        Me.HuePicture.Name = "HuePicture"
        Me.HuePicture.Size = New System.Drawing.Size(542, 11)
        Me.HuePicture.TabIndex = 39
        Me.HuePicture.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 12)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "H"
        '
        'HueBar
        '
        Me.HueBar.AutoSize = False
        Me.HueBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.HueBar.Location = New System.Drawing.Point(44, 125)
        Me.HueBar.Maximum = 359
        Me.HueBar.Name = "HueBar"
        Me.HueBar.Size = New System.Drawing.Size(566, 25)
        Me.HueBar.TabIndex = 37
        Me.HueBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'BlueDataHex
        '
        Me.BlueDataHex.Location = New System.Drawing.Point(654, 67)
        Me.BlueDataHex.MaxLength = 2
        Me.BlueDataHex.Name = "BlueDataHex"
        Me.BlueDataHex.Size = New System.Drawing.Size(26, 19)
        Me.BlueDataHex.TabIndex = 36
        Me.BlueDataHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GreenDataHex
        '
        Me.GreenDataHex.Location = New System.Drawing.Point(654, 36)
        Me.GreenDataHex.MaxLength = 2
        Me.GreenDataHex.Name = "GreenDataHex"
        Me.GreenDataHex.Size = New System.Drawing.Size(26, 19)
        Me.GreenDataHex.TabIndex = 35
        Me.GreenDataHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RedDataHex
        '
        Me.RedDataHex.Location = New System.Drawing.Point(654, 5)
        Me.RedDataHex.MaxLength = 2
        Me.RedDataHex.Name = "RedDataHex"
        Me.RedDataHex.Size = New System.Drawing.Size(26, 19)
        Me.RedDataHex.TabIndex = 34
        Me.RedDataHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BluePicture
        '
        Me.BluePicture.Location = New System.Drawing.Point(56, 107)
        Me.BluePicture.Name = "BluePicture"
        Me.BluePicture.Size = New System.Drawing.Size(542, 11)
        Me.BluePicture.TabIndex = 29
        Me.BluePicture.TabStop = False
        '
        'GreenPicture
        '
        Me.GreenPicture.Location = New System.Drawing.Point(56, 67)
        Me.GreenPicture.Name = "GreenPicture"
        Me.GreenPicture.Size = New System.Drawing.Size(542, 11)
        Me.GreenPicture.TabIndex = 28
        Me.GreenPicture.TabStop = False
        '
        'RedPicture
        '
        Me.RedPicture.Location = New System.Drawing.Point(56, 27)
        Me.RedPicture.Name = "RedPicture"
        Me.RedPicture.Size = New System.Drawing.Size(542, 11)
        Me.RedPicture.TabIndex = 27
        Me.RedPicture.TabStop = False
        '
        'BlueData
        '
        Me.BlueData.Location = New System.Drawing.Point(616, 67)
        Me.BlueData.MaxLength = 3
        Me.BlueData.Name = "BlueData"
        Me.BlueData.Size = New System.Drawing.Size(26, 19)
        Me.BlueData.TabIndex = 26
        Me.BlueData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GreenData
        '
        Me.GreenData.Location = New System.Drawing.Point(616, 36)
        Me.GreenData.MaxLength = 3
        Me.GreenData.Name = "GreenData"
        Me.GreenData.Size = New System.Drawing.Size(26, 19)
        Me.GreenData.TabIndex = 25
        Me.GreenData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RedData
        '
        Me.RedData.Location = New System.Drawing.Point(616, 5)
        Me.RedData.MaxLength = 3
        Me.RedData.Name = "RedData"
        Me.RedData.Size = New System.Drawing.Size(26, 19)
        Me.RedData.TabIndex = 24
        Me.RedData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RedBar
        '
        Me.RedBar.AutoSize = False
        Me.RedBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.RedBar.Location = New System.Drawing.Point(44, 3)
        Me.RedBar.Maximum = 255
        Me.RedBar.Name = "RedBar"
        Me.RedBar.Size = New System.Drawing.Size(566, 25)
        Me.RedBar.TabIndex = 18
        Me.RedBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.RedBar.Value = 255
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 12)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Blue"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 12)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Red"
        '
        'BlueBar
        '
        Me.BlueBar.AutoSize = False
        Me.BlueBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BlueBar.Location = New System.Drawing.Point(44, 84)
        Me.BlueBar.Maximum = 255
        Me.BlueBar.Name = "BlueBar"
        Me.BlueBar.Size = New System.Drawing.Size(566, 25)
        Me.BlueBar.TabIndex = 22
        Me.BlueBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.BlueBar.Value = 255
        '
        'GreenBar
        '
        Me.GreenBar.AutoSize = False
        Me.GreenBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.GreenBar.Location = New System.Drawing.Point(44, 41)
        Me.GreenBar.Maximum = 255
        Me.GreenBar.Name = "GreenBar"
        Me.GreenBar.Size = New System.Drawing.Size(566, 25)
        Me.GreenBar.TabIndex = 20
        Me.GreenBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.GreenBar.Value = 255
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Green"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(105, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 12)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "B"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(57, 7)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 12)
        Me.Label51.TabIndex = 96
        Me.Label51.Text = "G"
        '
        'PanelRGB11
        '
        Me.PanelRGB11.Controls.Add(Me.Label50)
        Me.PanelRGB11.Controls.Add(Me.Label51)
        Me.PanelRGB11.Controls.Add(Me.Label52)
        Me.PanelRGB11.Controls.Add(Me.TextBox11B)
        Me.PanelRGB11.Controls.Add(Me.TextBox11G)
        Me.PanelRGB11.Controls.Add(Me.TextBox11R)
        Me.PanelRGB11.Location = New System.Drawing.Point(9, 560)
        Me.PanelRGB11.Name = "PanelRGB11"
        Me.PanelRGB11.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB11.TabIndex = 102
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(4, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 12)
        Me.Label52.TabIndex = 95
        Me.Label52.Text = "R"
        '
        'TextBox11B
        '
        Me.TextBox11B.BackColor = System.Drawing.Color.White
        Me.TextBox11B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox11B.Name = "TextBox11B"
        Me.TextBox11B.ReadOnly = True
        Me.TextBox11B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox11B.TabIndex = 94
        Me.TextBox11B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11G
        '
        Me.TextBox11G.BackColor = System.Drawing.Color.White
        Me.TextBox11G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox11G.Name = "TextBox11G"
        Me.TextBox11G.ReadOnly = True
        Me.TextBox11G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox11G.TabIndex = 93
        Me.TextBox11G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11R
        '
        Me.TextBox11R.BackColor = System.Drawing.Color.White
        Me.TextBox11R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox11R.Name = "TextBox11R"
        Me.TextBox11R.ReadOnly = True
        Me.TextBox11R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox11R.TabIndex = 92
        Me.TextBox11R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(105, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 12)
        Me.Label53.TabIndex = 97
        Me.Label53.Text = "B"
        '
        'PanelRGB10
        '
        Me.PanelRGB10.Controls.Add(Me.Label47)
        Me.PanelRGB10.Controls.Add(Me.Label48)
        Me.PanelRGB10.Controls.Add(Me.Label49)
        Me.PanelRGB10.Controls.Add(Me.TextBox10B)
        Me.PanelRGB10.Controls.Add(Me.TextBox10G)
        Me.PanelRGB10.Controls.Add(Me.TextBox10R)
        Me.PanelRGB10.Location = New System.Drawing.Point(9, 514)
        Me.PanelRGB10.Name = "PanelRGB10"
        Me.PanelRGB10.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB10.TabIndex = 101
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(105, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 12)
        Me.Label47.TabIndex = 97
        Me.Label47.Text = "B"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(57, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 12)
        Me.Label48.TabIndex = 96
        Me.Label48.Text = "G"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(4, 7)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(13, 12)
        Me.Label49.TabIndex = 95
        Me.Label49.Text = "R"
        '
        'TextBox10B
        '
        Me.TextBox10B.BackColor = System.Drawing.Color.White
        Me.TextBox10B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox10B.Name = "TextBox10B"
        Me.TextBox10B.ReadOnly = True
        Me.TextBox10B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox10B.TabIndex = 94
        Me.TextBox10B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10G
        '
        Me.TextBox10G.BackColor = System.Drawing.Color.White
        Me.TextBox10G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox10G.Name = "TextBox10G"
        Me.TextBox10G.ReadOnly = True
        Me.TextBox10G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox10G.TabIndex = 93
        Me.TextBox10G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10R
        '
        Me.TextBox10R.BackColor = System.Drawing.Color.White
        Me.TextBox10R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox10R.Name = "TextBox10R"
        Me.TextBox10R.ReadOnly = True
        Me.TextBox10R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox10R.TabIndex = 92
        Me.TextBox10R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelRGB9
        '
        Me.PanelRGB9.Controls.Add(Me.Label44)
        Me.PanelRGB9.Controls.Add(Me.Label45)
        Me.PanelRGB9.Controls.Add(Me.Label46)
        Me.PanelRGB9.Controls.Add(Me.TextBox9B)
        Me.PanelRGB9.Controls.Add(Me.TextBox9G)
        Me.PanelRGB9.Controls.Add(Me.TextBox9R)
        Me.PanelRGB9.Location = New System.Drawing.Point(9, 459)
        Me.PanelRGB9.Name = "PanelRGB9"
        Me.PanelRGB9.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB9.TabIndex = 100
        '
        'TextBox9G
        '
        Me.TextBox9G.BackColor = System.Drawing.Color.White
        Me.TextBox9G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox9G.Name = "TextBox9G"
        Me.TextBox9G.ReadOnly = True
        Me.TextBox9G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox9G.TabIndex = 93
        Me.TextBox9G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9R
        '
        Me.TextBox9R.BackColor = System.Drawing.Color.White
        Me.TextBox9R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox9R.Name = "TextBox9R"
        Me.TextBox9R.ReadOnly = True
        Me.TextBox9R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox9R.TabIndex = 92
        Me.TextBox9R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(57, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 12)
        Me.Label54.TabIndex = 96
        Me.Label54.Text = "G"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(4, 7)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 12)
        Me.Label55.TabIndex = 95
        Me.Label55.Text = "R"
        '
        'TextBox12B
        '
        Me.TextBox12B.BackColor = System.Drawing.Color.White
        Me.TextBox12B.Location = New System.Drawing.Point(122, 3)
        Me.TextBox12B.Name = "TextBox12B"
        Me.TextBox12B.ReadOnly = True
        Me.TextBox12B.Size = New System.Drawing.Size(28, 19)
        Me.TextBox12B.TabIndex = 94
        Me.TextBox12B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12G
        '
        Me.TextBox12G.BackColor = System.Drawing.Color.White
        Me.TextBox12G.Location = New System.Drawing.Point(71, 3)
        Me.TextBox12G.Name = "TextBox12G"
        Me.TextBox12G.ReadOnly = True
        Me.TextBox12G.Size = New System.Drawing.Size(28, 19)
        Me.TextBox12G.TabIndex = 93
        Me.TextBox12G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelRGB12
        '
        Me.PanelRGB12.Controls.Add(Me.Label53)
        Me.PanelRGB12.Controls.Add(Me.Label54)
        Me.PanelRGB12.Controls.Add(Me.Label55)
        Me.PanelRGB12.Controls.Add(Me.TextBox12B)
        Me.PanelRGB12.Controls.Add(Me.TextBox12G)
        Me.PanelRGB12.Controls.Add(Me.TextBox12R)
        Me.PanelRGB12.Location = New System.Drawing.Point(9, 609)
        Me.PanelRGB12.Name = "PanelRGB12"
        Me.PanelRGB12.Size = New System.Drawing.Size(153, 25)
        Me.PanelRGB12.TabIndex = 103
        '
        'TextBox12R
        '
        Me.TextBox12R.BackColor = System.Drawing.Color.White
        Me.TextBox12R.Location = New System.Drawing.Point(23, 3)
        Me.TextBox12R.Name = "TextBox12R"
        Me.TextBox12R.ReadOnly = True
        Me.TextBox12R.Size = New System.Drawing.Size(28, 19)
        Me.TextBox12R.TabIndex = 92
        Me.TextBox12R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PanelRGB12)
        Me.Panel2.Controls.Add(Me.PanelRGB11)
        Me.Panel2.Controls.Add(Me.PanelRGB10)
        Me.Panel2.Controls.Add(Me.PanelRGB9)
        Me.Panel2.Controls.Add(Me.PanelRGB8)
        Me.Panel2.Controls.Add(Me.PanelRGB7)
        Me.Panel2.Controls.Add(Me.PanelRGB6)
        Me.Panel2.Controls.Add(Me.PanelRGB4)
        Me.Panel2.Controls.Add(Me.PanelRGB3)
        Me.Panel2.Controls.Add(Me.PanelRGB2)
        Me.Panel2.Controls.Add(Me.PanelRGB1)
        Me.Panel2.Controls.Add(Me.PanelRGB5)
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Controls.Add(Me.TextBox12)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(754, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(165, 637)
        Me.Panel2.TabIndex = 31
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(72, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 19)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(929, 798)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.PanelRGB4.ResumeLayout(False)
        Me.PanelRGB4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PickedColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ColorPalette, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRGB3.ResumeLayout(False)
        Me.PanelRGB3.PerformLayout()
        Me.PanelRGB2.ResumeLayout(False)
        Me.PanelRGB2.PerformLayout()
        Me.PanelRGB8.ResumeLayout(False)
        Me.PanelRGB8.PerformLayout()
        Me.PanelRGB7.ResumeLayout(False)
        Me.PanelRGB7.PerformLayout()
        Me.PanelRGB6.ResumeLayout(False)
        Me.PanelRGB6.PerformLayout()
        Me.PanelRGB1.ResumeLayout(False)
        Me.PanelRGB1.PerformLayout()
        Me.PanelRGB5.ResumeLayout(False)
        Me.PanelRGB5.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.ValuePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValueBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HuePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HueBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BluePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRGB11.ResumeLayout(False)
        Me.PanelRGB11.PerformLayout()
        Me.PanelRGB10.ResumeLayout(False)
        Me.PanelRGB10.PerformLayout()
        Me.PanelRGB9.ResumeLayout(False)
        Me.PanelRGB9.PerformLayout()
        Me.PanelRGB12.ResumeLayout(False)
        Me.PanelRGB12.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
