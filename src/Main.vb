' Main window of the application; it holds the shared state that the rest of the class works on: a
' parameter table, identity and firmware fields, child windows, variant lists, error bit masks and
' settings. The constructor builds the designer controls, then calls LoadIniFile and LogfileOpen,
' picks the thread UI culture from myLanguage, applies the communication speed, and labels this
' form and its Smart, History and Info child forms. The child forms and the serial object are
' created by field initializers, so they already exist when the constructor body uses them.
' Dispose releases the designer component container before the base form.
Imports System.IO
Imports System.Globalization
Imports System.Threading

Partial Public Class Main
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Menu items are declared WithEvents so that Handles clauses elsewhere in the class can bind
    ''' their Click events.
    ''' </summary>
    Friend WithEvents mLang4 As System.Windows.Forms.MenuItem
    Friend WithEvents mFile As System.Windows.Forms.MenuItem
    Friend WithEvents mCysaria As System.Windows.Forms.MenuItem
    Friend WithEvents mLang5 As System.Windows.Forms.MenuItem
    Friend WithEvents mMaxauto As System.Windows.Forms.MenuItem


    ''' <summary>
    ''' VB array bounds are inclusive, so the table has 302 rows (indices 0 to 301) and 5 columns
    ''' (indices 0 to 4). Column 0 is the pointer, and column 4 is the byte form of the value.
    ''' </summary>
    Public pL(301, 4) As Integer ' 1 Dimension=Parameternummer, 2 Dimension (0=Pointer,1=Parameterwert,2+3=Anzahl Bytes, 4=Parameterwert in Byte) 
    '--------------------------------------------------------------------------------------------
    ' boolsche operanten
    '--------------------------------------------------------------------------------------------
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByVal lpVolumeSerialNumber As Long, ByVal lpMaximumComponentLength As Long, ByVal lpFileSystemFlags As Long, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Long) As Long

    ''' <summary>
    ''' Shared Byte status codes with the values 1 and 0. Being Shared, they are the same for every
    ''' Main instance.
    ''' </summary>
    Private Shared IRDAOK As Byte = 1
    Private Shared IRDAFailed As Byte = 0
    Public Shared Firmware_Smartcodes As Integer = 1400
    '--------------------------------------------------------------------------------------------
    ' Objekte
    '--------------------------------------------------------------------------------------------
    Private comm As serialClass = New serialClass
    Private TransferCount As Integer
    Private TransferSpalte As Integer
    Private TransferListPos As Integer
    Private LongId As Integer
    Private ShortId As Integer
    Private FabNoL As Integer
    Private FabNoH As Integer
    Private ElFabNoL As Integer
    Private ElFabNoH As Integer
    Private ElSerie1 As Integer
    Private ElSerie2 As Integer
    Private ElSerie3 As Integer
    Private ElSerie4 As Integer
    Private ElCodeL As Integer
    Private ElCodeH As Integer
    Private Firmware As Double
    Private BFirmware As Double
    Private SerialSMART As String      '22.10.09 (Dim Typ = string)
    '-------------------------------------------------------------------------------------------
    ' Forms
    '-------------------------------------------------------------------------------------------
    Private fmStatus As Status = New Status
    ''' <summary>
    ''' Like fmStatus above, these child forms are created once per Main by field initializers.
    ''' These run right after MyBase.New and before InitializeComponent, so the constructor can
    ''' safely call their Beschriftung and FillItems.
    ''' </summary>
    Private fmSmart As Smart = New Smart
    Private fmHistory As History = New History
    Private fmParameterList As ParameterList = New ParameterList
    Private fmInfo As Info = New Info
    Private fmTransferWizzard As TransferWizzard = New TransferWizzard
    '--------------------------------------------------------------------------------------------
    ' Verwaltung für SmartMenuItems
    '--------------------------------------------------------------------------------------------
    Public VerVal(100) As String  ' Dim Array in dem Variantenwerte abgelegt werden
    ''' <summary>
    ''' Each of these variant arrays has 101 slots (indices 0 to 100), because the declared bound is
    ''' inclusive.
    ''' </summary>
    Public VerID(100) As Integer  ' Dim Array in dem ID der Varianten abgelegt werden
    Public VerBez(100) As String ' Dim Array in dem Varianten-Bezeichnungen
    Public VerType(100) As Integer ' Dim Array in dem Varianten-Art abgelegt werden
    Public VerStd(100) As Integer  ' Dim Array für die Standartvariante
    ''' <summary>
    ''' Two-dimensional array of 101 by 101 entries. Both indices run from 0 to 100, and VerValID
    ''' below has the same shape.
    ''' </summary>
    Public VerValBez(100, 100) As String ' Varianten Bezeichnungen
    Public VerValID(100, 100) As Integer 'Varianten Text ID
    '--------------------------------------------------------------------------------------------
    ' Error Bit Masken
    '--------------------------------------------------------------------------------------------
    Private ap(300) As Byte
    ''' <summary>
    ''' Each mask holds a single distinct bit (1, 2, 4, 8 and 16), so the masks can be combined with
    ''' Or into one status value and tested with And. For example, errors flagged by oldAc and newSt
    ''' give 1 Or 4 = 5, and 5 And newAc = 0 shows that the newAc bit is clear.
    ''' </summary>
    Private oldAc As Integer = &H1                  ' 0=OK,1=Error
    Private newAc As Integer = &B10                 ' 0=OK,2=Error
    Private newSt As Integer = &B100                   ' 0=OK,4=Error
    Private newEl As Integer = &B1000                ' 0=OK,8=Error
    ''' <summary>
    ''' cuPar is the fifth bit, 16, and it follows the same Or/And scheme as the masks above.
    ''' </summary>
    Private cuPar As Integer = &B10000
    '----------------------------------------------------------------------------------------------
    ' Settings
    '----------------------------------------------------------------------------------------------
    Private myFileName As String
    Private myStandardPath As String
    Private myCOM As String
    Private myCommSpeed As Integer
    Private myLogfile As Byte
    Private intProgress As Integer
    Private myLanguage As String

    Private xStatus As Integer
    Private yStatus As Integer
    Private xSmart As Integer
    Private ySmart As Integer
    Private xHistory As Integer
    Private yHistory As Integer
    Private xInfo As Integer
    Private yInfo As Integer
    Private showWizzard As Integer
    Private mySerialNo As Long
    Private myUserCode As Integer
    Private mySmartcodeVisible As Byte
    Private myFabNoVisible As Byte
    Private myElFabNoVisible As Byte
    Private myElCodeVisible As Byte
    Private myElSerieVisible As Byte
    Private mySystemParameter1Visible As Byte
    Private mySystemParameter3Visible As Byte
    Private mySystemParameter4Visible As Byte
    Private myHistoryFullVisible As Byte
    Private myParameterListVisible As Byte
    Private myWizzardVisible As Byte
    Private myCustomerWizzardTransferAllParameter As Byte
    Private myCysariaWizzardVisible As Byte
    Public mySmartCodeGenerateVisible As Byte

    ' Logfile
    Private LogfileStreamWriter As StreamWriter = Nothing

    ''' <summary>
    ''' This field is public, so other forms can read or change it. It starts at 10.
    ''' </summary>
    Public TimerIntervallParameter As Integer = 10
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mNew As System.Windows.Forms.MenuItem
    Friend WithEvents mOpenfromDisk As System.Windows.Forms.MenuItem
    Friend WithEvents mExit As System.Windows.Forms.MenuItem
    Friend WithEvents mActuator As System.Windows.Forms.MenuItem
    Friend WithEvents mLoadParameter As System.Windows.Forms.MenuItem
    Friend WithEvents mSafeParameter As System.Windows.Forms.MenuItem
    Friend WithEvents mExtra As System.Windows.Forms.MenuItem
    Friend WithEvents mLanguage As System.Windows.Forms.MenuItem
    Friend WithEvents mLang1 As System.Windows.Forms.MenuItem
    Friend WithEvents mLang2 As System.Windows.Forms.MenuItem
    Friend WithEvents mLang3 As System.Windows.Forms.MenuItem
    Friend WithEvents mOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mSmartcode As System.Windows.Forms.MenuItem
    Friend WithEvents mInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mAbout As System.Windows.Forms.MenuItem
    Protected WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents ST1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ST2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents mSaveToDisk As System.Windows.Forms.MenuItem
    Friend WithEvents mSaveToDiskAs As System.Windows.Forms.MenuItem
    Friend WithEvents mParameterList As System.Windows.Forms.MenuItem
    Friend WithEvents mWizzard As System.Windows.Forms.MenuItem
    Friend WithEvents mRegister As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mCustomerWizzard As System.Windows.Forms.MenuItem
    Friend WithEvents MainTimer3 As System.Windows.Forms.Timer
    Friend WithEvents MainTimer1 As System.Windows.Forms.Timer
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents mPreview As System.Windows.Forms.MenuItem
    Friend WithEvents mPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mLoadParameterSingle As System.Windows.Forms.MenuItem
    Friend WithEvents mSaveParameterSingle As System.Windows.Forms.MenuItem
    '--------------------------------------------------------------------------------------------
    ' Konstruktor
    '--------------------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()
        ' LoadIniFile runs before LogfileOpen, the language switch and SetCommSpeed. Whatever it
        ' stores in settings such as myLanguage is therefore already in place when those steps
        ' read it.
        LoadIniFile()
        LogfileOpen()

        'Fügen Sie Initialisierungen nach dem Aufruf von InitializeComponent() hinzu.
        Select Case myLanguage
            ' Only these five codes change the UI culture. Any other value, including Nothing when
            ' no language was set, matches no Case and leaves the thread's UI culture as it was.
            ' Only CurrentUICulture is set here, so number and date formatting still follow
            ' CurrentCulture.
            Case "de"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
            Case "en"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
            Case "cs"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("cs")
            Case "es"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("es")
            Case "hu"
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("hu")
        End Select


        ' The culture is chosen before these labelling calls, so any resource lookups made inside
        ' them see the selected language.
        SetCommSpeed()
        Beschriftung()
        fmSmart.Beschriftung()
        fmSmart.FillItems()
        fmHistory.Beschriftung()
        fmInfo.Beschriftung()

    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on explicit disposal (disposing True). On the
        ' finalizer path only the base form's cleanup runs. The Nothing check covers the case
        ' where the designer created no component container.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose is called on both paths so that the form's own window resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Wird für den Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

#End Region

End Class
