<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_assistance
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
        Me.lbl_caption = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.boe_caption = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnUsername = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPassword = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_caption
        '
        Me.lbl_caption.Location = New System.Drawing.Point(12, 3)
        Me.lbl_caption.Name = "lbl_caption"
        Me.lbl_caption.Size = New System.Drawing.Size(190, 30)
        Me.lbl_caption.TabIndex = 1
        Me.lbl_caption.Values.Text = "Přihlašovací asistent"
        '
        'boe_caption
        '
        Me.boe_caption.AutoSize = False
        Me.boe_caption.Location = New System.Drawing.Point(4, 36)
        Me.boe_caption.Name = "boe_caption"
        Me.boe_caption.Size = New System.Drawing.Size(200, 3)
        Me.boe_caption.StateCommon.Color1 = System.Drawing.Color.Red
        Me.boe_caption.Text = "KryptonBorderEdge2"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 37)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(300, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'btnUsername
        '
        Me.btnUsername.Location = New System.Drawing.Point(10, 50)
        Me.btnUsername.Name = "btnUsername"
        Me.btnUsername.Size = New System.Drawing.Size(280, 50)
        Me.btnUsername.TabIndex = 2
        Me.btnUsername.Values.Text = "Kopírovat uživatelské jméno"
        '
        'btnPassword
        '
        Me.btnPassword.Location = New System.Drawing.Point(10, 106)
        Me.btnPassword.Name = "btnPassword"
        Me.btnPassword.Size = New System.Drawing.Size(280, 50)
        Me.btnPassword.TabIndex = 3
        Me.btnPassword.Values.Text = "Kopírovat heslo"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(10, 168)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(280, 50)
        Me.btnClose.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnClose.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnClose.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.TabIndex = 4
        Me.btnClose.Values.Text = "Zavřít asistenta"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnClose)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnPassword)
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnUsername)
        Me.KryptonGroup1.Panel.Controls.Add(Me.boe_caption)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lbl_caption)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonGroup1.Size = New System.Drawing.Size(300, 230)
        Me.KryptonGroup1.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateCommon.Border.Width = 2
        Me.KryptonGroup1.TabIndex = 0
        '
        'form_assistance
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(300, 230)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonGroup1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "form_assistance"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Width = 2
        Me.Text = "Gold! PassCage"
        Me.TopMost = True
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_caption As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents boe_caption As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents btnUsername As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnPassword As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup

End Class
