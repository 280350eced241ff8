<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_PriNote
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_PriNote))
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.rtbox = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonButton20 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonColorButton1 = New ComponentFactory.Krypton.Toolkit.KryptonColorButton()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SuspendLayout()
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(37, 2)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(195, 30)
        Me.KryptonLabel2.TabIndex = 130
        Me.KryptonLabel2.Values.Text = "Soukromá poznámka"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 36)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(232, 3)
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
        'rtbox
        '
        Me.rtbox.Location = New System.Drawing.Point(98, 50)
        Me.rtbox.Name = "rtbox"
        Me.rtbox.Size = New System.Drawing.Size(940, 434)
        Me.rtbox.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left
        Me.rtbox.TabIndex = 133
        Me.rtbox.Text = ""
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Location = New System.Drawing.Point(37, 50)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton20.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton20.TabIndex = 137
        Me.KryptonButton20.TabStop = False
        Me.KryptonButton20.Values.Image = CType(resources.GetObject("KryptonButton20.Values.Image"), System.Drawing.Image)
        Me.KryptonButton20.Values.Text = "SAV"
        '
        'KryptonColorButton1
        '
        Me.KryptonColorButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        Me.KryptonColorButton1.DropDownOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.KryptonColorButton1.DropDownPosition = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.KryptonColorButton1.Location = New System.Drawing.Point(37, 105)
        Me.KryptonColorButton1.Name = "KryptonColorButton1"
        Me.KryptonColorButton1.SelectedColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonColorButton1.Size = New System.Drawing.Size(55, 66)
        Me.KryptonColorButton1.Splitter = False
        Me.KryptonColorButton1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonColorButton1.Strings.MoreColors = "&Další barvy"
        Me.KryptonColorButton1.Strings.NoColor = "&Žádná barva"
        Me.KryptonColorButton1.Strings.RecentColors = "Nedávné barvy"
        Me.KryptonColorButton1.Strings.StandardColors = "Standardní barvy"
        Me.KryptonColorButton1.Strings.ThemeColors = "Barevné téma"
        Me.KryptonColorButton1.TabIndex = 146
        Me.KryptonColorButton1.TabStop = False
        Me.KryptonColorButton1.Values.Image = CType(resources.GetObject("KryptonColorButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonColorButton1.Values.Text = ""
        Me.KryptonColorButton1.VisibleNoColor = False
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(37, 171)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.TabIndex = 147
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = "SAV"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(37, 281)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.TabIndex = 149
        Me.KryptonButton3.TabStop = False
        Me.KryptonButton3.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonButton3.Values.Text = "SAV"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(37, 226)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.TabIndex = 150
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = "SAV"
        '
        'UC_PriNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.KryptonBorderEdge2)
        Me.Controls.Add(Me.KryptonButton4)
        Me.Controls.Add(Me.KryptonButton3)
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.KryptonColorButton1)
        Me.Controls.Add(Me.KryptonButton20)
        Me.Controls.Add(Me.rtbox)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonBorderEdge1)
        Me.Name = "UC_PriNote"
        Me.Size = New System.Drawing.Size(1038, 484)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents rtbox As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonColorButton1 As ComponentFactory.Krypton.Toolkit.KryptonColorButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
