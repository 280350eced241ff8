Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: následující procedura je vyžadována Návrhářem Windows Form
    'Můžete ji upravit pomocí Návrháře Windows Form. Nikdy ji neupravujte pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_general))
        Me.KryptonGroup1.TabIndex = 95
        Me.btnSecure.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.btnSecure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSecure.Location = New System.Drawing.Point(578, -1)
        Me.btnSecure.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSecure.Name = "btnSecure"
        Me.btnSecure.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSecure.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSecure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSecure.Size = New System.Drawing.Size(156, 40)
        Me.btnSecure.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSecure.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnSecure.StateCommon.Border.Rounding = 0
        Me.btnSecure.StateCommon.Border.Width = 0
        Me.btnSecure.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnSecure.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnSecure.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnSecure.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSecure.StateTracking.Back.Color1 = System.Drawing.Color.Red
        Me.btnSecure.TabIndex = 218
        Me.btnSecure.TabStop = False
        Me.Help.SetToolTip(Me.btnSecure, "Program bude brzy uzamknut a pro pokračování bude vyžadovat zadání hlavního hesla" & _
        ".")
        Me.btnSecure.Values.Image = CType(resources.GetObject("btnSecure.Values.Image"),System.Drawing.Image)
        Me.btnSecure.Values.Text = "Uzamknutí"
        Me.btnSecure.Visible = False
        '
        'btnBackup
        '
        Me.btnBackup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.btnBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackup.Location = New System.Drawing.Point(890, 0)
        Me.btnBackup.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBackup.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBackup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBackup.Size = New System.Drawing.Size(158, 39)
        Me.btnBackup.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBackup.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnBackup.StateCommon.Border.Rounding = 0
        Me.btnBackup.StateCommon.Border.Width = 0
        Me.btnBackup.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnBackup.TabIndex = 104
        Me.btnBackup.TabStop = False
        Me.btnBackup.Values.Image = CType(resources.GetObject("btnBackup.Values.Image"),System.Drawing.Image)
        Me.btnBackup.Values.Text = "Zálohuji"
        Me.btnBackup.Visible = False
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton7.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton7.Location = New System.Drawing.Point(891, 0)
        Me.KryptonButton7.Margin = New System.Windows.Forms.Padding(0)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(52, 39)
        Me.KryptonButton7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton7.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton7.StateCommon.Border.Rounding = 0
        Me.KryptonButton7.StateCommon.Border.Width = 0
        Me.KryptonButton7.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonButton7.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton7.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton7.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton7.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton7.TabIndex = 213
        Me.KryptonButton7.Values.Image = CType(resources.GetObject("KryptonButton7.Values.Image"),System.Drawing.Image)
        Me.KryptonButton7.Values.Text = ""
        '
        'borderTop
        '
        Me.borderTop.AutoSize = False
        Me.borderTop.Location = New System.Drawing.Point(2, -1)
        Me.borderTop.MinimumSize = New System.Drawing.Size(1, 1)
        Me.borderTop.Name = "borderTop"
        Me.borderTop.Size = New System.Drawing.Size(1044, 1)
        Me.borderTop.Text = "KryptonBorderEdge17"
        Me.borderTop.Visible = False
        '
        'KryptonBorderEdge16
        '
        Me.KryptonBorderEdge16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge16.AutoSize = False
        Me.KryptonBorderEdge16.Location = New System.Drawing.Point(0, 54)
        Me.KryptonBorderEdge16.Name = "KryptonBorderEdge16"
        Me.KryptonBorderEdge16.Size = New System.Drawing.Size(3, 558)
        Me.KryptonBorderEdge16.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge16.Text = "KryptonBorderEdge16"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.AutoSize = False
        Me.KryptonLabel32.Location = New System.Drawing.Point(72, 8)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(306, 69)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonLabel32.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI Light", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonLabel32.TabIndex = 138
        Me.KryptonLabel32.Values.Text = "4.2 PinkSun"
        Me.KryptonLabel32.Visible = False
        '
        'borderLeft
        '
        Me.borderLeft.AutoSize = False
        Me.borderLeft.Location = New System.Drawing.Point(0, 0)
        Me.borderLeft.Name = "borderLeft"
        Me.borderLeft.Size = New System.Drawing.Size(3, 572)
        Me.borderLeft.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.borderLeft.Text = "KryptonBorderEdge16"
        '
        'btnPortable
        '
        Me.btnPortable.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btnPortable.Location = New System.Drawing.Point(381, 0)
        Me.btnPortable.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPortable.Name = "btnPortable"
        Me.btnPortable.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnPortable.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnPortable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPortable.Size = New System.Drawing.Size(156, 39)
        Me.btnPortable.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPortable.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnPortable.StateCommon.Border.Rounding = 0
        Me.btnPortable.StateCommon.Border.Width = 0
        Me.btnPortable.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnPortable.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnPortable.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnPortable.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPortable.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPortable.TabIndex = 113
        Me.btnPortable.TabStop = False
        Me.btnPortable.Values.Text = "Portable"
        Me.btnPortable.Visible = False
        '
        'GroupForm
        '
        Me.GroupForm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupForm.Location = New System.Drawing.Point(82, 61)
        Me.GroupForm.Name = "GroupForm"
        Me.GroupForm.Size = New System.Drawing.Size(242, 10)
        Me.GroupForm.TabIndex = 92
        Me.GroupForm.Visible = False
        '
        'tabNAV
        '
        Me.tabNAV.AllowTabFocus = False
        Me.tabNAV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.tabNAV.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.tabNAV.Bar.TabBorderStyle = ComponentFactory.Krypton.Toolkit.TabBorderStyle.SlantEqualBoth
        Me.tabNAV.Bar.TabStyle = ComponentFactory.Krypton.Toolkit.TabStyle.Custom2
        Me.tabNAV.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.tabNAV.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.tabNAV.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.tabNAV.Location = New System.Drawing.Point(-2, 83)
        Me.tabNAV.Name = "tabNAV"
        Me.tabNAV.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.tabNAV.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.PAN_GENERAL, Me.PAN_EDIT, Me.PAN_PRINT, Me.PAN_NOTE, Me.PAN_FILE, Me.PAN_HELP, Me.PAN_ABOUT})
        Me.tabNAV.SelectedIndex = 0
        Me.tabNAV.Size = New System.Drawing.Size(1047, 527)
        Me.tabNAV.Stack.BorderEdgeStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GridHeaderColumnList
        Me.tabNAV.StateCommon.Panel.Color1 = System.Drawing.Color.White
        Me.tabNAV.TabIndex = 136
        '
        'PAN_GENERAL
        '
        Me.PAN_GENERAL.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_GENERAL.Controls.Add(Me.btnExpireCOUNT)
        Me.PAN_GENERAL.Controls.Add(Me.pbIntro)
        Me.PAN_GENERAL.Controls.Add(Me.lbZáznamy)
        Me.PAN_GENERAL.Controls.Add(Me.btnPřevést)
        Me.PAN_GENERAL.Controls.Add(Me.btnCopy3)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton34)
        Me.PAN_GENERAL.Controls.Add(Me.tbTempTextChanged)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton33)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonPanel1)
        Me.PAN_GENERAL.Controls.Add(Me.panFavorite)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel2)
        Me.PAN_GENERAL.Controls.Add(Me.btnNew)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton17)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton19)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton21)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton22)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonBorderEdge2)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel8)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton16)
        Me.PAN_GENERAL.Controls.Add(Me.btnCopy1)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel9)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel3)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton15)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel4)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton20)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton11)
        Me.PAN_GENERAL.Controls.Add(Me.btnCopy2)
        Me.PAN_GENERAL.Controls.Add(Me.btnDelete)
        Me.PAN_GENERAL.Controls.Add(Me.tbSection)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel11)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonBorderEdge3)
        Me.PAN_GENERAL.Controls.Add(Me.tbComment)
        Me.PAN_GENERAL.Controls.Add(Me.cbKategorieFilter)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton1)
        Me.PAN_GENERAL.Controls.Add(Me.cbSection)
        Me.PAN_GENERAL.Controls.Add(Me.tbUrl)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel7)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel5)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonLabel6)
        Me.PAN_GENERAL.Controls.Add(Me.tbTitle)
        Me.PAN_GENERAL.Controls.Add(Me.lbTempItems)
        Me.PAN_GENERAL.Controls.Add(Me.tbPassword)
        Me.PAN_GENERAL.Controls.Add(Me.tbUsername)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonButton18)
        Me.PAN_GENERAL.Controls.Add(Me.KryptonBorderEdge1)
        Me.PAN_GENERAL.Flags = 65534
        Me.PAN_GENERAL.LastVisibleSet = True
        Me.PAN_GENERAL.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_GENERAL.Name = "PAN_GENERAL"
        Me.PAN_GENERAL.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_GENERAL.Text = "GENERAL"
        Me.PAN_GENERAL.ToolTipTitle = "Page ToolTip"
        Me.PAN_GENERAL.UniqueName = "8E373C5E556A4750F1B8C6976A485119"
        '
        'btnExpireCOUNT
        '
        Me.btnExpireCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.btnExpireCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpireCOUNT.Location = New System.Drawing.Point(579, 2)
        Me.btnExpireCOUNT.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExpireCOUNT.Name = "btnExpireCOUNT"
        Me.btnExpireCOUNT.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnExpireCOUNT.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnExpireCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnExpireCOUNT.Size = New System.Drawing.Size(155, 39)
        Me.btnExpireCOUNT.StateCommon.Back.Color1 = System.Drawing.Color.Silver
        Me.btnExpireCOUNT.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnExpireCOUNT.StateCommon.Border.Rounding = 0
        Me.btnExpireCOUNT.StateCommon.Border.Width = 0
        Me.btnExpireCOUNT.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnExpireCOUNT.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnExpireCOUNT.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnExpireCOUNT.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnExpireCOUNT.StateTracking.Back.Color1 = System.Drawing.Color.Gray
        Me.btnExpireCOUNT.TabIndex = 223
        Me.btnExpireCOUNT.TabStop = False
        Me.Help.SetToolTip(Me.btnExpireCOUNT, "Počet problémů s platností hesel")
        Me.btnExpireCOUNT.Values.Text = "Prověřování..."
        '
        'pbIntro
        '
        Me.pbIntro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.pbIntro.Image = CType(resources.GetObject("pbIntro.Image"),System.Drawing.Image)
        Me.pbIntro.Location = New System.Drawing.Point(307, 152)
        Me.pbIntro.Name = "pbIntro"
        Me.pbIntro.Size = New System.Drawing.Size(426, 337)
        Me.pbIntro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIntro.TabIndex = 128
        Me.pbIntro.TabStop = False
        '
        'btnCopy3
        '
        Me.btnCopy3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.btnCopy3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy3.Location = New System.Drawing.Point(372, 224)
        Me.btnCopy3.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnCopy3.Name = "btnCopy3"
        Me.btnCopy3.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy3.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy3.Size = New System.Drawing.Size(263, 34)
        Me.btnCopy3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy3.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnCopy3.StateCommon.Border.Rounding = 0
        Me.btnCopy3.StateCommon.Border.Width = 0
        Me.btnCopy3.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnCopy3.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnCopy3.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopy3.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy3.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy3.TabIndex = 198
        Me.btnCopy3.Values.Text = "Zkopírováno"
        Me.btnCopy3.Visible = False
        '
        'KryptonButton34
        '
        Me.KryptonButton34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton34.Location = New System.Drawing.Point(641, 224)
        Me.KryptonButton34.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton34.Name = "KryptonButton34"
        Me.KryptonButton34.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton34.TabIndex = 197
        Me.KryptonButton34.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton34, "Kopírovat adresu do schránky")
        Me.KryptonButton34.Values.Image = CType(resources.GetObject("KryptonButton34.Values.Image"),System.Drawing.Image)
        Me.KryptonButton34.Values.Text = ""
        '
        'tbTempTextChanged
        '
        Me.tbTempTextChanged.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.tbTempTextChanged.Location = New System.Drawing.Point(174, 4)
        Me.tbTempTextChanged.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbTempTextChanged.Name = "tbTempTextChanged"
        Me.tbTempTextChanged.Size = New System.Drawing.Size(25, 35)
        Me.tbTempTextChanged.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
    ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbTempTextChanged.TabIndex = 193
        Me.tbTempTextChanged.Visible = False
        '
        'KryptonButton33
        '
        Me.KryptonButton33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton33.Location = New System.Drawing.Point(735, 2)
        Me.KryptonButton33.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton33.Name = "KryptonButton33"
        Me.KryptonButton33.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton33.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton33.Size = New System.Drawing.Size(51, 38)
        Me.KryptonButton33.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton33.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton33.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton33.StateCommon.Border.Rounding = 0
        Me.KryptonButton33.StateCommon.Border.Width = 0
        Me.KryptonButton33.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton33.TabIndex = 147
        Me.KryptonButton33.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton33, "Další možnosti")
        Me.KryptonButton33.Values.Image = CType(resources.GetObject("KryptonButton33.Values.Image"),System.Drawing.Image)
        Me.KryptonButton33.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton33.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton33.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton33.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton33.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton33.Values.Text = ""
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Location = New System.Drawing.Point(76, 227)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        '
        'KryptonPanel1.Panel
        '
        Me.KryptonPanel1.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonPanel1.Size = New System.Drawing.Size(166, 59)
        Me.KryptonPanel1.TabIndex = 143
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.AutoSize = False
        Me.KryptonLabel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonLabel42.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel42.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel42.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(164, 57)
        Me.KryptonLabel42.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel42.StateCommon.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel42.TabIndex = 141
        Me.KryptonLabel42.Values.Text = "Načítání..."
        '
        'KryptonButton17
        '
        Me.KryptonButton17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton17.Location = New System.Drawing.Point(839, 2)
        Me.KryptonButton17.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton17.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton17.Size = New System.Drawing.Size(51, 39)
        Me.KryptonButton17.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton17.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton17.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton17.StateCommon.Border.Rounding = 0
        Me.KryptonButton17.StateCommon.Border.Width = 0
        Me.KryptonButton17.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton17.TabIndex = 95
        Me.KryptonButton17.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton17, "Soukromá poznámka")
        Me.KryptonButton17.Values.Image = CType(resources.GetObject("KryptonButton17.Values.Image"),System.Drawing.Image)
        Me.KryptonButton17.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton17.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton17.Values.Text = ""
        '
        'KryptonButton19
        '
        Me.KryptonButton19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton19.Location = New System.Drawing.Point(891, 2)
        Me.KryptonButton19.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton19.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton19.Size = New System.Drawing.Size(51, 39)
        Me.KryptonButton19.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton19.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton19.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton19.StateCommon.Border.Rounding = 0
        Me.KryptonButton19.StateCommon.Border.Width = 0
        Me.KryptonButton19.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton19.TabIndex = 97
        Me.KryptonButton19.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton19, "Možnosti souboru hesel")
        Me.KryptonButton19.Values.Image = CType(resources.GetObject("KryptonButton19.Values.Image"),System.Drawing.Image)
        Me.KryptonButton19.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton19.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton19.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton19.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton19.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton19.Values.Text = ""
        '
        'KryptonButton21
        '
        Me.KryptonButton21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton21.Location = New System.Drawing.Point(943, 2)
        Me.KryptonButton21.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton21.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton21.Size = New System.Drawing.Size(51, 39)
        Me.KryptonButton21.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton21.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton21.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton21.StateCommon.Border.Rounding = 0
        Me.KryptonButton21.StateCommon.Border.Width = 0
        Me.KryptonButton21.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton21.TabIndex = 107
        Me.KryptonButton21.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton21, "Online nápověda")
        Me.KryptonButton21.Values.Image = CType(resources.GetObject("KryptonButton21.Values.Image"),System.Drawing.Image)
        Me.KryptonButton21.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton21.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton21.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton21.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton21.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton21.Values.Text = ""
        '
        'KryptonButton22
        '
        Me.KryptonButton22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton22.Location = New System.Drawing.Point(995, 2)
        Me.KryptonButton22.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton22.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton22.Size = New System.Drawing.Size(51, 39)
        Me.KryptonButton22.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton22.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton22.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton22.StateCommon.Border.Rounding = 0
        Me.KryptonButton22.StateCommon.Border.Width = 0
        Me.KryptonButton22.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton22.TabIndex = 108
        Me.KryptonButton22.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton22, "Informace o programu")
        Me.KryptonButton22.Values.Image = CType(resources.GetObject("KryptonButton22.Values.Image"),System.Drawing.Image)
        Me.KryptonButton22.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton22.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton22.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton22.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton22.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton22.Values.Text = ""
        '
        'btnCopy1
        '
        Me.btnCopy1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.btnCopy1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy1.Location = New System.Drawing.Point(372, 283)
        Me.btnCopy1.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnCopy1.Name = "btnCopy1"
        Me.btnCopy1.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy1.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy1.Size = New System.Drawing.Size(304, 34)
        Me.btnCopy1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnCopy1.StateCommon.Border.Rounding = 0
        Me.btnCopy1.StateCommon.Border.Width = 0
        Me.btnCopy1.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnCopy1.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnCopy1.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopy1.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy1.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy1.TabIndex = 119
        Me.btnCopy1.Values.Text = "Zkopírováno"
        Me.btnCopy1.Visible = False
        '
        'KryptonButton15
        '
        Me.KryptonButton15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton15.Location = New System.Drawing.Point(682, 340)
        Me.KryptonButton15.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton15.TabIndex = 100
        Me.KryptonButton15.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton15, "Kopírovat heslo do schránky")
        Me.KryptonButton15.Values.Image = CType(resources.GetObject("KryptonButton15.Values.Image"),System.Drawing.Image)
        Me.KryptonButton15.Values.Text = ""
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton20.Location = New System.Drawing.Point(682, 282)
        Me.KryptonButton20.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton20.TabIndex = 101
        Me.KryptonButton20.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton20, "Kopírovat uživatelské jméno do schránky")
        Me.KryptonButton20.Values.Image = CType(resources.GetObject("KryptonButton20.Values.Image"),System.Drawing.Image)
        Me.KryptonButton20.Values.Text = ""
        '
        'btnCopy2
        '
        Me.btnCopy2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.btnCopy2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy2.Location = New System.Drawing.Point(416, 341)
        Me.btnCopy2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnCopy2.Name = "btnCopy2"
        Me.btnCopy2.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy2.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy2.Size = New System.Drawing.Size(260, 34)
        Me.btnCopy2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy2.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnCopy2.StateCommon.Border.Rounding = 0
        Me.btnCopy2.StateCommon.Border.Width = 0
        Me.btnCopy2.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnCopy2.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnCopy2.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopy2.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy2.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCopy2.TabIndex = 120
        Me.btnCopy2.Values.Text = "Zkopírováno"
        Me.btnCopy2.Visible = False
        '
        'tbSection
        '
        Me.tbSection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.tbSection.Location = New System.Drawing.Point(372, 167)
        Me.tbSection.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbSection.Name = "tbSection"
        Me.tbSection.ReadOnly = True
        Me.tbSection.Size = New System.Drawing.Size(345, 34)
        Me.tbSection.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.tbSection.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.tbSection.StateCommon.Border.Width = 1
        Me.tbSection.TabIndex = 123
        Me.tbSection.TabStop = False
        Me.Help.SetToolTip(Me.tbSection, "Kategorie záznamu")
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(304, 41)
        Me.KryptonBorderEdge3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(1, 448)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton1.Location = New System.Drawing.Point(682, 224)
        Me.KryptonButton1.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton1.TabIndex = 116
        Me.KryptonButton1.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton1, "Spustit přihlašovacího asistenta")
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"),System.Drawing.Image)
        Me.KryptonButton1.Values.Text = ""
        '
        'cbSection
        '
        Me.cbSection.DropDownWidth = 139
        Me.cbSection.Enabled = False
        Me.cbSection.Location = New System.Drawing.Point(138, 439)
        Me.cbSection.Name = "cbSection"
        Me.cbSection.Size = New System.Drawing.Size(39, 33)
        Me.cbSection.Sorted = True
        Me.cbSection.StateCommon.ComboBox.Back.Color1 = System.Drawing.Color.White
        Me.cbSection.StateCommon.ComboBox.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
    ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbSection.StateCommon.ComboBox.Border.Width = 0
        Me.cbSection.TabIndex = 75
        Me.cbSection.Visible = False
        '
        'KryptonButton18
        '
        Me.KryptonButton18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),  _
    System.Windows.Forms.AnchorStyles)
        Me.KryptonButton18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton18.Location = New System.Drawing.Point(787, 2)
        Me.KryptonButton18.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton18.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton18.Size = New System.Drawing.Size(51, 39)
        Me.KryptonButton18.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton18.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton18.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton18.StateCommon.Border.Rounding = 0
        Me.KryptonButton18.StateCommon.Border.Width = 0
        Me.KryptonButton18.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton18.TabIndex = 96
        Me.KryptonButton18.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton18, "Výpis hesel")
        Me.KryptonButton18.Values.Image = CType(resources.GetObject("KryptonButton18.Values.Image"),System.Drawing.Image)
        Me.KryptonButton18.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton18.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton18.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton18.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton18.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton18.Values.Text = ""
        '
        'PAN_EDIT
        '
        Me.PAN_EDIT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_EDIT.Controls.Add(Me.btnEditOprava)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel15)
        Me.PAN_EDIT.Controls.Add(Me.panGenerator)
        Me.PAN_EDIT.Controls.Add(Me.btnExpire)
        Me.PAN_EDIT.Controls.Add(Me.tbDate)
        Me.PAN_EDIT.Controls.Add(Me.KryptonCheckButton4)
        Me.PAN_EDIT.Controls.Add(Me.KryptonCheckButton3)
        Me.PAN_EDIT.Controls.Add(Me.KryptonCheckButton1)
        Me.PAN_EDIT.Controls.Add(Me.KryptonButton10)
        Me.PAN_EDIT.Controls.Add(Me.tbEditTitleNew)
        Me.PAN_EDIT.Controls.Add(Me.btnNameChangeClose)
        Me.PAN_EDIT.Controls.Add(Me.btnEditEdit)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel21)
        Me.PAN_EDIT.Controls.Add(Me.btnGenCopy)
        Me.PAN_EDIT.Controls.Add(Me.btnGenOK)
        Me.PAN_EDIT.Controls.Add(Me.btnVygenerovano)
        Me.PAN_EDIT.Controls.Add(Me.btnEditPaste3)
        Me.PAN_EDIT.Controls.Add(Me.btnEditPaste1)
        Me.PAN_EDIT.Controls.Add(Me.btnEditPaste2)
        Me.PAN_EDIT.Controls.Add(Me.btnEditCopy)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel22)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel23)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel24)
        Me.PAN_EDIT.Controls.Add(Me.tbEditPassword2)
        Me.PAN_EDIT.Controls.Add(Me.btnEditUložitZměny)
        Me.PAN_EDIT.Controls.Add(Me.tbEditTitle)
        Me.PAN_EDIT.Controls.Add(Me.cbEditSection)
        Me.PAN_EDIT.Controls.Add(Me.tbEditComment)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel25)
        Me.PAN_EDIT.Controls.Add(Me.tbEditPassword)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel26)
        Me.PAN_EDIT.Controls.Add(Me.tbEditUsername)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel27)
        Me.PAN_EDIT.Controls.Add(Me.tbEditUrl)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel28)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel29)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel30)
        Me.PAN_EDIT.Controls.Add(Me.KryptonLabel31)
        Me.PAN_EDIT.Controls.Add(Me.KryptonBorderEdge18)
        Me.PAN_EDIT.Controls.Add(Me.KryptonBorderEdge13)
        Me.PAN_EDIT.Controls.Add(Me.btnEditShowPass)
        Me.PAN_EDIT.Controls.Add(Me.KryptonCheckButton2)
        Me.PAN_EDIT.Controls.Add(Me.KryptonCheckButton6)
        Me.PAN_EDIT.Controls.Add(Me.KryptonCheckButton5)
        Me.PAN_EDIT.Flags = 65534
        Me.PAN_EDIT.LastVisibleSet = True
        Me.PAN_EDIT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_EDIT.Name = "PAN_EDIT"
        Me.PAN_EDIT.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_EDIT.Text = "EDIT"
        Me.PAN_EDIT.ToolTipTitle = "Page ToolTip"
        Me.PAN_EDIT.UniqueName = "AE0041804880499BE0A4AE51B3240562"
        '
        'btnEditOprava
        '
        Me.btnEditOprava.Location = New System.Drawing.Point(714, 71)
        Me.btnEditOprava.Name = "btnEditOprava"
        Me.btnEditOprava.Size = New System.Drawing.Size(286, 262)
        Me.btnEditOprava.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEditOprava.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.btnEditOprava.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
    ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnEditOprava.TabIndex = 176
        Me.btnEditOprava.TabStop = False
        Me.btnEditOprava.Values.Image = CType(resources.GetObject("btnEditOprava.Values.Image"),System.Drawing.Image)
        Me.btnEditOprava.Values.Text = "Převést data"
        Me.btnEditOprava.Visible = False
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel15.Location = New System.Drawing.Point(573, 234)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(135, 28)
        Me.KryptonLabel15.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel15.TabIndex = 213
        Me.KryptonLabel15.Values.Image = CType(resources.GetObject("KryptonLabel15.Values.Image"),System.Drawing.Image)
        Me.KryptonLabel15.Values.Text = "Platnost hesla"
        '
        'panGenerator
        '
        Me.panGenerator.Location = New System.Drawing.Point(80, 402)
        Me.panGenerator.Name = "panGenerator"
        '
        'panGenerator.Panel
        '
        Me.panGenerator.Panel.Controls.Add(Me.KryptonButton30)
        Me.panGenerator.Panel.Controls.Add(Me.chbMalaPismena)
        Me.panGenerator.Panel.Controls.Add(Me.chbVelkaPismena)
        Me.panGenerator.Panel.Controls.Add(Me.tbDélkaHesla)
        Me.panGenerator.Panel.Controls.Add(Me.chbBinarky)
        Me.panGenerator.Panel.Controls.Add(Me.chbSpecVelPis)
        Me.panGenerator.Panel.Controls.Add(Me.chbZaklZnaky)
        Me.panGenerator.Panel.Controls.Add(Me.chbCisla)
        Me.panGenerator.Panel.Controls.Add(Me.chbSpecZnaky)
        Me.panGenerator.Panel.Controls.Add(Me.chbSpecMalPis)
        Me.panGenerator.Size = New System.Drawing.Size(330, 57)
        Me.panGenerator.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.panGenerator.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),  _
    ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panGenerator.TabIndex = 186
        Me.panGenerator.Visible = False
        '
        'KryptonButton30
        '
        Me.KryptonButton30.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton30.Location = New System.Drawing.Point(294, -1)
        Me.KryptonButton30.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton30.TabIndex = 202
        Me.KryptonButton30.TabStop = False
        Me.KryptonButton30.Values.Image = CType(resources.GetObject("KryptonButton30.Values.Image"),System.Drawing.Image)
        Me.KryptonButton30.Values.Text = ""
        '
        'chbMalaPismena
        '
        Me.chbMalaPismena.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.chbMalaPismena.Location = New System.Drawing.Point(34, 10)
        Me.chbMalaPismena.Name = "chbMalaPismena"
        Me.chbMalaPismena.Size = New System.Drawing.Size(27, 20)
        Me.chbMalaPismena.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbMalaPismena.TabIndex = 130
        Me.chbMalaPismena.TabStop = False
        Me.chbMalaPismena.Values.Text = "a"
        '
        'chbVelkaPismena
        '
        Me.chbVelkaPismena.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.chbVelkaPismena.Location = New System.Drawing.Point(33, 29)
        Me.chbVelkaPismena.Name = "chbVelkaPismena"
        Me.chbVelkaPismena.Size = New System.Drawing.Size(28, 20)
    End Sub

End Class
