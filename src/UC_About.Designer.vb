<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_About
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

    'Required by the UserControl Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the UserControl Designer
    'It can be modified using the UserControl Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_About))
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.lblInternalID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblIDSource = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SuspendLayout()
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(37, 2)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(119, 30)
        Me.KryptonLabel2.TabIndex = 130
        Me.KryptonLabel2.Values.Text = "O programu"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 36)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(156, 3)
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
        'lblInternalID
        '
        Me.lblInternalID.Location = New System.Drawing.Point(80, 86)
        Me.lblInternalID.Name = "lblInternalID"
        Me.lblInternalID.Size = New System.Drawing.Size(103, 30)
        Me.lblInternalID.TabIndex = 144
        Me.lblInternalID.Values.Text = "Internal ID"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel52.Location = New System.Drawing.Point(80, 122)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(396, 28)
        Me.KryptonLabel52.TabIndex = 143
        Me.KryptonLabel52.Values.Text = "Tento údaj bude potřebný v případě získání podpory."
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(37, 50)
        Me.KryptonLabel10.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(321, 30)
        Me.KryptonLabel10.TabIndex = 142
        Me.KryptonLabel10.Values.Image = CType(resources.GetObject("KryptonLabel10.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel10.Values.Text = "Detailní informace o programu"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(37, 168)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(220, 30)
        Me.KryptonLabel4.TabIndex = 145
        Me.KryptonLabel4.Values.Image = CType(resources.GetObject("KryptonLabel4.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel4.Values.Text = "Aktivace programu"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(80, 204)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(904, 28)
        Me.KryptonLabel1.TabIndex = 146
        Me.KryptonLabel1.Values.Text = "Aktivace je prováděna při každém spuštění. V případě selhání se program přepne do " &
    "Offline režimu s omezenou funkčností."
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel5.Location = New System.Drawing.Point(80, 286)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(747, 28)
        Me.KryptonLabel5.TabIndex = 148
        Me.KryptonLabel5.Values.Text = "Kontrola aktualizací probíhá zcela automaticky. Jakmile bude nová verze připravena" &
    ", dozvíte se o tom."
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(37, 250)
        Me.KryptonLabel6.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(245, 30)
        Me.KryptonLabel6.TabIndex = 147
        Me.KryptonLabel6.Values.Image = CType(resources.GetObject("KryptonLabel6.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel6.Values.Text = "Aktualizace programu"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternatePanel
        Me.KryptonLabel7.Location = New System.Drawing.Point(80, 368)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(660, 49)
        Me.KryptonLabel7.TabIndex = 150
        Me.KryptonLabel7.Values.Text = "Navštivte web programu pro získání více informací a objevte další zajímavé progra" &
    "my." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mimo jiné naleznete na webu i možnost kontaktu pro získání pomoci s " &
    "vaším problémem."
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(37, 332)
        Me.KryptonLabel8.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(273, 30)
        Me.KryptonLabel8.TabIndex = 149
        Me.KryptonLabel8.Values.Image = CType(resources.GetObject("KryptonLabel8.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel8.Values.Text = "Více informací a podpora"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(81, 420)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(232, 30)
        Me.LinkLabel1.TabIndex = 151
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://programweb.example"
        '
        'lblIDSource
        '
        Me.lblIDSource.Location = New System.Drawing.Point(355, 50)
        Me.lblIDSource.Name = "lblIDSource"
        Me.lblIDSource.Size = New System.Drawing.Size(377, 30)
        Me.lblIDSource.TabIndex = 154
        Me.lblIDSource.Values.Text = "Gold! PassCage 4.0.0 (ID: GPC400_171202)"
        Me.lblIDSource.Visible = False
        '
        'UC_About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lblIDSource)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.KryptonLabel7)
        Me.Controls.Add(Me.KryptonLabel8)
        Me.Controls.Add(Me.KryptonLabel5)
        Me.Controls.Add(Me.KryptonLabel6)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.lblInternalID)
        Me.Controls.Add(Me.KryptonLabel52)
        Me.Controls.Add(Me.KryptonLabel10)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonBorderEdge2)
        Me.Controls.Add(Me.KryptonBorderEdge1)
        Me.Name = "UC_About"
        Me.Size = New System.Drawing.Size(1038, 484)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents lblInternalID As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents lblIDSource As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
