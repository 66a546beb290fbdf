Imports System.Threading
Imports System.Globalization
Imports System.IO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current settings as key=value lines to SMART.INI in the user's local application
    ''' data folder. If creating or writing the file fails, a localized message box is shown and the
    ''' exception is not passed on.
    ''' </summary>
    Private Sub CreateIniFile()
        'Write .Ini-File
        Dim IniWriter As StreamWriter
        ' Starts as Nothing so the Finally block can tell whether File.CreateText returned a
        ' writer before trying to close it.
        IniWriter = Nothing
        ' The ResourceManager reads the Dictionary type's resources, so the error text follows
        ' whatever CurrentUICulture the language handlers below have set.
        Dim myResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Dictionary))

        Try

            ' File.CreateText replaces any existing SMART.INI, so each call rewrites every key
            ' rather than updating single entries.
            IniWriter = File.CreateText(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\SMART.INI")

            IniWriter.WriteLine("sPath=" & myStandardPath)
            IniWriter.WriteLine("COM=" & myCOM)
            ' The "0" pattern writes the number with no decimal places, for example a speed of
            ' 9600 becomes "CommSpeed=9600".
            IniWriter.WriteLine("CommSpeed=" & Format(myCommSpeed, "0"))
            IniWriter.WriteLine("SerialNo=" & Format(mySerialNo, "0"))
            IniWriter.WriteLine("Language=" & myLanguage)

            IniWriter.WriteLine("xStatus=" & Format(fmStatus.Left, ""), "0")
            IniWriter.WriteLine("yStatus=" & Format(fmStatus.Top, ""), "0")
            IniWriter.WriteLine("xSmart=" & Format(fmSmart.Left, ""), "0")
            IniWriter.WriteLine("ySmart=" & Format(fmSmart.Top, ""), "0")
            IniWriter.WriteLine("xHistory=" & Format(fmHistory.Left, ""), "0")
            IniWriter.WriteLine("yHistory=" & Format(fmHistory.Top, ""), "0")
            IniWriter.WriteLine("xInfo=" & Format(fmInfo.Left, ""), "0")
            IniWriter.WriteLine("yInfo=" & Format(fmInfo.Top, ""), "0")
            IniWriter.WriteLine("showWizzard=" & Format(showWizzard, ""), "0")

            IniWriter.WriteLine("Logfile=" & Format(myLogfile, "0"))
            ' The Bluetooth state is stored as the digit 1 or 0 instead of True or False.
            If comm.BTActive = True Then
                IniWriter.WriteLine("BluetoothEnabled=1")
            Else
                IniWriter.WriteLine("BluetoothEnabled=0")
            End If
            IniWriter.Flush()


        Catch
            MsgBox(myResMan.GetString("CreateIniFileError"))
        Finally
            ' Runs on success and on failure, releasing the file handle; the check only skips
            ' closing when CreateText itself threw before a writer existed.
            If Not (IniWriter Is Nothing) Then
                IniWriter.Close()
            End If
        End Try


    End Sub


    ''' <summary>
    ''' Switches the interface to German ("de"). All five language handlers run the same sequence
    ''' and differ only in which menu item is checked and which culture code is used.
    ''' </summary>
    Private Sub mLang1_Click(sender As Object, e As EventArgs) Handles mLang1.Click
        Me.Cursor = Cursors.WaitCursor
        mLang1.Checked = True
        mLang2.Checked = False
        mLang3.Checked = False
        mLang4.Checked = False
        mLang5.Checked = False
        ' myLanguage is the value CreateIniFile later writes as the Language= entry.
        myLanguage = "de"
        ' The culture must change before the Beschriftung calls, because ResourceManager lookups
        ' use CurrentUICulture to choose the strings.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("de")
        ' FormToParameter(1) before the relabelling and ParameterToForm(1) after it bracket the
        ' refresh of captions and of fmSmart's items.
        FormToParameter(1)
        Beschriftung()
        fmSmart.Beschriftung()
        ' FillItems is called only for fmSmart, after its captions have been set in the new
        ' language.
        fmSmart.FillItems()
        fmHistory.Beschriftung()
        fmInfo.Beschriftung()
        ParameterToForm(1)
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Same sequence as the German handler, with English ("en").
    ''' </summary>
    Private Sub mLang2_Click(sender As Object, e As EventArgs) Handles mLang2.Click
        Me.Cursor = Cursors.WaitCursor
        mLang1.Checked = False
        mLang2.Checked = True
        mLang3.Checked = False
        mLang4.Checked = False
        mLang5.Checked = False
        myLanguage = "en"
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        FormToParameter(1)
        Beschriftung()
        fmSmart.Beschriftung()
        fmSmart.FillItems()
        fmHistory.Beschriftung()
        fmInfo.Beschriftung()
        ParameterToForm(1)
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Same sequence as the German handler, with Czech ("cs").
    ''' </summary>
    Private Sub mLang3_Click(sender As Object, e As EventArgs) Handles mLang3.Click
        Me.Cursor = Cursors.WaitCursor
        mLang1.Checked = False
        mLang2.Checked = False
        mLang3.Checked = True
        mLang4.Checked = False
        mLang5.Checked = False
        myLanguage = "cs"
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("cs")
        FormToParameter(1)
        Beschriftung()
        fmSmart.Beschriftung()
        fmSmart.FillItems()
        fmHistory.Beschriftung()
        fmInfo.Beschriftung()
        ParameterToForm(1)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as the German handler, with Spanish ("es").
    ''' </summary>
    Private Sub mLang4_Click(sender As Object, e As EventArgs) Handles mLang4.Click
        Me.Cursor = Cursors.WaitCursor
        mLang1.Checked = False
        mLang2.Checked = False
        mLang3.Checked = False
        mLang4.Checked = True
        mLang5.Checked = False
        myLanguage = "es"
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("es")
        FormToParameter(1)
        Beschriftung()
        fmSmart.Beschriftung()
        fmSmart.FillItems()
        fmHistory.Beschriftung()
        fmInfo.Beschriftung()
        ParameterToForm(1)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as the German handler, with Hungarian ("hu").
    ''' </summary>
    Private Sub mLang5_Click(sender As Object, e As EventArgs) Handles mLang5.Click
        Me.Cursor = Cursors.WaitCursor
        mLang1.Checked = False
        mLang2.Checked = False
        mLang3.Checked = False
        mLang4.Checked = False
        mLang5.Checked = True
        myLanguage = "hu"
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("hu")
        FormToParameter(1)
        Beschriftung()
        fmSmart.Beschriftung()
        fmSmart.FillItems()
        fmHistory.Beschriftung()
        fmInfo.Beschriftung()
        ParameterToForm(1)
        Me.Cursor = Cursors.Default
    End Sub


End Class
