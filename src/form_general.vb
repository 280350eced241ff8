' A Krypton-styled form class that declares its controls and a set of state fields, with no logic
' of its own. The controls are Friend WithEvents, so any handler with a Handles clause stays bound
' to whichever control its field currently holds, and assigning a new control to a field moves
' those handlers with it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Typed as the IContainer interface; it is Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents tbTempTextChanged As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents wbPrint As System.Windows.Forms.WebBrowser
    Friend WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnExpire As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents tbDate As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents cbExpireIf As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents cbExpire As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton37 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ChbExp As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents chbCom As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents ChbUrl As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton38 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel49 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPassExpire As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnExpireCOUNT As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chbBorder As ComponentFactory.Krypton.Toolkit.KryptonCheckButton

    ''' <summary>
    ''' These public strings start as Nothing and any code holding the form can overwrite them
    ''' without checks, so readers must allow for an unset value.
    ''' </summary>
    Public netverze As String
    Public PictTopFolder As String
    Public ChceckForNews As String
    Public User As String
    Public CestaKHeslům As String

    Public InternCommand As String
    ''' <summary>
    ''' Dim at class level makes the field Private; it starts at 0.
    ''' </summary>
    Dim checkPrint As Integer
    Public AutoLoginAdress As String
    Public GeneralPass As String
    Public HelpVsSearch As String
    Dim IntroShow As Integer
    Public InputTemp As String
    ''' <summary>
    ''' Point is a value type, so this field starts at (0,0), never Nothing.
    ''' </summary>
    Dim WinLocation As System.Drawing.Point

End Class
