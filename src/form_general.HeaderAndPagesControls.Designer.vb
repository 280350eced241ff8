Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonButton15 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBackup As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton22 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton21 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents bgwAktualizace As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnAktualizovat As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop09 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton27 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pbTemp As System.Windows.Forms.PictureBox
    Friend WithEvents btnOffline As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnPortable As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCopy2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCopy1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents timCopy As System.Windows.Forms.Timer
    Friend WithEvents tbSection As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents cbSection As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents Help As System.Windows.Forms.ToolTip
    Friend WithEvents btnInfo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonBorderEdge3 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents pbIntro As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents timOffline As System.Windows.Forms.Timer
    Friend WithEvents btnClearClipboard As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents timClip As System.Windows.Forms.Timer
    'Styly
    Friend WithEvents KryptonPaletteMinimal As ComponentFactory.Krypton.Toolkit.KryptonPalette

    'tab nav
    Friend WithEvents tabNAV As ComponentFactory.Krypton.Navigator.KryptonNavigator

    'jednotlive stranky
    Friend WithEvents PAN_GENERAL As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents PAN_EDIT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents PAN_PRINT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents PAN_HELP As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents PAN_ABOUT As ComponentFactory.Krypton.Navigator.KryptonPage

    Friend WithEvents lblIDSource As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInternalID As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge4 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge5 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge6 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents lblHelpTitle As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge7 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge8 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge

End Class
