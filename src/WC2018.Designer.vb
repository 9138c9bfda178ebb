Partial Class WC2018
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WC2018))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MetroTileItem2 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem1 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PageSlider1 = New DevComponents.DotNetBar.Controls.PageSlider()
        Me.PageSliderPage1 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.Slider7 = New DevComponents.DotNetBar.Controls.Slider()
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.Slider6 = New DevComponents.DotNetBar.Controls.Slider()
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.Slider5 = New DevComponents.DotNetBar.Controls.Slider()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.Slider3 = New DevComponents.DotNetBar.Controls.Slider()
        Me.Slider4 = New DevComponents.DotNetBar.Controls.Slider()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PageSliderPage2 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.Slider13 = New DevComponents.DotNetBar.Controls.Slider()
        Me.TextBoxX13 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.Slider8 = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.Slider11 = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.Slider10 = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.Slider9 = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PageSliderPage3 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.Slider2 = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.PageSlider1.SuspendLayout()
        Me.PageSliderPage1.SuspendLayout()
        Me.PageSliderPage2.SuspendLayout()
        Me.PageSliderPage3.SuspendLayout()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(303, 510)
        Me.Panel1.TabIndex = 0
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!)
        Me.Label12.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label12.Location = New System.Drawing.Point(12, 480)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 24)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "About"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button1
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Maroon
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Raleway", 20.0!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.HelpProvider1.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Button1.Location = New System.Drawing.Point(0, 392)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(303, 82)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Start Over"
        Me.Button1.UseVisualStyleBackColor = False
        'Panel5
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(0, 94)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 100)
        Me.Panel5.TabIndex = 1
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Raleway Medium", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(15, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 52)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Water Calculator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 Version 2.1.2018"
        'Panel6
        Me.Panel6.BackColor = System.Drawing.Color.Gray
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Location = New System.Drawing.Point(0, 94)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(303, 100)
        Me.Panel6.TabIndex = 2
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(16, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(225, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Langelier Saturation Index"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel7
        Me.Panel7.BackColor = System.Drawing.Color.Gray
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Location = New System.Drawing.Point(0, 194)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(303, 100)
        Me.Panel7.TabIndex = 3
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(16, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(186, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Ryznar Stability Index"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel8
        Me.Panel8.BackColor = System.Drawing.Color.Gray
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Location = New System.Drawing.Point(0, 294)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(303, 100)
        Me.Panel8.TabIndex = 4
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(16, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Total Hardness"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel3
        Me.Panel3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(303, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(822, 13)
        Me.Panel3.TabIndex = 1
        'Label4
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Raleway", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Lavender
        Me.Label4.Location = New System.Drawing.Point(717, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 32)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "?"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label3
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Raleway", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Lavender
        Me.Label3.Location = New System.Drawing.Point(752, -1)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 33)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "_"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label2
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Raleway", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Lavender
        Me.Label2.Location = New System.Drawing.Point(787, -1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 34)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "X"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'MetroTileItem2
        Me.MetroTileItem2.Name = "MetroTileItem2"
        Me.MetroTileItem2.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem2.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Green
        Me.MetroTileItem2.TileStyle.CornerDiameter = 20
        Me.MetroTileItem2.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTileItem2.TileStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.MetroTileItem2.TileStyle.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Rounded
        Me.MetroTileItem2.TitleText = "Rezenar Index"
        Me.MetroTileItem2.TitleTextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroTileItem2.TitleTextColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MetroTileItem2.TitleTextFont = New System.Drawing.Font("Lato Medium", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'MetroTileItem1
        Me.MetroTileItem1.Name = "MetroTileItem1"
        Me.MetroTileItem1.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem1.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Green
        Me.MetroTileItem1.TileStyle.CornerDiameter = 20
        Me.MetroTileItem1.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTileItem1.TileStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.MetroTileItem1.TileStyle.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Rounded
        Me.MetroTileItem1.TitleText = "Rezenar Index"
        Me.MetroTileItem1.TitleTextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroTileItem1.TitleTextColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MetroTileItem1.TitleTextFont = New System.Drawing.Font("Lato Medium", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Panel4
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(303, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(822, 43)
        Me.Panel4.TabIndex = 0
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 100
        Me.PictureBox1.TabStop = False
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Soho Gothic Pro Light", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label11.Location = New System.Drawing.Point(49, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 21)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Water Calculator V 2.1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel2
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.PageSlider1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(303, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(822, 454)
        Me.Panel2.TabIndex = 5
        'Panel9
        Me.Panel9.BackColor = System.Drawing.Color.Orange
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 438)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(822, 16)
        Me.Panel9.TabIndex = 1
        'PageSlider1
        Me.PageSlider1.AnimationTime = 250
        Me.PageSlider1.Controls.Add(Me.PageSliderPage1)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage2)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage3)
        Me.PageSlider1.Location = New System.Drawing.Point(15, 14)
        Me.PageSlider1.Name = "PageSlider1"
        Me.PageSlider1.PageSpacing = 10
        Me.PageSlider1.SelectedPage = Me.PageSliderPage2
        Me.PageSlider1.Size = New System.Drawing.Size(828, 413)
        Me.PageSlider1.TabIndex = 0
        Me.PageSlider1.Text = "PageSlider1"
        'PageSliderPage1
        Me.PageSliderPage1.BackColor = System.Drawing.Color.Transparent
        Me.PageSliderPage1.Controls.Add(Me.LabelX60)
        Me.PageSliderPage1.Controls.Add(Me.Label8)
        Me.PageSliderPage1.Controls.Add(Me.LabelX31)
        Me.PageSliderPage1.Controls.Add(Me.LabelX30)
        Me.PageSliderPage1.Controls.Add(Me.LabelX29)
        Me.PageSliderPage1.Controls.Add(Me.LabelX28)
        Me.PageSliderPage1.Controls.Add(Me.LabelX27)
        Me.PageSliderPage1.Controls.Add(Me.LabelX26)
        Me.PageSliderPage1.Controls.Add(Me.LabelX25)
        Me.PageSliderPage1.Controls.Add(Me.LabelX24)
        Me.PageSliderPage1.Controls.Add(Me.LabelX22)
        Me.PageSliderPage1.Controls.Add(Me.LabelX20)
        Me.PageSliderPage1.Controls.Add(Me.LabelX23)
        Me.PageSliderPage1.Controls.Add(Me.LabelX21)
        Me.PageSliderPage1.Controls.Add(Me.LabelX19)
        Me.PageSliderPage1.Controls.Add(Me.LabelX18)
        Me.PageSliderPage1.Controls.Add(Me.LabelX17)
        Me.PageSliderPage1.Controls.Add(Me.LabelX16)
        Me.PageSliderPage1.Controls.Add(Me.LabelX15)
        Me.PageSliderPage1.Controls.Add(Me.Slider7)
        Me.PageSliderPage1.Controls.Add(Me.TextBoxX7)
        Me.PageSliderPage1.Controls.Add(Me.LabelX14)
        Me.PageSliderPage1.Controls.Add(Me.Slider6)
        Me.PageSliderPage1.Controls.Add(Me.TextBoxX6)
        Me.PageSliderPage1.Controls.Add(Me.LabelX13)
        Me.PageSliderPage1.Controls.Add(Me.Slider5)
        Me.PageSliderPage1.Controls.Add(Me.TextBoxX5)
        Me.PageSliderPage1.Controls.Add(Me.LabelX12)
        Me.PageSliderPage1.Controls.Add(Me.LabelX11)
        Me.PageSliderPage1.Controls.Add(Me.Slider3)
        Me.PageSliderPage1.Controls.Add(Me.Slider4)
        Me.PageSliderPage1.Controls.Add(Me.TextBoxX3)
        Me.PageSliderPage1.Controls.Add(Me.TextBoxX4)
        Me.PageSliderPage1.Location = New System.Drawing.Point(-766, 8)
        Me.PageSliderPage1.Name = "PageSliderPage1"
        Me.PageSliderPage1.Size = New System.Drawing.Size(760, 401)
        Me.PageSliderPage1.TabIndex = 3
        'LabelX60
        Me.LabelX60.BackColor = System.Drawing.Color.Transparent
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Location = New System.Drawing.Point(149, 161)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(10, 13)
        Me.LabelX60.TabIndex = 140
        Me.LabelX60.Text = "-"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label8.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(22, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(225, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Langelier Saturation Index"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LabelX31
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Location = New System.Drawing.Point(634, 241)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(64, 23)
        Me.LabelX31.TabIndex = 99
        Me.LabelX31.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX30
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(476, 241)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(124, 23)
        Me.LabelX30.TabIndex = 98
        Me.LabelX30.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX29
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Location = New System.Drawing.Point(289, 241)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(137, 23)
        Me.LabelX29.TabIndex = 97
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX28
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(131, 241)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(97, 23)
        Me.LabelX28.TabIndex = 96
        Me.LabelX28.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX27
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(590, 241)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(38, 23)
        Me.LabelX27.TabIndex = 95
        Me.LabelX27.Text = "A :"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX26
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(432, 241)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(38, 23)
        Me.LabelX26.TabIndex = 94
        Me.LabelX26.Text = "TA :"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX25
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(245, 241)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(38, 23)
        Me.LabelX25.TabIndex = 93
        Me.LabelX25.Text = "CF :"
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX24
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(87, 241)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(38, 23)
        Me.LabelX24.TabIndex = 92
        Me.LabelX24.Text = "LSI :"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX22
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(38, 283)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(69, 23)
        Me.LabelX22.TabIndex = 79
        Me.LabelX22.Text = "Indication :"
        'LabelX20
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(694, 199)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(30, 23)
        Me.LabelX20.TabIndex = 91
        Me.LabelX20.Tag = ""
        Me.LabelX20.Text = "C"
        'LabelX23
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX23.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX23.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX23.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX23.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX23.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX23.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX23.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX23.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(113, 283)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(575, 23)
        Me.LabelX23.TabIndex = 78
        'LabelX21
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(694, 164)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(30, 23)
        Me.LabelX21.TabIndex = 90
        Me.LabelX21.Text = "ppm"
        'LabelX19
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(694, 127)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(30, 23)
        Me.LabelX19.TabIndex = 89
        Me.LabelX19.Text = "ppm"
        'LabelX18
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(694, 91)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(30, 23)
        Me.LabelX18.TabIndex = 88
        Me.LabelX18.Text = "ppm"
        'LabelX17
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.LabelX17.Location = New System.Drawing.Point(179, 201)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(10, 23)
        Me.LabelX17.TabIndex = 87
        Me.LabelX17.Text = "o"
        Me.LabelX17.TextLineAlignment = System.Drawing.StringAlignment.Near
        'LabelX16
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.LabelX16.Location = New System.Drawing.Point(149, 164)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(10, 23)
        Me.LabelX16.TabIndex = 86
        Me.LabelX16.Text = "3"
        Me.LabelX16.TextLineAlignment = System.Drawing.StringAlignment.Far
        'LabelX15
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(51, 201)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(144, 23)
        Me.LabelX15.TabIndex = 85
        Me.LabelX15.Text = "Temperature ( C   )"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Far
        'Slider7
        Me.Slider7.BackColor = System.Drawing.Color.Transparent
        Me.Slider7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider7.DecreaseTooltip = "Minimum value = 0"
        Me.Slider7.IncreaseTooltip = "Maximum value = 100"
        Me.Slider7.LabelWidth = 10
        Me.Slider7.Location = New System.Drawing.Point(200, 201)
        Me.Slider7.Maximum = 1000
        Me.Slider7.Name = "Slider7"
        Me.Slider7.Size = New System.Drawing.Size(414, 23)
        Me.Slider7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider7.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.Slider7, "Add Water temperature in C")
        Me.Slider7.Value = 0
        'TextBoxX7
        Me.TextBoxX7.BackColor = System.Drawing.Color.White
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX7.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX7.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX7.Location = New System.Drawing.Point(620, 201)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.PreventEnterBeep = True
        Me.TextBoxX7.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX7.TabIndex = 83
        Me.TextBoxX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX14
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(26, 164)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(169, 23)
        Me.LabelX14.TabIndex = 82
        Me.LabelX14.Text = "Total Alkalinity as ( HCO   ) ppm"
        'Slider6
        Me.Slider6.BackColor = System.Drawing.Color.Transparent
        Me.Slider6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider6.DecreaseTooltip = "Minimum value = 0"
        Me.Slider6.IncreaseTooltip = "Maximum value = 300"
        Me.Slider6.LabelWidth = 10
        Me.Slider6.Location = New System.Drawing.Point(200, 164)
        Me.Slider6.Maximum = 300
        Me.Slider6.Name = "Slider6"
        Me.Slider6.Size = New System.Drawing.Size(414, 23)
        Me.Slider6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider6.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.Slider6, "Add Total Alkalinity ( M alkalinity ) in ppm")
        Me.Slider6.Value = 0
        'TextBoxX6
        Me.TextBoxX6.BackColor = System.Drawing.Color.White
        Me.TextBoxX6.Border.Class = "TextBoxBorder"
        Me.TextBoxX6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX6.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX6.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX6.Location = New System.Drawing.Point(620, 164)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.PreventEnterBeep = True
        Me.TextBoxX6.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX6.TabIndex = 80
        Me.TextBoxX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX13
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(51, 130)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(144, 23)
        Me.LabelX13.TabIndex = 77
        Me.LabelX13.Text = "Calcium Hardness (ppm)"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        'Slider5
        Me.Slider5.BackColor = System.Drawing.Color.Transparent
        Me.Slider5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider5.DecreaseTooltip = "Minimum value = 0"
        Me.Slider5.IncreaseTooltip = "Maximum value = 2000"
        Me.Slider5.LabelWidth = 10
        Me.Slider5.Location = New System.Drawing.Point(200, 130)
        Me.Slider5.Maximum = 2000
        Me.Slider5.Name = "Slider5"
        Me.Slider5.Size = New System.Drawing.Size(414, 23)
        Me.Slider5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider5.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.Slider5, "Add Total Hardness Value in ppm")
        Me.Slider5.Value = 0
        'TextBoxX5
        Me.TextBoxX5.BackColor = System.Drawing.Color.White
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX5.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX5.Location = New System.Drawing.Point(620, 130)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.PreventEnterBeep = True
        Me.TextBoxX5.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX5.TabIndex = 75
        Me.TextBoxX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX12
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(50, 94)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(144, 23)
        Me.LabelX12.TabIndex = 74
        Me.LabelX12.Text = "Conductivity as TDS (ppm)"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX11
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(164, 60)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(30, 23)
        Me.LabelX11.TabIndex = 69
        Me.LabelX11.Text = "pH"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        'Slider3
        Me.Slider3.BackColor = System.Drawing.Color.Transparent
        Me.Slider3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider3.DecreaseTooltip = "Minimum value = 0"
        Me.Slider3.IncreaseTooltip = "Maximum value = 10000"
        Me.Slider3.LabelWidth = 10
        Me.Slider3.Location = New System.Drawing.Point(200, 94)
        Me.Slider3.Maximum = 10000
        Me.Slider3.Name = "Slider3"
        Me.Slider3.Size = New System.Drawing.Size(414, 23)
        Me.Slider3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider3.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.Slider3, "Add TDS Value in ppm ")
        Me.Slider3.Value = 0
        'Slider4
        Me.Slider4.BackColor = System.Drawing.Color.Transparent
        Me.Slider4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider4.DecreaseTooltip = "Minimum value = 0"
        Me.Slider4.IncreaseTooltip = "Maximum value = 14"
        Me.Slider4.LabelWidth = 10
        Me.Slider4.Location = New System.Drawing.Point(200, 60)
        Me.Slider4.Maximum = 1400
        Me.Slider4.Name = "Slider4"
        Me.Slider4.Size = New System.Drawing.Size(414, 23)
        Me.Slider4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider4.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.Slider4, "Add pH Value")
        Me.Slider4.Value = 0
        'TextBoxX3
        Me.TextBoxX3.BackColor = System.Drawing.Color.White
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX3.Location = New System.Drawing.Point(620, 94)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.PreventEnterBeep = True
        Me.TextBoxX3.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX3.TabIndex = 72
        Me.TextBoxX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBoxX4
        Me.TextBoxX4.BackColor = System.Drawing.Color.White
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX4.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxX4, "LSI")
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxX4, System.Windows.Forms.HelpNavigator.TopicId)
        Me.HelpProvider1.SetHelpString(Me.TextBoxX4, "LSI")
        Me.TextBoxX4.Location = New System.Drawing.Point(620, 60)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.PreventEnterBeep = True
        Me.HelpProvider1.SetShowHelp(Me.TextBoxX4, True)
        Me.TextBoxX4.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX4.TabIndex = 70
        Me.TextBoxX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'PageSliderPage2
        Me.PageSliderPage2.BackColor = System.Drawing.Color.Transparent
        Me.PageSliderPage2.Controls.Add(Me.LabelX59)
        Me.PageSliderPage2.Controls.Add(Me.Label9)
        Me.PageSliderPage2.Controls.Add(Me.LabelX45)
        Me.PageSliderPage2.Controls.Add(Me.LabelX46)
        Me.PageSliderPage2.Controls.Add(Me.LabelX57)
        Me.PageSliderPage2.Controls.Add(Me.LabelX58)
        Me.PageSliderPage2.Controls.Add(Me.LabelX56)
        Me.PageSliderPage2.Controls.Add(Me.LabelX50)
        Me.PageSliderPage2.Controls.Add(Me.Slider13)
        Me.PageSliderPage2.Controls.Add(Me.TextBoxX13)
        Me.PageSliderPage2.Controls.Add(Me.LabelX53)
        Me.PageSliderPage2.Controls.Add(Me.LabelX54)
        Me.PageSliderPage2.Controls.Add(Me.LabelX55)
        Me.PageSliderPage2.Controls.Add(Me.LabelX52)
        Me.PageSliderPage2.Controls.Add(Me.LabelX51)
        Me.PageSliderPage2.Controls.Add(Me.LabelX36)
        Me.PageSliderPage2.Controls.Add(Me.LabelX32)
        Me.PageSliderPage2.Controls.Add(Me.Slider8)
        Me.PageSliderPage2.Controls.Add(Me.LabelX33)
        Me.PageSliderPage2.Controls.Add(Me.LabelX34)
        Me.PageSliderPage2.Controls.Add(Me.TextBoxX11)
        Me.PageSliderPage2.Controls.Add(Me.LabelX35)
        Me.PageSliderPage2.Controls.Add(Me.Slider11)
        Me.PageSliderPage2.Controls.Add(Me.LabelX37)
        Me.PageSliderPage2.Controls.Add(Me.LabelX38)
        Me.PageSliderPage2.Controls.Add(Me.LabelX48)
        Me.PageSliderPage2.Controls.Add(Me.LabelX39)
        Me.PageSliderPage2.Controls.Add(Me.TextBoxX10)
        Me.PageSliderPage2.Controls.Add(Me.LabelX40)
        Me.PageSliderPage2.Controls.Add(Me.Slider10)
        Me.PageSliderPage2.Controls.Add(Me.LabelX41)
        Me.PageSliderPage2.Controls.Add(Me.LabelX47)
        Me.PageSliderPage2.Controls.Add(Me.LabelX42)
        Me.PageSliderPage2.Controls.Add(Me.TextBoxX9)
        Me.PageSliderPage2.Controls.Add(Me.LabelX43)
        Me.PageSliderPage2.Controls.Add(Me.Slider9)
        Me.PageSliderPage2.Controls.Add(Me.LabelX44)
        Me.PageSliderPage2.Controls.Add(Me.TextBoxX8)
        Me.HelpProvider1.SetHelpKeyword(Me.PageSliderPage2, "Ryznar Stability Index")
        Me.HelpProvider1.SetHelpNavigator(Me.PageSliderPage2, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.HelpProvider1.SetHelpString(Me.PageSliderPage2, "Ryznar Stability Index")
        Me.PageSliderPage2.Location = New System.Drawing.Point(4, 8)
        Me.PageSliderPage2.Name = "PageSliderPage2"
        Me.HelpProvider1.SetShowHelp(Me.PageSliderPage2, True)
        Me.PageSliderPage2.Size = New System.Drawing.Size(760, 401)
        Me.PageSliderPage2.TabIndex = 4
        'LabelX59
        Me.LabelX59.BackColor = System.Drawing.Color.Transparent
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.Location = New System.Drawing.Point(156, 149)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(10, 13)
        Me.LabelX59.TabIndex = 139
        Me.LabelX59.Text = "-"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Maroon
        Me.Label9.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(186, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Ryznar Stability Index"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LabelX45
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.LabelX45.Location = New System.Drawing.Point(186, 189)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(10, 23)
        Me.LabelX45.TabIndex = 138
        Me.LabelX45.Text = "o"
        Me.LabelX45.TextLineAlignment = System.Drawing.StringAlignment.Near
        'LabelX46
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.LabelX46.Location = New System.Drawing.Point(156, 152)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(10, 23)
        Me.LabelX46.TabIndex = 137
        Me.LabelX46.Text = "3"
        Me.LabelX46.TextLineAlignment = System.Drawing.StringAlignment.Far
        'LabelX57
        Me.LabelX57.BackColor = System.Drawing.Color.Transparent
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Location = New System.Drawing.Point(58, 189)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(144, 23)
        Me.LabelX57.TabIndex = 136
        Me.LabelX57.Text = "Temperature ( C   )"
        Me.LabelX57.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX58
        Me.LabelX58.BackColor = System.Drawing.Color.Transparent
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Location = New System.Drawing.Point(33, 152)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(169, 23)
        Me.LabelX58.TabIndex = 135
        Me.LabelX58.Text = "Total Alkalinity as ( HCO    ) ppm"
        'LabelX56
        Me.LabelX56.BackColor = System.Drawing.Color.Transparent
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Location = New System.Drawing.Point(171, 48)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(30, 23)
        Me.LabelX56.TabIndex = 103
        Me.LabelX56.Text = "pH"
        Me.LabelX56.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX50
        Me.LabelX50.BackColor = System.Drawing.Color.Transparent
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.Location = New System.Drawing.Point(301, 317)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(412, 23)
        Me.LabelX50.TabIndex = 134
        Me.LabelX50.Text = "Based on improved Langelier by Carrier (1965)"
        'Slider13
        Me.Slider13.BackColor = System.Drawing.Color.Transparent
        Me.Slider13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider13.DecreaseTooltip = "Minimum value = 0"
        Me.Slider13.IncreaseTooltip = "Maximum value = 14"
        Me.Slider13.LabelWidth = 10
        Me.Slider13.Location = New System.Drawing.Point(207, 48)
        Me.Slider13.Maximum = 1400
        Me.Slider13.Name = "Slider13"
        Me.Slider13.Size = New System.Drawing.Size(414, 23)
        Me.Slider13.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider13.TabIndex = 105
        Me.Slider13.Value = 0
        'TextBoxX13
        Me.TextBoxX13.BackColor = System.Drawing.Color.White
        Me.TextBoxX13.Border.Class = "TextBoxBorder"
        Me.TextBoxX13.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX13.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX13.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX13.Location = New System.Drawing.Point(627, 48)
        Me.TextBoxX13.Name = "TextBoxX13"
        Me.TextBoxX13.PreventEnterBeep = True
        Me.TextBoxX13.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX13.TabIndex = 104
        Me.TextBoxX13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX53
        Me.LabelX53.BackColor = System.Drawing.Color.Transparent
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.Location = New System.Drawing.Point(301, 266)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(422, 23)
        Me.LabelX53.TabIndex = 133
        Me.LabelX53.Text = "Based on Langelier (1936)"
        'LabelX54
        Me.LabelX54.BackColor = System.Drawing.Color.Transparent
        Me.LabelX54.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX54.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX54.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX54.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX54.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX54.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX54.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX54.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX54.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelX54.Location = New System.Drawing.Point(301, 342)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(422, 23)
        Me.LabelX54.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX54.TabIndex = 132
        'LabelX55
        Me.LabelX55.BackColor = System.Drawing.Color.Transparent
        Me.LabelX55.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX55.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX55.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX55.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX55.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX55.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX55.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX55.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX55.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelX55.Location = New System.Drawing.Point(301, 291)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(422, 23)
        Me.LabelX55.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX55.TabIndex = 131
        'LabelX52
        Me.LabelX52.BackColor = System.Drawing.Color.Transparent
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Location = New System.Drawing.Point(12, 317)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(333, 23)
        Me.LabelX52.TabIndex = 130
        Me.LabelX52.Text = "Based on improved of Ryznar index by Carrier 1965"
        'LabelX51
        Me.LabelX51.BackColor = System.Drawing.Color.Transparent
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.Location = New System.Drawing.Point(12, 266)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(333, 23)
        Me.LabelX51.TabIndex = 129
        Me.LabelX51.Text = "Base on Ryznar (1942)"
        'LabelX36
        Me.LabelX36.BackColor = System.Drawing.Color.Transparent
        Me.LabelX36.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX36.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX36.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX36.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX36.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX36.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX36.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX36.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX36.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelX36.Location = New System.Drawing.Point(12, 342)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(256, 23)
        Me.LabelX36.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX36.TabIndex = 128
        'LabelX32
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        Me.LabelX32.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX32.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX32.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX32.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX32.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX32.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX32.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX32.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX32.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelX32.Location = New System.Drawing.Point(12, 291)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(256, 23)
        Me.LabelX32.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX32.TabIndex = 106
        'Slider8
        Me.Slider8.BackColor = System.Drawing.Color.Transparent
        Me.Slider8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider8.LabelWidth = 10
        Me.Slider8.Location = New System.Drawing.Point(207, 189)
        Me.Slider8.Maximum = 1000
        Me.Slider8.Name = "Slider8"
        Me.Slider8.Size = New System.Drawing.Size(414, 23)
        Me.Slider8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider8.TabIndex = 117
        Me.Slider8.Value = 0
        'LabelX33
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        Me.LabelX33.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX33.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX33.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX33.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX33.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Location = New System.Drawing.Point(590, 231)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(105, 23)
        Me.LabelX33.TabIndex = 127
        Me.LabelX33.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX34
        Me.LabelX34.BackColor = System.Drawing.Color.Transparent
        Me.LabelX34.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX34.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX34.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX34.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX34.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.Location = New System.Drawing.Point(403, 231)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(112, 23)
        Me.LabelX34.TabIndex = 126
        Me.LabelX34.TextAlignment = System.Drawing.StringAlignment.Far
        'TextBoxX11
        Me.TextBoxX11.BackColor = System.Drawing.Color.White
        Me.TextBoxX11.Border.Class = "TextBoxBorder"
        Me.TextBoxX11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX11.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX11.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX11.Location = New System.Drawing.Point(627, 82)
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.PreventEnterBeep = True
        Me.TextBoxX11.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX11.TabIndex = 107
        Me.TextBoxX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX35
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        Me.LabelX35.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX35.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX35.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX35.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX35.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(245, 231)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(97, 23)
        Me.LabelX35.TabIndex = 125
        Me.LabelX35.TextAlignment = System.Drawing.StringAlignment.Far
        'Slider11
        Me.Slider11.BackColor = System.Drawing.Color.Transparent
        Me.Slider11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider11.LabelWidth = 10
        Me.Slider11.Location = New System.Drawing.Point(207, 82)
        Me.Slider11.Maximum = 10000
        Me.Slider11.Name = "Slider11"
        Me.Slider11.Size = New System.Drawing.Size(414, 23)
        Me.Slider11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider11.TabIndex = 108
        Me.Slider11.Value = 0
        'LabelX37
        Me.LabelX37.BackColor = System.Drawing.Color.Transparent
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(546, 231)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(38, 23)
        Me.LabelX37.TabIndex = 124
        Me.LabelX37.Text = "LSI :"
        Me.LabelX37.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX38
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Location = New System.Drawing.Point(359, 231)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(38, 23)
        Me.LabelX38.TabIndex = 123
        Me.LabelX38.Text = "RI :"
        Me.LabelX38.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX48
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Location = New System.Drawing.Point(57, 82)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(144, 23)
        Me.LabelX48.TabIndex = 109
        Me.LabelX48.Text = "Conductivity as TDS (ppm)"
        Me.LabelX48.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX39
        Me.LabelX39.BackColor = System.Drawing.Color.Transparent
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Location = New System.Drawing.Point(201, 231)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(38, 23)
        Me.LabelX39.TabIndex = 122
        Me.LabelX39.Text = "pHs :"
        Me.LabelX39.TextAlignment = System.Drawing.StringAlignment.Far
        'TextBoxX10
        Me.TextBoxX10.BackColor = System.Drawing.Color.White
        Me.TextBoxX10.Border.Class = "TextBoxBorder"
        Me.TextBoxX10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX10.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX10.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX10.Location = New System.Drawing.Point(627, 118)
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.PreventEnterBeep = True
        Me.TextBoxX10.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX10.TabIndex = 110
        Me.TextBoxX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX40
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX40.Location = New System.Drawing.Point(12, 246)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(68, 23)
        Me.LabelX40.TabIndex = 113
        Me.LabelX40.Text = "Indication :"
        'Slider10
        Me.Slider10.BackColor = System.Drawing.Color.Transparent
        Me.Slider10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider10.LabelWidth = 10
        Me.Slider10.Location = New System.Drawing.Point(207, 118)
        Me.Slider10.Maximum = 2000
        Me.Slider10.Name = "Slider10"
        Me.Slider10.Size = New System.Drawing.Size(414, 23)
        Me.Slider10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider10.TabIndex = 111
        Me.Slider10.Value = 0
        'LabelX41
        Me.LabelX41.BackColor = System.Drawing.Color.Transparent
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.Location = New System.Drawing.Point(701, 186)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(30, 23)
        Me.LabelX41.TabIndex = 121
        Me.LabelX41.Tag = ""
        Me.LabelX41.Text = "C"
        'LabelX47
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Location = New System.Drawing.Point(58, 118)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(144, 23)
        Me.LabelX47.TabIndex = 112
        Me.LabelX47.Text = "Calcium Hardness (ppm)"
        Me.LabelX47.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX42
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.Location = New System.Drawing.Point(701, 152)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(30, 23)
        Me.LabelX42.TabIndex = 120
        Me.LabelX42.Text = "ppm"
        'TextBoxX9
        Me.TextBoxX9.BackColor = System.Drawing.Color.White
        Me.TextBoxX9.Border.Class = "TextBoxBorder"
        Me.TextBoxX9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX9.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX9.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX9.Location = New System.Drawing.Point(627, 152)
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.PreventEnterBeep = True
        Me.TextBoxX9.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX9.TabIndex = 114
        Me.TextBoxX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX43
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Location = New System.Drawing.Point(701, 115)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(30, 23)
        Me.LabelX43.TabIndex = 119
        Me.LabelX43.Text = "ppm"
        'Slider9
        Me.Slider9.BackColor = System.Drawing.Color.Transparent
        Me.Slider9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider9.LabelWidth = 10
        Me.Slider9.Location = New System.Drawing.Point(207, 152)
        Me.Slider9.Maximum = 500
        Me.Slider9.Name = "Slider9"
        Me.Slider9.Size = New System.Drawing.Size(414, 23)
        Me.Slider9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider9.TabIndex = 115
        Me.Slider9.Value = 0
        'LabelX44
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Location = New System.Drawing.Point(701, 79)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(30, 23)
        Me.LabelX44.TabIndex = 118
        Me.LabelX44.Text = "ppm"
        'TextBoxX8
        Me.TextBoxX8.BackColor = System.Drawing.Color.White
        Me.TextBoxX8.Border.Class = "TextBoxBorder"
        Me.TextBoxX8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX8.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX8.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX8.Location = New System.Drawing.Point(627, 189)
        Me.TextBoxX8.Name = "TextBoxX8"
        Me.TextBoxX8.PreventEnterBeep = True
        Me.TextBoxX8.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX8.TabIndex = 116
        Me.TextBoxX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'PageSliderPage3
        Me.PageSliderPage3.BackColor = System.Drawing.Color.Transparent
        Me.PageSliderPage3.Controls.Add(Me.LabelX49)
        Me.PageSliderPage3.Controls.Add(Me.Label10)
        Me.PageSliderPage3.Controls.Add(Me.LabelX10)
        Me.PageSliderPage3.Controls.Add(Me.Slider2)
        Me.PageSliderPage3.Controls.Add(Me.LabelX9)
        Me.PageSliderPage3.Controls.Add(Me.TextBoxX1)
        Me.PageSliderPage3.Controls.Add(Me.LabelX8)
        Me.PageSliderPage3.Controls.Add(Me.Slider1)
        Me.PageSliderPage3.Controls.Add(Me.LabelX7)
        Me.PageSliderPage3.Controls.Add(Me.LabelX1)
        Me.PageSliderPage3.Controls.Add(Me.LabelX6)
        Me.PageSliderPage3.Controls.Add(Me.LabelX2)
        Me.PageSliderPage3.Controls.Add(Me.LabelX5)
        Me.PageSliderPage3.Controls.Add(Me.TextBoxX2)
        Me.PageSliderPage3.Controls.Add(Me.LabelX3)
        Me.PageSliderPage3.Controls.Add(Me.LabelX4)
        Me.PageSliderPage3.Location = New System.Drawing.Point(774, 8)
        Me.PageSliderPage3.Name = "PageSliderPage3"
        Me.PageSliderPage3.Size = New System.Drawing.Size(760, 401)
        Me.PageSliderPage3.TabIndex = 5
        'LabelX49
        Me.LabelX49.BackColor = System.Drawing.Color.Transparent
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.LabelX49.Location = New System.Drawing.Point(83, 66)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(15, 23)
        Me.LabelX49.TabIndex = 46
        Me.LabelX49.Text = "+2"
        Me.LabelX49.TextLineAlignment = System.Drawing.StringAlignment.Near
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Green
        Me.Label10.Font = New System.Drawing.Font("Soho Gothic Pro Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(18, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Total Hardness"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LabelX10
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(48, 201)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(79, 23)
        Me.LabelX10.TabIndex = 45
        Me.LabelX10.Text = "Water Type :"
        'Slider2
        Me.Slider2.BackColor = System.Drawing.Color.Transparent
        Me.Slider2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider2.DecreaseTooltip = "Minimum value = 0"
        Me.Slider2.IncreaseTooltip = "Maximum value =500"
        Me.Slider2.LabelWidth = 10
        Me.Slider2.Location = New System.Drawing.Point(118, 106)
        Me.Slider2.Maximum = 5000
        Me.Slider2.Name = "Slider2"
        Me.Slider2.Size = New System.Drawing.Size(414, 23)
        Me.Slider2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider2.TabIndex = 37
        Me.Slider2.Value = 0
        'LabelX9
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(32, 163)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(95, 23)
        Me.LabelX9.TabIndex = 44
        Me.LabelX9.Text = "Total Hardness :"
        'TextBoxX1
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(542, 66)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX1.TabIndex = 32
        Me.TextBoxX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX8
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX8.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.LabelX8.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX8.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX8.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(133, 201)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.SingleLineColor = System.Drawing.Color.Transparent
        Me.LabelX8.Size = New System.Drawing.Size(408, 23)
        Me.LabelX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX8.TabIndex = 43
        'Slider1
        Me.Slider1.BackColor = System.Drawing.Color.Transparent
        Me.Slider1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider1.DecreaseTooltip = "Minimum value = 0"
        Me.Slider1.IncreaseTooltip = "Maximum value = 1000"
        Me.Slider1.LabelWidth = 10
        Me.Slider1.Location = New System.Drawing.Point(118, 66)
        Me.Slider1.Maximum = 10000
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(414, 23)
        Me.Slider1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Slider1.TabIndex = 33
        Me.Slider1.Value = 0
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(615, 106)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(59, 23)
        Me.LabelX7.TabIndex = 42
        Me.LabelX7.Text = "mg / L"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(68, 66)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(59, 23)
        Me.LabelX1.TabIndex = 34
        Me.LabelX1.Text = "Ca     Ion"
        'LabelX6
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(615, 66)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(59, 23)
        Me.LabelX6.TabIndex = 41
        Me.LabelX6.Text = "mg / L"
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.LabelX2.Location = New System.Drawing.Point(83, 66)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(15, 23)
        Me.LabelX2.TabIndex = 35
        Me.LabelX2.Text = "+2"
        Me.LabelX2.TextLineAlignment = System.Drawing.StringAlignment.Near
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(133, 163)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.SingleLineColor = System.Drawing.Color.Transparent
        Me.LabelX5.Size = New System.Drawing.Size(76, 23)
        Me.LabelX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX5.TabIndex = 40
        'TextBoxX2
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(542, 106)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(68, 20)
        Me.TextBoxX2.TabIndex = 36
        Me.TextBoxX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.LabelX3.Location = New System.Drawing.Point(85, 106)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(15, 23)
        Me.LabelX3.TabIndex = 39
        Me.LabelX3.Text = "+2"
        Me.LabelX3.TextLineAlignment = System.Drawing.StringAlignment.Near
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(68, 106)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(59, 23)
        Me.LabelX4.TabIndex = 38
        Me.LabelX4.Text = "Mg     Ion"
        'ToolTip1
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        'HelpProvider1
        Me.HelpProvider1.HelpNamespace = Application.StartupPath & "\WCal Help.chm"
        'WC2018
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1125, 510)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WC2018"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Water Calculator  v2.1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PageSlider1.ResumeLayout(False)
        Me.PageSliderPage1.ResumeLayout(False)
        Me.PageSliderPage1.PerformLayout()
        Me.PageSliderPage2.ResumeLayout(False)
        Me.PageSliderPage2.PerformLayout()
        Me.PageSliderPage3.ResumeLayout(False)
        Me.PageSliderPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
