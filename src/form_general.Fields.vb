' Partial part of the main Krypton form that declares its shared state: an install-folder path,
' two INI readers over files in the application directory, status flags, web addresses and small
' work arrays, plus the constructor and disposal. Field initializers run before the constructor
' body, so both readers already exist when InitializeComponent is called.
Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer

    Public pcverze As String = "420" 'označení verze
    ''' <summary>
    ''' The trailing backslash lets a file name be appended directly.
    ''' </summary>
    Private apppath As String = My.Application.Info.DirectoryPath & "\"
    Public ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    Public aktivováno As SByte = -1
    Public Aktualizovat As SByte = -1
    Public GoogleAnalystPageData As String = "http://app.example/appRun/GPC_42.html"
    Public ChceckForUpdates As String = "http://app.example/aktual/vergpc.ini"
    Public OnlineHelpWebpage As String = "http://app.example/onlinehelp/gpc42.html"
    Public UpdateWebPage As String = "http://app.example/upd_gpc.html"
    Private vyvoláníNeaktivace As Boolean = False
    Public inipass As New workIni.IniReader(My.Application.Info.DirectoryPath & "\pass.dll")
    Private lbTempZáznamy As New ListBox
    Private našeptávacíHodnota As Integer = 0
    ''' <summary>
    ''' An upper bound of 1 gives two slots, indices 0 and 1; Drag below has three.
    ''' </summary>
    Private NotifyJmenoAHeslo(1) As String
    Public PrivateNoteChanged As Boolean = False
    Private Drag(2) As Integer
    Public RežimObnovy As Boolean = False
    Private ControlSize(1) As Integer
    Private HelpWebPageSearchOnlyOne As Boolean = False
    Private SecureTimer As Integer = 20

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Child components are released only on explicit disposal; a finalizer call passes
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base cleanup run even if a component's Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class 'form_general
