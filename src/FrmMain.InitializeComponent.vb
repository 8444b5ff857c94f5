Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.pnlTextEffects_Sample = New MyFramePanelNET.MyFramePanelNET()
        Me.pnlTextEffects = New MyFramePanelNET.MyFramePanelNET()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboTextEffects_Effect = New System.Windows.Forms.ComboBox()
        Me.hsbTextEffects_Rotation = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.hsbTextEffects_Alpha = New System.Windows.Forms.HScrollBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdNavigation = New System.Windows.Forms.Button()
        Me.pnlImageEffects = New MyFramePanelNET.MyFramePanelNET()
        Me.chkImageEffects_Stretch = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboImageEffects_Effect = New System.Windows.Forms.ComboBox()
        Me.hsbImageEffects_Alpha = New System.Windows.Forms.HScrollBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlImageEffects_Sample = New MyFramePanelNET.MyFramePanelNET()
        Me.pnlGeneral = New MyFramePanelNET.MyFramePanelNET()
        Me.hsbGeneral_Corner_TopL = New System.Windows.Forms.HScrollBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.hsbGeneral_Corner_BotR = New System.Windows.Forms.HScrollBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.hsbGeneral_Corner_BotL = New System.Windows.Forms.HScrollBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.hsbGeneral_Corner_TopR = New System.Windows.Forms.HScrollBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkGeneral_ToolTip = New System.Windows.Forms.CheckBox()
        Me.cboGeneral_Theme = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboGeneral_Appearance = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlGeneral_Sample = New MyFramePanelNET.MyFramePanelNET()
        Me.pnlParts = New MyFramePanelNET.MyFramePanelNET()
        Me.cboParts_GradientMode = New System.Windows.Forms.ComboBox()
        Me.lblGradientMode = New System.Windows.Forms.Label()
        Me.lblGradientEnd = New System.Windows.Forms.Label()
        Me.lblParts_Color2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblParts_Color1 = New System.Windows.Forms.Label()
        Me.chkParts_Visible = New System.Windows.Forms.CheckBox()
        Me.hsbParts_Height = New System.Windows.Forms.HScrollBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboParts_Theme = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboParts_Appearance = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cboParts_Select = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlParts_Sample = New MyFramePanelNET.MyFramePanelNET()
        Me.cdlg = New System.Windows.Forms.ColorDialog()
        Me.pnlHome = New MyFramePanelNET.MyFramePanelNET()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.llNamtuk = New System.Windows.Forms.LinkLabel()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.pnlTextEffects.SuspendLayout()
        Me.pnlImageEffects.SuspendLayout()
        Me.pnlGeneral.SuspendLayout()
        Me.pnlParts.SuspendLayout()
        Me.pnlHome.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.CanOverflow = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(421, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripButton1.Text = "Home"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripButton2.Text = "General appearance"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripButton3.Text = "Parts appearance"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton4.Text = "Text effects"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(87, 22)
        Me.ToolStripButton5.Text = "Images effects"
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(698, 1)
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 88)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(698, 26)
        Me.ToolStripContainer1.TabIndex = 1
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'pnlTextEffects_Sample
        '
        Me.pnlTextEffects_Sample.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlTextEffects_Sample.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlTextEffects_Sample.BackgroundImage = CType(resources.GetObject("pnlTextEffects_Sample.BackgroundImage"), System.Drawing.Image)
        Me.pnlTextEffects_Sample.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlTextEffects_Sample.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlTextEffects_Sample.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme3
        Me.pnlTextEffects_Sample.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pnlTextEffects_Sample.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pnlTextEffects_Sample.Body.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTextEffects_Sample.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlTextEffects_Sample.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlTextEffects_Sample.Body.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlTextEffects_Sample.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pnlTextEffects_Sample.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlTextEffects_Sample.Body.Height = CType(30, Short)
        Me.pnlTextEffects_Sample.Body.Image = Nothing
        Me.pnlTextEffects_Sample.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects_Sample.Body.ImageAlpha = CType(255, Short)
        Me.pnlTextEffects_Sample.Body.ImageDisabled = Nothing
        Me.pnlTextEffects_Sample.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlTextEffects_Sample.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlTextEffects_Sample.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects_Sample.Body.Text = "Text glow effect"
        Me.pnlTextEffects_Sample.Body.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnlTextEffects_Sample.Body.TextAlpha = CType(255, Short)
        Me.pnlTextEffects_Sample.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlTextEffects_Sample.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlTextEffects_Sample.Body.TextEffectSize = 11
        Me.pnlTextEffects_Sample.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlTextEffects_Sample.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlTextEffects_Sample.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlTextEffects_Sample.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects_Sample.BorderColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.pnlTextEffects_Sample.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlTextEffects_Sample.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlTextEffects_Sample.CornerBottomLeft = CType(12, Short)
        Me.pnlTextEffects_Sample.CornerBottomRight = CType(12, Short)
        Me.pnlTextEffects_Sample.CornerTopLeft = CType(12, Short)
        Me.pnlTextEffects_Sample.CornerTopRight = CType(12, Short)
        Me.pnlTextEffects_Sample.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlTextEffects_Sample.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlTextEffects_Sample.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme3
        Me.pnlTextEffects_Sample.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlTextEffects_Sample.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlTextEffects_Sample.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTextEffects_Sample.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlTextEffects_Sample.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlTextEffects_Sample.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pnlTextEffects_Sample.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.pnlTextEffects_Sample.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlTextEffects_Sample.Footer.Height = CType(30, Short)
        Me.pnlTextEffects_Sample.Footer.Image = Nothing
        Me.pnlTextEffects_Sample.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects_Sample.Footer.ImageAlpha = CType(255, Short)
        Me.pnlTextEffects_Sample.Footer.ImageDisabled = Nothing
        Me.pnlTextEffects_Sample.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlTextEffects_Sample.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlTextEffects_Sample.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects_Sample.Footer.Text = "Text on part"
        Me.pnlTextEffects_Sample.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects_Sample.Footer.TextAlpha = CType(255, Short)
        Me.pnlTextEffects_Sample.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlTextEffects_Sample.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Footer.TextEffectSize = 1
        Me.pnlTextEffects_Sample.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlTextEffects_Sample.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlTextEffects_Sample.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlTextEffects_Sample.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects_Sample.Footer.Visible = False
        Me.pnlTextEffects_Sample.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlTextEffects_Sample.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlTextEffects_Sample.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.pnlTextEffects_Sample.Header.BackColorDisabled = System.Drawing.Color.Silver
        Me.pnlTextEffects_Sample.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTextEffects_Sample.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlTextEffects_Sample.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlTextEffects_Sample.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.pnlTextEffects_Sample.Header.GradientColor2 = System.Drawing.Color.Gainsboro
        Me.pnlTextEffects_Sample.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlTextEffects_Sample.Header.Height = CType(30, Short)
        Me.pnlTextEffects_Sample.Header.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        Me.pnlTextEffects_Sample.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects_Sample.Header.ImageAlpha = CType(190, Short)
        Me.pnlTextEffects_Sample.Header.ImageDisabled = Nothing
        Me.pnlTextEffects_Sample.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlTextEffects_Sample.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlTextEffects_Sample.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Header.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects_Sample.Header.Text = "Text fade for each part, you can control speed, cycle, events..."
        Me.pnlTextEffects_Sample.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects_Sample.Header.TextAlpha = CType(255, Short)
        Me.pnlTextEffects_Sample.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlTextEffects_Sample.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects_Sample.Header.TextEffectSize = 1
        Me.pnlTextEffects_Sample.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlTextEffects_Sample.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlTextEffects_Sample.Header.TextFadeSpeed = CType(12, Short)
        Me.pnlTextEffects_Sample.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlTextEffects_Sample.Header.TextOffset = New System.Drawing.Point(3, 0)
        Me.pnlTextEffects_Sample.Location = New System.Drawing.Point(241, 31)
        Me.pnlTextEffects_Sample.Name = "pnlTextEffects_Sample"
        Me.pnlTextEffects_Sample.Size = New System.Drawing.Size(421, 250)
        Me.pnlTextEffects_Sample.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlTextEffects_Sample.TabIndex = 3
        Me.pnlTextEffects_Sample.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlTextEffects_Sample.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'pnlTextEffects
        '
        Me.pnlTextEffects.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Skin
        Me.pnlTextEffects.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlTextEffects.BackgroundImage = CType(resources.GetObject("pnlTextEffects.BackgroundImage"), System.Drawing.Image)
        Me.pnlTextEffects.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlTextEffects.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Solid
        Me.pnlTextEffects.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlTextEffects.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlTextEffects.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlTextEffects.Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTextEffects.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlTextEffects.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlTextEffects.Body.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.pnlTextEffects.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pnlTextEffects.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlTextEffects.Body.Height = CType(30, Short)
        Me.pnlTextEffects.Body.Image = Nothing
        Me.pnlTextEffects.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects.Body.ImageAlpha = CType(255, Short)
        Me.pnlTextEffects.Body.ImageDisabled = Nothing
        Me.pnlTextEffects.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlTextEffects.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlTextEffects.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects.Body.Text = "Add watermark or information on background easily..."
        Me.pnlTextEffects.Body.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.pnlTextEffects.Body.TextAlpha = CType(100, Short)
        Me.pnlTextEffects.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlTextEffects.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlTextEffects.Body.TextEffectSize = 5
        Me.pnlTextEffects.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlTextEffects.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlTextEffects.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlTextEffects.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects.BorderColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlTextEffects.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlTextEffects.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlTextEffects.Controls.Add(Me.Label5)
        Me.pnlTextEffects.Controls.Add(Me.cboTextEffects_Effect)
        Me.pnlTextEffects.Controls.Add(Me.hsbTextEffects_Rotation)
        Me.pnlTextEffects.Controls.Add(Me.Label4)
        Me.pnlTextEffects.Controls.Add(Me.hsbTextEffects_Alpha)
        Me.pnlTextEffects.Controls.Add(Me.Label3)
        Me.pnlTextEffects.Controls.Add(Me.Label2)
        Me.pnlTextEffects.Controls.Add(Me.pnlTextEffects_Sample)
        Me.pnlTextEffects.CornerBottomLeft = CType(0, Short)
        Me.pnlTextEffects.CornerBottomRight = CType(0, Short)
        Me.pnlTextEffects.CornerTopLeft = CType(6, Short)
        Me.pnlTextEffects.CornerTopRight = CType(6, Short)
        Me.pnlTextEffects.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlTextEffects.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlTextEffects.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlTextEffects.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlTextEffects.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlTextEffects.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTextEffects.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlTextEffects.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlTextEffects.Footer.GradientColor1 = System.Drawing.Color.White
        Me.pnlTextEffects.Footer.GradientColor2 = System.Drawing.Color.Gainsboro
        Me.pnlTextEffects.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlTextEffects.Footer.Height = CType(30, Short)
        Me.pnlTextEffects.Footer.Image = Nothing
        Me.pnlTextEffects.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects.Footer.ImageAlpha = CType(255, Short)
        Me.pnlTextEffects.Footer.ImageDisabled = Nothing
        Me.pnlTextEffects.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlTextEffects.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlTextEffects.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects.Footer.Text = "Text on part"
        Me.pnlTextEffects.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects.Footer.TextAlpha = CType(255, Short)
        Me.pnlTextEffects.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlTextEffects.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Footer.TextEffectSize = 1
        Me.pnlTextEffects.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlTextEffects.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlTextEffects.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlTextEffects.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlTextEffects.Footer.Visible = False
        Me.pnlTextEffects.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Skin
        Me.pnlTextEffects.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlTextEffects.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.pnlTextEffects.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.pnlTextEffects.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTextEffects.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.pnlTextEffects.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlTextEffects.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.pnlTextEffects.Header.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.pnlTextEffects.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pnlTextEffects.Header.Height = CType(23, Short)
        Me.pnlTextEffects.Header.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        Me.pnlTextEffects.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects.Header.ImageAlpha = CType(255, Short)
        Me.pnlTextEffects.Header.ImageDisabled = Nothing
        Me.pnlTextEffects.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlTextEffects.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlTextEffects.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Header.ImageOffset = New System.Drawing.Point(5, 0)
        Me.pnlTextEffects.Header.Text = "Text effects for each part: Header, Body and Footer"
        Me.pnlTextEffects.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlTextEffects.Header.TextAlpha = CType(255, Short)
        Me.pnlTextEffects.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Shadowed
        Me.pnlTextEffects.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlTextEffects.Header.TextEffectSize = 2
        Me.pnlTextEffects.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlTextEffects.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlTextEffects.Header.TextFadeSpeed = CType(10, Short)
        Me.pnlTextEffects.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlTextEffects.Header.TextOffset = New System.Drawing.Point(15, 0)
        Me.pnlTextEffects.Location = New System.Drawing.Point(12, 120)
        Me.pnlTextEffects.Name = "pnlTextEffects"
        Me.pnlTextEffects.Size = New System.Drawing.Size(675, 295)
        Me.pnlTextEffects.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlTextEffects.TabIndex = 6
        Me.pnlTextEffects.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlTextEffects.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 73)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "You can also control the effect color, size, event (on mouse over,...)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboTextEffects_Effect
        '
        Me.cboTextEffects_Effect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTextEffects_Effect.FormattingEnabled = True
        Me.cboTextEffects_Effect.Items.AddRange(New Object() {"Shadowed", "Embossed", "Engraved", "Glow", "Mirror"})
        Me.cboTextEffects_Effect.Location = New System.Drawing.Point(63, 60)
        Me.cboTextEffects_Effect.Name = "cboTextEffects_Effect"
        Me.cboTextEffects_Effect.Size = New System.Drawing.Size(175, 21)
        Me.cboTextEffects_Effect.TabIndex = 12
        '
        'hsbTextEffects_Rotation
        '
        Me.hsbTextEffects_Rotation.Location = New System.Drawing.Point(63, 125)
        Me.hsbTextEffects_Rotation.Maximum = 369
        Me.hsbTextEffects_Rotation.Name = "hsbTextEffects_Rotation"
        Me.hsbTextEffects_Rotation.Size = New System.Drawing.Size(175, 17)
        Me.hsbTextEffects_Rotation.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Rotation"
        '
        'hsbTextEffects_Alpha
        '
        Me.hsbTextEffects_Alpha.Location = New System.Drawing.Point(63, 94)
        Me.hsbTextEffects_Alpha.Maximum = 264
        Me.hsbTextEffects_Alpha.Name = "hsbTextEffects_Alpha"
        Me.hsbTextEffects_Alpha.Size = New System.Drawing.Size(175, 17)
        Me.hsbTextEffects_Alpha.TabIndex = 8
        Me.hsbTextEffects_Alpha.Value = 255
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(0, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Text alpha"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Text effect"
        '
        'cmdNavigation
        '
        Me.cmdNavigation.Location = New System.Drawing.Point(598, 417)
        Me.cmdNavigation.Name = "cmdNavigation"
        Me.cmdNavigation.Size = New System.Drawing.Size(89, 30)
        Me.cmdNavigation.TabIndex = 7
        Me.cmdNavigation.Text = "&Next"
        Me.cmdNavigation.UseVisualStyleBackColor = True
        '
        'pnlImageEffects
        '
        Me.pnlImageEffects.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeBackgotCenter
        Me.pnlImageEffects.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlImageEffects.BackgroundImage = CType(resources.GetObject("pnlImageEffects.BackgroundImage"), System.Drawing.Image)
        Me.pnlImageEffects.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlImageEffects.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlImageEffects.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme4
        Me.pnlImageEffects.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageEffects.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlImageEffects.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlImageEffects.Body.GradientColor1 = System.Drawing.Color.White
        Me.pnlImageEffects.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.pnlImageEffects.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlImageEffects.Body.Height = CType(30, Short)
        Me.pnlImageEffects.Body.Image = Nothing
        Me.pnlImageEffects.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects.Body.ImageAlpha = CType(255, Short)
        Me.pnlImageEffects.Body.ImageDisabled = Nothing
        Me.pnlImageEffects.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlImageEffects.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlImageEffects.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects.Body.Text = "We can customize the control for you..."
        Me.pnlImageEffects.Body.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.pnlImageEffects.Body.TextAlpha = CType(80, Short)
        Me.pnlImageEffects.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Embossed
        Me.pnlImageEffects.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Body.TextEffectSize = 1
        Me.pnlImageEffects.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlImageEffects.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlImageEffects.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlImageEffects.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.pnlImageEffects.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlImageEffects.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlImageEffects.Controls.Add(Me.chkImageEffects_Stretch)
        Me.pnlImageEffects.Controls.Add(Me.Label1)
        Me.pnlImageEffects.Controls.Add(Me.cboImageEffects_Effect)
        Me.pnlImageEffects.Controls.Add(Me.hsbImageEffects_Alpha)
        Me.pnlImageEffects.Controls.Add(Me.Label7)
        Me.pnlImageEffects.Controls.Add(Me.Label8)
        Me.pnlImageEffects.Controls.Add(Me.pnlImageEffects_Sample)
        Me.pnlImageEffects.CornerBottomLeft = CType(0, Short)
        Me.pnlImageEffects.CornerBottomRight = CType(0, Short)
        Me.pnlImageEffects.CornerTopLeft = CType(0, Short)
        Me.pnlImageEffects.CornerTopRight = CType(0, Short)
        Me.pnlImageEffects.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlImageEffects.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlImageEffects.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme4
        Me.pnlImageEffects.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageEffects.Footer.ForeColor = System.Drawing.Color.White
        Me.pnlImageEffects.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlImageEffects.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pnlImageEffects.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlImageEffects.Footer.Height = CType(30, Short)
        Me.pnlImageEffects.Footer.Image = Nothing
        Me.pnlImageEffects.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects.Footer.ImageAlpha = CType(255, Short)
        Me.pnlImageEffects.Footer.ImageDisabled = Nothing
        Me.pnlImageEffects.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlImageEffects.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlImageEffects.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects.Footer.Text = "Text on part"
        Me.pnlImageEffects.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects.Footer.TextAlpha = CType(255, Short)
        Me.pnlImageEffects.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlImageEffects.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Footer.TextEffectSize = 1
        Me.pnlImageEffects.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlImageEffects.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlImageEffects.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlImageEffects.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects.Footer.Visible = False
        Me.pnlImageEffects.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlImageEffects.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme4
        Me.pnlImageEffects.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlImageEffects.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageEffects.Header.ForeColor = System.Drawing.Color.White
        Me.pnlImageEffects.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlImageEffects.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.pnlImageEffects.Header.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.pnlImageEffects.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlImageEffects.Header.Height = CType(25, Short)
        Me.pnlImageEffects.Header.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        Me.pnlImageEffects.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlImageEffects.Header.ImageAlpha = CType(150, Short)
        Me.pnlImageEffects.Header.ImageDisabled = Nothing
        Me.pnlImageEffects.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlImageEffects.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlImageEffects.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Header.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects.Header.Text = "Set image effects for each part: Header, Body and Footer"
        Me.pnlImageEffects.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects.Header.TextAlpha = CType(255, Short)
        Me.pnlImageEffects.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlImageEffects.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlImageEffects.Header.TextEffectSize = 2
        Me.pnlImageEffects.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlImageEffects.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects.Header.TextFadeSpeed = CType(10, Short)
        Me.pnlImageEffects.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlImageEffects.Header.TextOffset = New System.Drawing.Point(10, 0)
        Me.pnlImageEffects.Location = New System.Drawing.Point(12, 120)
        Me.pnlImageEffects.Name = "pnlImageEffects"
        Me.pnlImageEffects.Size = New System.Drawing.Size(675, 295)
        Me.pnlImageEffects.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlImageEffects.TabIndex = 8
        Me.pnlImageEffects.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlImageEffects.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'chkImageEffects_Stretch
        '
        Me.chkImageEffects_Stretch.AutoSize = True
        Me.chkImageEffects_Stretch.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkImageEffects_Stretch.Location = New System.Drawing.Point(3, 124)
        Me.chkImageEffects_Stretch.Name = "chkImageEffects_Stretch"
        Me.chkImageEffects_Stretch.Size = New System.Drawing.Size(90, 17)
        Me.chkImageEffects_Stretch.TabIndex = 14
        Me.chkImageEffects_Stretch.Text = "Image stretch"
        Me.chkImageEffects_Stretch.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 73)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "You can also set a picture when panel is disable, align everywhere, .."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboImageEffects_Effect
        '
        Me.cboImageEffects_Effect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImageEffects_Effect.FormattingEnabled = True
        Me.cboImageEffects_Effect.Items.AddRange(New Object() {"None", "Shadowed", "Mirror"})
        Me.cboImageEffects_Effect.Location = New System.Drawing.Point(63, 60)
        Me.cboImageEffects_Effect.Name = "cboImageEffects_Effect"
        Me.cboImageEffects_Effect.Size = New System.Drawing.Size(175, 21)
        Me.cboImageEffects_Effect.TabIndex = 12
        '
        'hsbImageEffects_Alpha
        '
        Me.hsbImageEffects_Alpha.Location = New System.Drawing.Point(63, 94)
        Me.hsbImageEffects_Alpha.Maximum = 264
        Me.hsbImageEffects_Alpha.Name = "hsbImageEffects_Alpha"
        Me.hsbImageEffects_Alpha.Size = New System.Drawing.Size(175, 17)
        Me.hsbImageEffects_Alpha.TabIndex = 8
        Me.hsbImageEffects_Alpha.Value = 255
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(0, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Image alpha"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(0, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Image effect"
        '
        'pnlImageEffects_Sample
        '
        Me.pnlImageEffects_Sample.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlImageEffects_Sample.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlImageEffects_Sample.BackgroundImage = CType(resources.GetObject("pnlImageEffects_Sample.BackgroundImage"), System.Drawing.Image)
        Me.pnlImageEffects_Sample.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlImageEffects_Sample.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Glass
        Me.pnlImageEffects_Sample.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlImageEffects_Sample.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlImageEffects_Sample.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlImageEffects_Sample.Body.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageEffects_Sample.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlImageEffects_Sample.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlImageEffects_Sample.Body.GradientColor1 = System.Drawing.Color.White
        Me.pnlImageEffects_Sample.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pnlImageEffects_Sample.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlImageEffects_Sample.Body.Height = CType(30, Short)
        Me.pnlImageEffects_Sample.Body.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        Me.pnlImageEffects_Sample.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnlImageEffects_Sample.Body.ImageAlpha = CType(255, Short)
        Me.pnlImageEffects_Sample.Body.ImageDisabled = Nothing
        Me.pnlImageEffects_Sample.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlImageEffects_Sample.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.Shadowed
        Me.pnlImageEffects_Sample.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects_Sample.Body.Text = "Image effect"
        Me.pnlImageEffects_Sample.Body.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.pnlImageEffects_Sample.Body.TextAlpha = CType(80, Short)
        Me.pnlImageEffects_Sample.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlImageEffects_Sample.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Body.TextEffectSize = 5
        Me.pnlImageEffects_Sample.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlImageEffects_Sample.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlImageEffects_Sample.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlImageEffects_Sample.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects_Sample.BorderColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.pnlImageEffects_Sample.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlImageEffects_Sample.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlImageEffects_Sample.CornerBottomLeft = CType(10, Short)
        Me.pnlImageEffects_Sample.CornerBottomRight = CType(10, Short)
        Me.pnlImageEffects_Sample.CornerTopLeft = CType(10, Short)
        Me.pnlImageEffects_Sample.CornerTopRight = CType(10, Short)
        Me.pnlImageEffects_Sample.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlImageEffects_Sample.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlImageEffects_Sample.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme3
        Me.pnlImageEffects_Sample.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlImageEffects_Sample.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlImageEffects_Sample.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageEffects_Sample.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlImageEffects_Sample.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlImageEffects_Sample.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pnlImageEffects_Sample.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.pnlImageEffects_Sample.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlImageEffects_Sample.Footer.Height = CType(30, Short)
        Me.pnlImageEffects_Sample.Footer.Image = Nothing
        Me.pnlImageEffects_Sample.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects_Sample.Footer.ImageAlpha = CType(255, Short)
        Me.pnlImageEffects_Sample.Footer.ImageDisabled = Nothing
        Me.pnlImageEffects_Sample.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlImageEffects_Sample.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlImageEffects_Sample.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects_Sample.Footer.Text = "Text on part"
        Me.pnlImageEffects_Sample.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects_Sample.Footer.TextAlpha = CType(255, Short)
        Me.pnlImageEffects_Sample.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlImageEffects_Sample.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Footer.TextEffectSize = 1
        Me.pnlImageEffects_Sample.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlImageEffects_Sample.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlImageEffects_Sample.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlImageEffects_Sample.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects_Sample.Footer.Visible = False
        Me.pnlImageEffects_Sample.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Glass
        Me.pnlImageEffects_Sample.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlImageEffects_Sample.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlImageEffects_Sample.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlImageEffects_Sample.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageEffects_Sample.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlImageEffects_Sample.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlImageEffects_Sample.Header.GradientColor1 = System.Drawing.Color.White
        Me.pnlImageEffects_Sample.Header.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pnlImageEffects_Sample.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlImageEffects_Sample.Header.Height = CType(30, Short)
        Me.pnlImageEffects_Sample.Header.Image = Nothing
        Me.pnlImageEffects_Sample.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlImageEffects_Sample.Header.ImageAlpha = CType(255, Short)
        Me.pnlImageEffects_Sample.Header.ImageDisabled = Nothing
        Me.pnlImageEffects_Sample.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlImageEffects_Sample.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlImageEffects_Sample.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Header.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlImageEffects_Sample.Header.Text = "Choose the effect on left to apply"
        Me.pnlImageEffects_Sample.Header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnlImageEffects_Sample.Header.TextAlpha = CType(255, Short)
        Me.pnlImageEffects_Sample.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlImageEffects_Sample.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlImageEffects_Sample.Header.TextEffectSize = 1.2!
        Me.pnlImageEffects_Sample.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlImageEffects_Sample.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlImageEffects_Sample.Header.TextFadeSpeed = CType(12, Short)
        Me.pnlImageEffects_Sample.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.pnlImageEffects_Sample.Header.TextOffset = New System.Drawing.Point(0, -7)
        Me.pnlImageEffects_Sample.Location = New System.Drawing.Point(241, 31)
        Me.pnlImageEffects_Sample.Name = "pnlImageEffects_Sample"
        Me.pnlImageEffects_Sample.Size = New System.Drawing.Size(421, 250)
        Me.pnlImageEffects_Sample.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlImageEffects_Sample.TabIndex = 3
        Me.pnlImageEffects_Sample.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlImageEffects_Sample.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'pnlGeneral
        '
        Me.pnlGeneral.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlGeneral.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme5
        Me.pnlGeneral.BackgroundImage = CType(resources.GetObject("pnlGeneral.BackgroundImage"), System.Drawing.Image)
        Me.pnlGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlGeneral.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlGeneral.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlGeneral.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.pnlGeneral.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.pnlGeneral.Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGeneral.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlGeneral.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlGeneral.Body.GradientColor1 = System.Drawing.Color.White
        Me.pnlGeneral.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.pnlGeneral.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlGeneral.Body.Height = CType(30, Short)
        Me.pnlGeneral.Body.Image = Nothing
        Me.pnlGeneral.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral.Body.ImageAlpha = CType(255, Short)
        Me.pnlGeneral.Body.ImageDisabled = Nothing
        Me.pnlGeneral.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlGeneral.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlGeneral.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral.Body.Text = "We can customize the control for you..."
        Me.pnlGeneral.Body.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.pnlGeneral.Body.TextAlpha = CType(80, Short)
        Me.pnlGeneral.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Engraved
        Me.pnlGeneral.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlGeneral.Body.TextEffectSize = 1
        Me.pnlGeneral.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlGeneral.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlGeneral.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlGeneral.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral.BorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.pnlGeneral.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlGeneral.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlGeneral.Controls.Add(Me.hsbGeneral_Corner_TopL)
        Me.pnlGeneral.Controls.Add(Me.Label14)
        Me.pnlGeneral.Controls.Add(Me.hsbGeneral_Corner_BotR)
        Me.pnlGeneral.Controls.Add(Me.Label13)
        Me.pnlGeneral.Controls.Add(Me.hsbGeneral_Corner_BotL)
        Me.pnlGeneral.Controls.Add(Me.Label12)
        Me.pnlGeneral.Controls.Add(Me.hsbGeneral_Corner_TopR)
        Me.pnlGeneral.Controls.Add(Me.Label9)
        Me.pnlGeneral.Controls.Add(Me.chkGeneral_ToolTip)
        Me.pnlGeneral.Controls.Add(Me.cboGeneral_Theme)
        Me.pnlGeneral.Controls.Add(Me.Label11)
        Me.pnlGeneral.Controls.Add(Me.Label6)
        Me.pnlGeneral.Controls.Add(Me.cboGeneral_Appearance)
        Me.pnlGeneral.Controls.Add(Me.Label10)
        Me.pnlGeneral.Controls.Add(Me.pnlGeneral_Sample)
        Me.pnlGeneral.CornerBottomLeft = CType(12, Short)
        Me.pnlGeneral.CornerBottomRight = CType(12, Short)
        Me.pnlGeneral.CornerTopLeft = CType(12, Short)
        Me.pnlGeneral.CornerTopRight = CType(12, Short)
        Me.pnlGeneral.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlGeneral.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlGeneral.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlGeneral.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.pnlGeneral.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.pnlGeneral.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGeneral.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlGeneral.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlGeneral.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlGeneral.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pnlGeneral.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlGeneral.Footer.Height = CType(30, Short)
        Me.pnlGeneral.Footer.Image = Nothing
        Me.pnlGeneral.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral.Footer.ImageAlpha = CType(255, Short)
        Me.pnlGeneral.Footer.ImageDisabled = Nothing
        Me.pnlGeneral.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlGeneral.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlGeneral.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral.Footer.Text = "Text on part"
        Me.pnlGeneral.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral.Footer.TextAlpha = CType(255, Short)
        Me.pnlGeneral.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlGeneral.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Footer.TextEffectSize = 1
        Me.pnlGeneral.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlGeneral.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlGeneral.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlGeneral.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral.Footer.Visible = False
        Me.pnlGeneral.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlGeneral.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme5
        Me.pnlGeneral.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.pnlGeneral.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.pnlGeneral.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGeneral.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlGeneral.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlGeneral.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.pnlGeneral.Header.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.pnlGeneral.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlGeneral.Header.Height = CType(30, Short)
        Me.pnlGeneral.Header.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        Me.pnlGeneral.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral.Header.ImageAlpha = CType(255, Short)
        Me.pnlGeneral.Header.ImageDisabled = Nothing
        Me.pnlGeneral.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlGeneral.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlGeneral.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Header.ImageOffset = New System.Drawing.Point(5, 0)
        Me.pnlGeneral.Header.Text = "General preset appearance which can be customized"
        Me.pnlGeneral.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral.Header.TextAlpha = CType(255, Short)
        Me.pnlGeneral.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlGeneral.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlGeneral.Header.TextEffectSize = 2
        Me.pnlGeneral.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlGeneral.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral.Header.TextFadeSpeed = CType(10, Short)
        Me.pnlGeneral.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlGeneral.Header.TextOffset = New System.Drawing.Point(15, 0)
        Me.pnlGeneral.Location = New System.Drawing.Point(12, 120)
        Me.pnlGeneral.Name = "pnlGeneral"
        Me.pnlGeneral.Size = New System.Drawing.Size(675, 295)
        Me.pnlGeneral.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlGeneral.TabIndex = 9
        Me.pnlGeneral.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlGeneral.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'hsbGeneral_Corner_TopL
        '
        Me.hsbGeneral_Corner_TopL.Location = New System.Drawing.Point(79, 99)
        Me.hsbGeneral_Corner_TopL.Maximum = 44
        Me.hsbGeneral_Corner_TopL.Name = "hsbGeneral_Corner_TopL"
        Me.hsbGeneral_Corner_TopL.Size = New System.Drawing.Size(159, 17)
        Me.hsbGeneral_Corner_TopL.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(0, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Top left corner"
        '
        'hsbGeneral_Corner_BotR
        '
        Me.hsbGeneral_Corner_BotR.Location = New System.Drawing.Point(79, 169)
        Me.hsbGeneral_Corner_BotR.Maximum = 44
        Me.hsbGeneral_Corner_BotR.Name = "hsbGeneral_Corner_BotR"
        Me.hsbGeneral_Corner_BotR.Size = New System.Drawing.Size(159, 17)
        Me.hsbGeneral_Corner_BotR.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(0, 169)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Bottom right"
        '
        'hsbGeneral_Corner_BotL
        '
        Me.hsbGeneral_Corner_BotL.Location = New System.Drawing.Point(79, 146)
        Me.hsbGeneral_Corner_BotL.Maximum = 44
        Me.hsbGeneral_Corner_BotL.Name = "hsbGeneral_Corner_BotL"
        Me.hsbGeneral_Corner_BotL.Size = New System.Drawing.Size(159, 17)
        Me.hsbGeneral_Corner_BotL.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(0, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Bottom left"
        '
        'hsbGeneral_Corner_TopR
        '
        Me.hsbGeneral_Corner_TopR.Location = New System.Drawing.Point(79, 123)
        Me.hsbGeneral_Corner_TopR.Maximum = 44
        Me.hsbGeneral_Corner_TopR.Name = "hsbGeneral_Corner_TopR"
        Me.hsbGeneral_Corner_TopR.Size = New System.Drawing.Size(159, 17)
        Me.hsbGeneral_Corner_TopR.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(0, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Top right"
        '
        'chkGeneral_ToolTip
        '
        Me.chkGeneral_ToolTip.AutoSize = True
        Me.chkGeneral_ToolTip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGeneral_ToolTip.Location = New System.Drawing.Point(3, 197)
        Me.chkGeneral_ToolTip.Name = "chkGeneral_ToolTip"
        Me.chkGeneral_ToolTip.Size = New System.Drawing.Size(98, 17)
        Me.chkGeneral_ToolTip.TabIndex = 17
        Me.chkGeneral_ToolTip.Text = "Enable ToolTip"
        Me.chkGeneral_ToolTip.UseVisualStyleBackColor = True
        '
        'cboGeneral_Theme
        '
        Me.cboGeneral_Theme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGeneral_Theme.FormattingEnabled = True
        Me.cboGeneral_Theme.Items.AddRange(New Object() {"XP blue Theme", "XP Olive Theme", "XP Silver Theme", "Royal Theme", "Black Theme", "Beige Theme"})
        Me.cboGeneral_Theme.Location = New System.Drawing.Point(79, 65)
        Me.cboGeneral_Theme.Name = "cboGeneral_Theme"
        Me.cboGeneral_Theme.Size = New System.Drawing.Size(159, 21)
        Me.cboGeneral_Theme.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(0, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Default themes"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(238, 51)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "You can also set the border color, customize tooltip, .."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboGeneral_Appearance
        '
        Me.cboGeneral_Appearance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGeneral_Appearance.FormattingEnabled = True
        Me.cboGeneral_Appearance.Items.AddRange(New Object() {"Solid Color", "Windows XP", "Office 2003", "Office 2007", "Vista Sunset", "Gradient", "Mac Aqua", "Fashion 2008"})
        Me.cboGeneral_Appearance.Location = New System.Drawing.Point(79, 38)
        Me.cboGeneral_Appearance.Name = "cboGeneral_Appearance"
        Me.cboGeneral_Appearance.Size = New System.Drawing.Size(159, 21)
        Me.cboGeneral_Appearance.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(0, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "General preset"
        '
        'pnlGeneral_Sample
        '
        Me.pnlGeneral_Sample.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlGeneral_Sample.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlGeneral_Sample.BackgroundImage = CType(resources.GetObject("pnlGeneral_Sample.BackgroundImage"), System.Drawing.Image)
        Me.pnlGeneral_Sample.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlGeneral_Sample.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlGeneral_Sample.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlGeneral_Sample.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlGeneral_Sample.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlGeneral_Sample.Body.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGeneral_Sample.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlGeneral_Sample.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlGeneral_Sample.Body.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.pnlGeneral_Sample.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pnlGeneral_Sample.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlGeneral_Sample.Body.Height = CType(30, Short)
        Me.pnlGeneral_Sample.Body.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        Me.pnlGeneral_Sample.Body.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.pnlGeneral_Sample.Body.ImageAlpha = CType(60, Short)
        Me.pnlGeneral_Sample.Body.ImageDisabled = Nothing
        Me.pnlGeneral_Sample.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlGeneral_Sample.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.Shadowed
        Me.pnlGeneral_Sample.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral_Sample.Body.Text = "Preset Appearance"
        Me.pnlGeneral_Sample.Body.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.pnlGeneral_Sample.Body.TextAlpha = CType(50, Short)
        Me.pnlGeneral_Sample.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlGeneral_Sample.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Body.TextEffectSize = 2
        Me.pnlGeneral_Sample.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlGeneral_Sample.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlGeneral_Sample.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlGeneral_Sample.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral_Sample.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.pnlGeneral_Sample.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlGeneral_Sample.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlGeneral_Sample.CornerBottomLeft = CType(12, Short)
        Me.pnlGeneral_Sample.CornerBottomRight = CType(12, Short)
        Me.pnlGeneral_Sample.CornerTopLeft = CType(12, Short)
        Me.pnlGeneral_Sample.CornerTopRight = CType(12, Short)
        Me.pnlGeneral_Sample.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlGeneral_Sample.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlGeneral_Sample.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme3
        Me.pnlGeneral_Sample.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlGeneral_Sample.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlGeneral_Sample.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGeneral_Sample.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlGeneral_Sample.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlGeneral_Sample.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pnlGeneral_Sample.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.pnlGeneral_Sample.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlGeneral_Sample.Footer.Height = CType(30, Short)
        Me.pnlGeneral_Sample.Footer.Image = Nothing
        Me.pnlGeneral_Sample.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral_Sample.Footer.ImageAlpha = CType(255, Short)
        Me.pnlGeneral_Sample.Footer.ImageDisabled = Nothing
        Me.pnlGeneral_Sample.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlGeneral_Sample.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlGeneral_Sample.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral_Sample.Footer.Text = "Footer text if you need..."
        Me.pnlGeneral_Sample.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral_Sample.Footer.TextAlpha = CType(255, Short)
        Me.pnlGeneral_Sample.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlGeneral_Sample.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Footer.TextEffectSize = 1
        Me.pnlGeneral_Sample.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlGeneral_Sample.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlGeneral_Sample.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlGeneral_Sample.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral_Sample.Footer.Visible = False
        Me.pnlGeneral_Sample.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlGeneral_Sample.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlGeneral_Sample.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.pnlGeneral_Sample.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.pnlGeneral_Sample.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGeneral_Sample.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlGeneral_Sample.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlGeneral_Sample.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.pnlGeneral_Sample.Header.GradientColor2 = System.Drawing.Color.Gainsboro
        Me.pnlGeneral_Sample.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlGeneral_Sample.Header.Height = CType(30, Short)
        Me.pnlGeneral_Sample.Header.Image = Nothing
        Me.pnlGeneral_Sample.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral_Sample.Header.ImageAlpha = CType(255, Short)
        Me.pnlGeneral_Sample.Header.ImageDisabled = Nothing
        Me.pnlGeneral_Sample.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlGeneral_Sample.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlGeneral_Sample.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlGeneral_Sample.Header.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlGeneral_Sample.Header.Text = "Theme color"
        Me.pnlGeneral_Sample.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlGeneral_Sample.Header.TextAlpha = CType(255, Short)
        Me.pnlGeneral_Sample.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Engraved
        Me.pnlGeneral_Sample.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlGeneral_Sample.Header.TextEffectSize = 1
        Me.pnlGeneral_Sample.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlGeneral_Sample.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlGeneral_Sample.Header.TextFadeSpeed = CType(12, Short)
        Me.pnlGeneral_Sample.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.pnlGeneral_Sample.Header.TextOffset = New System.Drawing.Point(3, -6)
        Me.pnlGeneral_Sample.Location = New System.Drawing.Point(241, 31)
        Me.pnlGeneral_Sample.Name = "pnlGeneral_Sample"
        Me.pnlGeneral_Sample.Size = New System.Drawing.Size(421, 250)
        Me.pnlGeneral_Sample.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlGeneral_Sample.TabIndex = 3
        Me.pnlGeneral_Sample.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlGeneral_Sample.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        Me.pnlGeneral_Sample.ToolTipTitle = "Tooltip information"
        '
        'pnlParts
        '
        Me.pnlParts.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Glass
        Me.pnlParts.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlParts.BackgroundImage = CType(resources.GetObject("pnlParts.BackgroundImage"), System.Drawing.Image)
        Me.pnlParts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlParts.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlParts.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlParts.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlParts.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlParts.Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlParts.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlParts.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlParts.Body.GradientColor1 = System.Drawing.Color.White
        Me.pnlParts.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlParts.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlParts.Body.Height = CType(30, Short)
        Me.pnlParts.Body.Image = Nothing
        Me.pnlParts.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts.Body.ImageAlpha = CType(255, Short)
        Me.pnlParts.Body.ImageDisabled = Nothing
        Me.pnlParts.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlParts.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlParts.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts.Body.Text = "For framework 2.0, 3.0, 3.5 and upper"
        Me.pnlParts.Body.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.pnlParts.Body.TextAlpha = CType(80, Short)
        Me.pnlParts.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Engraved
        Me.pnlParts.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlParts.Body.TextEffectSize = 1
        Me.pnlParts.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlParts.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlParts.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlParts.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts.BorderColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlParts.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlParts.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlParts.Controls.Add(Me.cboParts_GradientMode)
        Me.pnlParts.Controls.Add(Me.lblGradientMode)
        Me.pnlParts.Controls.Add(Me.lblGradientEnd)
        Me.pnlParts.Controls.Add(Me.lblParts_Color2)
        Me.pnlParts.Controls.Add(Me.Label18)
        Me.pnlParts.Controls.Add(Me.lblParts_Color1)
        Me.pnlParts.Controls.Add(Me.chkParts_Visible)
        Me.pnlParts.Controls.Add(Me.hsbParts_Height)
        Me.pnlParts.Controls.Add(Me.Label15)
        Me.pnlParts.Controls.Add(Me.cboParts_Theme)
        Me.pnlParts.Controls.Add(Me.Label19)
        Me.pnlParts.Controls.Add(Me.cboParts_Appearance)
        Me.pnlParts.Controls.Add(Me.Label21)
        Me.pnlParts.Controls.Add(Me.cboParts_Select)
        Me.pnlParts.Controls.Add(Me.Label17)
        Me.pnlParts.Controls.Add(Me.Label20)
        Me.pnlParts.Controls.Add(Me.pnlParts_Sample)
        Me.pnlParts.CornerBottomLeft = CType(0, Short)
        Me.pnlParts.CornerBottomRight = CType(0, Short)
        Me.pnlParts.CornerTopLeft = CType(10, Short)
        Me.pnlParts.CornerTopRight = CType(30, Short)
        Me.pnlParts.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlParts.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlParts.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlParts.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlParts.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlParts.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlParts.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlParts.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlParts.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlParts.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pnlParts.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlParts.Footer.Height = CType(30, Short)
        Me.pnlParts.Footer.Image = Nothing
        Me.pnlParts.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts.Footer.ImageAlpha = CType(255, Short)
        Me.pnlParts.Footer.ImageDisabled = Nothing
        Me.pnlParts.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlParts.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlParts.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts.Footer.Text = "Text on part"
        Me.pnlParts.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts.Footer.TextAlpha = CType(255, Short)
        Me.pnlParts.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlParts.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Footer.TextEffectSize = 1
        Me.pnlParts.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlParts.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Footer.TextFadeSpeed = CType(10, Short)
        Me.pnlParts.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlParts.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts.Footer.Visible = False
        Me.pnlParts.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlParts.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme6
        Me.pnlParts.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlParts.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlParts.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlParts.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlParts.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlParts.Header.GradientColor1 = System.Drawing.Color.White
        Me.pnlParts.Header.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlParts.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pnlParts.Header.Height = CType(30, Short)
        Me.pnlParts.Header.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        Me.pnlParts.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts.Header.ImageAlpha = CType(255, Short)
        Me.pnlParts.Header.ImageDisabled = Nothing
        Me.pnlParts.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlParts.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlParts.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Header.ImageOffset = New System.Drawing.Point(5, 0)
        Me.pnlParts.Header.Text = "Custom each parts as you need"
        Me.pnlParts.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts.Header.TextAlpha = CType(255, Short)
        Me.pnlParts.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlParts.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Header.TextEffectSize = 5
        Me.pnlParts.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlParts.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts.Header.TextFadeSpeed = CType(10, Short)
        Me.pnlParts.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlParts.Header.TextOffset = New System.Drawing.Point(15, 0)
        Me.pnlParts.Location = New System.Drawing.Point(12, 120)
        Me.pnlParts.Name = "pnlParts"
        Me.pnlParts.Size = New System.Drawing.Size(675, 295)
        Me.pnlParts.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlParts.TabIndex = 10
        Me.pnlParts.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlParts.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'cboParts_GradientMode
        '
        Me.cboParts_GradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboParts_GradientMode.FormattingEnabled = True
        Me.cboParts_GradientMode.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.cboParts_GradientMode.Location = New System.Drawing.Point(86, 174)
        Me.cboParts_GradientMode.Name = "cboParts_GradientMode"
        Me.cboParts_GradientMode.Size = New System.Drawing.Size(149, 21)
        Me.cboParts_GradientMode.TabIndex = 48
        '
        'lblGradientMode
        '
        Me.lblGradientMode.AutoSize = True
        Me.lblGradientMode.Location = New System.Drawing.Point(14, 177)
        Me.lblGradientMode.Name = "lblGradientMode"
        Me.lblGradientMode.Size = New System.Drawing.Size(76, 13)
        Me.lblGradientMode.TabIndex = 47
        Me.lblGradientMode.Text = "Gradient mode"
        '
        'lblGradientEnd
        '
        Me.lblGradientEnd.AutoSize = True
        Me.lblGradientEnd.Location = New System.Drawing.Point(135, 149)
        Me.lblGradientEnd.Name = "lblGradientEnd"
        Me.lblGradientEnd.Size = New System.Drawing.Size(68, 13)
        Me.lblGradientEnd.TabIndex = 46
        Me.lblGradientEnd.Text = "Gradient end"
        '
        'lblParts_Color2
        '
        Me.lblParts_Color2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblParts_Color2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblParts_Color2.Location = New System.Drawing.Point(207, 145)
        Me.lblParts_Color2.Name = "lblParts_Color2"
        Me.lblParts_Color2.Size = New System.Drawing.Size(25, 23)
        Me.lblParts_Color2.TabIndex = 45
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(14, 149)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 13)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "BackColor"
        '
        'lblParts_Color1
        '
        Me.lblParts_Color1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblParts_Color1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblParts_Color1.Location = New System.Drawing.Point(86, 145)
        Me.lblParts_Color1.Name = "lblParts_Color1"
        Me.lblParts_Color1.Size = New System.Drawing.Size(25, 23)
        Me.lblParts_Color1.TabIndex = 43
        '
        'chkParts_Visible
        '
        Me.chkParts_Visible.AutoSize = True
        Me.chkParts_Visible.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkParts_Visible.Checked = True
        Me.chkParts_Visible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkParts_Visible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkParts_Visible.Location = New System.Drawing.Point(5, 68)
        Me.chkParts_Visible.Name = "chkParts_Visible"
        Me.chkParts_Visible.Size = New System.Drawing.Size(87, 17)
        Me.chkParts_Visible.TabIndex = 42
        Me.chkParts_Visible.Text = "Is visible ?"
        Me.chkParts_Visible.UseVisualStyleBackColor = True
        '
        'hsbParts_Height
        '
        Me.hsbParts_Height.Location = New System.Drawing.Point(86, 206)
        Me.hsbParts_Height.Maximum = 69
        Me.hsbParts_Height.Minimum = 10
        Me.hsbParts_Height.Name = "hsbParts_Height"
        Me.hsbParts_Height.Size = New System.Drawing.Size(149, 17)
        Me.hsbParts_Height.TabIndex = 41
        Me.hsbParts_Height.Value = 10
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(14, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Height"
        '
        'cboParts_Theme
        '
        Me.cboParts_Theme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboParts_Theme.FormattingEnabled = True
        Me.cboParts_Theme.Items.AddRange(New Object() {"XP blue Theme", "XP Olive Theme", "XP Silver Theme", "Royal Theme", "Black Theme", "Beige Theme"})
        Me.cboParts_Theme.Location = New System.Drawing.Point(86, 117)
        Me.cboParts_Theme.Name = "cboParts_Theme"
        Me.cboParts_Theme.Size = New System.Drawing.Size(149, 21)
        Me.cboParts_Theme.TabIndex = 39
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 120)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 13)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Default color"
        '
        'cboParts_Appearance
        '
        Me.cboParts_Appearance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboParts_Appearance.FormattingEnabled = True
        Me.cboParts_Appearance.Items.AddRange(New Object() {"Solid Color", "Windows XP", "Office 2003", "Office 2007", "Vista Sunset", "Gradient", "Mac Aqua", "Fashion 2008"})
        Me.cboParts_Appearance.Location = New System.Drawing.Point(86, 90)
        Me.cboParts_Appearance.Name = "cboParts_Appearance"
        Me.cboParts_Appearance.Size = New System.Drawing.Size(149, 21)
        Me.cboParts_Appearance.TabIndex = 37
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(14, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 13)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Appearance"
        '
        'cboParts_Select
        '
        Me.cboParts_Select.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboParts_Select.FormattingEnabled = True
        Me.cboParts_Select.Items.AddRange(New Object() {"Header", "Body", "Footer"})
        Me.cboParts_Select.Location = New System.Drawing.Point(154, 44)
        Me.cboParts_Select.Name = "cboParts_Select"
        Me.cboParts_Select.Size = New System.Drawing.Size(81, 21)
        Me.cboParts_Select.TabIndex = 30
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(2, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(155, 13)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Which part to customize ?"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(2, 239)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(238, 42)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "You can also set the text & image alignment, effects,.."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label20.UseMnemonic = False
        '
        'pnlParts_Sample
        '
        Me.pnlParts_Sample.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlParts_Sample.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlParts_Sample.BackgroundImage = CType(resources.GetObject("pnlParts_Sample.BackgroundImage"), System.Drawing.Image)
        Me.pnlParts_Sample.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlParts_Sample.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlParts_Sample.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlParts_Sample.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlParts_Sample.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlParts_Sample.Body.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlParts_Sample.Body.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlParts_Sample.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlParts_Sample.Body.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlParts_Sample.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pnlParts_Sample.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlParts_Sample.Body.Height = CType(30, Short)
        Me.pnlParts_Sample.Body.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        Me.pnlParts_Sample.Body.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.pnlParts_Sample.Body.ImageAlpha = CType(100, Short)
        Me.pnlParts_Sample.Body.ImageDisabled = Nothing
        Me.pnlParts_Sample.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlParts_Sample.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.Shadowed
        Me.pnlParts_Sample.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts_Sample.Body.Text = "Preset Appearance"
        Me.pnlParts_Sample.Body.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.pnlParts_Sample.Body.TextAlpha = CType(50, Short)
        Me.pnlParts_Sample.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlParts_Sample.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Body.TextEffectSize = 2
        Me.pnlParts_Sample.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlParts_Sample.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Body.TextFadeSpeed = CType(10, Short)
        Me.pnlParts_Sample.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlParts_Sample.Body.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts_Sample.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.pnlParts_Sample.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlParts_Sample.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlParts_Sample.CornerBottomLeft = CType(12, Short)
        Me.pnlParts_Sample.CornerBottomRight = CType(12, Short)
        Me.pnlParts_Sample.CornerTopLeft = CType(12, Short)
        Me.pnlParts_Sample.CornerTopRight = CType(12, Short)
        Me.pnlParts_Sample.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlParts_Sample.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.GradientPanel
        Me.pnlParts_Sample.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme3
        Me.pnlParts_Sample.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlParts_Sample.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.pnlParts_Sample.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlParts_Sample.Footer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlParts_Sample.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlParts_Sample.Footer.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pnlParts_Sample.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.pnlParts_Sample.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlParts_Sample.Footer.Height = CType(20, Short)
        Me.pnlParts_Sample.Footer.Image = Nothing
        Me.pnlParts_Sample.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts_Sample.Footer.ImageAlpha = CType(255, Short)
        Me.pnlParts_Sample.Footer.ImageDisabled = Nothing
        Me.pnlParts_Sample.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlParts_Sample.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlParts_Sample.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts_Sample.Footer.Text = "Footer text if you need, set the height, style, color, image, effects,..."
        Me.pnlParts_Sample.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.pnlParts_Sample.Footer.TextAlpha = CType(255, Short)
        Me.pnlParts_Sample.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlParts_Sample.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Footer.TextEffectSize = 1
        Me.pnlParts_Sample.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlParts_Sample.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlParts_Sample.Footer.TextFadeSpeed = CType(20, Short)
        Me.pnlParts_Sample.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlParts_Sample.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts_Sample.Footer.Visible = False
        Me.pnlParts_Sample.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.ThemeTopDown
        Me.pnlParts_Sample.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme3
        Me.pnlParts_Sample.Header.BackColor = System.Drawing.Color.DarkGray
        Me.pnlParts_Sample.Header.BackColorDisabled = System.Drawing.Color.Silver
        Me.pnlParts_Sample.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlParts_Sample.Header.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlParts_Sample.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlParts_Sample.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.pnlParts_Sample.Header.GradientColor2 = System.Drawing.Color.Gainsboro
        Me.pnlParts_Sample.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlParts_Sample.Header.Height = CType(30, Short)
        Me.pnlParts_Sample.Header.Image = Nothing
        Me.pnlParts_Sample.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts_Sample.Header.ImageAlpha = CType(255, Short)
        Me.pnlParts_Sample.Header.ImageDisabled = Nothing
        Me.pnlParts_Sample.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlParts_Sample.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlParts_Sample.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Header.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlParts_Sample.Header.Text = "Theme color"
        Me.pnlParts_Sample.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlParts_Sample.Header.TextAlpha = CType(255, Short)
        Me.pnlParts_Sample.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Engraved
        Me.pnlParts_Sample.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlParts_Sample.Header.TextEffectSize = 1
        Me.pnlParts_Sample.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlParts_Sample.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlParts_Sample.Header.TextFadeSpeed = CType(12, Short)
        Me.pnlParts_Sample.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.pnlParts_Sample.Header.TextOffset = New System.Drawing.Point(5, 0)
        Me.pnlParts_Sample.Location = New System.Drawing.Point(241, 31)
        Me.pnlParts_Sample.Name = "pnlParts_Sample"
        Me.pnlParts_Sample.Size = New System.Drawing.Size(421, 250)
        Me.pnlParts_Sample.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlParts_Sample.TabIndex = 3
        Me.pnlParts_Sample.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlParts_Sample.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        Me.pnlParts_Sample.ToolTipTitle = "Tooltip information"
        '
        'pnlHome
        '
        Me.pnlHome.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.NONE
        Me.pnlHome.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlHome.BackgroundImage = CType(resources.GetObject("pnlHome.BackgroundImage"), System.Drawing.Image)
        Me.pnlHome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlHome.Body.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable
        Me.pnlHome.Body.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlHome.Body.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlHome.Body.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlHome.Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHome.Body.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.pnlHome.Body.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlHome.Body.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.pnlHome.Body.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.pnlHome.Body.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlHome.Body.Height = CType(30, Short)
        Me.pnlHome.Body.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        Me.pnlHome.Body.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlHome.Body.ImageAlpha = CType(80, Short)
        Me.pnlHome.Body.ImageDisabled = Nothing
        Me.pnlHome.Body.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlHome.Body.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlHome.Body.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlHome.Body.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlHome.Body.Text = "Information"
        Me.pnlHome.Body.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.pnlHome.Body.TextAlpha = CType(150, Short)
        Me.pnlHome.Body.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror
        Me.pnlHome.Body.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlHome.Body.TextEffectSize = 1.5!
        Me.pnlHome.Body.TextFadeCycle = CType(-1, Short)
        Me.pnlHome.Body.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlHome.Body.TextFadeSpeed = CType(8, Short)
        Me.pnlHome.Body.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlHome.Body.TextOffset = New System.Drawing.Point(0, -30)
        Me.pnlHome.BorderColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.pnlHome.BorderDrawEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlHome.BorderStyle = MyFramePanelNET.MyFramePanelNET.ecBorderStyle.BorderClicked_Inside
        Me.pnlHome.Controls.Add(Me.Label26)
        Me.pnlHome.CornerBottomLeft = CType(6, Short)
        Me.pnlHome.CornerBottomRight = CType(6, Short)
        Me.pnlHome.CornerTopLeft = CType(6, Short)
        Me.pnlHome.CornerTopRight = CType(6, Short)
        Me.pnlHome.DefaultThemes = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemesDefault.DefaultTheme_OfficeSilver
        Me.pnlHome.Footer.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Solid
        Me.pnlHome.Footer.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme2
        Me.pnlHome.Footer.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pnlHome.Footer.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pnlHome.Footer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHome.Footer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.pnlHome.Footer.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlHome.Footer.GradientColor1 = System.Drawing.Color.White
        Me.pnlHome.Footer.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.pnlHome.Footer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlHome.Footer.Height = CType(30, Short)
        Me.pnlHome.Footer.Image = Nothing
        Me.pnlHome.Footer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlHome.Footer.ImageAlpha = CType(255, Short)
        Me.pnlHome.Footer.ImageDisabled = Nothing
        Me.pnlHome.Footer.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlHome.Footer.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlHome.Footer.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlHome.Footer.ImageOffset = New System.Drawing.Point(0, 0)
        Me.pnlHome.Footer.Text = "We have other .NET components to www.componentvendor.example"
        Me.pnlHome.Footer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnlHome.Footer.TextAlpha = CType(255, Short)
        Me.pnlHome.Footer.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlHome.Footer.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlHome.Footer.TextEffectSize = 5
        Me.pnlHome.Footer.TextFadeCycle = CType(-1, Short)
        Me.pnlHome.Footer.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlHome.Footer.TextFadeSpeed = CType(20, Short)
        Me.pnlHome.Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlHome.Footer.TextOffset = New System.Drawing.Point(0, 0)
        Me.pnlHome.Header.Appearance = MyFramePanelNET.MyFramePanelNET.ecAppearance.Solid
        Me.pnlHome.Header.AppearanceTheme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes.Theme1
        Me.pnlHome.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.pnlHome.Header.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.pnlHome.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHome.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.pnlHome.Header.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.pnlHome.Header.GradientColor1 = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.pnlHome.Header.GradientColor2 = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.pnlHome.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.pnlHome.Header.Height = CType(25, Short)
        Me.pnlHome.Header.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        Me.pnlHome.Header.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlHome.Header.ImageAlpha = CType(255, Short)
        Me.pnlHome.Header.ImageDisabled = Nothing
        Me.pnlHome.Header.ImageDisabledFilter = MyFramePanelNET.MyFramePanelNET.ecImageFilter.None
        Me.pnlHome.Header.ImageEffect = MyFramePanelNET.MyFramePanelNET.ecImageEffect.None
        Me.pnlHome.Header.ImageEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlHome.Header.ImageOffset = New System.Drawing.Point(5, 0)
        Me.pnlHome.Header.Text = "What is My Frame Panel ?"
        Me.pnlHome.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlHome.Header.TextAlpha = CType(255, Short)
        Me.pnlHome.Header.TextEffect = MyFramePanelNET.MyFramePanelNET.ecTextEffect.Glow
        Me.pnlHome.Header.TextEffectEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.InitControl
        Me.pnlHome.Header.TextEffectSize = 5
        Me.pnlHome.Header.TextFadeCycle = CType(-1, Short)
        Me.pnlHome.Header.TextFadeEvent = MyFramePanelNET.MyFramePanelNET.ecEvents.MouseOver
        Me.pnlHome.Header.TextFadeSpeed = CType(10, Short)
        Me.pnlHome.Header.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.pnlHome.Header.TextOffset = New System.Drawing.Point(15, 0)
        Me.pnlHome.Location = New System.Drawing.Point(12, 120)
        Me.pnlHome.Name = "pnlHome"
        Me.pnlHome.Size = New System.Drawing.Size(675, 295)
        Me.pnlHome.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Me.pnlHome.TabIndex = 11
        Me.pnlHome.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.pnlHome.ToolTipStyle = MyFramePanelNET.MyFramePanelNET.emTooltipStyle.UseOptions
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(13, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(650, 204)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'llNamtuk
        '
        Me.llNamtuk.AutoSize = True
        Me.llNamtuk.BackColor = System.Drawing.Color.Transparent
        Me.llNamtuk.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llNamtuk.LinkColor = System.Drawing.Color.White
        Me.llNamtuk.Location = New System.Drawing.Point(300, 425)
        Me.llNamtuk.Margin = New System.Windows.Forms.Padding(0)
        Me.llNamtuk.Name = "llNamtuk"
        Me.llNamtuk.Size = New System.Drawing.Size(151, 22)
        Me.llNamtuk.TabIndex = 77
        Me.llNamtuk.TabStop = True
        Me.llNamtuk.Text = "www.componentvendor.example"
        Me.llNamtuk.VisitedLinkColor = System.Drawing.Color.White
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(700, 449)
        Me.Controls.Add(Me.llNamtuk)
        Me.Controls.Add(Me.cmdNavigation)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.pnlParts)
        Me.Controls.Add(Me.pnlGeneral)
        Me.Controls.Add(Me.pnlImageEffects)
        Me.Controls.Add(Me.pnlTextEffects)
        Me.Controls.Add(Me.pnlHome)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "MyFramePanel .NET - VB Sample - (c) componentvendor.example"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.pnlTextEffects.ResumeLayout(False)
        Me.pnlTextEffects.PerformLayout()
        Me.pnlImageEffects.ResumeLayout(False)
        Me.pnlImageEffects.PerformLayout()
        Me.pnlGeneral.ResumeLayout(False)
        Me.pnlGeneral.PerformLayout()
        Me.pnlParts.ResumeLayout(False)
        Me.pnlParts.PerformLayout()
        Me.pnlHome.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
