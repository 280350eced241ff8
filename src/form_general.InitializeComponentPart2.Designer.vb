Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: následující procedura je vyžadována programu Návrháři formulářů systému Windows
    'Lze ji upravit pomocí nástroje Návrháři formulářů systému Windows.  
    'Pomocí editoru kódu system Windows ji neupravujte.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_general))
        Me.KryptonButton31.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton31.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton31.TabIndex = 190
        Me.KryptonButton31.TabStop = False
        Me.KryptonButton31.Values.Image = CType(resources.GetObject("KryptonButton31.Values.Image"), System.Drawing.Image)
        Me.KryptonButton31.Values.Text = ""
        '
        'KryptonButton29
        '
        Me.KryptonButton29.Location = New System.Drawing.Point(229, 112)
        Me.KryptonButton29.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton29.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton29.TabIndex = 189
        Me.KryptonButton29.TabStop = False
        Me.KryptonButton29.Values.Image = CType(resources.GetObject("KryptonButton29.Values.Image"), System.Drawing.Image)
        Me.KryptonButton29.Values.Text = ""
        '
        'KryptonButton28
        '
        Me.KryptonButton28.Location = New System.Drawing.Point(194, 112)
        Me.KryptonButton28.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton28.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton28.TabIndex = 188
        Me.KryptonButton28.TabStop = False
        Me.KryptonButton28.Values.Image = CType(resources.GetObject("KryptonButton28.Values.Image"), System.Drawing.Image)
        Me.KryptonButton28.Values.Text = ""
        '
        'KryptonButton26
        '
        Me.KryptonButton26.Location = New System.Drawing.Point(159, 112)
        Me.KryptonButton26.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton26.Name = "KryptonButton26"
        Me.KryptonButton26.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton26.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton26.TabIndex = 187
        Me.KryptonButton26.TabStop = False
        Me.KryptonButton26.Values.Image = CType(resources.GetObject("KryptonButton26.Values.Image"), System.Drawing.Image)
        Me.KryptonButton26.Values.Text = ""
        '
        'KryptonButton25
        '
        Me.KryptonButton25.Location = New System.Drawing.Point(124, 112)
        Me.KryptonButton25.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton25.Name = "KryptonButton25"
        Me.KryptonButton25.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton25.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton25.TabIndex = 186
        Me.KryptonButton25.TabStop = False
        Me.KryptonButton25.Values.Image = CType(resources.GetObject("KryptonButton25.Values.Image"), System.Drawing.Image)
        Me.KryptonButton25.Values.Text = ""
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(264, 24)
        Me.KryptonButton12.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton12.TabIndex = 114
        Me.KryptonButton12.TabStop = False
        Me.KryptonButton12.Values.Image = CType(resources.GetObject("KryptonButton12.Values.Image"), System.Drawing.Image)
        Me.KryptonButton12.Values.Text = ""
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(216, 21)
        Me.KryptonButton2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton2.TabIndex = 113
        Me.KryptonButton2.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton2, "Vyhledat ikonu záznamu pro umístění do oblíbených")
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.Text = ""
        '
        'pbTemp
        '
        Me.pbTemp.Location = New System.Drawing.Point(23, 46)
        Me.pbTemp.Name = "pbTemp"
        Me.pbTemp.Size = New System.Drawing.Size(68, 10)
        Me.pbTemp.TabIndex = 112
        Me.pbTemp.TabStop = False
        Me.pbTemp.Visible = False
        '
        'KryptonButton27
        '
        Me.KryptonButton27.Location = New System.Drawing.Point(254, 21)
        Me.KryptonButton27.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton27.Name = "KryptonButton27"
        Me.KryptonButton27.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton27.TabIndex = 102
        Me.KryptonButton27.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton27, "Vyhledat ikonu záznamu pro umístění do oblíbených")
        Me.KryptonButton27.Values.Image = CType(resources.GetObject("KryptonButton27.Values.Image"), System.Drawing.Image)
        Me.KryptonButton27.Values.Text = ""
        '
        'btnTop12
        '
        Me.btnTop12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop12.Location = New System.Drawing.Point(202, 337)
        Me.btnTop12.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop12.Name = "btnTop12"
        Me.btnTop12.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop12.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop12.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop12.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop12.Size = New System.Drawing.Size(87, 87)
        Me.btnTop12.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop12.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop12.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop12.StateCommon.Border.Rounding = 0
        Me.btnTop12.StateCommon.Border.Width = 0
        Me.btnTop12.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop12.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop12.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop12.StateTracking.Border.Rounding = 0
        Me.btnTop12.StateTracking.Border.Width = 1
        Me.btnTop12.TabIndex = 43
        Me.btnTop12.TabStop = False
        Me.btnTop12.Values.Text = ""
        '
        'btnTop11
        '
        Me.btnTop11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop11.Location = New System.Drawing.Point(113, 337)
        Me.btnTop11.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop11.Name = "btnTop11"
        Me.btnTop11.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop11.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop11.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop11.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop11.Size = New System.Drawing.Size(87, 87)
        Me.btnTop11.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop11.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop11.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop11.StateCommon.Border.Rounding = 0
        Me.btnTop11.StateCommon.Border.Width = 0
        Me.btnTop11.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop11.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop11.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop11.StateTracking.Border.Rounding = 0
        Me.btnTop11.StateTracking.Border.Width = 1
        Me.btnTop11.TabIndex = 42
        Me.btnTop11.TabStop = False
        Me.btnTop11.Values.Text = ""
        '
        'btnTop10
        '
        Me.btnTop10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop10.Location = New System.Drawing.Point(24, 337)
        Me.btnTop10.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop10.Name = "btnTop10"
        Me.btnTop10.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop10.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop10.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop10.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop10.Size = New System.Drawing.Size(87, 87)
        Me.btnTop10.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop10.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop10.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop10.StateCommon.Border.Rounding = 0
        Me.btnTop10.StateCommon.Border.Width = 0
        Me.btnTop10.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop10.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop10.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop10.StateTracking.Border.Rounding = 0
        Me.btnTop10.StateTracking.Border.Width = 1
        Me.btnTop10.TabIndex = 41
        Me.btnTop10.TabStop = False
        Me.btnTop10.Values.Text = ""
        '
        'btnTop09
        '
        Me.btnTop09.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop09.Location = New System.Drawing.Point(202, 248)
        Me.btnTop09.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop09.Name = "btnTop09"
        Me.btnTop09.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop09.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop09.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop09.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop09.Size = New System.Drawing.Size(87, 87)
        Me.btnTop09.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop09.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop09.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop09.StateCommon.Border.Rounding = 0
        Me.btnTop09.StateCommon.Border.Width = 0
        Me.btnTop09.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop09.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop09.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop09.StateTracking.Border.Rounding = 0
        Me.btnTop09.StateTracking.Border.Width = 1
        Me.btnTop09.TabIndex = 40
        Me.btnTop09.TabStop = False
        Me.btnTop09.Values.Text = ""
        '
        'btnTop08
        '
        Me.btnTop08.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop08.Location = New System.Drawing.Point(113, 248)
        Me.btnTop08.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop08.Name = "btnTop08"
        Me.btnTop08.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop08.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop08.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop08.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop08.Size = New System.Drawing.Size(87, 87)
        Me.btnTop08.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop08.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop08.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop08.StateCommon.Border.Rounding = 0
        Me.btnTop08.StateCommon.Border.Width = 0
        Me.btnTop08.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop08.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop08.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop08.StateTracking.Border.Rounding = 0
        Me.btnTop08.StateTracking.Border.Width = 1
        Me.btnTop08.TabIndex = 38
        Me.btnTop08.TabStop = False
        Me.btnTop08.Values.Text = ""
        '
        'btnTop07
        '
        Me.btnTop07.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop07.Location = New System.Drawing.Point(24, 248)
        Me.btnTop07.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop07.Name = "btnTop07"
        Me.btnTop07.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop07.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop07.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop07.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop07.Size = New System.Drawing.Size(87, 87)
        Me.btnTop07.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop07.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop07.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop07.StateCommon.Border.Rounding = 0
        Me.btnTop07.StateCommon.Border.Width = 0
        Me.btnTop07.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop07.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop07.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop07.StateTracking.Border.Rounding = 0
        Me.btnTop07.StateTracking.Border.Width = 1
        Me.btnTop07.TabIndex = 37
        Me.btnTop07.TabStop = False
        Me.btnTop07.Values.Text = ""
        '
        'btnTop06
        '
        Me.btnTop06.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop06.Location = New System.Drawing.Point(202, 159)
        Me.btnTop06.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop06.Name = "btnTop06"
        Me.btnTop06.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop06.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop06.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop06.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop06.Size = New System.Drawing.Size(87, 87)
        Me.btnTop06.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop06.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop06.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop06.StateCommon.Border.Rounding = 0
        Me.btnTop06.StateCommon.Border.Width = 0
        Me.btnTop06.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop06.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop06.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop06.StateTracking.Border.Rounding = 0
        Me.btnTop06.StateTracking.Border.Width = 1
        Me.btnTop06.TabIndex = 36
        Me.btnTop06.TabStop = False
        Me.btnTop06.Values.Text = ""
        '
        'btnTop05
        '
        Me.btnTop05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop05.Location = New System.Drawing.Point(113, 159)
        Me.btnTop05.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop05.Name = "btnTop05"
        Me.btnTop05.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop05.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop05.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop05.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop05.Size = New System.Drawing.Size(87, 87)
        Me.btnTop05.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop05.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop05.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop05.StateCommon.Border.Rounding = 0
        Me.btnTop05.StateCommon.Border.Width = 0
        Me.btnTop05.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop05.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop05.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop05.StateTracking.Border.Rounding = 0
        Me.btnTop05.StateTracking.Border.Width = 1
        Me.btnTop05.TabIndex = 35
        Me.btnTop05.TabStop = False
        Me.btnTop05.Values.Text = ""
        '
        'btnTop04
        '
        Me.btnTop04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop04.Location = New System.Drawing.Point(24, 159)
        Me.btnTop04.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop04.Name = "btnTop04"
        Me.btnTop04.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop04.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop04.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop04.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop04.Size = New System.Drawing.Size(87, 87)
        Me.btnTop04.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop04.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop04.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop04.StateCommon.Border.Rounding = 0
        Me.btnTop04.StateCommon.Border.Width = 0
        Me.btnTop04.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop04.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop04.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop04.StateTracking.Border.Rounding = 0
        Me.btnTop04.StateTracking.Border.Width = 1
        Me.btnTop04.TabIndex = 34
        Me.btnTop04.TabStop = False
        Me.btnTop04.Values.Text = ""
        '
        'btnTop03
        '
        Me.btnTop03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop03.Location = New System.Drawing.Point(202, 70)
        Me.btnTop03.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop03.Name = "btnTop03"
        Me.btnTop03.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop03.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop03.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop03.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop03.Size = New System.Drawing.Size(87, 87)
        Me.btnTop03.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop03.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop03.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop03.StateCommon.Border.Rounding = 0
        Me.btnTop03.StateCommon.Border.Width = 0
        Me.btnTop03.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop03.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop03.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop03.StateTracking.Border.Rounding = 0
        Me.btnTop03.StateTracking.Border.Width = 1
        Me.btnTop03.TabIndex = 33
        Me.btnTop03.TabStop = False
        Me.btnTop03.Values.Text = ""
        '
        'btnTop02
        '
        Me.btnTop02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop02.Location = New System.Drawing.Point(113, 70)
        Me.btnTop02.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop02.Name = "btnTop02"
        Me.btnTop02.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop02.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop02.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop02.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop02.Size = New System.Drawing.Size(87, 87)
        Me.btnTop02.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop02.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop02.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop02.StateCommon.Border.Rounding = 0
        Me.btnTop02.StateCommon.Border.Width = 0
        Me.btnTop02.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop02.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop02.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop02.StateTracking.Border.Rounding = 0
        Me.btnTop02.StateTracking.Border.Width = 1
        Me.btnTop02.TabIndex = 32
        Me.btnTop02.TabStop = False
        Me.btnTop02.Values.Text = ""
        '
        'btnTop01
        '
        Me.btnTop01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop01.Location = New System.Drawing.Point(24, 70)
        Me.btnTop01.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnTop01.Name = "btnTop01"
        Me.btnTop01.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.btnTop01.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnTop01.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.btnTop01.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnTop01.Size = New System.Drawing.Size(87, 87)
        Me.btnTop01.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.btnTop01.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnTop01.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop01.StateCommon.Border.Rounding = 0
        Me.btnTop01.StateCommon.Border.Width = 0
        Me.btnTop01.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop01.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTop01.StateTracking.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnTop01.StateTracking.Border.Rounding = 0
        Me.btnTop01.StateTracking.Border.Width = 1
        Me.btnTop01.TabIndex = 28
        Me.btnTop01.TabStop = False
        Me.btnTop01.Values.Text = ""
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(24, 21)
        Me.KryptonLabel10.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(135, 30)
        Me.KryptonLabel10.TabIndex = 28
        Me.KryptonLabel10.Values.Image = CType(resources.GetObject("KryptonLabel10.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel10.Values.Text = "Oblíbené"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton11.Location = New System.Drawing.Point(641, 61)
        Me.KryptonButton11.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton11.TabIndex = 39
        Me.KryptonButton11.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton11, "Editovat záznam")
        Me.KryptonButton11.Values.Image = CType(resources.GetObject("KryptonButton11.Values.Image"), System.Drawing.Image)
        Me.KryptonButton11.Values.Text = ""
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(682, 61)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(35, 35)
        Me.btnDelete.TabIndex = 30
        Me.btnDelete.TabStop = False
        Me.Help.SetToolTip(Me.btnDelete, "Smazat záznam")
        Me.btnDelete.Values.Image = CType(resources.GetObject("btnDelete.Values.Image"), System.Drawing.Image)
        Me.btnDelete.Values.Text = ""
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(253, 61)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(35, 35)
        Me.btnNew.TabIndex = 29
        Me.btnNew.TabStop = False
        Me.Help.SetToolTip(Me.btnNew, "Přidat záznam")
        Me.btnNew.Values.Image = CType(resources.GetObject("btnNew.Values.Image"), System.Drawing.Image)
        Me.btnNew.Values.Text = ""
        '
        'lbZáznamy
        '
        Me.lbZáznamy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbZáznamy.ItemStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Alternate
        Me.lbZáznamy.Location = New System.Drawing.Point(30, 101)
        Me.lbZáznamy.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.lbZáznamy.Name = "lbZáznamy"
        Me.lbZáznamy.OverrideFocus.Node.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.lbZáznamy.OverrideFocus.Node.Border.Width = 0
        Me.lbZáznamy.OverrideFocus.Node.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbZáznamy.Size = New System.Drawing.Size(258, 388)
        Me.lbZáznamy.Sorted = True
        Me.lbZáznamy.StateCheckedNormal.Node.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.lbZáznamy.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteDoubleRedirect).Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.lbZáznamy.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteDoubleRedirect).Border.Width = 0
        Me.lbZáznamy.StateCommon.Node.Back.Color1 = System.Drawing.Color.White
        Me.lbZáznamy.StateCommon.Node.Border.Color1 = System.Drawing.Color.White
        Me.lbZáznamy.StateCommon.Node.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.lbZáznamy.StateCommon.Node.Content.ShortText.Color1 = System.Drawing.Color.Gray
        Me.lbZáznamy.TabIndex = 8
        Me.lbZáznamy.TabStop = False
        Me.lbZáznamy.Visible = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(9, 60)
        Me.KryptonLabel3.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(205, 30)
        Me.KryptonLabel3.TabIndex = 9
        Me.KryptonLabel3.Values.Image = CType(resources.GetObject("KryptonLabel3.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel3.Values.Text = "Seznam záznamů"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(311, 61)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(188, 30)
        Me.KryptonLabel4.TabIndex = 10
        Me.KryptonLabel4.Values.Image = CType(resources.GetObject("KryptonLabel4.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel4.Values.Text = "Detail záznamu"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel5.Location = New System.Drawing.Point(332, 114)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(28, 28)
        Me.KryptonLabel5.TabIndex = 11
        Me.KryptonLabel5.Values.Image = CType(resources.GetObject("KryptonLabel5.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel5.Values.Text = ""
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel6.Location = New System.Drawing.Point(332, 171)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(28, 28)
        Me.KryptonLabel6.TabIndex = 13
        Me.KryptonLabel6.Values.Image = CType(resources.GetObject("KryptonLabel6.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel6.Values.Text = ""
        '
        'tbUrl
        '
        Me.tbUrl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbUrl.Location = New System.Drawing.Point(372, 225)
        Me.tbUrl.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbUrl.Name = "tbUrl"
        Me.tbUrl.ReadOnly = True
        Me.tbUrl.ShortcutsEnabled = False
        Me.tbUrl.Size = New System.Drawing.Size(263, 34)
        Me.tbUrl.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.tbUrl.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.tbUrl.StateCommon.Border.Width = 1
        Me.tbUrl.TabIndex = 16
        Me.tbUrl.TabStop = False
        Me.Help.SetToolTip(Me.tbUrl, "Webová adresa záznamu")
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel7.Location = New System.Drawing.Point(332, 229)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(28, 28)
        Me.KryptonLabel7.TabIndex = 15
        Me.KryptonLabel7.Values.Image = CType(resources.GetObject("KryptonLabel7.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel7.Values.Text = ""
        '
        'tbUsername
        '
        Me.tbUsername.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbUsername.Location = New System.Drawing.Point(372, 283)
        Me.tbUsername.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbUsername.Name = "tbUsername"
        Me.tbUsername.ReadOnly = True
        Me.tbUsername.ShortcutsEnabled = False
        Me.tbUsername.Size = New System.Drawing.Size(304, 34)
        Me.tbUsername.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.tbUsername.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.tbUsername.StateCommon.Border.Width = 1
        Me.tbUsername.TabIndex = 18
        Me.tbUsername.TabStop = False
        Me.Help.SetToolTip(Me.tbUsername, "Uživatelské jméno")
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel8.Location = New System.Drawing.Point(332, 287)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(28, 28)
        Me.KryptonLabel8.TabIndex = 17
        Me.KryptonLabel8.Values.Image = CType(resources.GetObject("KryptonLabel8.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel8.Values.Text = ""
        '
        'tbPassword
        '
        Me.tbPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPassword.Location = New System.Drawing.Point(416, 341)
        Me.tbPassword.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tbPassword.ReadOnly = True
        Me.tbPassword.ShortcutsEnabled = False
        Me.tbPassword.Size = New System.Drawing.Size(260, 34)
        Me.tbPassword.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.tbPassword.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.tbPassword.StateCommon.Border.Width = 1
        Me.tbPassword.TabIndex = 20
        Me.tbPassword.TabStop = False
        Me.Help.SetToolTip(Me.tbPassword, "Heslo")
        Me.tbPassword.UseSystemPasswordChar = True
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel9.Location = New System.Drawing.Point(332, 345)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(28, 28)
        Me.KryptonLabel9.TabIndex = 19
        Me.KryptonLabel9.Values.Image = CType(resources.GetObject("KryptonLabel9.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel9.Values.Text = ""
        '
        'tbComment
        '
        Me.tbComment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbComment.Location = New System.Drawing.Point(372, 399)
        Me.tbComment.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbComment.Multiline = True
        Me.tbComment.Name = "tbComment"
        Me.tbComment.ReadOnly = True
        Me.tbComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbComment.Size = New System.Drawing.Size(345, 80)
        Me.tbComment.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.tbComment.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.tbComment.StateCommon.Border.Width = 1
        Me.tbComment.TabIndex = 24
        Me.tbComment.TabStop = False
        Me.Help.SetToolTip(Me.tbComment, "Komentář k záznamu")
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel11.Location = New System.Drawing.Point(332, 401)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(28, 28)
        Me.KryptonLabel11.TabIndex = 23
        Me.KryptonLabel11.Values.Image = CType(resources.GetObject("KryptonLabel11.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel11.Values.Text = ""
        '
        'lbTempItems
        '
        Me.lbTempItems.FormattingEnabled = True
        Me.lbTempItems.Location = New System.Drawing.Point(4, 377)
        Me.lbTempItems.Name = "lbTempItems"
        Me.lbTempItems.Size = New System.Drawing.Size(276, 95)
        Me.lbTempItems.Sorted = True
        Me.lbTempItems.TabIndex = 28
        Me.lbTempItems.TabStop = False
        Me.lbTempItems.Visible = False
        '
        'cbKategorieFilter
        '
        Me.cbKategorieFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKategorieFilter.DropDownWidth = 139
        Me.cbKategorieFilter.Location = New System.Drawing.Point(183, 439)
        Me.cbKategorieFilter.Name = "cbKategorieFilter"
        Me.cbKategorieFilter.Size = New System.Drawing.Size(44, 33)
        Me.cbKategorieFilter.Sorted = True
        Me.cbKategorieFilter.TabIndex = 76
        Me.cbKategorieFilter.TabStop = False
        Me.cbKategorieFilter.Visible = False
        '
        'tbTitle
        '
        Me.tbTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbTitle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.tbTitle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tbTitle.DropButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Gallery
        Me.tbTitle.DropDownWidth = 139
        Me.tbTitle.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.tbTitle.Location = New System.Drawing.Point(372, 104)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(345, 45)
        Me.tbTitle.Sorted = True
        Me.tbTitle.StateActive.ComboBox.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbTitle.StateCommon.ComboBox.Back.Color1 = System.Drawing.Color.White
        Me.tbTitle.StateCommon.ComboBox.Border.Color1 = System.Drawing.Color.Silver
        Me.tbTitle.StateCommon.ComboBox.Border.Color2 = System.Drawing.Color.White
        Me.tbTitle.StateCommon.ComboBox.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.tbTitle.StateCommon.ComboBox.Border.Width = 1
        Me.tbTitle.StateCommon.ComboBox.Content.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbTitle.StateCommon.DropBack.Color1 = System.Drawing.Color.White
        Me.tbTitle.StateCommon.Item.Back.Color1 = System.Drawing.Color.White
        Me.tbTitle.StateCommon.Item.Border.Color1 = System.Drawing.Color.White
        Me.tbTitle.StateCommon.Item.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbTitle.TabIndex = 80
        Me.tbTitle.TabStop = False
        Me.Help.SetToolTip(Me.tbTitle, "Název záznamu; vyberte, vyhledejte nebo napište název záznamu")
        '
        'btnPřevést
        '
        Me.btnPřevést.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPřevést.Location = New System.Drawing.Point(372, 207)
        Me.btnPřevést.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnPřevést.Name = "btnPřevést"
        Me.btnPřevést.Size = New System.Drawing.Size(345, 170)
        Me.btnPřevést.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPřevést.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.btnPřevést.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPřevést.TabIndex = 40
        Me.btnPřevést.TabStop = False
        Me.btnPřevést.Values.Image = CType(resources.GetObject("btnPřevést.Values.Image"), System.Drawing.Image)
        Me.btnPřevést.Values.Text = "Převést"
        Me.btnPřevést.Visible = False
        '
        'btnMessage
        '
        Me.btnMessage.AutoSize = False
        Me.btnMessage.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMessage.Location = New System.Drawing.Point(0, 0)
        Me.btnMessage.MaximumSize = New System.Drawing.Size(1053, 80)
        Me.btnMessage.Name = "btnMessage"
        Me.btnMessage.Size = New System.Drawing.Size(1043, 80)
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color1 = System.Drawing.Color.White
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color2 = System.Drawing.Color.White
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.ColorStyle = CType(28, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Border.Color1 = System.Drawing.Color.White
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Border.Color2 = System.Drawing.Color.White
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Border.Width = 10
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Content.LongText.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        CType(Me.btnMessage.StateCommon, ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Content.LongText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnMessage.TabIndex = 84
        CType(Me.btnMessage.Values, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Description = ""
        CType(Me.btnMessage.Values, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Heading = "Gold! PassCage 4"
        CType(Me.btnMessage.Values, ComponentFactory.Krypton.Toolkit.HeaderValuesBase).Image = CType(resources.GetObject("btnMessage.Values.Image"), System.Drawing.Image)
        '
        'KryptonButton13
        '
        Me.KryptonButton13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton13.Location = New System.Drawing.Point(995, 0)
        Me.KryptonButton13.Margin = New System.Windows.Forms.Padding(0)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(52, 39)
        Me.KryptonButton13.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton13.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton13.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton13.StateCommon.Border.Rounding = 0
        Me.KryptonButton13.StateCommon.Border.Width = 0
        Me.KryptonButton13.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonButton13.StatePressed.Back.Color1 = System.Drawing.Color.Red
        Me.KryptonButton13.StatePressed.Back.Color2 = System.Drawing.Color.Red
        Me.KryptonButton13.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton13.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton13.TabIndex = 85
        Me.KryptonButton13.Values.Image = CType(resources.GetObject("KryptonButton13.Values.Image"), System.Drawing.Image)
        Me.KryptonButton13.Values.Text = ""
        '
        'KryptonButton14
        '
        Me.KryptonButton14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton14.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton14.Location = New System.Drawing.Point(943, 0)
        Me.KryptonButton14.Margin = New System.Windows.Forms.Padding(0)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(52, 39)
        Me.KryptonButton14.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonButton14.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton14.StateCommon.Border.Rounding = 0
        Me.KryptonButton14.StateCommon.Border.Width = 0
        Me.KryptonButton14.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonButton14.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton14.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton14.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton14.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonButton14.TabIndex = 86
        Me.KryptonButton14.Values.Image = CType(resources.GetObject("KryptonButton14.Values.Image"), System.Drawing.Image)
        Me.KryptonButton14.Values.Text = ""
        '
        'KryptonButton16
        '
        Me.KryptonButton16.Location = New System.Drawing.Point(375, 340)
        Me.KryptonButton16.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton16.TabIndex = 88
        Me.KryptonButton16.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton16, "Zobrazit heslo")
        Me.KryptonButton16.Values.Image = CType(resources.GetObject("KryptonButton16.Values.Image"), System.Drawing.Image)
        Me.KryptonButton16.Values.Text = ""
        '
        'btnBack
        '
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.Location = New System.Drawing.Point(-1, 85)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.Size = New System.Drawing.Size(46, 39)
        Me.btnBack.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.StateCommon.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnBack.StateCommon.Border.Rounding = 0
        Me.btnBack.StateCommon.Border.Width = 0
        Me.btnBack.TabIndex = 40
        Me.btnBack.TabStop = False
        Me.btnBack.Values.Image = CType(resources.GetObject("btnBack.Values.Image"), System.Drawing.Image)
        Me.btnBack.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnBack.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnBack.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnBack.Values.ImageStates.ImageTracking = CType(resources.GetObject("btnBack.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.btnBack.Values.Text = ""
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnSecure)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnBackup)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton7)
        Me.KryptonGroup1.Panel.Controls.Add(Me.borderTop)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonBorderEdge16)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnBack)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonGroup1.Panel.Controls.Add(Me.borderLeft)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnPortable)
        Me.KryptonGroup1.Panel.Controls.Add(Me.GroupForm)
        Me.KryptonGroup1.Panel.Controls.Add(Me.tabNAV)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnClearClipboard)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnOffline)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnInfo)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton14)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton13)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnMessage)
        Me.KryptonGroup1.Size = New System.Drawing.Size(1047, 614)
        Me.KryptonGroup1.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Border.ColorAngle = 0.0!
        Me.KryptonGroup1.StateCommon.Border.ColorStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateCommon.Border.Rounding = 0
        Me.KryptonGroup1.StateCommon.Border.Width = 2
    End Sub

End Class
