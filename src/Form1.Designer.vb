Partial Class Form1
    Inherits SlideUI.UIForm

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UiPages1 = New SlideUI.UIPages
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.UiPictureBox3 = New SlideUI.UIPictureBox
        Me.UiLabel1 = New SlideUI.UILabel
        Me.UiPictureBox2 = New SlideUI.UIPictureBox
        Me.UiPictureBox1 = New SlideUI.UIPictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.UiList1 = New SlideUI.UIList
        Me.UiListItem23 = New SlideUI.UIListItem
        Me.UiListItem22 = New SlideUI.UIListItem
        Me.UiListItem21 = New SlideUI.UIListItem
        Me.UiListItem20 = New SlideUI.UIListItem
        Me.UiListItem19 = New SlideUI.UIListItem
        Me.UiListItem18 = New SlideUI.UIListItem
        Me.UiListItem17 = New SlideUI.UIListItem
        Me.UiListItem16 = New SlideUI.UIListItem
        Me.UiListItem15 = New SlideUI.UIListItem
        Me.UiListItem14 = New SlideUI.UIListItem
        Me.UiListItem13 = New SlideUI.UIListItem
        Me.UiListItem12 = New SlideUI.UIListItem
        Me.UiListItem11 = New SlideUI.UIListItem
        Me.UiListItem10 = New SlideUI.UIListItem
        Me.UiListItem9 = New SlideUI.UIListItem
        Me.UiListItem8 = New SlideUI.UIListItem
        Me.UiListItem7 = New SlideUI.UIListItem
        Me.UiListItem6 = New SlideUI.UIListItem
        Me.UiListItem5 = New SlideUI.UIListItem
        Me.UiListItem4 = New SlideUI.UIListItem
        Me.UiListItem3 = New SlideUI.UIListItem
        Me.UiListItem2 = New SlideUI.UIListItem
        Me.UiListItem1 = New SlideUI.UIListItem
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.UiPictureBox4 = New SlideUI.UIPictureBox
        Me.UiLabel2 = New SlideUI.UILabel
        Me.UiRadioButton5 = New SlideUI.UIRadioButton
        Me.UiRadioButton4 = New SlideUI.UIRadioButton
        Me.UiRadioButton3 = New SlideUI.UIRadioButton
        Me.UiRadioButton2 = New SlideUI.UIRadioButton
        Me.UiRadioButton1 = New SlideUI.UIRadioButton
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.UiLabel4 = New SlideUI.UILabel
        Me.UiPictureBox6 = New SlideUI.UIPictureBox
        Me.UiPictureBox5 = New SlideUI.UIPictureBox
        Me.UiLabel3 = New SlideUI.UILabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.UiButton1 = New SlideUI.UIButton
        Me.UiPanel1 = New SlideUI.UIPanel
        Me.UiLabel5 = New SlideUI.UILabel
        Me.UiListItem24 = New SlideUI.UIListItem
        Me.UiPages1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.UiList1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.UiPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPages1
        '
        Me.UiPages1.AnimationSpeed = 50
        Me.UiPages1.Controls.Add(Me.TabPage2)
        Me.UiPages1.Controls.Add(Me.TabPage1)
        Me.UiPages1.Controls.Add(Me.TabPage3)
        Me.UiPages1.Controls.Add(Me.TabPage4)
        Me.UiPages1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiPages1.Location = New System.Drawing.Point(0, 0)
        Me.UiPages1.Name = "UiPages1"
        Me.UiPages1.SelectedIndex = 0
        Me.UiPages1.SelectedPage = -1
        Me.UiPages1.Size = New System.Drawing.Size(240, 320)
        Me.UiPages1.TabIndex = 0
        Me.UiPages1.Transition = SlideUI.UITransitions.None
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.UiPictureBox3)
        Me.TabPage2.Controls.Add(Me.UiLabel1)
        Me.TabPage2.Controls.Add(Me.UiPictureBox2)
        Me.TabPage2.Controls.Add(Me.UiPictureBox1)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(240, 297)
        Me.TabPage2.Text = "TabPage2"
        '
        'UiPictureBox3
        '
        Me.UiPictureBox3.BackgroundImage = CType(resources.GetObject("UiPictureBox3.BackgroundImage"), System.Drawing.Bitmap)
        Me.UiPictureBox3.BackgroundImageDisplayMode = SlideUI.UIBackgroundImageDisplayModes.Center
        Me.UiPictureBox3.Location = New System.Drawing.Point(7, 272)
        Me.UiPictureBox3.Name = "UiPictureBox3"
        Me.UiPictureBox3.Size = New System.Drawing.Size(45, 45)
        Me.UiPictureBox3.VirtualBufferRendered = True
        '
        'UiLabel1
        '
        Me.UiLabel1.BackColor = System.Drawing.Color.Transparent
        Me.UiLabel1.DoubleBuffer = True
        Me.UiLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UiLabel1.ForeColor = System.Drawing.Color.OliveDrab
        Me.UiLabel1.Location = New System.Drawing.Point(0, 244)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Shadow = False
        Me.UiLabel1.ShadowColor = System.Drawing.Color.Transparent
        Me.UiLabel1.ShadowPosition = SlideUI.ShadowPositions.DownRight
        Me.UiLabel1.Size = New System.Drawing.Size(240, 26)
        Me.UiLabel1.TabIndex = 2
        Me.UiLabel1.Text = "Free software V.1.0  by X.Y. http://freeapps.example/"
        Me.UiLabel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiLabel1.Transparent = True
        Me.UiLabel1.VerticalAlign = SlideUI.VerticalAlignment.Center
        Me.UiLabel1.VirtualBufferRendered = False
        '
        'UiPictureBox2
        '
        Me.UiPictureBox2.BackgroundImage = CType(resources.GetObject("UiPictureBox2.BackgroundImage"), System.Drawing.Bitmap)
        Me.UiPictureBox2.BackgroundImageDisplayMode = SlideUI.UIBackgroundImageDisplayModes.Tile
        Me.UiPictureBox2.Location = New System.Drawing.Point(113, 285)
        Me.UiPictureBox2.Name = "UiPictureBox2"
        Me.UiPictureBox2.Size = New System.Drawing.Size(120, 32)
        Me.UiPictureBox2.VirtualBufferRendered = True
        '
        'UiPictureBox1
        '
        Me.UiPictureBox1.BackColor = System.Drawing.Color.White
        Me.UiPictureBox1.BackgroundImage = CType(resources.GetObject("UiPictureBox1.BackgroundImage"), System.Drawing.Bitmap)
        Me.UiPictureBox1.BackgroundImageDisplayMode = SlideUI.UIBackgroundImageDisplayModes.Center
        Me.UiPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiPictureBox1.Name = "UiPictureBox1"
        Me.UiPictureBox1.Size = New System.Drawing.Size(240, 242)
        Me.UiPictureBox1.VirtualBufferRendered = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.UiList1)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 297)
        Me.TabPage1.Text = "TabPage1"
        '
        'UiList1
        '
        Me.UiList1.AnimatedScroll = True
        Me.UiList1.AutoScroll = True
        Me.UiList1.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiList1.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiList1.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiList1.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiList1.Controls.Add(Me.UiListItem24)
        Me.UiList1.Controls.Add(Me.UiListItem23)
        Me.UiList1.Controls.Add(Me.UiListItem22)
        Me.UiList1.Controls.Add(Me.UiListItem21)
        Me.UiList1.Controls.Add(Me.UiListItem20)
        Me.UiList1.Controls.Add(Me.UiListItem19)
        Me.UiList1.Controls.Add(Me.UiListItem18)
        Me.UiList1.Controls.Add(Me.UiListItem17)
        Me.UiList1.Controls.Add(Me.UiListItem16)
        Me.UiList1.Controls.Add(Me.UiListItem15)
        Me.UiList1.Controls.Add(Me.UiListItem14)
        Me.UiList1.Controls.Add(Me.UiListItem13)
        Me.UiList1.Controls.Add(Me.UiListItem12)
        Me.UiList1.Controls.Add(Me.UiListItem11)
        Me.UiList1.Controls.Add(Me.UiListItem10)
        Me.UiList1.Controls.Add(Me.UiListItem9)
        Me.UiList1.Controls.Add(Me.UiListItem8)
        Me.UiList1.Controls.Add(Me.UiListItem7)
        Me.UiList1.Controls.Add(Me.UiListItem6)
        Me.UiList1.Controls.Add(Me.UiListItem5)
        Me.UiList1.Controls.Add(Me.UiListItem4)
        Me.UiList1.Controls.Add(Me.UiListItem3)
        Me.UiList1.Controls.Add(Me.UiListItem2)
        Me.UiList1.Controls.Add(Me.UiListItem1)
        Me.UiList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiList1.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiList1.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiList1.IconSize = New System.Drawing.Size(28, 28)
        Me.UiList1.IconVisible = False
        Me.UiList1.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiList1.Location = New System.Drawing.Point(0, 0)
        Me.UiList1.MultiSelect = False
        Me.UiList1.Name = "UiList1"
        Me.UiList1.NotifyParent = False
        Me.UiList1.RenderToParent = False
        Me.UiList1.ScrollBarAlwaysVisible = False
        Me.UiList1.ScrollBarBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.UiList1.ScrollBarHandleColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.UiList1.ScrollBarVisible = True
        Me.UiList1.SecondaryTextColor = System.Drawing.SystemColors.GrayText
        Me.UiList1.SecondaryTextColorSelected = System.Drawing.SystemColors.HighlightText
        Me.UiList1.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiList1.Size = New System.Drawing.Size(240, 297)
        Me.UiList1.SlideDirection = SlideUI.UISlideDirections.Up
        Me.UiList1.TextColor = System.Drawing.SystemColors.WindowText
        Me.UiList1.TextColorSelected = System.Drawing.SystemColors.HighlightText
        Me.UiList1.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiList1.UseGradient = True
        Me.UiList1.VirtualBuffering = False
        Me.UiList1.VirtualBufferRendered = True
        '
        'UiListItem23
        '
        Me.UiListItem23.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem23.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem23.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem23.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem23.Buffering = True
        Me.UiListItem23.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem23.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem23.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem23.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem23.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem23.IconQVGA = Nothing
        Me.UiListItem23.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem23.IconTransparent = False
        Me.UiListItem23.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem23.IconVGA = Nothing
        Me.UiListItem23.IconVisible = False
        Me.UiListItem23.InheritParentSettings = True
        Me.UiListItem23.IsGroup = False
        Me.UiListItem23.IsSelected = False
        Me.UiListItem23.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem23.Location = New System.Drawing.Point(0, 748)
        Me.UiListItem23.Name = "UiListItem23"
        Me.UiListItem23.SecondaryText = ""
        Me.UiListItem23.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem23.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem23.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem23.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem23.TabIndex = 22
        Me.UiListItem23.Text = "PIZZA PARMA"
        Me.UiListItem23.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem23.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem23.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem23.UseGradient = True
        Me.UiListItem23.VirtualBufferRendered = False
        Me.UiListItem23.WordWrap = False
        '
        'UiListItem22
        '
        Me.UiListItem22.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem22.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem22.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem22.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem22.Buffering = True
        Me.UiListItem22.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem22.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem22.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem22.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem22.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem22.IconQVGA = Nothing
        Me.UiListItem22.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem22.IconTransparent = False
        Me.UiListItem22.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem22.IconVGA = Nothing
        Me.UiListItem22.IconVisible = False
        Me.UiListItem22.InheritParentSettings = True
        Me.UiListItem22.IsGroup = False
        Me.UiListItem22.IsSelected = False
        Me.UiListItem22.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem22.Location = New System.Drawing.Point(0, 714)
        Me.UiListItem22.Name = "UiListItem22"
        Me.UiListItem22.SecondaryText = ""
        Me.UiListItem22.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem22.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem22.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem22.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem22.TabIndex = 21
        Me.UiListItem22.Text = "PIZZA CON SPECK"
        Me.UiListItem22.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem22.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem22.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem22.UseGradient = True
        Me.UiListItem22.VirtualBufferRendered = False
        Me.UiListItem22.WordWrap = False
        '
        'UiListItem21
        '
        Me.UiListItem21.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem21.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem21.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem21.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem21.Buffering = True
        Me.UiListItem21.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem21.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem21.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem21.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem21.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem21.IconQVGA = Nothing
        Me.UiListItem21.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem21.IconTransparent = False
        Me.UiListItem21.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem21.IconVGA = Nothing
        Me.UiListItem21.IconVisible = False
        Me.UiListItem21.InheritParentSettings = True
        Me.UiListItem21.IsGroup = False
        Me.UiListItem21.IsSelected = False
        Me.UiListItem21.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem21.Location = New System.Drawing.Point(0, 680)
        Me.UiListItem21.Name = "UiListItem21"
        Me.UiListItem21.SecondaryText = ""
        Me.UiListItem21.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem21.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem21.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem21.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem21.TabIndex = 20
        Me.UiListItem21.Text = "PIZZA PROSCIUTTO E FUNGHI"
        Me.UiListItem21.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem21.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem21.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem21.UseGradient = True
        Me.UiListItem21.VirtualBufferRendered = False
        Me.UiListItem21.WordWrap = False
        '
        'UiListItem20
        '
        Me.UiListItem20.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem20.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem20.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem20.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem20.Buffering = True
        Me.UiListItem20.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem20.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem20.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem20.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem20.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem20.IconQVGA = Nothing
        Me.UiListItem20.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem20.IconTransparent = False
        Me.UiListItem20.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem20.IconVGA = Nothing
        Me.UiListItem20.IconVisible = False
        Me.UiListItem20.InheritParentSettings = True
        Me.UiListItem20.IsGroup = False
        Me.UiListItem20.IsSelected = False
        Me.UiListItem20.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem20.Location = New System.Drawing.Point(0, 646)
        Me.UiListItem20.Name = "UiListItem20"
        Me.UiListItem20.SecondaryText = ""
        Me.UiListItem20.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem20.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem20.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem20.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem20.TabIndex = 19
        Me.UiListItem20.Text = "PIZZA ALLA DIAVOLA"
        Me.UiListItem20.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem20.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem20.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem20.UseGradient = True
        Me.UiListItem20.VirtualBufferRendered = False
        Me.UiListItem20.WordWrap = False
        '
        'UiListItem19
        '
        Me.UiListItem19.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem19.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem19.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem19.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem19.Buffering = True
        Me.UiListItem19.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem19.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem19.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem19.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem19.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem19.IconQVGA = Nothing
        Me.UiListItem19.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem19.IconTransparent = False
        Me.UiListItem19.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem19.IconVGA = Nothing
        Me.UiListItem19.IconVisible = False
        Me.UiListItem19.InheritParentSettings = True
        Me.UiListItem19.IsGroup = False
        Me.UiListItem19.IsSelected = False
        Me.UiListItem19.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem19.Location = New System.Drawing.Point(0, 612)
        Me.UiListItem19.Name = "UiListItem19"
        Me.UiListItem19.SecondaryText = ""
        Me.UiListItem19.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem19.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem19.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem19.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem19.TabIndex = 18
        Me.UiListItem19.Text = "PIZZA PUGLIESE"
        Me.UiListItem19.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem19.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem19.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem19.UseGradient = True
        Me.UiListItem19.VirtualBufferRendered = False
        Me.UiListItem19.WordWrap = False
        '
        'UiListItem18
        '
        Me.UiListItem18.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem18.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem18.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem18.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem18.Buffering = True
        Me.UiListItem18.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem18.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem18.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem18.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem18.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem18.IconQVGA = Nothing
        Me.UiListItem18.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem18.IconTransparent = False
        Me.UiListItem18.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem18.IconVGA = Nothing
        Me.UiListItem18.IconVisible = False
        Me.UiListItem18.InheritParentSettings = True
        Me.UiListItem18.IsGroup = False
        Me.UiListItem18.IsSelected = False
        Me.UiListItem18.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem18.Location = New System.Drawing.Point(0, 578)
        Me.UiListItem18.Name = "UiListItem18"
        Me.UiListItem18.SecondaryText = ""
        Me.UiListItem18.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem18.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem18.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem18.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem18.TabIndex = 17
        Me.UiListItem18.Text = "PIZZA 4 STAGIONI"
        Me.UiListItem18.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem18.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem18.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem18.UseGradient = True
        Me.UiListItem18.VirtualBufferRendered = False
        Me.UiListItem18.WordWrap = False
        '
        'UiListItem17
        '
        Me.UiListItem17.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem17.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem17.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem17.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem17.Buffering = True
        Me.UiListItem17.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem17.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem17.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem17.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem17.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem17.IconQVGA = Nothing
        Me.UiListItem17.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem17.IconTransparent = False
        Me.UiListItem17.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem17.IconVGA = Nothing
        Me.UiListItem17.IconVisible = False
        Me.UiListItem17.InheritParentSettings = True
        Me.UiListItem17.IsGroup = False
        Me.UiListItem17.IsSelected = False
        Me.UiListItem17.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem17.Location = New System.Drawing.Point(0, 544)
        Me.UiListItem17.Name = "UiListItem17"
        Me.UiListItem17.SecondaryText = ""
        Me.UiListItem17.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem17.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem17.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem17.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem17.TabIndex = 16
        Me.UiListItem17.Text = "PIZZA CON WURSTEL"
        Me.UiListItem17.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem17.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem17.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem17.UseGradient = True
        Me.UiListItem17.VirtualBufferRendered = True
        Me.UiListItem17.WordWrap = False
        '
        'UiListItem16
        '
        Me.UiListItem16.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem16.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem16.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem16.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem16.Buffering = True
        Me.UiListItem16.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem16.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem16.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem16.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem16.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem16.IconQVGA = Nothing
        Me.UiListItem16.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem16.IconTransparent = False
        Me.UiListItem16.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem16.IconVGA = Nothing
        Me.UiListItem16.IconVisible = False
        Me.UiListItem16.InheritParentSettings = True
        Me.UiListItem16.IsGroup = False
        Me.UiListItem16.IsSelected = False
        Me.UiListItem16.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem16.Location = New System.Drawing.Point(0, 510)
        Me.UiListItem16.Name = "UiListItem16"
        Me.UiListItem16.SecondaryText = ""
        Me.UiListItem16.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem16.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem16.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem16.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem16.TabIndex = 15
        Me.UiListItem16.Text = "PIZZA CON PATATE"
        Me.UiListItem16.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem16.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem16.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem16.UseGradient = True
        Me.UiListItem16.VirtualBufferRendered = True
        Me.UiListItem16.WordWrap = False
        '
        'UiListItem15
        '
        Me.UiListItem15.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem15.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem15.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem15.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem15.Buffering = True
        Me.UiListItem15.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem15.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem15.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem15.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem15.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem15.IconQVGA = Nothing
        Me.UiListItem15.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem15.IconTransparent = False
        Me.UiListItem15.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem15.IconVGA = Nothing
        Me.UiListItem15.IconVisible = False
        Me.UiListItem15.InheritParentSettings = True
        Me.UiListItem15.IsGroup = False
        Me.UiListItem15.IsSelected = False
        Me.UiListItem15.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem15.Location = New System.Drawing.Point(0, 476)
        Me.UiListItem15.Name = "UiListItem15"
        Me.UiListItem15.SecondaryText = ""
        Me.UiListItem15.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem15.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem15.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem15.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem15.TabIndex = 14
        Me.UiListItem15.Text = "PIZZA 4 FORMAGGI"
        Me.UiListItem15.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem15.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem15.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem15.UseGradient = True
        Me.UiListItem15.VirtualBufferRendered = True
        Me.UiListItem15.WordWrap = False
        '
        'UiListItem14
        '
        Me.UiListItem14.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem14.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem14.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem14.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem14.Buffering = True
        Me.UiListItem14.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem14.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem14.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem14.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem14.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem14.IconQVGA = Nothing
        Me.UiListItem14.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem14.IconTransparent = False
        Me.UiListItem14.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem14.IconVGA = Nothing
        Me.UiListItem14.IconVisible = False
        Me.UiListItem14.InheritParentSettings = True
        Me.UiListItem14.IsGroup = False
        Me.UiListItem14.IsSelected = False
        Me.UiListItem14.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem14.Location = New System.Drawing.Point(0, 442)
        Me.UiListItem14.Name = "UiListItem14"
        Me.UiListItem14.SecondaryText = ""
        Me.UiListItem14.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem14.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem14.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem14.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem14.TabIndex = 13
        Me.UiListItem14.Text = "PIZZA VEGETARIANA"
        Me.UiListItem14.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem14.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem14.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem14.UseGradient = True
        Me.UiListItem14.VirtualBufferRendered = True
        Me.UiListItem14.WordWrap = False
        '
        'UiListItem13
        '
        Me.UiListItem13.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem13.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem13.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem13.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem13.Buffering = True
        Me.UiListItem13.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem13.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem13.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem13.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem13.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem13.IconQVGA = Nothing
        Me.UiListItem13.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem13.IconTransparent = False
        Me.UiListItem13.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem13.IconVGA = Nothing
        Me.UiListItem13.IconVisible = False
        Me.UiListItem13.InheritParentSettings = True
        Me.UiListItem13.IsGroup = False
        Me.UiListItem13.IsSelected = False
        Me.UiListItem13.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem13.Location = New System.Drawing.Point(0, 408)
        Me.UiListItem13.Name = "UiListItem13"
        Me.UiListItem13.SecondaryText = ""
        Me.UiListItem13.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem13.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem13.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem13.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem13.TabIndex = 12
        Me.UiListItem13.Text = "PIZZA ROMANA"
        Me.UiListItem13.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem13.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem13.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem13.UseGradient = True
        Me.UiListItem13.VirtualBufferRendered = True
        Me.UiListItem13.WordWrap = False
        '
        'UiListItem12
        '
        Me.UiListItem12.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem12.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem12.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem12.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem12.Buffering = True
        Me.UiListItem12.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem12.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem12.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem12.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem12.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem12.IconQVGA = Nothing
        Me.UiListItem12.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem12.IconTransparent = False
        Me.UiListItem12.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem12.IconVGA = Nothing
        Me.UiListItem12.IconVisible = False
        Me.UiListItem12.InheritParentSettings = True
        Me.UiListItem12.IsGroup = False
        Me.UiListItem12.IsSelected = False
        Me.UiListItem12.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem12.Location = New System.Drawing.Point(0, 374)
        Me.UiListItem12.Name = "UiListItem12"
        Me.UiListItem12.SecondaryText = ""
        Me.UiListItem12.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem12.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem12.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem12.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem12.TabIndex = 11
        Me.UiListItem12.Text = "PIZZA CAPRICCIOSA"
        Me.UiListItem12.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem12.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem12.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem12.UseGradient = True
        Me.UiListItem12.VirtualBufferRendered = True
        Me.UiListItem12.WordWrap = False
        '
        'UiListItem11
        '
        Me.UiListItem11.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem11.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem11.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem11.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem11.Buffering = True
        Me.UiListItem11.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem11.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem11.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem11.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem11.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem11.IconQVGA = Nothing
        Me.UiListItem11.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem11.IconTransparent = False
        Me.UiListItem11.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem11.IconVGA = Nothing
        Me.UiListItem11.IconVisible = False
        Me.UiListItem11.InheritParentSettings = True
        Me.UiListItem11.IsGroup = False
        Me.UiListItem11.IsSelected = False
        Me.UiListItem11.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem11.Location = New System.Drawing.Point(0, 340)
        Me.UiListItem11.Name = "UiListItem11"
        Me.UiListItem11.SecondaryText = ""
        Me.UiListItem11.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem11.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem11.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem11.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem11.TabIndex = 10
        Me.UiListItem11.Text = "PIZZA POMODORINI E RUCOLA"
        Me.UiListItem11.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem11.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem11.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem11.UseGradient = True
        Me.UiListItem11.VirtualBufferRendered = True
        Me.UiListItem11.WordWrap = False
        '
        'UiListItem10
        '
        Me.UiListItem10.AutoScroll = True
        Me.UiListItem10.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem10.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem10.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem10.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem10.Buffering = True
        Me.UiListItem10.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem10.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem10.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem10.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem10.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem10.IconQVGA = Nothing
        Me.UiListItem10.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem10.IconTransparent = False
        Me.UiListItem10.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem10.IconVGA = Nothing
        Me.UiListItem10.IconVisible = False
        Me.UiListItem10.InheritParentSettings = True
        Me.UiListItem10.IsGroup = False
        Me.UiListItem10.IsSelected = False
        Me.UiListItem10.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem10.Location = New System.Drawing.Point(0, 306)
        Me.UiListItem10.Name = "UiListItem10"
        Me.UiListItem10.SecondaryText = ""
        Me.UiListItem10.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem10.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem10.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem10.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem10.TabIndex = 9
        Me.UiListItem10.Text = "PIZZA AI PEPERONI"
        Me.UiListItem10.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem10.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem10.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem10.UseGradient = True
        Me.UiListItem10.VirtualBufferRendered = True
        Me.UiListItem10.WordWrap = False
        '
        'UiListItem9
        '
        Me.UiListItem9.AutoScroll = True
        Me.UiListItem9.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem9.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem9.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem9.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem9.Buffering = True
        Me.UiListItem9.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem9.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem9.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem9.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem9.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem9.IconQVGA = Nothing
        Me.UiListItem9.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem9.IconTransparent = False
        Me.UiListItem9.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem9.IconVGA = Nothing
        Me.UiListItem9.IconVisible = False
        Me.UiListItem9.InheritParentSettings = True
        Me.UiListItem9.IsGroup = False
        Me.UiListItem9.IsSelected = False
        Me.UiListItem9.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem9.Location = New System.Drawing.Point(0, 272)
        Me.UiListItem9.Name = "UiListItem9"
        Me.UiListItem9.SecondaryText = ""
        Me.UiListItem9.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem9.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem9.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem9.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem9.TabIndex = 8
        Me.UiListItem9.Text = "PIZZA AL PROSCIUTTO"
        Me.UiListItem9.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem9.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem9.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem9.UseGradient = True
        Me.UiListItem9.VirtualBufferRendered = True
        Me.UiListItem9.WordWrap = False
        '
        'UiListItem8
        '
        Me.UiListItem8.AutoScroll = True
        Me.UiListItem8.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem8.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem8.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem8.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem8.Buffering = True
        Me.UiListItem8.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem8.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem8.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem8.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem8.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem8.IconQVGA = Nothing
        Me.UiListItem8.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem8.IconTransparent = False
        Me.UiListItem8.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem8.IconVGA = Nothing
        Me.UiListItem8.IconVisible = False
        Me.UiListItem8.InheritParentSettings = True
        Me.UiListItem8.IsGroup = False
        Me.UiListItem8.IsSelected = False
        Me.UiListItem8.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem8.Location = New System.Drawing.Point(0, 238)
        Me.UiListItem8.Name = "UiListItem8"
        Me.UiListItem8.SecondaryText = ""
        Me.UiListItem8.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem8.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem8.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem8.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem8.TabIndex = 7
        Me.UiListItem8.Text = "PIZZA AI CARCIOFI"
        Me.UiListItem8.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem8.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem8.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem8.UseGradient = True
        Me.UiListItem8.VirtualBufferRendered = True
        Me.UiListItem8.WordWrap = False
        '
        'UiListItem7
        '
        Me.UiListItem7.AutoScroll = True
        Me.UiListItem7.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem7.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem7.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem7.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem7.Buffering = True
        Me.UiListItem7.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem7.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem7.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem7.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem7.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem7.IconQVGA = Nothing
        Me.UiListItem7.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem7.IconTransparent = False
        Me.UiListItem7.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem7.IconVGA = Nothing
        Me.UiListItem7.IconVisible = False
        Me.UiListItem7.InheritParentSettings = True
        Me.UiListItem7.IsGroup = False
        Me.UiListItem7.IsSelected = False
        Me.UiListItem7.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem7.Location = New System.Drawing.Point(0, 204)
        Me.UiListItem7.Name = "UiListItem7"
        Me.UiListItem7.SecondaryText = ""
        Me.UiListItem7.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem7.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem7.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem7.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem7.TabIndex = 6
        Me.UiListItem7.Text = "PIZZA AI FRUTTI DI MARE"
        Me.UiListItem7.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem7.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem7.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem7.UseGradient = True
        Me.UiListItem7.VirtualBufferRendered = True
        Me.UiListItem7.WordWrap = False
        '
        'UiListItem6
        '
        Me.UiListItem6.AutoScroll = True
        Me.UiListItem6.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem6.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem6.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem6.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem6.Buffering = True
        Me.UiListItem6.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem6.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem6.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem6.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem6.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem6.IconQVGA = Nothing
        Me.UiListItem6.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem6.IconTransparent = False
        Me.UiListItem6.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem6.IconVGA = Nothing
        Me.UiListItem6.IconVisible = False
        Me.UiListItem6.InheritParentSettings = True
        Me.UiListItem6.IsGroup = False
        Me.UiListItem6.IsSelected = False
        Me.UiListItem6.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem6.Location = New System.Drawing.Point(0, 170)
        Me.UiListItem6.Name = "UiListItem6"
        Me.UiListItem6.SecondaryText = ""
        Me.UiListItem6.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem6.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem6.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem6.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem6.TabIndex = 5
        Me.UiListItem6.Text = "PIZZA MARINARA"
        Me.UiListItem6.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem6.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem6.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem6.UseGradient = True
        Me.UiListItem6.VirtualBufferRendered = True
        Me.UiListItem6.WordWrap = False
        '
        'UiListItem5
        '
        Me.UiListItem5.AutoScroll = True
        Me.UiListItem5.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem5.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem5.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem5.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem5.Buffering = True
        Me.UiListItem5.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem5.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem5.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem5.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem5.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem5.IconQVGA = Nothing
        Me.UiListItem5.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem5.IconTransparent = False
        Me.UiListItem5.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem5.IconVGA = Nothing
        Me.UiListItem5.IconVisible = False
        Me.UiListItem5.InheritParentSettings = True
        Me.UiListItem5.IsGroup = False
        Me.UiListItem5.IsSelected = False
        Me.UiListItem5.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem5.Location = New System.Drawing.Point(0, 136)
        Me.UiListItem5.Name = "UiListItem5"
        Me.UiListItem5.SecondaryText = ""
        Me.UiListItem5.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem5.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem5.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem5.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem5.TabIndex = 4
        Me.UiListItem5.Text = "PIZZA MARGHERITA"
        Me.UiListItem5.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem5.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem5.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem5.UseGradient = True
        Me.UiListItem5.VirtualBufferRendered = True
        Me.UiListItem5.WordWrap = False
        '
        'UiListItem4
        '
        Me.UiListItem4.AutoScroll = True
        Me.UiListItem4.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem4.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem4.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem4.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem4.Buffering = True
        Me.UiListItem4.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem4.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem4.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem4.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem4.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem4.IconQVGA = Nothing
        Me.UiListItem4.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem4.IconTransparent = False
        Me.UiListItem4.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem4.IconVGA = Nothing
        Me.UiListItem4.IconVisible = False
        Me.UiListItem4.InheritParentSettings = True
        Me.UiListItem4.IsGroup = False
        Me.UiListItem4.IsSelected = False
        Me.UiListItem4.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem4.Location = New System.Drawing.Point(0, 102)
        Me.UiListItem4.Name = "UiListItem4"
        Me.UiListItem4.SecondaryText = "Come fare la base per la pizza"
        Me.UiListItem4.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem4.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem4.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem4.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem4.TabIndex = 3
        Me.UiListItem4.Text = "IMPASTO"
        Me.UiListItem4.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem4.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem4.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem4.UseGradient = True
        Me.UiListItem4.VirtualBufferRendered = True
        Me.UiListItem4.WordWrap = False
        '
        'UiListItem3
        '
        Me.UiListItem3.AutoScroll = True
        Me.UiListItem3.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem3.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem3.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem3.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem3.Buffering = True
        Me.UiListItem3.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem3.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem3.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem3.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem3.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem3.IconQVGA = Nothing
        Me.UiListItem3.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem3.IconTransparent = False
        Me.UiListItem3.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem3.IconVGA = Nothing
        Me.UiListItem3.IconVisible = False
        Me.UiListItem3.InheritParentSettings = True
        Me.UiListItem3.IsGroup = False
        Me.UiListItem3.IsSelected = False
        Me.UiListItem3.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem3.Location = New System.Drawing.Point(0, 68)
        Me.UiListItem3.Name = "UiListItem3"
        Me.UiListItem3.SecondaryText = "Imposta la lingua"
        Me.UiListItem3.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem3.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem3.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem3.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem3.TabIndex = 2
        Me.UiListItem3.Text = "LINGUA"
        Me.UiListItem3.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem3.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem3.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem3.UseGradient = True
        Me.UiListItem3.VirtualBufferRendered = True
        Me.UiListItem3.WordWrap = False
        '
        'UiListItem2
        '
        Me.UiListItem2.AutoScroll = True
        Me.UiListItem2.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem2.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem2.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem2.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem2.Buffering = True
        Me.UiListItem2.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem2.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem2.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem2.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem2.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem2.IconQVGA = Nothing
        Me.UiListItem2.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem2.IconTransparent = False
        Me.UiListItem2.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem2.IconVGA = Nothing
        Me.UiListItem2.IconVisible = False
        Me.UiListItem2.InheritParentSettings = True
        Me.UiListItem2.IsGroup = False
        Me.UiListItem2.IsSelected = True
        Me.UiListItem2.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem2.Location = New System.Drawing.Point(0, 34)
        Me.UiListItem2.Name = "UiListItem2"
        Me.UiListItem2.SecondaryText = "Informazioni"
        Me.UiListItem2.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem2.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem2.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem2.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem2.TabIndex = 1
        Me.UiListItem2.Text = "INFO"
        Me.UiListItem2.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem2.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem2.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem2.UseGradient = True
        Me.UiListItem2.VirtualBufferRendered = True
        Me.UiListItem2.WordWrap = True
        '
        'UiListItem1
        '
        Me.UiListItem1.AutoScroll = True
        Me.UiListItem1.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem1.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem1.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem1.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem1.Buffering = True
        Me.UiListItem1.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem1.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem1.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem1.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem1.IconQVGA = Nothing
        Me.UiListItem1.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem1.IconTransparent = False
        Me.UiListItem1.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem1.IconVGA = Nothing
        Me.UiListItem1.IconVisible = False
        Me.UiListItem1.InheritParentSettings = True
        Me.UiListItem1.IsGroup = False
        Me.UiListItem1.IsSelected = False
        Me.UiListItem1.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem1.Location = New System.Drawing.Point(0, 0)
        Me.UiListItem1.Name = "UiListItem1"
        Me.UiListItem1.SecondaryText = "Chiude l'applicazione"
        Me.UiListItem1.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem1.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem1.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem1.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem1.TabIndex = 0
        Me.UiListItem1.Text = "ESCI"
        Me.UiListItem1.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem1.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem1.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem1.UseGradient = True
        Me.UiListItem1.VirtualBufferRendered = True
        Me.UiListItem1.WordWrap = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.UiPictureBox4)
        Me.TabPage3.Controls.Add(Me.UiLabel2)
        Me.TabPage3.Controls.Add(Me.UiRadioButton5)
        Me.TabPage3.Controls.Add(Me.UiRadioButton4)
        Me.TabPage3.Controls.Add(Me.UiRadioButton3)
        Me.TabPage3.Controls.Add(Me.UiRadioButton2)
        Me.TabPage3.Controls.Add(Me.UiRadioButton1)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(232, 294)
        Me.TabPage3.Text = "TabPage3"
        '
        'UiPictureBox4
        '
        Me.UiPictureBox4.BackgroundImage = CType(resources.GetObject("UiPictureBox4.BackgroundImage"), System.Drawing.Bitmap)
        Me.UiPictureBox4.BackgroundImageDisplayMode = SlideUI.UIBackgroundImageDisplayModes.Center
        Me.UiPictureBox4.Location = New System.Drawing.Point(7, 272)
        Me.UiPictureBox4.Name = "UiPictureBox4"
        Me.UiPictureBox4.Size = New System.Drawing.Size(45, 45)
        Me.UiPictureBox4.VirtualBufferRendered = True
        '
        'UiLabel2
        '
        Me.UiLabel2.DoubleBuffer = True
        Me.UiLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UiLabel2.ForeColor = System.Drawing.Color.OliveDrab
        Me.UiLabel2.Location = New System.Drawing.Point(75, 238)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Shadow = False
        Me.UiLabel2.ShadowColor = System.Drawing.Color.White
        Me.UiLabel2.ShadowPosition = SlideUI.ShadowPositions.DownRight
        Me.UiLabel2.Size = New System.Drawing.Size(157, 77)
        Me.UiLabel2.TabIndex = 5
        Me.UiLabel2.Text = "Tradotto con GOOGLE Translated with GOOGLE Traduit avec GOOGLE Traducido con GOOG" & _
            "LE Übersetzt mit GOOGLE"
        Me.UiLabel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiLabel2.Transparent = True
        Me.UiLabel2.VerticalAlign = SlideUI.VerticalAlignment.Center
        Me.UiLabel2.VirtualBufferRendered = False
        '
        'UiRadioButton5
        '
        Me.UiRadioButton5.Checked = False
        Me.UiRadioButton5.ColorScheme = SlideUI.UIColorSchemes.Black
        Me.UiRadioButton5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton5.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton5.Location = New System.Drawing.Point(63, 192)
        Me.UiRadioButton5.Name = "UiRadioButton5"
        Me.UiRadioButton5.Size = New System.Drawing.Size(115, 19)
        Me.UiRadioButton5.TabIndex = 4
        Me.UiRadioButton5.Text = "Deutsch"
        Me.UiRadioButton5.Transparent = True
        Me.UiRadioButton5.VirtualBufferRendered = False
        '
        'UiRadioButton4
        '
        Me.UiRadioButton4.Checked = False
        Me.UiRadioButton4.ColorScheme = SlideUI.UIColorSchemes.Black
        Me.UiRadioButton4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton4.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton4.Location = New System.Drawing.Point(63, 152)
        Me.UiRadioButton4.Name = "UiRadioButton4"
        Me.UiRadioButton4.Size = New System.Drawing.Size(115, 19)
        Me.UiRadioButton4.TabIndex = 3
        Me.UiRadioButton4.Text = "Español"
        Me.UiRadioButton4.Transparent = True
        Me.UiRadioButton4.VirtualBufferRendered = False
        '
        'UiRadioButton3
        '
        Me.UiRadioButton3.Checked = False
        Me.UiRadioButton3.ColorScheme = SlideUI.UIColorSchemes.Black
        Me.UiRadioButton3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton3.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton3.Location = New System.Drawing.Point(63, 112)
        Me.UiRadioButton3.Name = "UiRadioButton3"
        Me.UiRadioButton3.Size = New System.Drawing.Size(115, 19)
        Me.UiRadioButton3.TabIndex = 2
        Me.UiRadioButton3.Text = "Française"
        Me.UiRadioButton3.Transparent = True
        Me.UiRadioButton3.VirtualBufferRendered = False
        '
        'UiRadioButton2
        '
        Me.UiRadioButton2.Checked = False
        Me.UiRadioButton2.ColorScheme = SlideUI.UIColorSchemes.Black
        Me.UiRadioButton2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton2.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton2.Location = New System.Drawing.Point(63, 72)
        Me.UiRadioButton2.Name = "UiRadioButton2"
        Me.UiRadioButton2.Size = New System.Drawing.Size(115, 19)
        Me.UiRadioButton2.TabIndex = 1
        Me.UiRadioButton2.Text = "English"
        Me.UiRadioButton2.Transparent = True
        Me.UiRadioButton2.VirtualBufferRendered = False
        '
        'UiRadioButton1
        '
        Me.UiRadioButton1.Checked = True
        Me.UiRadioButton1.ColorScheme = SlideUI.UIColorSchemes.Black
        Me.UiRadioButton1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton1.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton1.Location = New System.Drawing.Point(63, 31)
        Me.UiRadioButton1.Name = "UiRadioButton1"
        Me.UiRadioButton1.Size = New System.Drawing.Size(115, 19)
        Me.UiRadioButton1.TabIndex = 0
        Me.UiRadioButton1.Text = "Italiano"
        Me.UiRadioButton1.Transparent = True
        Me.UiRadioButton1.VirtualBufferRendered = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.UiLabel4)
        Me.TabPage4.Controls.Add(Me.UiPictureBox6)
        Me.TabPage4.Controls.Add(Me.UiPictureBox5)
        Me.TabPage4.Controls.Add(Me.UiLabel3)
        Me.TabPage4.Location = New System.Drawing.Point(0, 0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(232, 294)
        Me.TabPage4.Text = "TabPage4"
        '
        'UiLabel4
        '
        Me.UiLabel4.BackColor = System.Drawing.Color.Black
        Me.UiLabel4.DoubleBuffer = True
        Me.UiLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UiLabel4.ForeColor = System.Drawing.Color.OliveDrab
        Me.UiLabel4.Location = New System.Drawing.Point(135, 251)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Shadow = False
        Me.UiLabel4.ShadowColor = System.Drawing.Color.White
        Me.UiLabel4.ShadowPosition = SlideUI.ShadowPositions.DownRight
        Me.UiLabel4.Size = New System.Drawing.Size(102, 69)
        Me.UiLabel4.TabIndex = 0
        Me.UiLabel4.Text = "Tappa l'immagine     Tap the picture    Tap sur l'image  Tap la imagen     Tap" & _
            " auf das Bild"
        Me.UiLabel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiLabel4.Transparent = True
        Me.UiLabel4.VerticalAlign = SlideUI.VerticalAlignment.Top
        Me.UiLabel4.VirtualBufferRendered = False
        '
        'UiPictureBox6
        '
        Me.UiPictureBox6.BackgroundImage = CType(resources.GetObject("UiPictureBox6.BackgroundImage"), System.Drawing.Bitmap)
        Me.UiPictureBox6.BackgroundImageDisplayMode = SlideUI.UIBackgroundImageDisplayModes.Center
        Me.UiPictureBox6.Location = New System.Drawing.Point(7, 272)
        Me.UiPictureBox6.Name = "UiPictureBox6"
        Me.UiPictureBox6.Size = New System.Drawing.Size(45, 45)
        Me.UiPictureBox6.VirtualBufferRendered = True
        '
        'UiPictureBox5
        '
        Me.UiPictureBox5.BackgroundImage = Nothing
        Me.UiPictureBox5.BackgroundImageDisplayMode = SlideUI.UIBackgroundImageDisplayModes.Center
        Me.UiPictureBox5.Location = New System.Drawing.Point(0, 40)
        Me.UiPictureBox5.Name = "UiPictureBox5"
        Me.UiPictureBox5.Size = New System.Drawing.Size(240, 200)
        Me.UiPictureBox5.VirtualBufferRendered = True
        '
        'UiLabel3
        '
        Me.UiLabel3.DoubleBuffer = True
        Me.UiLabel3.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiLabel3.ForeColor = System.Drawing.Color.OliveDrab
        Me.UiLabel3.Location = New System.Drawing.Point(0, 0)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Shadow = False
        Me.UiLabel3.ShadowColor = System.Drawing.Color.White
        Me.UiLabel3.ShadowPosition = SlideUI.ShadowPositions.DownRight
        Me.UiLabel3.Size = New System.Drawing.Size(240, 20)
        Me.UiLabel3.TabIndex = 0
        Me.UiLabel3.Text = "titolo"
        Me.UiLabel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiLabel3.Transparent = True
        Me.UiLabel3.VerticalAlign = SlideUI.VerticalAlignment.Center
        Me.UiLabel3.VirtualBufferRendered = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.UiButton1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(17, 19)
        Me.Panel1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox1.HideSelection = False
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(240, 278)
        Me.TextBox1.TabIndex = 2
        '
        'UiButton1
        '
        Me.UiButton1.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton1.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton1.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton1.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton1.ColorScheme = SlideUI.UIColorSchemesCustom.Red_Black
        Me.UiButton1.CornerRadius = 6
        Me.UiButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton1.GradientButton = True
        Me.UiButton1.HideClickedBg = False
        Me.UiButton1.HideNormalBg = False
        Me.UiButton1.Location = New System.Drawing.Point(91, 284)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.UiButton1.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.UiButton1.NormalForeColor = System.Drawing.Color.White
        Me.UiButton1.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.UiButton1.Size = New System.Drawing.Size(59, 32)
        Me.UiButton1.TabIndex = 1
        Me.UiButton1.Text = "X"
        Me.UiButton1.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton1.TextPadding = 5
        Me.UiButton1.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton1.Transparent = True
        Me.UiButton1.VirtualBufferRendered = False
        '
        'UiPanel1
        '
        Me.UiPanel1.BackColor = System.Drawing.Color.Black
        Me.UiPanel1.Controls.Add(Me.UiLabel5)
        Me.UiPanel1.Location = New System.Drawing.Point(224, 8)
        Me.UiPanel1.Name = "UiPanel1"
        Me.UiPanel1.Size = New System.Drawing.Size(13, 15)
        Me.UiPanel1.VirtualBufferRendered = True
        Me.UiPanel1.Visible = False
        '
        'UiLabel5
        '
        Me.UiLabel5.BackColor = System.Drawing.Color.Black
        Me.UiLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiLabel5.DoubleBuffer = True
        Me.UiLabel5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.UiLabel5.ForeColor = System.Drawing.Color.OliveDrab
        Me.UiLabel5.Location = New System.Drawing.Point(0, 0)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Shadow = False
        Me.UiLabel5.ShadowColor = System.Drawing.Color.White
        Me.UiLabel5.ShadowPosition = SlideUI.ShadowPositions.DownRight
        Me.UiLabel5.Size = New System.Drawing.Size(13, 15)
        Me.UiLabel5.TabIndex = 0
        Me.UiLabel5.Text = "PIZZA COLLECTION"
        Me.UiLabel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiLabel5.Transparent = True
        Me.UiLabel5.VerticalAlign = SlideUI.VerticalAlignment.Center
        Me.UiLabel5.VirtualBufferRendered = False
        '
        'UiListItem24
        '
        Me.UiListItem24.BackColor = System.Drawing.SystemColors.Window
        Me.UiListItem24.BackEndColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem24.BackStartColorSelected = System.Drawing.SystemColors.Highlight
        Me.UiListItem24.BottomBorderColor = System.Drawing.Color.Gainsboro
        Me.UiListItem24.Buffering = True
        Me.UiListItem24.ColorScheme = SlideUI.UIColorSchemesCustom.Light
        Me.UiListItem24.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiListItem24.GroupArrowColor = System.Drawing.Color.Gray
        Me.UiListItem24.GroupArrowColorSelected = System.Drawing.Color.White
        Me.UiListItem24.IconPosition = SlideUI.UIListItemIconPosition.Left_Top
        Me.UiListItem24.IconQVGA = Nothing
        Me.UiListItem24.IconSize = New System.Drawing.Size(28, 28)
        Me.UiListItem24.IconTransparent = False
        Me.UiListItem24.IconTransparentColor = System.Drawing.Color.Transparent
        Me.UiListItem24.IconVGA = Nothing
        Me.UiListItem24.IconVisible = False
        Me.UiListItem24.InheritParentSettings = True
        Me.UiListItem24.IsGroup = False
        Me.UiListItem24.IsSelected = False
        Me.UiListItem24.ItemStyle = SlideUI.UIListItemStyle.Plain
        Me.UiListItem24.Location = New System.Drawing.Point(0, 782)
        Me.UiListItem24.Name = "UiListItem24"
        Me.UiListItem24.SecondaryText = "Secondary Text"
        Me.UiListItem24.SecondaryTextColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.UiListItem24.SecondaryTextColorSelected = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.UiListItem24.SecondaryTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UiListItem24.Size = New System.Drawing.Size(227, 34)
        Me.UiListItem24.TabIndex = 23
        Me.UiListItem24.Text = "UiListItem24"
        Me.UiListItem24.TextColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.UiListItem24.TextColorSelected = System.Drawing.Color.White
        Me.UiListItem24.TextFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiListItem24.UseGradient = True
        Me.UiListItem24.VirtualBufferRendered = False
        Me.UiListItem24.WordWrap = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.UiPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UiPages1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Form1"
        Me.Text = "Pizza Collection"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UiPages1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.UiList1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.UiPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
