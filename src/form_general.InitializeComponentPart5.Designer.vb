Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: následující procedura je vyžadována Návrhářem Windows Form
    'Můžete ji upravit pomocí Návrháře Windows Form. Nikdy ji neupravujte pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_general))
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(978, 1)
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'PAN_FILE
        '
        Me.PAN_FILE.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_FILE.Controls.Add(Me.KryptonButton3)
        Me.PAN_FILE.Controls.Add(Me.btnPortableShow)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel52data)
        Me.PAN_FILE.Controls.Add(Me.lblAktualPath)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel34)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel51)
        Me.PAN_FILE.Controls.Add(Me.btnExport)
        Me.PAN_FILE.Controls.Add(Me.rbVýchozí)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel37)
        Me.PAN_FILE.Controls.Add(Me.rbVlastní)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel33)
        Me.PAN_FILE.Controls.Add(Me.tbNewPath)
        Me.PAN_FILE.Controls.Add(Me.lbListZáloh)
        Me.PAN_FILE.Controls.Add(Me.btnOpenPath)
        Me.PAN_FILE.Controls.Add(Me.btnImport)
        Me.PAN_FILE.Controls.Add(Me.btnBackupRecovery)
        Me.PAN_FILE.Controls.Add(Me.btnBackupDelete)
        Me.PAN_FILE.Controls.Add(Me.btnBackupOpen)
        Me.PAN_FILE.Controls.Add(Me.pbBackupHelp)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel35)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel36)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel38)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel39)
        Me.PAN_FILE.Controls.Add(Me.btnSavePath)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel40)
        Me.PAN_FILE.Controls.Add(Me.KryptonLabel41)
        Me.PAN_FILE.Controls.Add(Me.KryptonBorderEdge14)
        Me.PAN_FILE.Controls.Add(Me.KryptonBorderEdge15)
        Me.PAN_FILE.Flags = 65534
        Me.PAN_FILE.LastVisibleSet = True
        Me.PAN_FILE.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_FILE.Name = "PAN_FILE"
        Me.PAN_FILE.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_FILE.Text = "FILE"
        Me.PAN_FILE.ToolTipTitle = "Page ToolTip"
        Me.PAN_FILE.UniqueName = "B0601F240E2D10E6E9840EE988A956B9"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton3.Location = New System.Drawing.Point(80, 89)
        Me.KryptonButton3.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.OverrideDefault.Back.Color1 = System.Drawing.Color.Red
        Me.KryptonButton3.OverrideFocus.Back.Color1 = System.Drawing.Color.Red
        Me.KryptonButton3.Size = New System.Drawing.Size(929, 66)
        Me.KryptonButton3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton3.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonButton3.StateCommon.Border.Rounding = 0
        Me.KryptonButton3.StateCommon.Border.Width = 0
        Me.KryptonButton3.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonButton3.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton3.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.KryptonButton3.TabIndex = 152
        Me.KryptonButton3.Values.Text = "Portable verze toto nepodporuje"
        Me.KryptonButton3.Visible = False
        '
        'btnPortableShow
        '
        Me.btnPortableShow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPortableShow.Location = New System.Drawing.Point(80, 89)
        Me.btnPortableShow.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnPortableShow.Name = "btnPortableShow"
        Me.btnPortableShow.OverrideDefault.Back.Color1 = System.Drawing.Color.Red
        Me.btnPortableShow.OverrideFocus.Back.Color1 = System.Drawing.Color.Red
        Me.btnPortableShow.Size = New System.Drawing.Size(929, 66)
        Me.btnPortableShow.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPortableShow.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnPortableShow.StateCommon.Border.Rounding = 0
        Me.btnPortableShow.StateCommon.Border.Width = 0
        Me.btnPortableShow.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnPortableShow.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnPortableShow.StateCommon.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnPortableShow.TabIndex = 153
        Me.btnPortableShow.Values.Text = "Portable verze toto nepodporuje"
        Me.btnPortableShow.Visible = False
        '
        'KryptonLabel52data
        '
        Me.KryptonLabel52data.Location = New System.Drawing.Point(80, 89)
        Me.KryptonLabel52data.Name = "KryptonLabel52data"
        Me.KryptonLabel52data.Size = New System.Drawing.Size(162, 30)
        Me.KryptonLabel52data.TabIndex = 127
        Me.KryptonLabel52data.Values.Text = "Aktuální umístění"
        '
        'lblAktualPath
        '
        Me.lblAktualPath.AutoSize = False
        Me.lblAktualPath.Location = New System.Drawing.Point(300, 89)
        Me.lblAktualPath.Name = "lblAktualPath"
        Me.lblAktualPath.Size = New System.Drawing.Size(621, 30)
        Me.lblAktualPath.StateNormal.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisWord
        Me.lblAktualPath.TabIndex = 126
        Me.lblAktualPath.Values.Text = "..."
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel34.Location = New System.Drawing.Point(80, 363)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(676, 28)
        Me.KryptonLabel34.TabIndex = 147
        Me.KryptonLabel34.Values.Text = "Uložte si soubor hesel kamkoli jen budete chtít. V případě potřeby může sloužit ja" &
    "ko záloha."
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(80, 125)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(138, 30)
        Me.KryptonLabel51.TabIndex = 128
        Me.KryptonLabel51.Values.Text = "Nové umístění"
        '
        'btnExport
        '
        Me.btnExport.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnExport.Location = New System.Drawing.Point(235, 392)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(35, 35)
        Me.btnExport.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnExport.TabIndex = 146
        Me.btnExport.TabStop = False
        Me.Help.SetToolTip(Me.btnExport, "Exportovat soubor hesel")
        Me.btnExport.Values.Image = CType(resources.GetObject("btnExport.Values.Image"), System.Drawing.Image)
        Me.btnExport.Values.Text = ""
        '
        'rbVýchozí
        '
        Me.rbVýchozí.Location = New System.Drawing.Point(300, 123)
        Me.rbVýchozí.Name = "rbVýchozí"
        Me.rbVýchozí.Size = New System.Drawing.Size(92, 30)
        Me.rbVýchozí.TabIndex = 129
        Me.rbVýchozí.TabStop = False
        Me.rbVýchozí.Values.Text = "Výchozí"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(325, 397)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(152, 30)
        Me.KryptonLabel37.TabIndex = 149
        Me.KryptonLabel37.Values.Text = "Importovat data"
        '
        'rbVlastní
        '
        Me.rbVlastní.Location = New System.Drawing.Point(422, 123)
        Me.rbVlastní.Name = "rbVlastní"
        Me.rbVlastní.Size = New System.Drawing.Size(82, 30)
        Me.rbVlastní.TabIndex = 130
        Me.rbVlastní.TabStop = False
        Me.rbVlastní.Values.Text = "Vlastní"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(80, 397)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(149, 30)
        Me.KryptonLabel33.TabIndex = 148
        Me.KryptonLabel33.Values.Text = "Exportovat data"
        '
        'tbNewPath
        '
        Me.tbNewPath.Location = New System.Drawing.Point(510, 120)
        Me.tbNewPath.Name = "tbNewPath"
        Me.tbNewPath.ReadOnly = True
        Me.tbNewPath.Size = New System.Drawing.Size(370, 35)
        Me.tbNewPath.TabIndex = 125
        Me.tbNewPath.TabStop = False
        '
        'lbListZáloh
        '
        Me.lbListZáloh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lbListZáloh.DropDownWidth = 139
        Me.lbListZáloh.Location = New System.Drawing.Point(244, 261)
        Me.lbListZáloh.Name = "lbListZáloh"
        Me.lbListZáloh.Size = New System.Drawing.Size(316, 33)
        Me.lbListZáloh.TabIndex = 142
        Me.lbListZáloh.TabStop = False
        '
        'btnOpenPath
        '
        Me.btnOpenPath.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnOpenPath.Location = New System.Drawing.Point(886, 119)
        Me.btnOpenPath.Name = "btnOpenPath"
        Me.btnOpenPath.Size = New System.Drawing.Size(35, 35)
        Me.btnOpenPath.TabIndex = 131
        Me.btnOpenPath.TabStop = False
        Me.Help.SetToolTip(Me.btnOpenPath, "Vybrat složku pro soubor hesel")
        Me.btnOpenPath.Values.Image = CType(resources.GetObject("btnOpenPath.Values.Image"), System.Drawing.Image)
        Me.btnOpenPath.Values.Text = ""
        '
        'btnImport
        '
        Me.btnImport.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnImport.Location = New System.Drawing.Point(483, 392)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(35, 35)
        Me.btnImport.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnImport.TabIndex = 145
        Me.btnImport.TabStop = False
        Me.Help.SetToolTip(Me.btnImport, "Importovat soubor hesel")
        Me.btnImport.Values.Image = CType(resources.GetObject("btnImport.Values.Image"), System.Drawing.Image)
        Me.btnImport.Values.Text = ""
        '
        'btnBackupRecovery
        '
        Me.btnBackupRecovery.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnBackupRecovery.Location = New System.Drawing.Point(607, 260)
        Me.btnBackupRecovery.Name = "btnBackupRecovery"
        Me.btnBackupRecovery.Size = New System.Drawing.Size(35, 35)
        Me.btnBackupRecovery.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnBackupRecovery.TabIndex = 136
        Me.btnBackupRecovery.TabStop = False
        Me.Help.SetToolTip(Me.btnBackupRecovery, "Obnovit vybranou zálohu souboru hesel")
        Me.btnBackupRecovery.Values.Image = CType(resources.GetObject("btnBackupRecovery.Values.Image"), System.Drawing.Image)
        Me.btnBackupRecovery.Values.Text = ""
        '
        'btnBackupDelete
        '
        Me.btnBackupDelete.Location = New System.Drawing.Point(648, 260)
        Me.btnBackupDelete.Name = "btnBackupDelete"
        Me.btnBackupDelete.Size = New System.Drawing.Size(35, 35)
        Me.btnBackupDelete.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnBackupDelete.TabIndex = 137
        Me.btnBackupDelete.TabStop = False
        Me.Help.SetToolTip(Me.btnBackupDelete, "Smazat vybranou zálohu souboru hesel")
        Me.btnBackupDelete.Values.Image = CType(resources.GetObject("btnBackupDelete.Values.Image"), System.Drawing.Image)
        Me.btnBackupDelete.Values.Text = ""
        '
        'btnBackupOpen
        '
        Me.btnBackupOpen.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnBackupOpen.Location = New System.Drawing.Point(566, 260)
        Me.btnBackupOpen.Name = "btnBackupOpen"
        Me.btnBackupOpen.Size = New System.Drawing.Size(35, 35)
        Me.btnBackupOpen.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnBackupOpen.TabIndex = 138
        Me.btnBackupOpen.TabStop = False
        Me.Help.SetToolTip(Me.btnBackupOpen, "Otevřít složku záloh souboru hesel")
        Me.btnBackupOpen.Values.Image = CType(resources.GetObject("btnBackupOpen.Values.Image"), System.Drawing.Image)
        Me.btnBackupOpen.Values.Text = ""
        '
        'pbBackupHelp
        '
        Me.pbBackupHelp.Image = CType(resources.GetObject("pbBackupHelp.Image"), System.Drawing.Image)
        Me.pbBackupHelp.Location = New System.Drawing.Point(689, 200)
        Me.pbBackupHelp.Name = "pbBackupHelp"
        Me.pbBackupHelp.Size = New System.Drawing.Size(330, 116)
        Me.pbBackupHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBackupHelp.TabIndex = 155
        Me.pbBackupHelp.TabStop = False
        Me.pbBackupHelp.Visible = False
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(37, 327)
        Me.KryptonLabel35.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(318, 30)
        Me.KryptonLabel35.TabIndex = 144
        Me.KryptonLabel35.Values.Image = CType(resources.GetObject("KryptonLabel35.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel35.Values.Text = "Import a export souboru hesel"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(80, 261)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(158, 30)
        Me.KryptonLabel36.TabIndex = 143
        Me.KryptonLabel36.Values.Text = "Dostupné zálohy"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel38.Location = New System.Drawing.Point(80, 224)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(537, 28)
        Me.KryptonLabel38.TabIndex = 141
        Me.KryptonLabel38.Values.Text = "Automatické vytváření zálohy hesel při ukončení programu je aktivováno"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(35, 188)
        Me.KryptonLabel39.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(298, 30)
        Me.KryptonLabel39.TabIndex = 133
        Me.KryptonLabel39.Values.Image = CType(resources.GetObject("KryptonLabel39.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel39.Values.Text = "Záložní kopie souboru hesel"
        '
        'btnSavePath
        '
        Me.btnSavePath.Location = New System.Drawing.Point(954, 100)
        Me.btnSavePath.Name = "btnSavePath"
        Me.btnSavePath.Size = New System.Drawing.Size(55, 55)
        Me.btnSavePath.TabIndex = 132
        Me.btnSavePath.TabStop = False
        Me.Help.SetToolTip(Me.btnSavePath, "Uložit nové umístění souboru hesel")
        Me.btnSavePath.Values.Image = CType(resources.GetObject("btnSavePath.Values.Image"), System.Drawing.Image)
        Me.btnSavePath.Values.Text = ""
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(37, 53)
        Me.KryptonLabel40.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(296, 30)
        Me.KryptonLabel40.TabIndex = 124
        Me.KryptonLabel40.Values.Image = CType(resources.GetObject("KryptonLabel40.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel40.Values.Text = "Umístění datového souboru"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(49, 5)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(220, 30)
        Me.KryptonLabel41.TabIndex = 106
        Me.KryptonLabel41.Values.Text = "Možnosti souboru hesel"
        '
        'KryptonBorderEdge14
        '
        Me.KryptonBorderEdge14.AutoSize = False
        Me.KryptonBorderEdge14.Location = New System.Drawing.Point(0, 39)
        Me.KryptonBorderEdge14.Name = "KryptonBorderEdge14"
        Me.KryptonBorderEdge14.Size = New System.Drawing.Size(269, 3)
        Me.KryptonBorderEdge14.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge14.Text = "KryptonBorderEdge14"
        '
        'KryptonBorderEdge15
        '
        Me.KryptonBorderEdge15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge15.AutoSize = False
        Me.KryptonBorderEdge15.Location = New System.Drawing.Point(88, 40)
        Me.KryptonBorderEdge15.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge15.Name = "KryptonBorderEdge15"
        Me.KryptonBorderEdge15.Size = New System.Drawing.Size(978, 1)
        Me.KryptonBorderEdge15.Text = "KryptonBorderEdge15"
        '
        'PAN_HELP
        '
        Me.PAN_HELP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_HELP.Controls.Add(Me.WebBrowser2)
        Me.PAN_HELP.Controls.Add(Me.lblHelpTitle)
        Me.PAN_HELP.Controls.Add(Me.KryptonBorderEdge7)
        Me.PAN_HELP.Controls.Add(Me.KryptonBorderEdge8)
        Me.PAN_HELP.Flags = 65534
        Me.PAN_HELP.LastVisibleSet = True
        Me.PAN_HELP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_HELP.Name = "PAN_HELP"
        Me.PAN_HELP.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_HELP.Text = "HELP"
        Me.PAN_HELP.ToolTipTitle = "Page ToolTip"
        Me.PAN_HELP.UniqueName = "F090B75D171E379CD88186ED7AFCD54E"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 47)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(1045, 441)
        Me.WebBrowser2.TabIndex = 133
        Me.WebBrowser2.TabStop = False
        '
        'lblHelpTitle
        '
        Me.lblHelpTitle.Location = New System.Drawing.Point(49, 5)
        Me.lblHelpTitle.Name = "lblHelpTitle"
        Me.lblHelpTitle.Size = New System.Drawing.Size(160, 30)
        Me.lblHelpTitle.TabIndex = 130
        Me.lblHelpTitle.Values.Text = "Online nápověda"
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.AutoSize = False
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(0, 39)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(209, 3)
        Me.KryptonBorderEdge7.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge7.Text = "KryptonBorderEdge7"
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge8.AutoSize = False
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(88, 40)
        Me.KryptonBorderEdge8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(978, 1)
        Me.KryptonBorderEdge8.Text = "KryptonBorderEdge8"
        '
        'PAN_ABOUT
        '
        Me.PAN_ABOUT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel50)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonButton38)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel49)
        Me.PAN_ABOUT.Controls.Add(Me.lblIDSource)
        Me.PAN_ABOUT.Controls.Add(Me.LinkLabel1)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel1)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel12)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel13)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel14)
        Me.PAN_ABOUT.Controls.Add(Me.lblInternalID)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel52)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel17)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonLabel18)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonBorderEdge4)
        Me.PAN_ABOUT.Controls.Add(Me.KryptonBorderEdge5)
        Me.PAN_ABOUT.Flags = 65534
        Me.PAN_ABOUT.LastVisibleSet = True
        Me.PAN_ABOUT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_ABOUT.Name = "PAN_ABOUT"
        Me.PAN_ABOUT.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_ABOUT.Text = "ABOUT"
        Me.PAN_ABOUT.ToolTipTitle = "Page ToolTip"
        Me.PAN_ABOUT.UniqueName = "F7A8AD7906F796578113558229A997BB"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel50.Location = New System.Drawing.Point(80, 207)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(904, 28)
        Me.KryptonLabel50.TabIndex = 146
        Me.KryptonLabel50.Values.Text = "Aktivace je prováděna při každém spuštění. V případě selhání se program přepne do " &
    "Offline režimu s omezenou funkčností."
        '
        'KryptonButton38
        '
        Me.KryptonButton38.Location = New System.Drawing.Point(990, 203)
        Me.KryptonButton38.Name = "KryptonButton38"
        Me.KryptonButton38.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton38.TabIndex = 152
        Me.KryptonButton38.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton38, "Nová kontrola aktivace programu")
        Me.KryptonButton38.Values.Image = CType(resources.GetObject("KryptonButton38.Values.Image"), System.Drawing.Image)
        Me.KryptonButton38.Values.Text = ""
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(37, 171)
        Me.KryptonLabel49.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(220, 30)
        Me.KryptonLabel49.TabIndex = 145
        Me.KryptonLabel49.Values.Image = CType(resources.GetObject("KryptonLabel49.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel49.Values.Text = "Aktivace programu"
        '
        'lblIDSource
        '
        Me.lblIDSource.Location = New System.Drawing.Point(355, 53)
        Me.lblIDSource.Name = "lblIDSource"
        Me.lblIDSource.Size = New System.Drawing.Size(377, 30)
        Me.lblIDSource.TabIndex = 154
        Me.lblIDSource.Values.Text = "Gold! PassCage 4.0.0 (ID: GPC400_171202)"
        Me.lblIDSource.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(81, 423)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(232, 30)
        Me.LinkLabel1.TabIndex = 151
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://passvendor.example"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(80, 371)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(660, 49)
        Me.KryptonLabel1.TabIndex = 150
        Me.KryptonLabel1.Values.Text = "Navštivte web programu pro získání více informací a objevte další zajímavé progra" &
    "my." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mimo jiné naleznete na webu i možnost kontaktu pro získání pomoci s " &
    "vaším problémem."
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(37, 335)
        Me.KryptonLabel12.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(273, 30)
        Me.KryptonLabel12.TabIndex = 149
        Me.KryptonLabel12.Values.Image = CType(resources.GetObject("KryptonLabel12.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel12.Values.Text = "Více informací a podpora"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel13.Location = New System.Drawing.Point(80, 289)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(747, 28)
        Me.KryptonLabel13.TabIndex = 148
        Me.KryptonLabel13.Values.Text = "Kontrola aktualizací probíhá zcela automaticky. Jakmile bude nová verze připravena" &
    ", dozvíte se o tom."
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(37, 253)
        Me.KryptonLabel14.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(245, 30)
        Me.KryptonLabel14.TabIndex = 147
        Me.KryptonLabel14.Values.Image = CType(resources.GetObject("KryptonLabel14.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel14.Values.Text = "Aktualizace programu"
        '
        'lblInternalID
        '
        Me.lblInternalID.Location = New System.Drawing.Point(80, 89)
        Me.lblInternalID.Name = "lblInternalID"
        Me.lblInternalID.Size = New System.Drawing.Size(103, 30)
        Me.lblInternalID.TabIndex = 144
        Me.lblInternalID.Values.Text = "Internal ID"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel52.Location = New System.Drawing.Point(80, 125)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(396, 28)
        Me.KryptonLabel52.TabIndex = 143
        Me.KryptonLabel52.Values.Text = "Tento údaj bude potřebný v případě získání podpory."
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(37, 53)
        Me.KryptonLabel17.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(321, 30)
        Me.KryptonLabel17.TabIndex = 142
        Me.KryptonLabel17.Values.Image = CType(resources.GetObject("KryptonLabel17.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel17.Values.Text = "Detailní informace o programu"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(49, 5)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(119, 30)
        Me.KryptonLabel18.TabIndex = 130
        Me.KryptonLabel18.Values.Text = "O programu"
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(0, 39)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(168, 3)
        Me.KryptonBorderEdge4.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(88, 40)
        Me.KryptonBorderEdge5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(978, 1)
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'btnClearClipboard
        '
        Me.btnClearClipboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearClipboard.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnClearClipboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearClipboard.Location = New System.Drawing.Point(839, 0)
        Me.btnClearClipboard.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClearClipboard.Name = "btnClearClipboard"
        Me.btnClearClipboard.Size = New System.Drawing.Size(52, 39)
        Me.btnClearClipboard.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnClearClipboard.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnClearClipboard.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClearClipboard.StateCommon.Border.Rounding = 0
        Me.btnClearClipboard.StateCommon.Border.Width = 0
        Me.btnClearClipboard.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClearClipboard.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClearClipboard.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClearClipboard.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClearClipboard.TabIndex = 214
        Me.btnClearClipboard.TabStop = False
        Me.Help.SetToolTip(Me.btnClearClipboard, "Vymazat obsah schránky")
        Me.btnClearClipboard.Values.Image = CType(resources.GetObject("btnClearClipboard.Values.Image"), System.Drawing.Image)
        Me.btnClearClipboard.Values.Text = ""
        Me.btnClearClipboard.Visible = False
        '
        'btnOffline
        '
        Me.btnOffline.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.Location = New System.Drawing.Point(578, 0)
        Me.btnOffline.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.OverrideDefault.Back.Color1 = System.Drawing.Color.Gray
        Me.btnOffline.OverrideFocus.Back.Color1 = System.Drawing.Color.Gray
        Me.btnOffline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOffline.Size = New System.Drawing.Size(156, 39)
        Me.btnOffline.StateCommon.Back.Color1 = System.Drawing.Color.Gray
        Me.btnOffline.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnOffline.StateCommon.Border.Rounding = 0
        Me.btnOffline.StateCommon.Border.Width = 0
        Me.btnOffline.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnOffline.StatePressed.Back.Color1 = System.Drawing.Color.Silver
        Me.btnOffline.StateTracking.Back.Color1 = System.Drawing.Color.DimGray
        Me.btnOffline.TabIndex = 215
        Me.btnOffline.TabStop = False
        Me.Help.SetToolTip(Me.btnOffline, "Program je v Offline režimu s omezenou funkčností")
        Me.btnOffline.Values.Image = CType(resources.GetObject("btnOffline.Values.Image"), System.Drawing.Image)
        Me.btnOffline.Values.Text = "Offline"
        Me.btnOffline.Visible = False
        '
        'btnAktualizovat
        '
        Me.btnAktualizovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAktualizovat.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnAktualizovat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAktualizovat.Location = New System.Drawing.Point(735, 0)
        Me.btnAktualizovat.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAktualizovat.Name = "btnAktualizovat"
        Me.btnAktualizovat.Size = New System.Drawing.Size(52, 39)
        Me.btnAktualizovat.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAktualizovat.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAktualizovat.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnAktualizovat.StateCommon.Border.Rounding = 0
        Me.btnAktualizovat.StateCommon.Border.Width = 0
        Me.btnAktualizovat.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAktualizovat.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAktualizovat.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAktualizovat.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAktualizovat.TabIndex = 216
        Me.btnAktualizovat.TabStop = False
        Me.Help.SetToolTip(Me.btnAktualizovat, "Je dostupná nová verze programu")
        Me.btnAktualizovat.Values.Image = CType(resources.GetObject("btnAktualizovat.Values.Image"), System.Drawing.Image)
        Me.btnAktualizovat.Values.Text = ""
        Me.btnAktualizovat.Visible = False
        '
        'btnInfo
        '
        Me.btnInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInfo.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfo.Location = New System.Drawing.Point(787, 0)
        Me.btnInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(52, 39)
        Me.btnInfo.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnInfo.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnInfo.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnInfo.StateCommon.Border.Rounding = 0
        Me.btnInfo.StateCommon.Border.Width = 0
        Me.btnInfo.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnInfo.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnInfo.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnInfo.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnInfo.TabIndex = 217
        Me.btnInfo.TabStop = False
        Me.Help.SetToolTip(Me.btnInfo, "Nová zpráva k programu")
        Me.btnInfo.Values.Image = CType(resources.GetObject("btnInfo.Values.Image"), System.Drawing.Image)
        Me.btnInfo.Values.Text = ""
        Me.btnInfo.Visible = False
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '
        'cmGeneral
        '
        Me.cmGeneral.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading2, Me.KryptonContextMenuItems7})
        '
        'KryptonContextMenuHeading2
        '
        Me.KryptonContextMenuHeading2.ExtraText = ""
        Me.KryptonContextMenuHeading2.Text = "Předvolba"
        '
        'KryptonContextMenuItems7
        '
        Me.KryptonContextMenuItems7.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItemP1, Me.KryptonContextMenuItemP2, Me.KryptonContextMenuItemP3, Me.KryptonContextMenuItemP4, Me.KryptonContextMenuItemP5})
        '
        'KryptonContextMenuItemP1
        '
        Me.KryptonContextMenuItemP1.ExtraText = "6 znaků: a, A, 1"
        Me.KryptonContextMenuItemP1.Text = "Předvolba 1"
        '
        'KryptonContextMenuItemP2
        '
        Me.KryptonContextMenuItemP2.ExtraText = "10 znaků: a, A, 1"
        Me.KryptonContextMenuItemP2.Text = "Předvolba 2"
        '
        'KryptonContextMenuItemP3
        '
        Me.KryptonContextMenuItemP3.ExtraText = "12 znaků: a, A, 1, +"
        Me.KryptonContextMenuItemP3.Text = "Předvolba 3"
        '
        'KryptonContextMenuItemP4
        '
        Me.KryptonContextMenuItemP4.ExtraText = "18 znaků: a, A, 1, +"
        Me.KryptonContextMenuItemP4.Text = "Předvolba 4"
        '
        'KryptonContextMenuItemP5
        '
        Me.KryptonContextMenuItemP5.ExtraText = "24 znaků: a, A, 1, +"
        Me.KryptonContextMenuItemP5.Text = "Předvolba 5"
        '
        'tbGenNewPass
        '
        Me.tbGenNewPass.KryptonContextMenu = Me.cmGeneral
        '
        'timCopy
        '
        Me.timCopy.Interval = 2000
        '
        'timOffline
        '
        Me.timOffline.Interval = 1020
        '
        'timClip
        '
        Me.timClip.Enabled = True
        Me.timClip.Interval = 1000
    End Sub

End Class
