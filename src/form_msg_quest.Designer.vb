<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_msg_quest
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_msg_quest))
      Me.lbl_msgbox = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
      Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
      Me.lbl_caption = New ComponentFactory.Krypton.Toolkit.KryptonLabel
      Me.boe_caption = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
      Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
      Me.lbl_msgboxQ = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
      Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
      Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
      Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
      Me.borderLeft = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
      Me.btnBack = New ComponentFactory.Krypton.Toolkit.KryptonButton
      Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
      Me.TableLayoutPanel1.SuspendLayout()
      CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.KryptonGroup1.Panel.SuspendLayout()
      Me.KryptonGroup1.SuspendLayout()
      CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.KryptonGroup2.SuspendLayout()
      Me.SuspendLayout()
      '
      'lbl_msgbox
      '
      Me.lbl_msgbox.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
      Me.lbl_msgbox.ForeColor = System.Drawing.Color.Gray
      Me.lbl_msgbox.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
      Me.lbl_msgbox.Location = New System.Drawing.Point(30, 56)
      Me.lbl_msgbox.Name = "lbl_msgbox"
      Me.lbl_msgbox.Size = New System.Drawing.Size(285, 21)
      Me.lbl_msgbox.Text = "texttexttexttexttexttexttexttexttexttexttext"
      '
      'KryptonButton1
      '
      Me.KryptonButton1.Dock = System.Windows.Forms.DockStyle.Fill
      Me.KryptonButton1.Location = New System.Drawing.Point(3, 15)
      Me.KryptonButton1.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
      Me.KryptonButton1.Name = "KryptonButton1"
      Me.KryptonButton1.Size = New System.Drawing.Size(160, 54)
      Me.KryptonButton1.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.KryptonButton1.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.KryptonButton1.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.KryptonButton1.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.KryptonButton1.TabIndex = 12
      Me.KryptonButton1.TabStop = False
      Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
      Me.KryptonButton1.Values.Text = ""
      '
      'lbl_caption
      '
      Me.lbl_caption.Location = New System.Drawing.Point(52, 3)
      Me.lbl_caption.Name = "lbl_caption"
      Me.lbl_caption.Size = New System.Drawing.Size(146, 30)
      Me.lbl_caption.TabIndex = 11
      Me.lbl_caption.Values.Text = "Gold! PassCage"
      '
      'boe_caption
      '
      Me.boe_caption.AutoSize = False
      Me.boe_caption.Location = New System.Drawing.Point(44, 36)
      Me.boe_caption.Name = "boe_caption"
      Me.boe_caption.Size = New System.Drawing.Size(154, 3)
      Me.boe_caption.StateCommon.Color1 = System.Drawing.Color.Red
      Me.boe_caption.Text = "KryptonBorderEdge2"
      '
      'KryptonBorderEdge1
      '
      Me.KryptonBorderEdge1.AutoSize = False
      Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 37)
      Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
      Me.KryptonBorderEdge1.Size = New System.Drawing.Size(591, 1)
      Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
      '
      'lbl_msgboxQ
      '
      Me.lbl_msgboxQ.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
      Me.lbl_msgboxQ.ForeColor = System.Drawing.Color.Gray
      Me.lbl_msgboxQ.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
      Me.lbl_msgboxQ.Location = New System.Drawing.Point(30, 84)
      Me.lbl_msgboxQ.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
      Me.lbl_msgboxQ.Name = "lbl_msgboxQ"
      Me.lbl_msgboxQ.Size = New System.Drawing.Size(285, 21)
      Me.lbl_msgboxQ.Text = "texttexttexttexttexttexttexttexttexttexttext"
      '
      'KryptonButton2
      '
      Me.KryptonButton2.Dock = System.Windows.Forms.DockStyle.Fill
      Me.KryptonButton2.Location = New System.Drawing.Point(174, 15)
      Me.KryptonButton2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
      Me.KryptonButton2.Name = "KryptonButton2"
      Me.KryptonButton2.Size = New System.Drawing.Size(160, 54)
      Me.KryptonButton2.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.KryptonButton2.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.KryptonButton2.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.KryptonButton2.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.KryptonButton2.TabIndex = 17
      Me.KryptonButton2.TabStop = False
      Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
      Me.KryptonButton2.Values.Text = ""
      '
      'TableLayoutPanel1
      '
      Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.TableLayoutPanel1.ColumnCount = 3
      Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
      Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
      Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
      Me.TableLayoutPanel1.Controls.Add(Me.KryptonButton1, 0, 0)
      Me.TableLayoutPanel1.Controls.Add(Me.KryptonButton2, 2, 0)
      Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 108)
      Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(5)
      Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
      Me.TableLayoutPanel1.RowCount = 1
      Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
      Me.TableLayoutPanel1.Size = New System.Drawing.Size(337, 72)
      Me.TableLayoutPanel1.TabIndex = 18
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
      Me.KryptonGroup1.Panel.Controls.Add(Me.lbl_msgboxQ)
      Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonGroup2)
      Me.KryptonGroup1.Panel.Controls.Add(Me.TableLayoutPanel1)
      Me.KryptonGroup1.Panel.Controls.Add(Me.lbl_caption)
      Me.KryptonGroup1.Panel.Controls.Add(Me.boe_caption)
      Me.KryptonGroup1.Panel.Controls.Add(Me.lbl_msgbox)
      Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonBorderEdge1)
      Me.KryptonGroup1.Size = New System.Drawing.Size(365, 197)
      Me.KryptonGroup1.StateCommon.Border.Color1 = System.Drawing.Color.Red
      Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
      Me.KryptonGroup1.StateCommon.Border.Width = 2
      Me.KryptonGroup1.TabIndex = 25
      '
      'borderLeft
      '
      Me.borderLeft.AutoSize = False
      Me.borderLeft.Location = New System.Drawing.Point(0, 27)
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
      Me.btnBack.TabIndex = 42
      Me.btnBack.Values.Image = CType(resources.GetObject("btnBack.Values.Image"), System.Drawing.Image)
      Me.btnBack.Values.Text = ""
      '
      'KryptonGroup2
      '
      Me.KryptonGroup2.Location = New System.Drawing.Point(237, 12)
      Me.KryptonGroup2.Name = "KryptonGroup2"
      '
      'KryptonGroup2.Panel
      '
      Me.KryptonGroup2.Size = New System.Drawing.Size(65, 41)
      Me.KryptonGroup2.StateCommon.Border.Color1 = System.Drawing.Color.Red
      Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
      Me.KryptonGroup2.StateCommon.Border.Width = 2
      Me.KryptonGroup2.TabIndex = 27
      Me.KryptonGroup2.Visible = False
      '
      'form_msg_quest
      '
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
      Me.BackColor = System.Drawing.Color.White
      Me.ClientSize = New System.Drawing.Size(365, 197)
      Me.ControlBox = False
      Me.Controls.Add(Me.KryptonGroup1)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "form_msg_quest"
      Me.ShowIcon = False
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
      Me.StateCommon.Border.Color1 = System.Drawing.Color.Red
      Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
      Me.StateCommon.Border.Width = 2
      Me.Text = "Gold! PassCage"
      Me.TableLayoutPanel1.ResumeLayout(False)
      CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
      Me.KryptonGroup1.Panel.ResumeLayout(False)
      Me.KryptonGroup1.Panel.PerformLayout()
      CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.KryptonGroup1.ResumeLayout(False)
      CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
      Me.KryptonGroup2.ResumeLayout(False)
      Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_msgbox As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lbl_caption As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents boe_caption As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents lbl_msgboxQ As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents btnBack As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents borderLeft As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
End Class
