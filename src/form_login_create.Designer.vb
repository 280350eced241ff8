<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_login_create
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_login_create))
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbPass1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.tbPass2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.borderLeft = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.btnBack = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonBorderEdge5 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonBorderEdge6 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        Me.SuspendLayout()
        '        
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel3.Location = New System.Drawing.Point(79, 154)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(107, 28)
        Me.KryptonLabel3.TabIndex = 2
        Me.KryptonLabel3.Values.Text = "Zadejte heslo"
        '        
        'tbPass1
        '
        Me.tbPass1.Location = New System.Drawing.Point(192, 151)
        Me.tbPass1.Name = "tbPass1"
        Me.tbPass1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tbPass1.Size = New System.Drawing.Size(215, 35)
        Me.tbPass1.TabIndex = 0
        Me.tbPass1.UseSystemPasswordChar = True
        '        
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(11, 361)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(412, 54)
        Me.KryptonButton1.TabIndex = 2
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = ""
        '        
        'tbPass2
        '
        Me.tbPass2.Location = New System.Drawing.Point(192, 192)
        Me.tbPass2.Name = "tbPass2"
        Me.tbPass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tbPass2.Size = New System.Drawing.Size(215, 35)
        Me.tbPass2.TabIndex = 1
        Me.tbPass2.UseSystemPasswordChar = True
        '        
        'KryptonLabel4
        '
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel4.Location = New System.Drawing.Point(31, 192)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(155, 28)
        Me.KryptonLabel4.TabIndex = 9
        Me.KryptonLabel4.Values.Text = "Zadejte heslo znovu"
        '        
        'KryptonGroup2
        '
        Me.KryptonGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '        
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.borderLeft)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnBack)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonHeader1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbPass2)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbPass1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonGroup2.Size = New System.Drawing.Size(436, 428)
        Me.KryptonGroup2.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup2.StateCommon.Border.Width = 2
        Me.KryptonGroup2.TabIndex = 28
        '        
        'borderLeft
        '
        Me.borderLeft.AutoSize = False
        Me.borderLeft.Location = New System.Drawing.Point(0, 0)
        Me.borderLeft.Name = "borderLeft"
        Me.borderLeft.Size = New System.Drawing.Size(3, 425)
        Me.borderLeft.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.borderLeft.Text = "KryptonBorderEdge16"
        '        
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel52.Location = New System.Drawing.Point(52, 294)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(363, 49)
        Me.KryptonLabel52.TabIndex = 132
        Me.KryptonLabel52.Values.Text = "V případě zapomenutí hlavního hesla se již nikdy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nedostanete k uloženým heslům."
        '        
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(24, 258)
        Me.KryptonLabel2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(156, 30)
        Me.KryptonLabel2.TabIndex = 131
        Me.KryptonLabel2.Values.Image = Global.Gold_PassCage.My.Resources.Resources.Point_2
        Me.KryptonLabel2.Values.Text = "Upozornění"
        '        
        'btnBack
        '
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btnBack.Location = New System.Drawing.Point(0, 85)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.Size = New System.Drawing.Size(46, 39)
        Me.btnBack.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnBack.StateCommon.Border.Rounding = 0
        Me.btnBack.StateCommon.Border.Width = 0
        Me.btnBack.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBack.TabIndex = 94
        Me.btnBack.TabStop = False
        Me.btnBack.Values.Image = CType(resources.GetObject("btnBack.Values.Image"), System.Drawing.Image)
        Me.btnBack.Values.Text = ""
        '        
        'KryptonHeader1
        '
        Me.KryptonHeader1.AutoSize = False
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(432, 84)
        Me.KryptonHeader1.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader1.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonHeader1.StateCommon.Border.Color1 = System.Drawing.Color.White
        Me.KryptonHeader1.StateCommon.Border.Color2 = System.Drawing.Color.White
        Me.KryptonHeader1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonHeader1.StateCommon.Border.Width = 0
        Me.KryptonHeader1.TabIndex = 90
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Gold! PassCage 4"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '        
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(11, 121)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(256, 3)
        Me.KryptonBorderEdge5.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '        
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(52, 87)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(223, 30)
        Me.KryptonLabel5.TabIndex = 89
        Me.KryptonLabel5.Values.Text = "Vytvoření hlavního hesla"
        '        
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.AutoSize = False
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(236, 122)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(629, 1)
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '        
        'form_login_create
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(436, 428)
        Me.Controls.Add(Me.KryptonGroup2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_login_create"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gold! PassCage"
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        Me.KryptonGroup2.Panel.PerformLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbPass1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tbPass2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonBorderEdge5 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge6 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents btnBack As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents borderLeft As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
End Class
