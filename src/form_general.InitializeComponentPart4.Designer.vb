Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_general))
        Me.chbVelkaPismena.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbVelkaPismena.TabIndex = 131
        Me.chbVelkaPismena.TabStop = False
        Me.chbVelkaPismena.Values.Text = "A"
        Me.tbDélkaHesla.Location = New System.Drawing.Point(213, 19)
        Me.tbDélkaHesla.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tbDélkaHesla.Name = "tbDélkaHesla"
        Me.tbDélkaHesla.Size = New System.Drawing.Size(68, 21)
        Me.tbDélkaHesla.StateCommon.Content.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tbDélkaHesla.TabIndex = 138
        Me.tbDélkaHesla.TabStop = False
        Me.tbDélkaHesla.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.chbBinarky.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.chbBinarky.Location = New System.Drawing.Point(122, 29)
        Me.chbBinarky.Name = "chbBinarky"
        Me.chbBinarky.Size = New System.Drawing.Size(37, 20)
        Me.chbBinarky.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbBinarky.TabIndex = 133
        Me.chbBinarky.TabStop = False
        Me.chbBinarky.Values.Text = "0/1"
        Me.chbSpecVelPis.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.chbSpecVelPis.Location = New System.Drawing.Point(78, 29)
        Me.chbSpecVelPis.Name = "chbSpecVelPis"
        Me.chbSpecVelPis.Size = New System.Drawing.Size(28, 20)
        Me.chbSpecVelPis.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbSpecVelPis.TabIndex = 135
        Me.chbSpecVelPis.TabStop = False
        Me.chbSpecVelPis.Values.Text = "Á"
        Me.chbZaklZnaky.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.chbZaklZnaky.Location = New System.Drawing.Point(166, 29)
        Me.chbZaklZnaky.Name = "chbZaklZnaky"
        Me.chbZaklZnaky.Size = New System.Drawing.Size(31, 18)
        Me.chbZaklZnaky.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbZaklZnaky.TabIndex = 136
        Me.chbZaklZnaky.TabStop = False
        Me.chbZaklZnaky.Values.Text = "+"
        Me.chbCisla.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.chbCisla.Location = New System.Drawing.Point(122, 10)
        Me.chbCisla.Name = "chbCisla"
        Me.chbCisla.Size = New System.Drawing.Size(27, 20)
        Me.chbCisla.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbCisla.TabIndex = 132
        Me.chbCisla.TabStop = False
        Me.chbCisla.Values.Text = "1"
        Me.chbSpecZnaky.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.chbSpecZnaky.Location = New System.Drawing.Point(166, 10)
        Me.chbSpecZnaky.Name = "chbSpecZnaky"
        Me.chbSpecZnaky.Size = New System.Drawing.Size(30, 20)
        Me.chbSpecZnaky.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbSpecZnaky.TabIndex = 137
        Me.chbSpecZnaky.TabStop = False
        Me.chbSpecZnaky.Values.Text = "&"
        Me.chbSpecMalPis.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.chbSpecMalPis.Location = New System.Drawing.Point(78, 10)
        Me.chbSpecMalPis.Name = "chbSpecMalPis"
        Me.chbSpecMalPis.Size = New System.Drawing.Size(27, 20)
        Me.chbSpecMalPis.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.chbSpecMalPis.TabIndex = 134
        Me.chbSpecMalPis.TabStop = False
        Me.chbSpecMalPis.Values.Text = "á"
        Me.btnExpire.Enabled = False
        Me.btnExpire.Location = New System.Drawing.Point(714, 231)
        Me.btnExpire.Name = "btnExpire"
        Me.btnExpire.Size = New System.Drawing.Size(101, 35)
        Me.btnExpire.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnExpire.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnExpire.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnExpire.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnExpire.TabIndex = 212
        Me.btnExpire.Values.Text = "Aktivovat"
        Me.tbDate.Checked = False
        Me.tbDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbDate.Location = New System.Drawing.Point(821, 231)
        Me.tbDate.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.tbDate.MinDate = New Date(2018, 1, 1, 0, 0, 0, 0)
        Me.tbDate.Name = "tbDate"
        Me.tbDate.Size = New System.Drawing.Size(179, 35)
        Me.tbDate.TabIndex = 211
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(245, 403)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(55, 55)
        Me.KryptonCheckButton4.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonCheckButton4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton4.TabIndex = 205
        Me.KryptonCheckButton4.Values.Image = CType(resources.GetObject("KryptonCheckButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton4.Values.Text = ""
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(190, 403)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(55, 55)
        Me.KryptonCheckButton3.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonCheckButton3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton3.TabIndex = 204
        Me.KryptonCheckButton3.Values.Image = CType(resources.GetObject("KryptonCheckButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton3.Values.Text = ""
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(80, 403)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(55, 55)
        Me.KryptonCheckButton1.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonCheckButton1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton1.TabIndex = 202
        Me.KryptonCheckButton1.Values.Image = CType(resources.GetObject("KryptonCheckButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.Text = ""
        Me.KryptonButton10.Location = New System.Drawing.Point(421, 403)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton10.TabIndex = 140
        Me.KryptonButton10.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton10, "Generovat heslo")
        Me.KryptonButton10.Values.Image = CType(resources.GetObject("KryptonButton10.Values.Image"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = ""
        Me.tbEditTitleNew.Location = New System.Drawing.Point(172, 71)
        Me.tbEditTitleNew.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditTitleNew.Name = "tbEditTitleNew"
        Me.tbEditTitleNew.ReadOnly = True
        Me.tbEditTitleNew.Size = New System.Drawing.Size(244, 35)
        Me.tbEditTitleNew.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditTitleNew.StateCommon.Content.Color1 = System.Drawing.Color.Red
        Me.tbEditTitleNew.TabIndex = 198
        Me.tbEditTitleNew.Visible = False
        Me.btnNameChangeClose.Location = New System.Drawing.Point(462, 71)
        Me.btnNameChangeClose.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnNameChangeClose.Name = "btnNameChangeClose"
        Me.btnNameChangeClose.Size = New System.Drawing.Size(35, 35)
        Me.btnNameChangeClose.TabIndex = 195
        Me.btnNameChangeClose.TabStop = False
        Me.Help.SetToolTip(Me.btnNameChangeClose, "Zrušit editaci názvu záznamu")
        Me.btnNameChangeClose.Values.Image = CType(resources.GetObject("btnNameChangeClose.Values.Image"), System.Drawing.Image)
        Me.btnNameChangeClose.Values.Text = ""
        Me.btnNameChangeClose.Visible = False
        Me.btnEditEdit.Location = New System.Drawing.Point(421, 71)
        Me.btnEditEdit.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnEditEdit.Name = "btnEditEdit"
        Me.btnEditEdit.Size = New System.Drawing.Size(35, 35)
        Me.btnEditEdit.TabIndex = 193
        Me.btnEditEdit.TabStop = False
        Me.Help.SetToolTip(Me.btnEditEdit, "Změnit název záznamu")
        Me.btnEditEdit.Values.Image = CType(resources.GetObject("btnEditEdit.Values.Image"), System.Drawing.Image)
        Me.btnEditEdit.Values.Text = ""
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel21.Location = New System.Drawing.Point(489, 395)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(261, 28)
        Me.KryptonLabel21.TabIndex = 192
        Me.KryptonLabel21.Values.Text = "Nové heslo můžete níže upravovat"
        Me.btnGenCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGenCopy.Location = New System.Drawing.Point(904, 423)
        Me.btnGenCopy.Name = "btnGenCopy"
        Me.btnGenCopy.Size = New System.Drawing.Size(35, 35)
        Me.btnGenCopy.TabIndex = 191
        Me.btnGenCopy.TabStop = False
        Me.Help.SetToolTip(Me.btnGenCopy, "Kopírovat nové heslo do schránky")
        Me.btnGenCopy.Values.Image = CType(resources.GetObject("btnGenCopy.Values.Image"), System.Drawing.Image)
        Me.btnGenCopy.Values.Text = ""
        Me.btnGenOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGenOK.Location = New System.Drawing.Point(945, 403)
        Me.btnGenOK.Name = "btnGenOK"
        Me.btnGenOK.Size = New System.Drawing.Size(55, 55)
        Me.btnGenOK.TabIndex = 190
        Me.btnGenOK.TabStop = False
        Me.Help.SetToolTip(Me.btnGenOK, "Použít vygenerové heslo pro editovaný záznam")
        Me.btnGenOK.Values.Image = CType(resources.GetObject("btnGenOK.Values.Image"), System.Drawing.Image)
        Me.btnGenOK.Values.Text = ""
        Me.btnVygenerovano.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVygenerovano.Location = New System.Drawing.Point(489, 423)
        Me.btnVygenerovano.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnVygenerovano.Name = "btnVygenerovano"
        Me.btnVygenerovano.Size = New System.Drawing.Size(409, 35)
        Me.btnVygenerovano.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnVygenerovano.TabIndex = 189
        Me.btnEditPaste3.Enabled = False
        Me.btnEditPaste3.Location = New System.Drawing.Point(421, 177)
        Me.btnEditPaste3.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnEditPaste3.Name = "btnEditPaste3"
        Me.btnEditPaste3.Size = New System.Drawing.Size(35, 35)
        Me.btnEditPaste3.TabIndex = 162
        Me.btnEditPaste3.TabStop = False
        Me.Help.SetToolTip(Me.btnEditPaste3, "Vložit data ze schránky")
        Me.btnEditPaste3.Values.Image = CType(resources.GetObject("btnEditPaste3.Values.Image"), System.Drawing.Image)
        Me.btnEditPaste3.Values.Text = ""
        Me.btnEditPaste1.Enabled = False
        Me.btnEditPaste1.Location = New System.Drawing.Point(964, 71)
        Me.btnEditPaste1.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnEditPaste1.Name = "btnEditPaste1"
        Me.btnEditPaste1.Size = New System.Drawing.Size(35, 35)
        Me.btnEditPaste1.TabIndex = 187
        Me.btnEditPaste1.TabStop = False
        Me.Help.SetToolTip(Me.btnEditPaste1, "Vložit data ze schránky")
        Me.btnEditPaste1.Values.Image = CType(resources.GetObject("btnEditPaste1.Values.Image"), System.Drawing.Image)
        Me.btnEditPaste1.Values.Text = ""
        Me.btnEditPaste2.Enabled = False
        Me.btnEditPaste2.Location = New System.Drawing.Point(964, 177)
        Me.btnEditPaste2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnEditPaste2.Name = "btnEditPaste2"
        Me.btnEditPaste2.Size = New System.Drawing.Size(35, 35)
        Me.btnEditPaste2.TabIndex = 185
        Me.btnEditPaste2.TabStop = False
        Me.Help.SetToolTip(Me.btnEditPaste2, "Vložit data ze schránky")
        Me.btnEditPaste2.Values.Image = CType(resources.GetObject("btnEditPaste2.Values.Image"), System.Drawing.Image)
        Me.btnEditPaste2.Values.Text = ""
        Me.btnEditCopy.Enabled = False
        Me.btnEditCopy.Location = New System.Drawing.Point(964, 123)
        Me.btnEditCopy.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnEditCopy.Name = "btnEditCopy"
        Me.btnEditCopy.Size = New System.Drawing.Size(35, 35)
        Me.btnEditCopy.TabIndex = 184
        Me.btnEditCopy.TabStop = False
        Me.Help.SetToolTip(Me.btnEditCopy, "Kopírovat data do schránky")
        Me.btnEditCopy.Values.Image = CType(resources.GetObject("btnEditCopy.Values.Image"), System.Drawing.Image)
        Me.btnEditCopy.Values.Text = ""
        Me.KryptonLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel22.Location = New System.Drawing.Point(81, 357)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(434, 28)
        Me.KryptonLabel22.TabIndex = 183
        Me.KryptonLabel22.Values.Text = "Vytvořte si bezpečnější heslo dle předvoleb složitosti hesla"
        Me.KryptonLabel23.Location = New System.Drawing.Point(38, 321)
        Me.KryptonLabel23.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(318, 30)
        Me.KryptonLabel23.TabIndex = 178
        Me.KryptonLabel23.Values.Image = CType(resources.GetObject("KryptonLabel23.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel23.Values.Text = "Generátor bezpečnějších hesel"
        Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel24.Location = New System.Drawing.Point(584, 180)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(124, 28)
        Me.KryptonLabel24.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel24.TabIndex = 175
        Me.KryptonLabel24.Values.Image = CType(resources.GetObject("KryptonLabel24.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel24.Values.Text = "Heslo znovu"
        Me.tbEditPassword2.Enabled = False
        Me.tbEditPassword2.Location = New System.Drawing.Point(757, 177)
        Me.tbEditPassword2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditPassword2.Name = "tbEditPassword2"
        Me.tbEditPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tbEditPassword2.Size = New System.Drawing.Size(198, 35)
        Me.tbEditPassword2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditPassword2.TabIndex = 166
        Me.tbEditPassword2.UseSystemPasswordChar = True
        Me.btnEditUložitZměny.Enabled = False
        Me.btnEditUložitZměny.Location = New System.Drawing.Point(714, 278)
        Me.btnEditUložitZměny.Name = "btnEditUložitZměny"
        Me.btnEditUložitZměny.Size = New System.Drawing.Size(286, 55)
        Me.btnEditUložitZměny.TabIndex = 167
        Me.btnEditUložitZměny.Values.Text = "Uložit"
        Me.tbEditTitle.Location = New System.Drawing.Point(172, 71)
        Me.tbEditTitle.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditTitle.Name = "tbEditTitle"
        Me.tbEditTitle.Size = New System.Drawing.Size(244, 35)
        Me.tbEditTitle.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditTitle.TabIndex = 159
        Me.cbEditSection.DropDownWidth = 139
        Me.cbEditSection.Enabled = False
        Me.cbEditSection.Location = New System.Drawing.Point(172, 125)
        Me.cbEditSection.Name = "cbEditSection"
        Me.cbEditSection.Size = New System.Drawing.Size(284, 33)
        Me.cbEditSection.Sorted = True
        Me.cbEditSection.StateCommon.ComboBox.Back.Color1 = System.Drawing.Color.White
        Me.cbEditSection.StateCommon.ComboBox.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbEditSection.TabIndex = 160
        Me.tbEditComment.Enabled = False
        Me.tbEditComment.Location = New System.Drawing.Point(172, 231)
        Me.tbEditComment.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditComment.Name = "tbEditComment"
        Me.tbEditComment.Size = New System.Drawing.Size(284, 35)
        Me.tbEditComment.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditComment.TabIndex = 163
        Me.KryptonLabel25.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel25.Location = New System.Drawing.Point(54, 234)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(110, 28)
        Me.KryptonLabel25.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel25.TabIndex = 174
        Me.KryptonLabel25.Values.Image = CType(resources.GetObject("KryptonLabel25.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel25.Values.Text = "Poznámka"
        Me.tbEditPassword.Enabled = False
        Me.tbEditPassword.Location = New System.Drawing.Point(757, 123)
        Me.tbEditPassword.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditPassword.Name = "tbEditPassword"
        Me.tbEditPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tbEditPassword.Size = New System.Drawing.Size(198, 35)
        Me.tbEditPassword.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditPassword.TabIndex = 165
        Me.KryptonLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel26.Location = New System.Drawing.Point(632, 126)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(76, 28)
        Me.KryptonLabel26.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel26.TabIndex = 173
        Me.KryptonLabel26.Values.Image = CType(resources.GetObject("KryptonLabel26.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel26.Values.Text = "Heslo"
        Me.tbEditUsername.Enabled = False
        Me.tbEditUsername.Location = New System.Drawing.Point(716, 71)
        Me.tbEditUsername.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditUsername.Name = "tbEditUsername"
        Me.tbEditUsername.Size = New System.Drawing.Size(239, 35)
        Me.tbEditUsername.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditUsername.TabIndex = 164
        Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel27.Location = New System.Drawing.Point(542, 75)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(166, 28)
        Me.KryptonLabel27.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel27.TabIndex = 172
        Me.KryptonLabel27.Values.Image = CType(resources.GetObject("KryptonLabel27.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel27.Values.Text = "Uživatelské jméno"
        Me.tbEditUrl.Enabled = False
        Me.tbEditUrl.Location = New System.Drawing.Point(172, 177)
        Me.tbEditUrl.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbEditUrl.Name = "tbEditUrl"
        Me.tbEditUrl.Size = New System.Drawing.Size(244, 35)
        Me.tbEditUrl.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbEditUrl.TabIndex = 161
        Me.KryptonLabel28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel28.Location = New System.Drawing.Point(17, 180)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(147, 28)
        Me.KryptonLabel28.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel28.TabIndex = 171
        Me.KryptonLabel28.Values.Image = CType(resources.GetObject("KryptonLabel28.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel28.Values.Text = "Webová adresa"
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel29.Location = New System.Drawing.Point(59, 126)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(105, 28)
        Me.KryptonLabel29.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel29.TabIndex = 170
        Me.KryptonLabel29.Values.Image = CType(resources.GetObject("KryptonLabel29.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel29.Values.Text = "Kategorie"
        Me.KryptonLabel30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel30.Location = New System.Drawing.Point(84, 75)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(80, 28)
        Me.KryptonLabel30.StateCommon.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.KryptonLabel30.TabIndex = 169
        Me.KryptonLabel30.Values.Image = CType(resources.GetObject("KryptonLabel30.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel30.Values.Text = "Název"
        Me.KryptonLabel31.Location = New System.Drawing.Point(49, 5)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(146, 30)
        Me.KryptonLabel31.TabIndex = 168
        Me.KryptonLabel31.Values.Text = "Editor záznamů"
        Me.KryptonBorderEdge18.AutoSize = False
        Me.KryptonBorderEdge18.Location = New System.Drawing.Point(1, 39)
        Me.KryptonBorderEdge18.Name = "KryptonBorderEdge18"
        Me.KryptonBorderEdge18.Size = New System.Drawing.Size(194, 3)
        Me.KryptonBorderEdge18.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge18.Text = "KryptonBorderEdge2"
        Me.KryptonBorderEdge13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge13.AutoSize = False
        Me.KryptonBorderEdge13.Location = New System.Drawing.Point(89, 40)
        Me.KryptonBorderEdge13.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge13.Name = "KryptonBorderEdge13"
        Me.KryptonBorderEdge13.Size = New System.Drawing.Size(978, 1)
        Me.KryptonBorderEdge13.Text = "KryptonBorderEdge13"
        Me.btnEditShowPass.Location = New System.Drawing.Point(716, 123)
        Me.btnEditShowPass.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnEditShowPass.Name = "btnEditShowPass"
        Me.btnEditShowPass.Size = New System.Drawing.Size(35, 89)
        Me.btnEditShowPass.TabIndex = 188
        Me.btnEditShowPass.TabStop = False
        Me.Help.SetToolTip(Me.btnEditShowPass, "Zobrazit uživatelské jméno a heslo")
        Me.btnEditShowPass.Values.Image = CType(resources.GetObject("btnEditShowPass.Values.Image"), System.Drawing.Image)
        Me.btnEditShowPass.Values.Text = ""
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(135, 403)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(55, 55)
        Me.KryptonCheckButton2.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonCheckButton2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton2.TabIndex = 203
        Me.KryptonCheckButton2.Values.Image = CType(resources.GetObject("KryptonCheckButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton2.Values.Text = ""
        Me.KryptonCheckButton6.Location = New System.Drawing.Point(355, 403)
        Me.KryptonCheckButton6.Name = "KryptonCheckButton6"
        Me.KryptonCheckButton6.Size = New System.Drawing.Size(55, 55)
        Me.KryptonCheckButton6.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonCheckButton6.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton6.TabIndex = 209
        Me.KryptonCheckButton6.Values.Image = CType(resources.GetObject("KryptonCheckButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton6.Values.Text = ""
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(300, 403)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(55, 55)
        Me.KryptonCheckButton5.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonCheckButton5.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton5.TabIndex = 206
        Me.KryptonCheckButton5.Values.Image = CType(resources.GetObject("KryptonCheckButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton5.Values.Text = ""
        Me.PAN_PRINT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_PRINT.Controls.Add(Me.chbBorder)
        Me.PAN_PRINT.Controls.Add(Me.ChbExp)
        Me.PAN_PRINT.Controls.Add(Me.chbCom)
        Me.PAN_PRINT.Controls.Add(Me.ChbUrl)
        Me.PAN_PRINT.Controls.Add(Me.KryptonLabel48)
        Me.PAN_PRINT.Controls.Add(Me.btnColorPrint)
        Me.PAN_PRINT.Controls.Add(Me.KryptonButton9)
        Me.PAN_PRINT.Controls.Add(Me.KryptonButton24)
        Me.PAN_PRINT.Controls.Add(Me.KryptonButton8)
        Me.PAN_PRINT.Controls.Add(Me.KryptonButton23)
        Me.PAN_PRINT.Controls.Add(Me.KryptonLabel20)
        Me.PAN_PRINT.Controls.Add(Me.KryptonBorderEdge10)
        Me.PAN_PRINT.Controls.Add(Me.KryptonBorderEdge12)
        Me.PAN_PRINT.Controls.Add(Me.wbPrint)
        Me.PAN_PRINT.Flags = 65534
        Me.PAN_PRINT.LastVisibleSet = True
        Me.PAN_PRINT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_PRINT.Name = "PAN_PRINT"
        Me.PAN_PRINT.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_PRINT.Text = "PRINT"
        Me.PAN_PRINT.ToolTipTitle = "Page ToolTip"
        Me.PAN_PRINT.UniqueName = "F9F4835F142042D30590B6F305A6F4C9"
        Me.chbBorder.Location = New System.Drawing.Point(16, 440)
        Me.chbBorder.Name = "chbBorder"
        Me.chbBorder.Size = New System.Drawing.Size(101, 35)
        Me.chbBorder.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chbBorder.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.chbBorder.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbBorder.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbBorder.TabIndex = 218
        Me.chbBorder.TabStop = False
        Me.chbBorder.Values.Text = "Orámovat"
        Me.ChbExp.Location = New System.Drawing.Point(17, 329)
        Me.ChbExp.Name = "ChbExp"
        Me.ChbExp.Size = New System.Drawing.Size(101, 35)
        Me.ChbExp.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChbExp.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ChbExp.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ChbExp.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChbExp.TabIndex = 215
        Me.ChbExp.TabStop = False
        Me.ChbExp.Values.Text = "Platnost"
        Me.chbCom.Location = New System.Drawing.Point(17, 399)
        Me.chbCom.Name = "chbCom"
        Me.chbCom.Size = New System.Drawing.Size(101, 35)
        Me.chbCom.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chbCom.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.chbCom.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbCom.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbCom.TabIndex = 214
        Me.chbCom.TabStop = False
        Me.chbCom.Values.Text = "Poznámka"
        Me.ChbUrl.Location = New System.Drawing.Point(17, 364)
        Me.ChbUrl.Name = "ChbUrl"
        Me.ChbUrl.Size = New System.Drawing.Size(101, 35)
        Me.ChbUrl.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChbUrl.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ChbUrl.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ChbUrl.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChbUrl.TabIndex = 213
        Me.ChbUrl.TabStop = False
        Me.ChbUrl.Values.Text = "Adresa"
        Me.KryptonLabel48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel48.Location = New System.Drawing.Point(26, 298)
        Me.KryptonLabel48.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(80, 28)
        Me.KryptonLabel48.TabIndex = 196
        Me.KryptonLabel48.Values.Text = "Zahrnout:"
        Me.btnColorPrint.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnColorPrint.DropDownOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.btnColorPrint.DropDownPosition = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.btnColorPrint.Location = New System.Drawing.Point(943, 61)
        Me.btnColorPrint.Name = "btnColorPrint"
        Me.btnColorPrint.SelectedColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnColorPrint.Size = New System.Drawing.Size(55, 66)
        Me.btnColorPrint.Splitter = False
        Me.btnColorPrint.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnColorPrint.Strings.MoreColors = "&Další barvy"
        Me.btnColorPrint.Strings.NoColor = "&Žádná barva"
        Me.btnColorPrint.Strings.RecentColors = "Nedávné barvy"
        Me.btnColorPrint.Strings.StandardColors = "Standardní barvy"
        Me.btnColorPrint.Strings.ThemeColors = "Barevné téma"
        Me.btnColorPrint.TabIndex = 144
        Me.btnColorPrint.TabStop = False
        Me.Help.SetToolTip(Me.btnColorPrint, "Změna barvy písma")
        Me.btnColorPrint.Values.Image = CType(resources.GetObject("btnColorPrint.Values.Image"), System.Drawing.Image)
        Me.btnColorPrint.Values.Text = ""
        Me.btnColorPrint.Visible = False
        Me.btnColorPrint.VisibleNoColor = False
        Me.KryptonButton9.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton9.Location = New System.Drawing.Point(37, 108)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton9.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton9.TabIndex = 149
        Me.KryptonButton9.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton9, "Nastavení tisku")
        Me.KryptonButton9.Values.Image = CType(resources.GetObject("KryptonButton9.Values.Image"), System.Drawing.Image)
        Me.KryptonButton9.Values.Text = ""
        Me.KryptonButton24.Location = New System.Drawing.Point(37, 218)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton24.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton24.TabIndex = 145
        Me.KryptonButton24.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton24, "Tisk")
        Me.KryptonButton24.Values.Image = CType(resources.GetObject("KryptonButton24.Values.Image"), System.Drawing.Image)
        Me.KryptonButton24.Values.Text = ""
        Me.KryptonButton8.Location = New System.Drawing.Point(37, 53)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton8.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton8.TabIndex = 141
        Me.KryptonButton8.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton8, "Znovu vygenerovat")
        Me.KryptonButton8.Values.Image = CType(resources.GetObject("KryptonButton8.Values.Image"), System.Drawing.Image)
        Me.KryptonButton8.Values.Text = ""
        Me.KryptonButton23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton23.Location = New System.Drawing.Point(37, 163)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton23.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton23.TabIndex = 142
        Me.KryptonButton23.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton23, "Náhled tisku")
        Me.KryptonButton23.Values.Image = CType(resources.GetObject("KryptonButton23.Values.Image"), System.Drawing.Image)
        Me.KryptonButton23.Values.Text = ""
        Me.KryptonLabel20.Location = New System.Drawing.Point(49, 5)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(109, 30)
        Me.KryptonLabel20.TabIndex = 139
        Me.KryptonLabel20.Values.Text = "Výpis hesel"
        Me.KryptonBorderEdge10.AutoSize = False
        Me.KryptonBorderEdge10.Location = New System.Drawing.Point(1, 39)
        Me.KryptonBorderEdge10.Name = "KryptonBorderEdge10"
        Me.KryptonBorderEdge10.Size = New System.Drawing.Size(157, 3)
        Me.KryptonBorderEdge10.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge10.Text = "KryptonBorderEdge10"
        Me.KryptonBorderEdge12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge12.AutoSize = False
        Me.KryptonBorderEdge12.Location = New System.Drawing.Point(89, 40)
        Me.KryptonBorderEdge12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge12.Name = "KryptonBorderEdge12"
        Me.KryptonBorderEdge12.Size = New System.Drawing.Size(978, 1)
        Me.KryptonBorderEdge12.Text = "KryptonBorderEdge12"
        Me.wbPrint.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbPrint.Location = New System.Drawing.Point(123, 57)
        Me.wbPrint.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbPrint.Name = "wbPrint"
        Me.wbPrint.Size = New System.Drawing.Size(919, 427)
        Me.wbPrint.TabIndex = 148
        Me.wbPrint.TabStop = False
        Me.PAN_NOTE.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PAN_NOTE.Controls.Add(Me.KryptonBorderEdge11)
        Me.PAN_NOTE.Controls.Add(Me.KryptonButton4)
        Me.PAN_NOTE.Controls.Add(Me.KryptonButton5)
        Me.PAN_NOTE.Controls.Add(Me.KryptonButton6)
        Me.PAN_NOTE.Controls.Add(Me.KryptonColorButton1)
        Me.PAN_NOTE.Controls.Add(Me.btnSavenote)
        Me.PAN_NOTE.Controls.Add(Me.rtbox)
        Me.PAN_NOTE.Controls.Add(Me.KryptonLabel19)
        Me.PAN_NOTE.Controls.Add(Me.KryptonBorderEdge9)
        Me.PAN_NOTE.Flags = 65534
        Me.PAN_NOTE.LastVisibleSet = True
        Me.PAN_NOTE.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PAN_NOTE.Name = "PAN_NOTE"
        Me.PAN_NOTE.Size = New System.Drawing.Size(1045, 488)
        Me.PAN_NOTE.Text = "NOTE"
        Me.PAN_NOTE.ToolTipTitle = "Page ToolTip"
        Me.PAN_NOTE.UniqueName = "BA9D8703A09A4047C99C4CA594EE1DE0"
        Me.KryptonBorderEdge11.AutoSize = False
        Me.KryptonBorderEdge11.Location = New System.Drawing.Point(0, 39)
        Me.KryptonBorderEdge11.Name = "KryptonBorderEdge11"
        Me.KryptonBorderEdge11.Size = New System.Drawing.Size(244, 3)
        Me.KryptonBorderEdge11.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge11.Text = "KryptonBorderEdge2"
        Me.KryptonButton4.Location = New System.Drawing.Point(37, 229)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.TabIndex = 168
        Me.KryptonButton4.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton4, "Zvětšit text")
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = ""
        Me.KryptonButton5.Location = New System.Drawing.Point(37, 284)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton5.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton5.TabIndex = 167
        Me.KryptonButton5.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton5, "Zmenšit text")
        Me.KryptonButton5.Values.Image = CType(resources.GetObject("KryptonButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonButton5.Values.Text = ""
        Me.KryptonButton6.Location = New System.Drawing.Point(37, 174)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton6.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton6.TabIndex = 166
        Me.KryptonButton6.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton6, "Tučné písmo")
        Me.KryptonButton6.Values.Image = CType(resources.GetObject("KryptonButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonButton6.Values.Text = ""
        Me.KryptonColorButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonColorButton1.DropDownOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.KryptonColorButton1.DropDownPosition = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.KryptonColorButton1.Location = New System.Drawing.Point(37, 108)
        Me.KryptonColorButton1.Name = "KryptonColorButton1"
        Me.KryptonColorButton1.SelectedColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonColorButton1.Size = New System.Drawing.Size(55, 66)
        Me.KryptonColorButton1.Splitter = False
        Me.KryptonColorButton1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonColorButton1.Strings.MoreColors = "&Další barvy"
        Me.KryptonColorButton1.Strings.NoColor = "&Žádná barva"
        Me.KryptonColorButton1.Strings.RecentColors = "Nedávné barvy"
        Me.KryptonColorButton1.Strings.StandardColors = "Standardní barvy"
        Me.KryptonColorButton1.Strings.ThemeColors = "Barevné téma"
        Me.KryptonColorButton1.TabIndex = 165
        Me.KryptonColorButton1.TabStop = False
        Me.Help.SetToolTip(Me.KryptonColorButton1, "Barva písma")
        Me.KryptonColorButton1.Values.Image = CType(resources.GetObject("KryptonColorButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonColorButton1.Values.Text = ""
        Me.KryptonColorButton1.VisibleNoColor = False
        Me.btnSavenote.Enabled = False
        Me.btnSavenote.Location = New System.Drawing.Point(37, 53)
        Me.btnSavenote.Name = "btnSavenote"
        Me.btnSavenote.Size = New System.Drawing.Size(55, 55)
        Me.btnSavenote.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSavenote.TabIndex = 164
        Me.btnSavenote.TabStop = False
        Me.Help.SetToolTip(Me.btnSavenote, "Uložit")
        Me.btnSavenote.Values.Image = CType(resources.GetObject("btnSavenote.Values.Image"), System.Drawing.Image)
        Me.btnSavenote.Values.Text = ""
        Me.rtbox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbox.Location = New System.Drawing.Point(98, 53)
        Me.rtbox.Name = "rtbox"
        Me.rtbox.Size = New System.Drawing.Size(940, 434)
        Me.rtbox.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left
        Me.rtbox.TabIndex = 163
        Me.rtbox.Text = ""
        Me.KryptonLabel19.Location = New System.Drawing.Point(49, 5)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(195, 30)
        Me.KryptonLabel19.TabIndex = 162
        Me.KryptonLabel19.Values.Text = "Soukromá poznámka"
        Me.KryptonBorderEdge9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge9.AutoSize = False
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(88, 40)
        Me.KryptonBorderEdge9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
    End Sub

End Class
