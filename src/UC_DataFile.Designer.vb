<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_DataFile
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_DataFile))
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton32 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton31 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonRadioButton2 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbVýchozí = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblAktualPath = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbNewPath = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton27 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lbListZáloh = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton28 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pbBackupHelp = New System.Windows.Forms.PictureBox()
        CType(Me.lbListZáloh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBackupHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(37, 2)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(220, 30)
        Me.KryptonLabel2.TabIndex = 106
        Me.KryptonLabel2.Values.Text = "Možnosti souboru hesel"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 36)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(257, 3)
        Me.KryptonBorderEdge2.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(88, 37)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(976, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(37, 50)
        Me.KryptonLabel10.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(296, 30)
        Me.KryptonLabel10.TabIndex = 124
        Me.KryptonLabel10.Values.Image = CType(resources.GetObject("KryptonLabel10.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel10.Values.Text = "Umístění datového souboru"
        '
        'KryptonButton32
        '
        Me.KryptonButton32.Location = New System.Drawing.Point(954, 97)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton32.TabIndex = 132
        Me.KryptonButton32.TabStop = False
        Me.KryptonButton32.Values.Image = CType(resources.GetObject("KryptonButton32.Values.Image"), System.Drawing.Image)
        Me.KryptonButton32.Values.Text = ""
        '
        'KryptonButton31
        '
        Me.KryptonButton31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton31.Location = New System.Drawing.Point(886, 116)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton31.TabIndex = 131
        Me.KryptonButton31.TabStop = False
        Me.KryptonButton31.Values.Image = CType(resources.GetObject("KryptonButton31.Values.Image"), System.Drawing.Image)
        Me.KryptonButton31.Values.Text = ""
        '
        'KryptonRadioButton2
        '
        Me.KryptonRadioButton2.Location = New System.Drawing.Point(422, 120)
        Me.KryptonRadioButton2.Name = "KryptonRadioButton2"
        Me.KryptonRadioButton2.Size = New System.Drawing.Size(82, 30)
        Me.KryptonRadioButton2.TabIndex = 130
        Me.KryptonRadioButton2.TabStop = False
        Me.KryptonRadioButton2.Values.Text = "Vlastní"
        '
        'rbVýchozí
        '
        Me.rbVýchozí.Location = New System.Drawing.Point(300, 120)
        Me.rbVýchozí.Name = "rbVýchozí"
        Me.rbVýchozí.Size = New System.Drawing.Size(92, 30)
        Me.rbVýchozí.TabIndex = 129
        Me.rbVýchozí.TabStop = False
        Me.rbVýchozí.Values.Text = "Výchozí"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(80, 122)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(138, 30)
        Me.KryptonLabel51.TabIndex = 128
        Me.KryptonLabel51.Values.Text = "Nové umístění"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(80, 86)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(162, 30)
        Me.KryptonLabel52.TabIndex = 127
        Me.KryptonLabel52.Values.Text = "Aktuální umístění"
        '
        'lblAktualPath
        '
        Me.lblAktualPath.AutoSize = False
        Me.lblAktualPath.Location = New System.Drawing.Point(300, 86)
        Me.lblAktualPath.Name = "lblAktualPath"
        Me.lblAktualPath.Size = New System.Drawing.Size(621, 30)
        Me.lblAktualPath.StateNormal.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisWord
        Me.lblAktualPath.TabIndex = 126
        Me.lblAktualPath.Values.Text = "..."
        '
        'tbNewPath
        '
        Me.tbNewPath.Location = New System.Drawing.Point(510, 117)
        Me.tbNewPath.Name = "tbNewPath"
        Me.tbNewPath.ReadOnly = True
        Me.tbNewPath.Size = New System.Drawing.Size(370, 35)
        Me.tbNewPath.TabIndex = 125
        Me.tbNewPath.TabStop = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(35, 185)
        Me.KryptonLabel1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(298, 30)
        Me.KryptonLabel1.TabIndex = 133
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "Záložní kopie souboru hesel"
        '
        'KryptonButton27
        '
        Me.KryptonButton27.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton27.Location = New System.Drawing.Point(566, 257)
        Me.KryptonButton27.Name = "KryptonButton27"
        Me.KryptonButton27.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton27.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton27.TabIndex = 138
        Me.KryptonButton27.TabStop = False
        Me.KryptonButton27.Values.Image = CType(resources.GetObject("KryptonButton27.Values.Image"), System.Drawing.Image)
        Me.KryptonButton27.Values.Text = ""
        '
        'KryptonButton10
        '
        Me.KryptonButton10.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton10.Location = New System.Drawing.Point(607, 257)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton10.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton10.TabIndex = 136
        Me.KryptonButton10.TabStop = False
        Me.KryptonButton10.Values.Image = CType(resources.GetObject("KryptonButton10.Values.Image"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = ""
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel3.Location = New System.Drawing.Point(80, 221)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(537, 28)
        Me.KryptonLabel3.TabIndex = 141
        Me.KryptonLabel3.Values.Text = "Automatické vytváření zálohy hesel při ukončení programu je aktivováno"
        '
        'lbListZáloh
        '
        Me.lbListZáloh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lbListZáloh.DropDownWidth = 139
        Me.lbListZáloh.Location = New System.Drawing.Point(244, 258)
        Me.lbListZáloh.Name = "lbListZáloh"
        Me.lbListZáloh.Size = New System.Drawing.Size(316, 33)
        Me.lbListZáloh.Sorted = True
        Me.lbListZáloh.TabIndex = 142
        Me.lbListZáloh.TabStop = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(80, 258)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(158, 30)
        Me.KryptonLabel4.TabIndex = 143
        Me.KryptonLabel4.Values.Text = "Dostupné zálohy"
        '
        'KryptonButton28
        '
        Me.KryptonButton28.Location = New System.Drawing.Point(648, 257)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton28.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton28.TabIndex = 137
        Me.KryptonButton28.TabStop = False
        Me.KryptonButton28.Values.Image = CType(resources.GetObject("KryptonButton28.Values.Image"), System.Drawing.Image)
        Me.KryptonButton28.Values.Text = ""
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(37, 324)
        Me.KryptonLabel5.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(318, 30)
        Me.KryptonLabel5.TabIndex = 144
        Me.KryptonLabel5.Values.Image = My.Resources.Resources.Point_2
        Me.KryptonLabel5.Values.Text = "Import a export souboru hesel"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton1.Location = New System.Drawing.Point(235, 389)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.TabIndex = 146
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = ""
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton2.Location = New System.Drawing.Point(483, 389)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.TabIndex = 145
        Me.KryptonButton2.TabStop = False
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.Text = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Gold! PassCage soubor (*.gpc)|*.gpc"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Gold! PassCage soubor (*.gpc)|*.gpc"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel6.Location = New System.Drawing.Point(80, 360)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(676, 28)
        Me.KryptonLabel6.TabIndex = 147
        Me.KryptonLabel6.Values.Text = "Uložte si soubor hesel kamkoli jen budete chtít. V případě potřeby může sloužit ja" & _
    "ko záloha."
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(80, 394)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(149, 30)
        Me.KryptonLabel7.TabIndex = 148
        Me.KryptonLabel7.Values.Text = "Exportovat data"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(325, 394)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(152, 30)
        Me.KryptonLabel8.TabIndex = 149
        Me.KryptonLabel8.Values.Text = "Importovat data"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton3.Enabled = False
        Me.KryptonButton3.Location = New System.Drawing.Point(80, 86)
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
        'pbBackupHelp
        '
        Me.pbBackupHelp.Image = CType(resources.GetObject("pbBackupHelp.Image"), System.Drawing.Image)
        Me.pbBackupHelp.Location = New System.Drawing.Point(689, 197)
        Me.pbBackupHelp.Name = "pbBackupHelp"
        Me.pbBackupHelp.Size = New System.Drawing.Size(330, 116)
        Me.pbBackupHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBackupHelp.TabIndex = 155
        Me.pbBackupHelp.TabStop = False
        Me.pbBackupHelp.Visible = False
        '
        'UC_DataFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pbBackupHelp)
        Me.Controls.Add(Me.KryptonButton3)
        Me.Controls.Add(Me.KryptonLabel8)
        Me.Controls.Add(Me.KryptonLabel7)
        Me.Controls.Add(Me.KryptonLabel6)
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.KryptonButton2)
        Me.Controls.Add(Me.KryptonLabel5)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.lbListZáloh)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.KryptonButton27)
        Me.Controls.Add(Me.KryptonButton28)
        Me.Controls.Add(Me.KryptonButton10)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.KryptonButton32)
        Me.Controls.Add(Me.KryptonButton31)
        Me.Controls.Add(Me.KryptonRadioButton2)
        Me.Controls.Add(Me.rbVýchozí)
        Me.Controls.Add(Me.KryptonLabel51)
        Me.Controls.Add(Me.KryptonLabel52)
        Me.Controls.Add(Me.lblAktualPath)
        Me.Controls.Add(Me.tbNewPath)
        Me.Controls.Add(Me.KryptonLabel10)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonBorderEdge2)
        Me.Controls.Add(Me.KryptonBorderEdge1)
        Me.Name = "UC_DataFile"
        Me.Size = New System.Drawing.Size(1038, 484)
        CType(Me.lbListZáloh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBackupHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton32 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton31 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonRadioButton2 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbVýchozí As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblAktualPath As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbNewPath As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton27 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lbListZáloh As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton28 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pbBackupHelp As PictureBox
End Class
