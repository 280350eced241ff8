Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTĚ: Následující procedura je vyžadována pro Návrháře systému Windows.
    'Je možné ji upravit v Návrháři systému Windows. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_general))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPaletteClassic = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.panFavorite = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.panFavMore = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblPassExpire = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton37 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cbExpireIf = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.cbExpire = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge23 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge22 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton36 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge21 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge20 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge19 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge17 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton35 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton32 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbGenNewPass = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton31 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton29 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton28 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton26 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton25 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pbTemp = New System.Windows.Forms.PictureBox()
        Me.KryptonButton27 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop12 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop11 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop10 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop09 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop08 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop07 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop06 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop05 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop04 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop03 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop02 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop01 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNew = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lbZáznamy = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbUrl = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbUsername = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbPassword = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbComment = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lbTempItems = New System.Windows.Forms.ListBox()
        Me.cbKategorieFilter = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.tbTitle = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.btnPřevést = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnMessage = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton14 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBack = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.btnSecure = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBackup = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.borderTop = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge16 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.borderLeft = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnPortable = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GroupForm = New System.Windows.Forms.Panel()
        Me.tabNAV = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.PAN_GENERAL = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnExpireCOUNT = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pbIntro = New System.Windows.Forms.PictureBox()
        Me.btnCopy3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton34 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbTempTextChanged = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton33 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton19 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton21 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton22 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnCopy1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton20 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnCopy2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbSection = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cbSection = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonButton18 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PAN_EDIT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnEditOprava = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panGenerator = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonButton30 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chbMalaPismena = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbVelkaPismena = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.tbDélkaHesla = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.chbBinarky = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbSpecVelPis = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbZaklZnaky = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbCisla = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbSpecZnaky = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbSpecMalPis = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnExpire = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.tbDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbEditTitleNew = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.btnNameChangeClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnEditEdit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnGenCopy = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnGenOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnVygenerovano = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.btnEditPaste3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnEditPaste1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnEditPaste2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnEditCopy = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbEditPassword2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.btnEditUložitZměny = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbEditTitle = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.cbEditSection = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.tbEditComment = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbEditPassword = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbEditUsername = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbEditUrl = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge18 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge13 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnEditShowPass = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.PAN_PRINT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chbBorder = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.ChbExp = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.chbCom = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.ChbUrl = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnColorPrint = New ComponentFactory.Krypton.Toolkit.KryptonColorButton()
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton24 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton23 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge10 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge12 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.wbPrint = New System.Windows.Forms.WebBrowser()
        Me.PAN_NOTE = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonBorderEdge11 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonColorButton1 = New ComponentFactory.Krypton.Toolkit.KryptonColorButton()
        Me.btnSavenote = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rtbox = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge9 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.PAN_FILE = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPortableShow = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel52data = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblAktualPath = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rbVýchozí = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbVlastní = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbNewPath = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lbListZáloh = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.btnOpenPath = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnImport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBackupRecovery = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBackupDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBackupOpen = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pbBackupHelp = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSavePath = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge14 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge15 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.PAN_HELP = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.lblHelpTitle = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge7 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge8 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.PAN_ABOUT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton38 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblIDSource = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInternalID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge4 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge5 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnClearClipboard = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnOffline = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnInfo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge6 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.cmGeneral = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItems6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItems7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItemP1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItemP2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItemP3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItemP4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItemP5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.bgwAktualizace = New System.ComponentModel.BackgroundWorker()
        Me.timCopy = New System.Windows.Forms.Timer(Me.components)
        Me.Help = New System.Windows.Forms.ToolTip(Me.components)
        Me.timOffline = New System.Windows.Forms.Timer(Me.components)
        Me.timClip = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonPaletteMinimal = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.KryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuHeading3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItems5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.timSecure = New System.Windows.Forms.Timer(Me.components)
        CType(Me.panFavorite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFavorite.SuspendLayout()
        CType(Me.panFavMore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFavMore.SuspendLayout()
        CType(Me.cbExpireIf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbExpire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbKategorieFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.tabNAV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNAV.SuspendLayout()
        CType(Me.PAN_GENERAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_GENERAL.SuspendLayout()
        CType(Me.pbIntro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.Panel.SuspendLayout()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.cbSection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAN_EDIT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_EDIT.SuspendLayout()
        CType(Me.panGenerator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panGenerator.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panGenerator.Panel.SuspendLayout()
        Me.panGenerator.SuspendLayout()
        CType(Me.cbEditSection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAN_PRINT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_PRINT.SuspendLayout()
        CType(Me.PAN_NOTE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_NOTE.SuspendLayout()
        CType(Me.PAN_FILE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_FILE.SuspendLayout()
        CType(Me.lbListZáloh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBackupHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAN_HELP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_HELP.SuspendLayout()
        CType(Me.PAN_ABOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAN_ABOUT.SuspendLayout()
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPaletteClassic
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        Me.KryptonManager1.GlobalStrings.Today = "Dnes"
        '
        'KryptonPaletteClassic
        '
        Me.KryptonPaletteClassic.ButtonSpecs.DropDown.ColorMap = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonSpecs.DropDown.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.LowProfile
        Me.KryptonPaletteClassic.ButtonStyles.ButtonAlternate.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonAlternate.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonAlternate.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonAlternate.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonAlternate.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonAlternate.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCalendarDay.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateCheckedNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonCommon.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPaletteClassic.ButtonStyles.ButtonGallery.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonGallery.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonGallery.StateCommon.Border.Color1 = System.Drawing.Color.Silver
        Me.KryptonPaletteClassic.ButtonStyles.ButtonGallery.StateCommon.Border.Color2 = System.Drawing.Color.Silver
        Me.KryptonPaletteClassic.ButtonStyles.ButtonGallery.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.KryptonPaletteClassic.ButtonStyles.ButtonGallery.StateCommon.Border.Width = 1
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.StateDisabled.Content.LongText.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.ButtonStyles.ButtonStandalone.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.CalendarDay.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.CalendarDay.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteClassic.CalendarDay.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.KryptonPaletteClassic.CalendarDay.StateCommon.Content.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteClassic.CalendarDay.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteClassic.Common.StateCommon.Border.Color1 = System.Drawing.Color.Silver
        Me.KryptonPaletteClassic.Common.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.KryptonPaletteClassic.Common.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteClassic.Common.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.FormStyles.FormCommon.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.FormStyles.FormCommon.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.FormStyles.FormCommon.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.KryptonPaletteClassic.FormStyles.FormCommon.StateCommon.Border.Rounding = 0
        Me.KryptonPaletteClassic.HeaderStyles.HeaderCalendar.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.HeaderStyles.HeaderForm.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.HeaderStyles.HeaderForm.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteClassic.HeaderStyles.HeaderForm.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonPaletteClassic.HeaderStyles.HeaderForm.StateCommon.Border.Rounding = 0
        Me.KryptonPaletteClassic.HeaderStyles.HeaderForm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.HeaderStyles.HeaderForm.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.HeaderStyles.HeaderPrimary.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteClassic.HeaderStyles.HeaderPrimary.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.InputControlStyles.InputControlRibbon.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.LabelStyles.LabelCommon.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteClassic.LabelStyles.LabelCommon.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.LabelStyles.LabelSuperTip.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteClassic.LabelStyles.LabelSuperTip.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.LabelStyles.LabelTitleControl.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteClassic.LabelStyles.LabelToolTip.StateCommon.ShortText.Color1 = System.Drawing.Color.Gray
        Me.KryptonPaletteClassic.LabelStyles.LabelToolTip.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(49, 5)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(121, 30)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Správa hesel"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(1, 40)
        Me.KryptonBorderEdge1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(1044, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(2, 39)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(166, 3)
        Me.KryptonBorderEdge2.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'panFavorite
        '
        Me.panFavorite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panFavorite.Controls.Add(Me.panFavMore)
        Me.panFavorite.Controls.Add(Me.KryptonButton2)
        Me.panFavorite.Controls.Add(Me.pbTemp)
        Me.panFavorite.Controls.Add(Me.KryptonButton27)
        Me.panFavorite.Controls.Add(Me.btnTop12)
        Me.panFavorite.Controls.Add(Me.btnTop11)
        Me.panFavorite.Controls.Add(Me.btnTop10)
        Me.panFavorite.Controls.Add(Me.btnTop09)
        Me.panFavorite.Controls.Add(Me.btnTop08)
        Me.panFavorite.Controls.Add(Me.btnTop07)
        Me.panFavorite.Controls.Add(Me.btnTop06)
        Me.panFavorite.Controls.Add(Me.btnTop05)
        Me.panFavorite.Controls.Add(Me.btnTop04)
        Me.panFavorite.Controls.Add(Me.btnTop03)
        Me.panFavorite.Controls.Add(Me.btnTop02)
        Me.panFavorite.Controls.Add(Me.btnTop01)
        Me.panFavorite.Controls.Add(Me.KryptonLabel10)
        Me.panFavorite.Location = New System.Drawing.Point(735, 40)
        Me.panFavorite.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.panFavorite.Name = "panFavorite"
        Me.panFavorite.Size = New System.Drawing.Size(312, 449)
        Me.panFavorite.StateCommon.Color1 = System.Drawing.Color.Silver
        Me.panFavorite.TabIndex = 4
        '
        'panFavMore
        '
        Me.panFavMore.Controls.Add(Me.lblPassExpire)
        Me.panFavMore.Controls.Add(Me.KryptonButton37)
        Me.panFavMore.Controls.Add(Me.cbExpireIf)
        Me.panFavMore.Controls.Add(Me.cbExpire)
        Me.panFavMore.Controls.Add(Me.KryptonLabel16)
        Me.panFavMore.Controls.Add(Me.KryptonBorderEdge23)
        Me.panFavMore.Controls.Add(Me.KryptonBorderEdge22)
        Me.panFavMore.Controls.Add(Me.KryptonLabel47)
        Me.panFavMore.Controls.Add(Me.KryptonButton36)
        Me.panFavMore.Controls.Add(Me.KryptonBorderEdge21)
        Me.panFavMore.Controls.Add(Me.KryptonBorderEdge20)
        Me.panFavMore.Controls.Add(Me.KryptonLabel46)
        Me.panFavMore.Controls.Add(Me.KryptonBorderEdge19)
        Me.panFavMore.Controls.Add(Me.KryptonBorderEdge17)
        Me.panFavMore.Controls.Add(Me.KryptonButton35)
        Me.panFavMore.Controls.Add(Me.KryptonLabel44)
        Me.panFavMore.Controls.Add(Me.KryptonLabel43)
        Me.panFavMore.Controls.Add(Me.KryptonLabel45)
        Me.panFavMore.Controls.Add(Me.KryptonButton32)
        Me.panFavMore.Controls.Add(Me.tbGenNewPass)
        Me.panFavMore.Controls.Add(Me.KryptonButton31)
        Me.panFavMore.Controls.Add(Me.KryptonButton29)
        Me.panFavMore.Controls.Add(Me.KryptonButton28)
        Me.panFavMore.Controls.Add(Me.KryptonButton26)
        Me.panFavMore.Controls.Add(Me.KryptonButton25)
        Me.panFavMore.Controls.Add(Me.KryptonButton12)
        Me.panFavMore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panFavMore.Location = New System.Drawing.Point(0, 0)
        Me.panFavMore.Name = "panFavMore"
        Me.panFavMore.Size = New System.Drawing.Size(312, 449)
        Me.panFavMore.StateCommon.Color1 = System.Drawing.Color.Silver
        Me.panFavMore.TabIndex = 147
        Me.panFavMore.Visible = False
        '
        'lblPassExpire
        '
        Me.lblPassExpire.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.lblPassExpire.Location = New System.Drawing.Point(57, 404)
        Me.lblPassExpire.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.lblPassExpire.Name = "lblPassExpire"
        Me.lblPassExpire.Size = New System.Drawing.Size(114, 28)
        Me.lblPassExpire.TabIndex = 221
        Me.lblPassExpire.Values.Text = "Platnost hesla:"
        '
        'KryptonButton37
        '
        Me.KryptonButton37.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton37.Location = New System.Drawing.Point(16, 365)
        Me.KryptonButton37.Name = "KryptonButton37"
        Me.KryptonButton37.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton37.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.KryptonButton37.TabIndex = 214
        Me.KryptonButton37.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton37, "Zobrazit záznamy dle zvoleného pravidla")
        Me.KryptonButton37.Values.Image = CType(resources.GetObject("KryptonButton37.Values.Image"), System.Drawing.Image)
        Me.KryptonButton37.Values.Text = ""
        '
        'cbExpireIf
        '
        Me.cbExpireIf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExpireIf.DropDownWidth = 139
        Me.cbExpireIf.Items.AddRange(New Object() {"Vypršela", "Do týdne", "Do měsíce", "Bez platnosti"})
        Me.cbExpireIf.Location = New System.Drawing.Point(131, 326)
        Me.cbExpireIf.Name = "cbExpireIf"
        Me.cbExpireIf.Size = New System.Drawing.Size(168, 33)
        Me.cbExpireIf.StateCommon.ComboBox.Back.Color1 = System.Drawing.Color.White
        Me.cbExpireIf.StateCommon.ComboBox.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.cbExpireIf.TabIndex = 213
        Me.cbExpireIf.Text = "Do týdne"
        '
        'cbExpire
        '
        Me.cbExpire.DropDownWidth = 139
        Me.cbExpire.Location = New System.Drawing.Point(57, 366)
        Me.cbExpire.Name = "cbExpire"
        Me.cbExpire.Size = New System.Drawing.Size(242, 33)
        Me.cbExpire.Sorted = True
        Me.cbExpire.StateCommon.ComboBox.Back.Color1 = System.Drawing.Color.White
        Me.cbExpire.StateCommon.ComboBox.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.cbExpire.TabIndex = 212
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel16.Location = New System.Drawing.Point(16, 329)
        Me.KryptonLabel16.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(111, 28)
        Me.KryptonLabel16.TabIndex = 211
        Me.KryptonLabel16.Values.Text = "Platnost hesel"
        '
        'KryptonBorderEdge23
        '
        Me.KryptonBorderEdge23.AutoSize = False
        Me.KryptonBorderEdge23.Location = New System.Drawing.Point(0, -1)
        Me.KryptonBorderEdge23.Name = "KryptonBorderEdge23"
        Me.KryptonBorderEdge23.Size = New System.Drawing.Size(51, 12)
        Me.KryptonBorderEdge23.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonBorderEdge23.StateCommon.Color2 = System.Drawing.Color.Silver
        Me.KryptonBorderEdge23.Text = "KryptonBorderEdge23"
        '
        'KryptonBorderEdge22
        '
        Me.KryptonBorderEdge22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge22.AutoSize = False
        Me.KryptonBorderEdge22.Location = New System.Drawing.Point(-1, 315)
        Me.KryptonBorderEdge22.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge22.Name = "KryptonBorderEdge22"
        Me.KryptonBorderEdge22.Size = New System.Drawing.Size(313, 1)
        Me.KryptonBorderEdge22.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonBorderEdge22.Text = "KryptonBorderEdge22"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel47.Location = New System.Drawing.Point(16, 274)
        Me.KryptonLabel47.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(240, 28)
        Me.KryptonLabel47.TabIndex = 206
        Me.KryptonLabel47.Values.Text = "Zkopírovat záznam do schránky"
        '
        'KryptonButton36
        '
        Me.KryptonButton36.Location = New System.Drawing.Point(264, 270)
        Me.KryptonButton36.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonButton36.Name = "KryptonButton36"
        Me.KryptonButton36.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton36.TabIndex = 205
        Me.KryptonButton36.TabStop = False
        Me.KryptonButton36.Values.Image = CType(resources.GetObject("KryptonButton36.Values.Image"), System.Drawing.Image)
        Me.KryptonButton36.Values.Text = ""
        '
        'KryptonBorderEdge21
        '
        Me.KryptonBorderEdge21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge21.AutoSize = False
        Me.KryptonBorderEdge21.Location = New System.Drawing.Point(-1, 11)
        Me.KryptonBorderEdge21.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge21.Name = "KryptonBorderEdge21"
        Me.KryptonBorderEdge21.Size = New System.Drawing.Size(313, 1)
        Me.KryptonBorderEdge21.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonBorderEdge21.Text = "KryptonBorderEdge21"
        '
        'KryptonBorderEdge20
        '
        Me.KryptonBorderEdge20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge20.AutoSize = False
        Me.KryptonBorderEdge20.Location = New System.Drawing.Point(-6, 258)
        Me.KryptonBorderEdge20.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge20.Name = "KryptonBorderEdge20"
        Me.KryptonBorderEdge20.Size = New System.Drawing.Size(324, 1)
        Me.KryptonBorderEdge20.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonBorderEdge20.Text = "KryptonBorderEdge20"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel46.Location = New System.Drawing.Point(16, 119)
        Me.KryptonLabel46.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(86, 28)
        Me.KryptonLabel46.TabIndex = 201
        Me.KryptonLabel46.Values.Text = "Předvolba:"
        '
        'KryptonBorderEdge19
        '
        Me.KryptonBorderEdge19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge19.AutoSize = False
        Me.KryptonBorderEdge19.Location = New System.Drawing.Point(-10, 200)
        Me.KryptonBorderEdge19.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge19.Name = "KryptonBorderEdge19"
        Me.KryptonBorderEdge19.Size = New System.Drawing.Size(324, 1)
        Me.KryptonBorderEdge19.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonBorderEdge19.Text = "KryptonBorderEdge19"
        '
        'KryptonBorderEdge17
        '
        Me.KryptonBorderEdge17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge17.AutoSize = False
        Me.KryptonBorderEdge17.Location = New System.Drawing.Point(-1, 69)
        Me.KryptonBorderEdge17.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KryptonBorderEdge17.Name = "KryptonBorderEdge17"
        Me.KryptonBorderEdge17.Size = New System.Drawing.Size(313, 1)
        Me.KryptonBorderEdge17.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonBorderEdge17.Text = "KryptonBorderEdge17"
        '
        'KryptonButton35
        '
        Me.KryptonButton35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton35.Location = New System.Drawing.Point(264, 212)
        Me.KryptonButton35.Name = "KryptonButton35"
        Me.KryptonButton35.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton35.TabIndex = 198
        Me.KryptonButton35.TabStop = False
        Me.KryptonButton35.Values.Image = CType(resources.GetObject("KryptonButton35.Values.Image"), System.Drawing.Image)
        Me.KryptonButton35.Values.Text = ""
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel44.Location = New System.Drawing.Point(16, 216)
        Me.KryptonLabel44.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(226, 28)
        Me.KryptonLabel44.TabIndex = 197
        Me.KryptonLabel44.Values.Text = "Vytvořit zálohu souboru hesel"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel43.Location = New System.Drawing.Point(16, 83)
        Me.KryptonLabel43.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(231, 28)
        Me.KryptonLabel43.TabIndex = 195
        Me.KryptonLabel43.Values.Text = "Generátor bezpečnějších hesel"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ToolTip
        Me.KryptonLabel45.Location = New System.Drawing.Point(16, 28)
        Me.KryptonLabel45.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(168, 28)
        Me.KryptonLabel45.TabIndex = 194
        Me.KryptonLabel45.Values.Text = "Změna hlavního hesla"
        '
        'KryptonButton32
        '
        Me.KryptonButton32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton32.Location = New System.Drawing.Point(264, 153)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(35, 35)
        Me.KryptonButton32.TabIndex = 193
        Me.KryptonButton32.TabStop = False
        Me.Help.SetToolTip(Me.KryptonButton32, "Kopírovat nové heslo do schránky")
        Me.KryptonButton32.Values.Image = CType(resources.GetObject("KryptonButton32.Values.Image"), System.Drawing.Image)
        Me.KryptonButton32.Values.Text = ""
        '
        'tbGenNewPass
        '
        Me.tbGenNewPass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbGenNewPass.Location = New System.Drawing.Point(16, 153)
        Me.tbGenNewPass.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.tbGenNewPass.Name = "tbGenNewPass"
        Me.tbGenNewPass.Size = New System.Drawing.Size(243, 35)
        Me.tbGenNewPass.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.tbGenNewPass.TabIndex = 192
        '
        'KryptonButton31
        '
        Me.KryptonButton31.Location = New System.Drawing.Point(264, 112)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
