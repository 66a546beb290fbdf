Partial Public Class Main
    Inherits System.Windows.Forms.Form
#Region " Windows Form-Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mFile = New System.Windows.Forms.MenuItem()
        Me.mNew = New System.Windows.Forms.MenuItem()
        Me.mOpenfromDisk = New System.Windows.Forms.MenuItem()
        Me.mSaveToDisk = New System.Windows.Forms.MenuItem()
        Me.mSaveToDiskAs = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mCustomerWizzard = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mPrint = New System.Windows.Forms.MenuItem()
        Me.mPreview = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mExit = New System.Windows.Forms.MenuItem()
        Me.mActuator = New System.Windows.Forms.MenuItem()
        Me.mLoadParameter = New System.Windows.Forms.MenuItem()
        Me.mSafeParameter = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.mLoadParameterSingle = New System.Windows.Forms.MenuItem()
        Me.mSaveParameterSingle = New System.Windows.Forms.MenuItem()
        Me.mExtra = New System.Windows.Forms.MenuItem()
        Me.mLanguage = New System.Windows.Forms.MenuItem()
        Me.mLang1 = New System.Windows.Forms.MenuItem()
        Me.mLang2 = New System.Windows.Forms.MenuItem()
        Me.mLang3 = New System.Windows.Forms.MenuItem()
        Me.mLang4 = New System.Windows.Forms.MenuItem()
        Me.mLang5 = New System.Windows.Forms.MenuItem()
        Me.mOptions = New System.Windows.Forms.MenuItem()
        Me.mSmartcode = New System.Windows.Forms.MenuItem()
        Me.mParameterList = New System.Windows.Forms.MenuItem()
        Me.mWizzard = New System.Windows.Forms.MenuItem()
        Me.mMaxauto = New System.Windows.Forms.MenuItem()
        Me.mInfo = New System.Windows.Forms.MenuItem()
        Me.mAbout = New System.Windows.Forms.MenuItem()
        Me.mRegister = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.ST1 = New System.Windows.Forms.StatusBarPanel()
        Me.ST2 = New System.Windows.Forms.StatusBarPanel()
        Me.MainTimer3 = New System.Windows.Forms.Timer(Me.components)
        Me.MainTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        CType(Me.ST1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ST2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mFile, Me.mActuator, Me.mExtra, Me.mInfo})
        '
        'mFile
        '
        Me.mFile.Index = 0
        Me.mFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mNew, Me.mOpenfromDisk, Me.mSaveToDisk, Me.mSaveToDiskAs, Me.MenuItem1, Me.mCustomerWizzard, Me.MenuItem4, Me.mPrint, Me.mPreview, Me.MenuItem2, Me.mExit})
        Me.mFile.Text = "File"
        '
        'mNew
        '
        Me.mNew.Index = 0
        Me.mNew.Text = "New"
        '
        'mOpenfromDisk
        '
        Me.mOpenfromDisk.Index = 1
        Me.mOpenfromDisk.Text = "Open from Disk"
        '
        'mSaveToDisk
        '
        Me.mSaveToDisk.Index = 2
        Me.mSaveToDisk.Text = "Save to Disk"
        '
        'mSaveToDiskAs
        '
        Me.mSaveToDiskAs.Index = 3
        Me.mSaveToDiskAs.Text = "Save to Disk as"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 4
        Me.MenuItem1.Text = "-"
        '
        'mCustomerWizzard
        '
        Me.mCustomerWizzard.Index = 5
        Me.mCustomerWizzard.Text = "Wizzard"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 6
        Me.MenuItem4.Text = "-"
        '
        'mPrint
        '
        Me.mPrint.Index = 7
        Me.mPrint.Text = "Drucken"
        '
        'mPreview
        '
        Me.mPreview.Index = 8
        Me.mPreview.Text = "Seitenansicht"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 9
        Me.MenuItem2.Text = "-"
        '
        'mExit
        '
        Me.mExit.Index = 10
        Me.mExit.Text = "Exit"
        '
        'mActuator
        '
        Me.mActuator.Index = 1
        Me.mActuator.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mLoadParameter, Me.mSafeParameter, Me.MenuItem6, Me.mLoadParameterSingle, Me.mSaveParameterSingle})
        Me.mActuator.Text = "Actuator"
        '
        'mLoadParameter
        '
        Me.mLoadParameter.Index = 0
        Me.mLoadParameter.Text = "Load Parameter from the Actuator"
        '
        'mSafeParameter
        '
        Me.mSafeParameter.Index = 1
        Me.mSafeParameter.Text = "Safe Parameter to the Actuator"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.Text = "-"
        '
        'mLoadParameterSingle
        '
        Me.mLoadParameterSingle.Index = 3
        Me.mLoadParameterSingle.Text = "Load only Registercard-Parameter from the Actuator"
        '
        'mSaveParameterSingle
        '
        Me.mSaveParameterSingle.Index = 4
        Me.mSaveParameterSingle.Text = "Safe only Registercard-Parameter to the Actuator"
        '
        'mExtra
        '
        Me.mExtra.Index = 2
        Me.mExtra.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mLanguage, Me.mOptions, Me.mSmartcode, Me.mParameterList, Me.mWizzard, Me.mMaxauto})
        Me.mExtra.Text = "Extra"
        '
        'mLanguage
        '
        Me.mLanguage.Index = 0
        Me.mLanguage.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mLang1, Me.mLang2, Me.mLang3, Me.mLang4, Me.mLang5})
        Me.mLanguage.Text = "Language"
        '
        'mLang1
        '
        Me.mLang1.Index = 0
        Me.mLang1.Text = "German"
        '
        'mLang2
        '
        Me.mLang2.Checked = True
        Me.mLang2.Index = 1
        Me.mLang2.Text = "English"
        '
        'mLang3
        '
        Me.mLang3.Index = 2
        Me.mLang3.Text = "Czec"
        '
        'mLang4
        '
        Me.mLang4.Index = 3
        Me.mLang4.Text = "Spain"
        '
        'mLang5
        '
        Me.mLang5.Index = 4
        Me.mLang5.Text = "Hungarian"
        '
        'mOptions
        '
        Me.mOptions.Index = 1
        Me.mOptions.Text = "Options"
        '
        'mSmartcode
        '
        Me.mSmartcode.Index = 2
        Me.mSmartcode.Text = "Smartcode"
        '
        'mParameterList
        '
        Me.mParameterList.Index = 3
        Me.mParameterList.Text = "ParameterList"
        '
        'mWizzard
        '
        Me.mWizzard.Index = 4
        Me.mWizzard.Text = "Adjust Wizzard"
        '
        'mMaxauto
        '
        Me.mMaxauto.Index = 5
        Me.mMaxauto.Text = "Maxauto Wizzard"
        '
        'mInfo
        '
        Me.mInfo.Index = 3
        Me.mInfo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mAbout, Me.mRegister})
        Me.mInfo.Text = "Info"
        '
        'mAbout
        '
        Me.mAbout.Index = 0
        Me.mAbout.Text = "About"
        '
        'mRegister
        '
        Me.mRegister.Index = 1
        Me.mRegister.Text = "Register"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 496)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.ST1, Me.ST2})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(902, 22)
        Me.StatusBar1.TabIndex = 3
        Me.StatusBar1.Text = "StatusBar1"
        '
        'ST1
        '
        Me.ST1.Name = "ST1"
        '
        'ST2
        '
        Me.ST2.Name = "ST2"
        Me.ST2.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        '
        'MainTimer3
        '
        Me.MainTimer3.Interval = 1000
        '
        'MainTimer1
        '
        Me.MainTimer1.Interval = 150
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Parameter"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(902, 518)
        Me.Controls.Add(Me.StatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "Main"
        Me.Text = "SMARTTOOL"
        CType(Me.ST1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ST2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

    Private Sub Beschriftung()
        ' Captions come from the Dictionary resources for the current UI culture, so call this
        ' again after the language changes.
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        mFile.Text = rm.GetString("mFile")
        mNew.Text = rm.GetString("mNew")
        ' The resource key is spelled mOpenFromDisk, with a capital F, unlike the field name, so
        ' both must be kept in step with the Dictionary resources.
        mOpenfromDisk.Text = rm.GetString("mOpenFromDisk")
        mSaveToDisk.Text = rm.GetString("mSaveToDisk")
        mSaveToDiskAs.Text = rm.GetString("mSaveToDiskAs")
        mCustomerWizzard.Text = rm.GetString("mCustomerWizzard")
        mPrint.Text = rm.GetString("mPrint")
        mPreview.Text = rm.GetString("mPreview")
        mExit.Text = rm.GetString("mExit")
        mActuator.Text = rm.GetString("mActuator")
        mLoadParameter.Text = rm.GetString("mLoadParameter")
        mSafeParameter.Text = rm.GetString("mSafeParameter")
        mLoadParameterSingle.Text = rm.GetString("mLoadParameterSingle")
        mSaveParameterSingle.Text = rm.GetString("mSaveParameterSingle")
        mExtra.Text = rm.GetString("mExtra")
        mLanguage.Text = rm.GetString("mLanguage")
        ' Only the captions of the language items come from resources; which item is ticked is
        ' decided further down from myLanguage.
        mLang1.Text = rm.GetString("mLang1")
        mLang2.Text = rm.GetString("mLang2")
        mLang3.Text = rm.GetString("mLang3")
        mLang4.Text = rm.GetString("mLang4")
        mLang5.Text = rm.GetString("mLang5")
        mOptions.Text = rm.GetString("mOptions")
        mSmartcode.Text = rm.GetString("mSmartcode")
        mMaxauto.Text = rm.GetString("mMaxauto")
        mInfo.Text = rm.GetString("mInfo")
        mAbout.Text = rm.GetString("mAbout")
        mRegister.Text = rm.GetString("mRegister")
        ' Clear every language tick first so at most one stays checked; a myLanguage code not
        ' listed below leaves none checked.
        mLang1.Checked = False
        mLang2.Checked = False
        mLang3.Checked = False
        mLang4.Checked = False
        mLang5.Checked = False
        ' These codes match the one LoadIniFile falls back to, which is en when no Language line
        ' is present.
        Select Case myLanguage
            Case "de"
                mLang1.Checked = True
            Case "en"
                mLang2.Checked = True
            Case "cs"
                mLang3.Checked = True
            Case "es"
                mLang4.Checked = True
            Case "hu"
                mLang5.Checked = True
        End Select
        ' Clear the status text and progress, then repaint the bar now instead of waiting for the
        ' message loop.
        ST1.Text = ""
        intProgress = 0
        ' ST2 is an owner-drawn panel, so this repaint raises its draw event and shows the cleared
        ' progress at once.
        StatusBar1.Refresh()
    End Sub

    ''' <summary>
    ''' Reads smart.ini one "key=value" line at a time; a key that appears twice keeps its last
    ''' value.
    ''' </summary>
    Private Sub LoadIniFile()
        Dim strLine As String
        Dim sr As System.IO.StreamReader = Nothing
        ' Starts at 0 and only feeds the progress value; it does not limit how many lines are
        ' read.
        Dim intLineCounter As Integer
        ' The resource manager is used here only for the load error message.
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        ' Defaults are set before reading so keys missing from the file keep these values;
        ' myLanguage is not reset here.
        myStandardPath = ""
        myCOM = ""
        ' Speed 2 is also the value SecuritySettings falls back to when the file gives one outside
        ' 1 to 3.
        myCommSpeed = 2
        myLogfile = 0
        ' Without a SerialNo line, the feature switches in SecuritySettings are derived from
        ' serial number 0.
        mySerialNo = 0
        xStatus = 0
        yStatus = 0
        xSmart = 5
        ySmart = 5
        xHistory = 610
        yHistory = 5
        xInfo = 610
        yInfo = 260
        ' A showWizzard line holding text instead of a number gives 0 through Val, not this
        ' default.
        showWizzard = 1
        Try
            ' The file lives in the user's local application data folder.
            sr = System.IO.File.OpenText(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\smart.ini")
            strLine = sr.ReadLine()
            ' ReadLine returns Nothing only at the end of the stream, so an empty file skips the
            ' loop and keeps every default.
            While Not strLine Is Nothing
                ' Each line takes the text after the prefix; "sPath=" with nothing after it gives
                ' an empty string, which is filled in after the loop.
                If Mid(strLine, 1, 6) = "sPath=" Then myStandardPath = Mid(strLine, 7, Len(strLine) - 6)
                ' Every prefix is tested on every line, and because no prefix is the start of
                ' another, a line sets at most one value.
                If Mid(strLine, 1, 4) = "COM=" Then myCOM = Mid(strLine, 5, Len(strLine) - 4)
                ' Val turns non-numeric text into 0; an out-of-range speed is set back to 2 in
                ' SecuritySettings.
                If Mid(strLine, 1, 10) = "CommSpeed=" Then myCommSpeed = Val(Mid(strLine, 11, Len(strLine) - 10))
                If Mid(strLine, 1, 9) = "SerialNo=" Then mySerialNo = Mid(strLine, 10, Len(strLine) - 9)
                ' The language code is kept exactly as written, so surrounding spaces stay and
                ' then match no case in Beschriftung.
                If Mid(strLine, 1, 9) = "Language=" Then myLanguage = Mid(strLine, 10, Len(strLine) - 9)
                ' Val reads leading digits and skips spaces; for example xStatus= 12px gives 12
                ' and xStatus=abc gives 0.
                If Mid(strLine, 1, 8) = "xStatus=" Then xStatus = Val(Mid(strLine, 9, Len(strLine) - 8))
                If Mid(strLine, 1, 8) = "yStatus=" Then yStatus = Val(Mid(strLine, 9, Len(strLine) - 8))
                If Mid(strLine, 1, 7) = "xSmart=" Then xSmart = Val(Mid(strLine, 8, Len(strLine) - 7))
                If Mid(strLine, 1, 7) = "ySmart=" Then ySmart = Val(Mid(strLine, 8, Len(strLine) - 7))
                If Mid(strLine, 1, 9) = "xHistory=" Then xHistory = Val(Mid(strLine, 10, Len(strLine) - 9))
                If Mid(strLine, 1, 9) = "yHistory=" Then yHistory = Val(Mid(strLine, 10, Len(strLine) - 9))
                If Mid(strLine, 1, 6) = "xInfo=" Then xInfo = Val(Mid(strLine, 7, Len(strLine) - 6))
                If Mid(strLine, 1, 6) = "yInfo=" Then yInfo = Val(Mid(strLine, 7, Len(strLine) - 6))
                If Mid(strLine, 1, 12) = "showWizzard=" Then showWizzard = Val(Mid(strLine, 13, Len(strLine) - 12))
                If Mid(strLine, 1, 8) = "Logfile=" Then myLogfile = Val(Mid(strLine, 9, Len(strLine) - 8))
                ' Only a value of exactly 1 turns Bluetooth on; any other value, including text,
                ' turns it off.
                If Mid(strLine, 1, 17) = "BluetoothEnabled=" Then
                    If Val(Mid(strLine, 18, Len(strLine) - 17)) = 1 Then
                        ' Unlike the other keys, this writes straight to comm.BTActive and gets no
                        ' default before reading, so without the line BTActive keeps its previous
                        ' value.
                        comm.BTActive = True
                    Else
                        comm.BTActive = False
                    End If
                End If
                intLineCounter = intLineCounter + 1
                strLine = sr.ReadLine()
                ' Progress assumes about 300 lines, e.g. 150 lines read gives Int(50) = 50, and
                ' one line gives Int(0.33) = 0; a longer file goes past 100.
                intProgress = Int(intLineCounter / 300 * 100)
                ' Refreshing after each line repaints the progress while this loop keeps the
                ' message loop from running.
                StatusBar1.Refresh()
            End While
        Catch e As Exception
            ' Error 53 is the VB "file not found" code, so only a missing file is recreated with
            ' defaults; any other failure shows a message and keeps whatever was read so far.
            If Err.Number = 53 Then
                ' The Personal special folder is the user's documents folder.
                myStandardPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
                myCOM = "COM1"
                ' If myLanguage is still empty at this point, the check after the Try fills in en
                ' and calls CreateIniFile a second time.
                CreateIniFile()
            Else
                ' Values read before the error stay, and the empty-value check below still runs.
                MsgBox(rm.GetString("LoadIniFileError"))
            End If
        Finally
            ' Runs on success and on failure; when OpenText threw, sr is still Nothing and there
            ' is nothing to close.
            If Not sr Is Nothing Then sr.Close()
        End Try
        ' Fill in any of the three required values that are still empty and write the file back so
        ' the next start finds them.
        If myStandardPath = "" Or myCOM = "" Or myLanguage = "" Then
            If myStandardPath = "" Then myStandardPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
            If myCOM = "" Then myCOM = "COM1"
            If myLanguage = "" Then myLanguage = "en"
            CreateIniFile()
        End If
        ' Runs last because it needs mySerialNo and myCommSpeed from the file.
        SecuritySettings()
    End Sub
    ''' <summary>
    ''' Turns the code derived from the serial number into single-character feature switches and
    ''' shows or hides controls to match.
    ''' </summary>
    Private Sub SecuritySettings()
        Dim binCode As String
        ' The user code comes from the serial number read by LoadIniFile, so this must run after
        ' it; the code's binary form supplies every switch below.
        myUserCode = GetSecretCode(mySerialNo)
        ' Character positions 4 to 31 of this string are read below.
        binCode = ConvertDecimalToBinaryInt32(myUserCode)
        ' Mid positions are 1-based character positions in the binary string.
        mySmartcodeVisible = Mid(binCode, 31, 1)
        ' The positions are not in order: system tabs 1, 3 and 4 use positions 28, 29 and 27.
        mySystemParameter1Visible = Mid(binCode, 28, 1)
        mySystemParameter3Visible = Mid(binCode, 29, 1)
        mySystemParameter4Visible = Mid(binCode, 27, 1)
        myHistoryFullVisible = Mid(binCode, 4, 1)
        ' This flag is applied to fmHistory right away; the menu and fmSmart controls are set only
        ' after ParameterFreigeben.
        fmHistory.HistoryFull = (myHistoryFullVisible = 1)
        myParameterListVisible = Mid(binCode, 8, 1)
        myWizzardVisible = Mid(binCode, 7, 1)
        myFabNoVisible = Mid(binCode, 11, 1)
        myElFabNoVisible = Mid(binCode, 13, 1)
        myElSerieVisible = Mid(binCode, 14, 1)
        myElCodeVisible = Mid(binCode, 16, 1)
        myCustomerWizzardTransferAllParameter = Mid(binCode, 17, 1)
        mySmartCodeGenerateVisible = Mid(binCode, 30, 1)
        myMaxautoWizzardVisible = Mid(binCode, 24, 1)
        ' Called once every flag above has been assigned, so it sees the new values.
        ParameterFreigeben()

        ' Only speeds 1 to 3 are kept; anything else becomes 2 and is saved.
        If myCommSpeed < 1 Or myCommSpeed > 3 Then myCommSpeed = 2 : CreateIniFile()

        'Smartcode Control
        If mySystemParameter1Visible = 0 Then
            ' When locked, the cover panel is sized to 554 by 252 and the tab page is disabled.
            fmSmart.TabPageSystem1.Enabled = False
            fmSmart.PanelSystem.Visible = True
            fmSmart.PanelSystem.Height = 252
            fmSmart.PanelSystem.Width = 554
            ' The drive number and project fields share the flag of system tab 1.
            fmSmart.fmAntriebsnr.Visible = False
            fmSmart.lbAntriebsnr.Visible = False
            fmSmart.fmProjekt.Visible = False
            fmSmart.fmProjektSub.Visible = False
            fmSmart.lbProjekt.Visible = False
        Else
            ' When unlocked, the panel stays Visible but shrinks to 1 by 1 instead of being
            ' hidden.
            fmSmart.TabPageSystem1.Enabled = True
            fmSmart.PanelSystem.Visible = True
            fmSmart.PanelSystem.Height = 1
            fmSmart.PanelSystem.Width = 1
            fmSmart.fmAntriebsnr.Visible = True
            fmSmart.lbAntriebsnr.Visible = True
            fmSmart.fmProjekt.Visible = True
            fmSmart.fmProjektSub.Visible = True
            fmSmart.lbProjekt.Visible = True
        End If
        ' Tabs 3 and 4 repeat the tab 1 pattern with their own flags but toggle no extra fields.
        If mySystemParameter3Visible = 0 Then
            fmSmart.TabPageSystem3.Enabled = False
            fmSmart.PanelSystem3.Visible = True
            fmSmart.PanelSystem3.Height = 252
            fmSmart.PanelSystem3.Width = 554
        Else
            fmSmart.TabPageSystem3.Enabled = True
            fmSmart.PanelSystem3.Visible = True
            fmSmart.PanelSystem3.Height = 1
            fmSmart.PanelSystem3.Width = 1
        End If
        If mySystemParameter4Visible = 0 Then
            fmSmart.TabPageSystem4.Enabled = False
            fmSmart.PanelSystem4.Visible = True
            fmSmart.PanelSystem4.Height = 252
            fmSmart.PanelSystem4.Width = 554
        Else
            fmSmart.TabPageSystem4.Enabled = True
            fmSmart.PanelSystem4.Visible = True
            fmSmart.PanelSystem4.Height = 1
            fmSmart.PanelSystem4.Width = 1
        End If


        ' Each check compares with 0, so only 0 hides; any other value shows the menu item or the
        ' fields.
        If myParameterListVisible = 0 Then
            mParameterList.Visible = False
        Else
            mParameterList.Visible = True
        End If

        If myWizzardVisible = 0 Then
            mWizzard.Visible = False
        Else
            mWizzard.Visible = True
        End If

        If mySmartcodeVisible = 0 Then
            fmSmart.fmSmartcodeLow.Visible = False
            fmSmart.fmSmartcodeHigh.Visible = False
            fmSmart.lbSmartcodeLow.Visible = False
            fmSmart.lbSmartcodeHigh.Visible = False
        Else
            fmSmart.fmSmartcodeLow.Visible = True
            fmSmart.fmSmartcodeHigh.Visible = True
            fmSmart.lbSmartcodeLow.Visible = True
            fmSmart.lbSmartcodeHigh.Visible = True
        End If
        ' Each identity group hides or shows its low and high fields and its labels together here,
        ' so a group never shows only in part.
        If myFabNoVisible = 0 Then
            fmSmart.fmFabNrL.Visible = False
            fmSmart.fmFabNrH.Visible = False
            fmSmart.lbFabNr.Visible = False
            fmSmart.fmFabNrCode.Visible = False
        Else
            fmSmart.fmFabNrL.Visible = True
            fmSmart.fmFabNrH.Visible = True
            fmSmart.lbFabNr.Visible = True
            fmSmart.fmFabNrCode.Visible = True
        End If
        If myElFabNoVisible = 0 Then
            fmSmart.fmElFabNrL.Visible = False
            fmSmart.fmElFabNrH.Visible = False
            fmSmart.lbElFabNr.Visible = False
            fmSmart.fmElFabNrCode.Visible = False
        Else
            fmSmart.fmElFabNrL.Visible = True
            fmSmart.fmElFabNrH.Visible = True
            fmSmart.lbElFabNr.Visible = True
            fmSmart.fmElFabNrCode.Visible = True
        End If
        If myElCodeVisible = 0 Then
            fmSmart.fmElCodeL.Visible = False
            fmSmart.fmElCodeH.Visible = False
            fmSmart.lbElCode.Visible = False
            fmSmart.lbElCodeRandom.Visible = False
        Else
            fmSmart.fmElCodeL.Visible = True
            fmSmart.fmElCodeH.Visible = True
            fmSmart.lbElCode.Visible = True
            fmSmart.lbElCodeRandom.Visible = True
        End If
        ' The serial group has four fields, one per serial slot, plus its two labels.
        If myElSerieVisible = 0 Then
            fmSmart.fmElSerie1.Visible = False
            fmSmart.fmElSerie2.Visible = False
            fmSmart.fmElSerie3.Visible = False
            fmSmart.fmElSerie4.Visible = False
            fmSmart.lbElSerie.Visible = False
            fmSmart.lbElSerieRandom.Visible = False
        Else
            fmSmart.fmElSerie1.Visible = True
            fmSmart.fmElSerie2.Visible = True
            fmSmart.fmElSerie3.Visible = True
            fmSmart.fmElSerie4.Visible = True
            fmSmart.lbElSerie.Visible = True
            fmSmart.lbElSerieRandom.Visible = True
        End If

        ' The Maxauto menu item follows character position 24 of the binary code.
        If myMaxautoWizzardVisible = 0 Then
            mMaxauto.Visible = False
        Else
            mMaxauto.Visible = True
        End If

        ' New is hidden whatever the code allows.
        mNew.Visible = False
    End Sub

End Class
