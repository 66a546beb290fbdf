Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private myMaxautoWizzardVisible As Byte
    ' Parameter der Registerkarten außer System1 bis System4 (mSaveParameterSingle_Click), Format wie transferAll
    Private Const KundenParameter As String = "000;001;002;003;004;005;006;007;008;009;010;011;012;013;014;015;016;017;018;019;022;023;024;025;026;031;034;037;038;039;040;041;042;046;050;051;052;053;054;055;056;057;060;061;062;063;064;065;066;067;068;069;070;071;072;073;074;075;076;077;078;085;086;090;091;092;093;094;095;096;097;135;140;141;142;143;148;150;151;152;153;154;156;157;158;160;161;162;163;165;166;167;168;169;170;171;172;173;174;175;176;177;178;179;180;181;182;183;184;185;186;187;188;189;190;191;261;262;263;264;267;268;269;270;271;272;273;274;275;276;277;278;279;280;281;282;283;284;285;286;287;288;289;"
    ' Schreiblisten der Registerkarten System1 und System3 (mSaveParameterSingle_Click)
    Private Const System1Parameter As String = "138;139;133;134;163;277;289;136;011;296;097;098;099;047;298;"
    ''' <summary>
    ''' Every entry in these lists is three digits followed by a semicolon; ParameterFreigeben
    ''' depends on that layout when it walks the strings four characters at a time.
    ''' </summary>
    Private Const System3Parameter As String = "079;080;081;082;083;084;155;112;113;"

#Region "IrDA"
    '--------------------------------------------------------------------------------------------
    ' Aufrufe der seriellen Schnittstelle (serialClass), Rückgabe 1 = OK, 0 = Fehler
    '--------------------------------------------------------------------------------------------
    Public Function IRDAOpenPort(ByVal port As String) As Integer
        IRDAOpenPort = comm.OpenPort(port)
    End Function

    Public Function IRDAComPortClose() As Integer
        IRDAComPortClose = comm.ClosePort()
    End Function

    Public Function IRDAGetFullID(ByRef ShortId As Integer, ByRef LongId As Integer) As Integer
        Dim FullId As UInteger
        IRDAGetFullID = comm.FullIdRead(ShortId, FullId)
        ' The full ID comes back unsigned; GetBytes and ToInt32 reinterpret its 32 bits as a
        ' signed Integer instead of converting by value, which would overflow above
        ' Integer.MaxValue, so &HFFFFFFFF becomes -1. LongId is set even when the read fails.
        LongId = BitConverter.ToInt32(BitConverter.GetBytes(FullId), 0)
    End Function

    Public Function IRDASetID(ByVal Id As Integer) As Integer
        IRDASetID = comm.SetId(Id)
    End Function

    Public Function IRDAReadParameter(ByVal ParameterNo As Integer, ByRef ParameterValue As Integer) As Integer
        IRDAReadParameter = comm.ParameterRead(ParameterNo, ParameterValue)
    End Function

    Public Function IRDAReadValue(ByVal ValueNo As Integer, ByRef Value As Integer) As Integer
        IRDAReadValue = comm.CurrentValueRead(ValueNo, Value)
    End Function

    Public Function IRDASetParameter(ByVal ParameterNo As Integer, ByVal ParameterValue As Integer) As Integer
        IRDASetParameter = comm.ParameterWrite(ParameterNo, ParameterValue)
    End Function

    Public Function IRDAReadHistory(ByVal Number As Integer, ByRef Value As Integer, ByRef Time As Integer) As Integer
        IRDAReadHistory = comm.HistoryRead(Number, Value, Time)
    End Function

    Public Function IRDADLLVersion() As Integer
        IRDADLLVersion = comm.GetDllVersion()
    End Function

    Public Function IRDACommandSetSplitted(ByVal Number As Integer, ByVal Value As Integer) As Integer
        IRDACommandSetSplitted = comm.CommandSetSplitted(Number, Value)
    End Function

    Public Function IRDACommandSet(ByVal Number As Integer, ByVal Value As Integer) As Integer
        IRDACommandSet = comm.CommandSetSlow(Number, Value)
    End Function

    ' Port öffnen, volle ID lesen und die kurze ID für alle weiteren Telegramme setzen
    Public Function ComPortOpen(ByVal port As String, ByRef ShortId As Integer, ByRef LongId As Integer) As Integer
        ComPortOpen = IRDAOpenPort(port)
        ' Each step returns at the first status other than IRDAOK, so the caller sees the code of
        ' the step that failed; if the ID read fails the port is already open, and History closes
        ' it on every path.
        If ComPortOpen <> IRDAOK Then Exit Function
        ComPortOpen = IRDAGetFullID(ShortId, LongId)
        If ComPortOpen <> IRDAOK Then Exit Function
        ' The short ID is set only after the full ID was read, so later telegrams use the ID the
        ' actuator itself reported.
        ComPortOpen = IRDASetID(ShortId)
    End Function

    ' CommSpeed 1 = langsam, 2 = normal, 3 = schnell: Timeouts der Schnittstelle und Takt der Parameterübertragung
    Private Sub SetCommSpeed()
        ' Any value other than 1 and 3, including 0 from an unset option, gives the normal
        ' setting; timeouts and the transfer pause always change together.
        Select Case myCommSpeed
            Case 1
                comm.newReadTimeout = 300
                comm.newWriteTimeout = 300
                TimerIntervallParameter = 50
            Case 3
                comm.newReadTimeout = 50
                comm.newWriteTimeout = 50
                TimerIntervallParameter = 1
            Case Else
                comm.newReadTimeout = 100
                comm.newWriteTimeout = 100
                TimerIntervallParameter = 10
        End Select
    End Sub
#End Region

#Region "Konvertierung"
    ' 16 Bit Zweierkomplement: 0..65535 im Antrieb, -32768..32767 im Formular
    Public Function ConvParamToForm(ByVal Value As Integer) As Integer
        Value = Value And &HFFFF
        ' Only the low 16 bits count, and values from &H8000 up are taken as negative: 65535
        ' becomes -1, 32768 becomes -32768 and 32767 stays 32767.
        If Value >= &H8000 Then Value = Value - &H10000
        ConvParamToForm = Value
    End Function

    Public Function ConvFormToParam(ByVal Value As Double) As Integer
        ' Rounds before masking; Math.Round rounds halves to even, so 2.5 gives 2, and -1.0 gives
        ' 65535. Larger values lose their high bits, so 70000 gives 4464.
        ConvFormToParam = CInt(Math.Round(Value)) And &HFFFF
    End Function

    ' KKS: drei Zeichen aus 40 Zeichen je Parameter (40 ^ 3 = 64000 < 65536)
    Private Const KKSZeichen As String = " ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789-./"

    Public Function ConvKKSParamToForm(ByVal Value As Integer) As String
        ' Each character is a base-40 digit, most significant first, indexing KKSZeichen from 0.
        ' For example 1641 = 1 * 1600 + 1 * 40 + 1 gives "AAA", and values from 64000 up wrap in
        ' the first digit through Mod 40.
        ConvKKSParamToForm = Mid(KKSZeichen, (Value \ 1600) Mod 40 + 1, 1) & Mid(KKSZeichen, (Value \ 40) Mod 40 + 1, 1) & Mid(KKSZeichen, Value Mod 40 + 1, 1)
    End Function

    Public Function ConvKKSFormToParam(ByVal Text As String) As Integer
        Dim i As Integer
        ' Upper-cases, pads with spaces and keeps three characters, so "ab" becomes "AB " and
        ' "abcd" becomes "ABC".
        Text = Strings.Left(UCase(Text) & "   ", 3)
        For i = 1 To 3
            ' The function value starts at 0 and is shifted one base-40 digit per character.
            ' Characters not in KKSZeichen give InStr 0 and are clamped to index 0, the space. For
            ' example "AB " gives (1 * 40 + 2) * 40 + 0 = 1680.
            ConvKKSFormToParam = ConvKKSFormToParam * 40 + Math.Max(InStr(KKSZeichen, Mid(Text, i, 1)) - 1, 0)
        Next
    End Function

    ' Passwort: vierstellige Zahl, 0 = kein Passwort
    Public Function ConvPasswordParamToForm(ByVal Value As Integer) As String
        ConvPasswordParamToForm = Format(Value, "0000")
    End Function

    Public Function ConvPasswordFormToParam(ByVal Text As String) As Integer
        ' Val reads only the leading number, so empty text gives 0 and "12ab" gives 12; the mask
        ' then keeps the value within 16 bits.
        ConvPasswordFormToParam = CInt(Val(Text)) And &HFFFF
    End Function

    ' Binärdarstellung mit 8, 16 und 32 Stellen, höchstwertiges Bit zuerst
    Public Function ConvertDecimalToBinary(ByVal Value As Integer) As String
        ' Only the low 8 bits are shown, so 300 gives 00101100 and -1 gives 11111111.
        ConvertDecimalToBinary = Convert.ToString(Value And &HFF, 2).PadLeft(8, "0"c)
    End Function

    Public Function ConvertDecimalToBinaryDouble(ByVal Value As Integer) As String
        ConvertDecimalToBinaryDouble = Convert.ToString(Value And &HFFFF, 2).PadLeft(16, "0"c)
    End Function

    Public Function ConvertDecimalToBinaryInt32(ByVal Value As Integer) As String
        ' No mask here: base-2 Convert.ToString prints negative numbers as their 32-bit two's
        ' complement, so -1 gives 32 ones and PadLeft only changes non-negative values.
        ConvertDecimalToBinaryInt32 = Convert.ToString(Value, 2).PadLeft(32, "0"c)
    End Function
#End Region

#Region "Codes"
    ' Lizenzcode des Programms zur Seriennummer. Der Algorithmus ist nicht Teil dieser Quellen:
    ' es wird kein Schlüssel erzeugt, jede Seriennummer ergibt 0, keine Zusatzfunktion wird frei.
    Private Function GetSecretCode(ByVal SerialNo As Long) As Integer
        GetSecretCode = 0
    End Function

    ' Smartcode (Lizenzcode des Antriebs) für neue Firmware. Der Algorithmus ist nicht Teil dieser
    ' Quellen: es wird kein Schlüssel erzeugt, die Ergebnisse sind Nullworte, nichts wird freigeschaltet.
    Public Sub SmartcodeNew(ByVal Low As Integer, ByVal High As Integer, ByVal ElCodeL As Integer, ByVal ElCodeH As Integer, ByVal Serie1 As Integer, ByVal Serie2 As Integer, ByVal Serie3 As Integer, ByVal Serie4 As Integer, ByRef SC As Integer, ByRef SCL As Integer, ByRef SCR As Integer)
        SC = 0
        SCL = 0
        SCR = 0
    End Sub

    ' Smartcode für alte Firmware. Der Algorithmus ist nicht Teil dieser Quellen: Ergebnisse sind
    ' Nullworte, nichts wird freigeschaltet.
    Public Sub SmartcodeOld(ByVal P97 As Integer, ByVal P98 As Integer, ByVal P99 As Integer, ByVal ElCodeL As Integer, ByVal ElCodeH As Integer, ByVal Serie1 As Integer, ByVal Serie2 As Integer, ByVal Serie3 As Integer, ByVal Serie4 As Integer, ByRef Low As Integer, ByRef High As Integer)
        Low = 0
        High = 0
    End Sub
#End Region

#Region "Transfer"
    ' Liest die Parameter der Liste ("nnn;nnn;" oder "1" = alle) aus dem Antrieb in Spalte Spalte (Ablauf 2.1)
    Private Sub ActuatorToParameter(ByVal Spalte As Integer, ByVal Liste As String)
        ' The status string names the step the transfer wizard starts with.
        TransferWizzardRun("2.1-openPort", Spalte, Liste)
    End Sub

    ' Schreibt die Parameter der Liste aus Spalte Spalte in den Antrieb (Ablauf 2.2)
    Private Sub ParameterToActuator(ByVal Spalte As Integer, ByVal Liste As String)
        TransferWizzardRun("2.2-openFile", Spalte, Liste)
    End Sub

    Private Sub TransferWizzardRun(ByVal Status As String, ByVal Spalte As Integer, ByVal Liste As String)
        fmTransferWizzard.fmSpalte.Text = Spalte
        fmTransferWizzard.fmMyCom.Text = myCOM
        fmTransferWizzard.transferAll.Text = Liste
        fmTransferWizzard.fmIrdaError.Text = ""
        fmTransferWizzard.fmTimerStatus.Text = Status
        ' MainTimer1 runs only while the modal wizard is open, first at 150 ms between ticks;
        ' ShowDialog blocks here until the wizard closes, after which the timer stops and the port
        ' is closed whatever the outcome.
        MainTimer1.Interval = 150
        MainTimer1.Enabled = True
        fmTransferWizzard.ShowDialog()
        MainTimer1.Enabled = False
        IRDAComPortClose()
        fmTransferWizzard.fmTimerStatus.Text = ""
    End Sub
#End Region

#Region "Datei"
    ' Schreibt Spalte Spalte im .dat-Format (wie Wizzard.SaveParameterToDisk) nach myFileName
    Private Sub SaveParameterToDisk(ByVal Spalte As Integer)
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim x As Integer
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))
        Try
            FileWriter = System.IO.File.CreateText(myFileName)
            ' Str puts a space before non-negative numbers, so row 5 with value 120 is written as
            ' " 5 :  120"; ParameterFromDisk trims both sides again.
            For x = 0 To 300
                FileWriter.WriteLine(Str(x) & " : " & Str(pL(x, Spalte)))
            Next
            FileWriter.WriteLine(" Ver : " & FirmwareToString(Firmware))
            FileWriter.WriteLine(" BVer : " & FirmwareToString(BFirmware))
            FileWriter.WriteLine(" SerCSC : " & SerialSMART)
            For x = 1 To 100
                ' Only slots with a nonzero VerID are written, the ID padded to five digits after
                ' P, so VerID 7 gives " P00007 : " followed by its VerVal.
                If VerID(x) <> 0 Then FileWriter.WriteLine(" P" & Format(VerID(x), "00000") & " : " & VerVal(x))
            Next
        Catch eW As Exception
            ' The error is shown but not rethrown, so callers cannot tell a failed save from one
            ' that worked.
            MsgBox(rm.GetString("SafeParameterError") & vbNewLine & vbNewLine & eW.Message)
        Finally
            If Not FileWriter Is Nothing Then FileWriter.Close()
        End Try
    End Sub

    ' Liest eine .dat-Datei in Spalte Spalte; fehlende Parameter erhalten die Marke &H20000,
    ' die beim Schreiben in den Antrieb übersprungen wird, nur der Antriebstyp 297 bleibt wie er war
    Public Function ParameterFromDisk(ByVal FileName As String, ByVal Spalte As Integer) As Boolean
        Dim sr As System.IO.StreamReader = Nothing
        Dim TextIn, Name, Wert As String
        Dim n As Integer
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))
        For n = 0 To 300
            ' The marker &H20000 lies above the 16-bit range, so it cannot match any real
            ' parameter value.
            If n <> 297 Then pL(n, Spalte) = &H20000
        Next
        For n = 1 To 100
            ' VerVal is cleared but VerID is not; P lines fill VerVal from slot 1 in file order,
            ' whatever number follows the P.
            VerVal(n) = ""
        Next
        Try
            sr = System.IO.File.OpenText(FileName)
            TextIn = sr.ReadLine()
            n = 1
            While Not TextIn Is Nothing
                ' Name is the trimmed text before the first colon and Wert the trimmed text after
                ' it. A line without a colon, even an empty one, makes Left get length -1 and
                ' throw, which ends the load in the Catch.
                Name = Trim(Strings.Left(TextIn, InStr(TextIn, ":") - 1))
                Wert = Trim(Mid(TextIn, InStr(TextIn, ":") + 1))
                If Name = "Ver" Then
                    Firmware = FirmwareToInteger(Wert)
                    ' The firmware is also kept in row 301 of the column, beyond the rows 0 to 300
                    ' that the file writes.
                    pL(301, Spalte) = Firmware
                ElseIf Name = "BVer" Then
                    BFirmware = FirmwareToInteger(Wert)
                ElseIf Name = "SerCSC" Then
                    SerialSMART = Wert
                ElseIf Strings.Left(Name, 1) = "P" Then
                    VerVal(n) = Wert
                    n = n + 1
                ElseIf IsNumeric(Name) AndAlso Val(Name) >= 0 AndAlso Val(Name) <= 300 Then
                    pL(Val(Name), Spalte) = Val(Wert)
                End If
                TextIn = sr.ReadLine()
            End While
            ' Stays False when any line fails, yet rows read before the error remain in column
            ' Spalte.
            ParameterFromDisk = True
        Catch eR As Exception
            MsgBox(rm.GetString("LoadParameterError") & vbNewLine & vbNewLine & eR.Message)
        Finally
            If Not sr Is Nothing Then sr.Close()
        End Try
    End Function

    Private Sub mOpenfromDisk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mOpenfromDisk.Click
        Dim OpenTextDialog As New OpenFileDialog
        OpenTextDialog.Filter = "SMART Dat File (*.dat)|*.dat"
        OpenTextDialog.InitialDirectory = myStandardPath
        If OpenTextDialog.ShowDialog = DialogResult.OK Then
            ' myFileName is taken over only after a successful load, so a later Save does not
            ' target a file that failed to open.
            If ParameterFromDisk(OpenTextDialog.FileName, 1) Then
                myFileName = OpenTextDialog.FileName
                ParameterToForm(1)
            End If
        End If
    End Sub

    Private Sub mSaveToDisk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSaveToDisk.Click
        If myFileName = "" Then
            mSaveToDiskAs_Click(sender, e)
        Else
            FormToParameter(1)
            SaveParameterToDisk(1)
        End If
    End Sub

    Private Sub mSaveToDiskAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSaveToDiskAs.Click
        Dim SaveTextDialog As New SaveFileDialog
        FormToParameter(1)
        SaveTextDialog.DefaultExt = "dat"
        SaveTextDialog.Filter = "SMART Dat File (*.dat)|*.dat"
        SaveTextDialog.InitialDirectory = myStandardPath
        ' The suggested name joins rows 21 and 20 as four digits each: 12 and 345 give "0012
        ' 0345.dat".
        SaveTextDialog.FileName = Format(pL(21, 1), "0000") & " " & Format(pL(20, 1), "0000") & ".dat"
        If SaveTextDialog.ShowDialog = DialogResult.OK Then
            myFileName = SaveTextDialog.FileName
            SaveParameterToDisk(1)
        End If
    End Sub

    Private Sub mPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mPreview.Click
        FormToParameter(1)
        PrintDocument1.PrintController = New Printing.PreviewPrintController()
        PrintPreviewDialog1.ShowDialog()
    End Sub
#End Region

#Region "Events"
    ' Kundenparameter (alle Registerkarten außer System1 bis System4) und die Schreiblisten der
    ' freigeschalteten System-Registerkarten (SecuritySettings) dürfen in 2.2 und 2.6 geschrieben werden
    Private Sub ParameterFreigeben()
        Dim n As Integer
        Dim Liste As String = KundenParameter
        If mySystemParameter1Visible = 1 Then Liste = Liste & System1Parameter
        If mySystemParameter3Visible = 1 Then Liste = Liste & System3Parameter
        ' Steps of 4 land on the first digit of each entry: n = 1 reads "000", n = 5 reads "001".
        ' Tabs not enabled leave their parameters with whatever ap value they already had.
        For n = 1 To Len(Liste) Step 4
            ap(Val(Mid(Liste, n, 3))) = oldAc Or cuPar
        Next
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetVer()
        fmSmart.MdiParent = Me
        fmStatus.MdiParent = Me
        fmHistory.MdiParent = Me
        fmInfo.MdiParent = Me
        fmStatus.Show()
        fmSmart.Show()
        fmHistory.Show()
        fmInfo.Show()
        ' Locations are set after Show, so the saved positions replace those the MDI parent chose.
        fmSmart.Location = New Point(xSmart, ySmart)
        fmStatus.Location = New Point(xStatus, yStatus)
        fmHistory.Location = New Point(xHistory, yHistory)
        fmInfo.Location = New Point(xInfo, yInfo)
        fmInfo.fmComPort.Text = myCOM
        fmHistory.fmComPort.Text = myCOM
        ParameterToForm(1)
        ' Starting the wizard from MainTimer3 instead of directly lets Load finish and the main
        ' window appear first.
        If showWizzard = 1 Then MainTimer3.Enabled = True
    End Sub

    Private Sub Main_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        CreateIniFile()
        LogfileClose()
        IRDAComPortClose()
    End Sub

    Private Sub mExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mExit.Click
        Me.Close()
    End Sub

    Private Sub mAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mAbout.Click
        MsgBox(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString(), MsgBoxStyle.Information, mAbout.Text)
    End Sub

    Private Sub mRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mRegister.Click
        Dim Eingabe As String = InputBox("Serial No.", mRegister.Text, Format(mySerialNo, "0"))
        ' Cancel returns an empty string, which fails IsNumeric, so the serial number only changes
        ' for a numeric entry; it is then saved and SecuritySettings runs with it.
        If IsNumeric(Eingabe) AndAlso Math.Abs(Val(Eingabe)) < Long.MaxValue Then
            mySerialNo = Val(Eingabe)
            CreateIniFile()
            SecuritySettings()
        End If
    End Sub

    Private Sub mParameterList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mParameterList.Click
        ' Column 4 is both source and target here, so the list shows column 4 with the form-backed
        ' rows replaced by the current form values.
        FormToParameter(4)
        fmParameterList.Liste(pL)
        fmParameterList.ShowDialog()
    End Sub

    Private Sub mLoadParameter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mLoadParameter.Click
        ' Copying the form into column 1 first lets ParameterToForm afterwards show the user's
        ' edits for any row the transfer leaves untouched.
        FormToParameter(1)
        ActuatorToParameter(1, "1")
        ParameterToForm(1)
    End Sub

    Private Sub mSafeParameter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSafeParameter.Click
        FormToParameter(1)
        ParameterToActuator(1, "1")
    End Sub

    ' Assistent: der Benutzer wählt 2.1 (Antrieb lesen) oder 2.2 (Formular oder .dat-Datei in den Antrieb schreiben)
    Private Sub mCustomerWizzard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCustomerWizzard.Click
        FormToParameter(1)
        ' Wie jede Leseliste (mLoadParameterSingle_Click) beginnt die Liste mit Kennung, Seriencode und Antriebstyp
        TransferWizzardRun("", 1, IIf(myCustomerWizzardTransferAllParameter = 1, "1", "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;" & KundenParameter))
        ParameterToForm(1)
    End Sub

    Private Sub MainTimer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTimer3.Tick
        ' Disabled before the wizard opens, because a Windows Forms timer keeps ticking during
        ' ShowDialog and would open it again.
        MainTimer3.Enabled = False
        mCustomerWizzard_Click(sender, e)
    End Sub

    Private Sub mSmartcode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSmartcode.Click
        ' A new Wizzard per call keeps no state between runs; like the transfer wizard it gets
        ' port and path through its text fields, and SetSmartcode is enabled only for
        ' mySmartCodeGenerateVisible = 1.
        Dim fmWizzard As New Wizzard()
        fmWizzard.fmMyCom.Text = myCOM
        fmWizzard.myStandardPath.Text = myStandardPath
        fmWizzard.TabControl1.SelectedTab = fmWizzard.TabPage6
        fmWizzard.NurSmartcode = True
        fmWizzard.Button28.Visible = False
        fmWizzard.SetSmartcode.Enabled = (mySmartCodeGenerateVisible = 1)
        fmWizzard.ShowDialog()
    End Sub
#End Region

End Class
