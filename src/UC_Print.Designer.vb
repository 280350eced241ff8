<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Print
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_Print))
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton24 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonColorButton1 = New ComponentFactory.Krypton.Toolkit.KryptonColorButton()
        Me.KryptonButton20 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton22 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton23 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.SuspendLayout()
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(37, 2)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(109, 30)
        Me.KryptonLabel2.TabIndex = 127
        Me.KryptonLabel2.Values.Text = "Výpis hesel"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 36)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(146, 3)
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
        'KryptonButton24
        '
        Me.KryptonButton24.Enabled = False
        Me.KryptonButton24.Location = New System.Drawing.Point(37, 281)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton24.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton24.TabIndex = 136
        Me.KryptonButton24.TabStop = False
        Me.KryptonButton24.Values.Image = CType(resources.GetObject("KryptonButton24.Values.Image"), System.Drawing.Image)
        Me.KryptonButton24.Values.Text = ""
        '
        'KryptonColorButton1
        '
        Me.KryptonColorButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Form
        Me.KryptonColorButton1.DropDownOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.KryptonColorButton1.DropDownPosition = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.KryptonColorButton1.Location = New System.Drawing.Point(37, 50)
        Me.KryptonColorButton1.Name = "KryptonColorButton1"
        Me.KryptonColorButton1.SelectedColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonColorButton1.Size = New System.Drawing.Size(55, 66)
        Me.KryptonColorButton1.Splitter = False
        Me.KryptonColorButton1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonColorButton1.Strings.MoreColors = "&Další barvy"
        Me.KryptonColorButton1.Strings.NoColor = "&Žádná barva"
        Me.KryptonColorButton1.Strings.RecentColors = "Nedávné barvy"
        Me.KryptonColorButton1.Strings.StandardColors = "Standardní barvy"
        Me.KryptonColorButton1.Strings.ThemeColors = "Barevné téma"
        Me.KryptonColorButton1.TabIndex = 135
        Me.KryptonColorButton1.TabStop = False
        Me.KryptonColorButton1.Values.Image = CType(resources.GetObject("KryptonColorButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonColorButton1.Values.Text = ""
        Me.KryptonColorButton1.VisibleNoColor = False
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Location = New System.Drawing.Point(37, 116)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton20.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton20.TabIndex = 132
        Me.KryptonButton20.TabStop = False
        Me.KryptonButton20.Values.Image = CType(resources.GetObject("KryptonButton20.Values.Image"), System.Drawing.Image)
        Me.KryptonButton20.Values.Text = ""
        '
        'KryptonButton22
        '
        Me.KryptonButton22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Form
        Me.KryptonButton22.Enabled = False
        Me.KryptonButton22.Location = New System.Drawing.Point(37, 171)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton22.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton22.TabIndex = 134
        Me.KryptonButton22.TabStop = False
        Me.KryptonButton22.Values.Image = CType(resources.GetObject("KryptonButton22.Values.Image"), System.Drawing.Image)
        Me.KryptonButton22.Values.Text = ""
        '
        'KryptonButton23
        '
        Me.KryptonButton23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Form
        Me.KryptonButton23.Enabled = False
        Me.KryptonButton23.Location = New System.Drawing.Point(37, 226)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(55, 55)
        Me.KryptonButton23.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton23.TabIndex = 133
        Me.KryptonButton23.TabStop = False
        Me.KryptonButton23.Values.Image = CType(resources.GetObject("KryptonButton23.Values.Image"), System.Drawing.Image)
        Me.KryptonButton23.Values.Text = ""
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'UC_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.KryptonButton24)
        Me.Controls.Add(Me.KryptonColorButton1)
        Me.Controls.Add(Me.KryptonButton20)
        Me.Controls.Add(Me.KryptonButton22)
        Me.Controls.Add(Me.KryptonButton23)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonBorderEdge2)
        Me.Controls.Add(Me.KryptonBorderEdge1)
        Me.Name = "UC_Print"
        Me.Size = New System.Drawing.Size(1038, 484)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonButton24 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonColorButton1 As ComponentFactory.Krypton.Toolkit.KryptonColorButton
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton22 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton23 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
End Class
