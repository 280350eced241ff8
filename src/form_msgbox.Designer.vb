<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_msgbox
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_msgbox))
        Me.lbl_caption = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.boe_caption = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.lbl_msgbox = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.borderLeft = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnBack = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbTitle = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_caption
        '
        Me.lbl_caption.Location = New System.Drawing.Point(52, 3)
        Me.lbl_caption.Name = "lbl_caption"
        Me.lbl_caption.Size = New System.Drawing.Size(113, 30)
        Me.lbl_caption.TabIndex = 1
        Me.lbl_caption.Values.Text = "Upozornění"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 37)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(1278, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton1.Location = New System.Drawing.Point(10, 96)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(325, 54)
        Me.KryptonButton1.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton1.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton1.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KryptonButton1.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KryptonButton1.TabIndex = 6
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = ""
        '
        'boe_caption
        '
        Me.boe_caption.AutoSize = False
        Me.boe_caption.Location = New System.Drawing.Point(44, 36)
        Me.boe_caption.Name = "boe_caption"
        Me.boe_caption.Size = New System.Drawing.Size(123, 3)
        Me.boe_caption.StateCommon.Color1 = System.Drawing.Color.Red
        Me.boe_caption.Text = "KryptonBorderEdge2"
        '
        'lbl_msgbox
        '
        Me.lbl_msgbox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lbl_msgbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.lbl_msgbox.LabelStyle = CType(9, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lbl_msgbox.Location = New System.Drawing.Point(30, 56)
        Me.lbl_msgbox.Name = "lbl_msgbox"
        Me.lbl_msgbox.Size = New System.Drawing.Size(216, 15)
        Me.lbl_msgbox.Text = "texttexttexttexttexttexttexttexttexttexttext"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.borderLeft)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnBack)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lbl_msgbox)
        Me.KryptonGroup1.Panel.Controls.Add(Me.boe_caption)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lbl_caption)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonGroup1.Panel.Controls.Add(Me.tbTitle)
        Me.KryptonGroup1.Size = New System.Drawing.Size(349, 164)
        Me.KryptonGroup1.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateCommon.Border.Width = 2
        Me.KryptonGroup1.TabIndex = 26
        '
        'borderLeft
        '
        Me.borderLeft.AutoSize = False
        Me.borderLeft.Location = New System.Drawing.Point(0, -2)
        Me.borderLeft.Name = "borderLeft"
        Me.borderLeft.Size = New System.Drawing.Size(3, 299)
        Me.borderLeft.StateCommon.Color1 = System.Drawing.Color.Red
        Me.borderLeft.Text = "KryptonBorderEdge16"
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(0, 0)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.OverrideDefault.Back.Color1 = System.Drawing.Color.Red
        Me.btnBack.OverrideFocus.Back.Color1 = System.Drawing.Color.Red
        Me.btnBack.Size = New System.Drawing.Size(46, 39)
        Me.btnBack.StateCommon.Back.Color1 = System.Drawing.Color.Red
        Me.btnBack.StateCommon.Back.Color2 = System.Drawing.Color.Red
        Me.btnBack.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnBack.StateCommon.Border.Rounding = 0
        Me.btnBack.StateCommon.Border.Width = 0
        Me.btnBack.TabIndex = 41
        Me.btnBack.Values.Image = CType(resources.GetObject("btnBack.Values.Image"), System.Drawing.Image)
        Me.btnBack.Values.Text = ""
        '
        'tbTitle
        '
        Me.tbTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbTitle.Location = New System.Drawing.Point(10, 51)
        Me.tbTitle.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(325, 35)
        Me.tbTitle.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.tbTitle.TabIndex = 45
        Me.tbTitle.Visible = False
        '
        'form_msgbox
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(349, 164)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonGroup1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(349, 164)
        Me.Name = "form_msgbox"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Width = 2
        Me.Text = "Gold! PassCage"
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_caption As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents boe_caption As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents lbl_msgbox As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents btnBack As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tbTitle As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents borderLeft As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge

End Class
