''' <summary>
''' Reads identification data from a device over an IrDA link, using Main's port helpers, and lists
''' it as localized text in the form's InfoText box. Loading the form only sets captions. The device
''' is queried when fmUpdate is clicked, which runs Infoupdate. Infoupdate opens the port and then
''' reads parameters and values one at a time. Any failed read ends at NoCommunication, which shows
''' an ErrorBox and closes the port. The success path closes the port itself and exits before that
''' label, so the close call runs on both paths.
''' </summary>
Public Class Info
    ''' <summary>
    ''' Passed with ShortId and the port name from fmComPort.Text to Main.ComPortOpen; this class
    ''' never assigns either field.
    ''' </summary>
    Private LongId As Integer
    Private ShortId As Integer


    ''' <summary>
    ''' Status code that Main's open and read functions return on success; every call result is
    ''' compared against it.
    ''' </summary>
    Private Shared IRDAOK As Byte = 1
    Private Shared IRDAFailed As Byte = 0

    ''' <summary>
    ''' Captions come from the resources tied to the Dictionary type; a missing key gives Nothing,
    ''' which leaves the caption empty.
    ''' </summary>
    Public Sub Beschriftung()
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))
        Me.Text = rm.GetString("lbInfo")
        fmUpdate.Text = rm.GetString("lbUpdate")
    End Sub

    ''' <summary>
    ''' Only captions are set on load; no device data appears until the update button is used.
    ''' </summary>
    Private Sub Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Beschriftung()
    End Sub

    ''' <summary>
    ''' Appends each block of data to InfoText only after its read succeeds, so a failure leaves a
    ''' partial listing on screen plus the error box.
    ''' </summary>
    Public Sub Infoupdate()
        Dim fmFehler As ErrorBox
        Dim Firmwareversion As Integer
        Dim Productionnumber As Integer
        Dim ElProductionnumber As Integer
        Dim ElSerialnumber0 As Integer
        Dim ElSerialnumber1 As Integer
        Dim ElSerialnumber2 As Integer
        Dim ElSerialnumber3 As Integer
        Dim SmartcodeLow As Integer
        Dim SmartcodeMid As Integer
        Dim SmartcodeHigh As Integer
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))
        ' Every read below needs this open to succeed; if it fails, control drops out of the
        ' nested Ifs straight to NoCommunication.
        If (Main.ComPortOpen(fmComPort.Text, ShortId, LongId) = IRDAOK) Then
            If (Main.IRDAReadParameter(20, Productionnumber) = IRDAOK) Then
                If (Main.IRDAReadParameter(21, ElProductionnumber) = IRDAOK) Then
                    ' Parameter 21 is printed before parameter 20, each padded to five digits, so
                    ' 42 and 1234 show as "00042 01234".
                    InfoText.Text = rm.GetString("lbFabNr") & ": " & Format(ElProductionnumber, "00000")
                    InfoText.Text = InfoText.Text & " " & Format(Productionnumber, "00000")


                    ' The two number variables are reused as scratch for parameters 27 and 28,
                    ' overwriting the earlier pair that was already printed.
                    If (Main.IRDAReadParameter(27, Productionnumber) = IRDAOK) Then
                        If (Main.IRDAReadParameter(28, ElProductionnumber) = IRDAOK) Then
                            InfoText.Text = InfoText.Text() & vbCrLf & rm.GetString("lbElFabNr") & ": " & Format(ElProductionnumber, "00000")
                            InfoText.Text = InfoText.Text & " " & Format(Productionnumber, "00000")

                            If (Main.IRDAReadParameter(48, ElSerialnumber0) = IRDAOK) Then
                                If (Main.IRDAReadParameter(49, ElSerialnumber1) = IRDAOK) Then
                                    If (Main.IRDAReadParameter(58, ElSerialnumber2) = IRDAOK) Then
                                        If (Main.IRDAReadParameter(59, ElSerialnumber3) = IRDAOK) Then
                                            ' The serial line is written only when all four parts
                                            ' are nonzero, but the firmware section below still
                                            ' runs either way.
                                            If Not ((ElSerialnumber0 = 0) Or (ElSerialnumber1 = 0) Or (ElSerialnumber2 = 0) Or (ElSerialnumber3 = 0)) Then
                                                InfoText.Text = InfoText.text() & vbCrLf & rm.GetString("lbElSerie") & ": " & Hex(ElSerialnumber0) & "-" & Hex(ElSerialnumber1) & "-" & Hex(ElSerialnumber2) & "-" & Hex(ElSerialnumber3)
                                            End If


                                            ' Firmware is read with IRDAReadValue rather than
                                            ' IRDAReadParameter, and its number decides which
                                            ' smartcode reads follow.
                                            If (Main.IRDAReadValue(24, Firmwareversion) = IRDAOK) Then
                                                InfoText.Text = InfoText.text() & vbCrLf & "Firmware: " & Main.FirmwareToString(Firmwareversion)
                                                ' Newer firmware shows three raw smartcode words in
                                                ' hex, in the order low, high, mid (parameters 97,
                                                ' 98, 99).
                                                If (Firmwareversion >= Main.Firmware_Smartcodes) Then
                                                    If (Main.IRDAReadParameter(97, SmartcodeLow) = IRDAOK) Then
                                                        If (Main.IRDAReadParameter(98, SmartcodeHigh) = IRDAOK) Then
                                                            If (Main.IRDAReadParameter(99, SmartcodeMid) = IRDAOK) Then
                                                                InfoText.Text = InfoText.Text() & vbCrLf & "SMARTCODE: " & Hex(SmartcodeLow) & " " & Hex(SmartcodeHigh) & " " & Hex(SmartcodeMid)
                                                            Else
                                                                ' An explicit jump is needed here because these Ifs
                                                                ' are not nested around the code below; without it a
                                                                ' failed read would fall through into the feature
                                                                ' section.
                                                                GoTo NoCommunication
                                                            End If
                                                        Else
                                                            GoTo NoCommunication
                                                        End If
                                                    Else
                                                        GoTo NoCommunication
                                                    End If
                                                End If

                                                ' This picks where the feature word comes from:
                                                ' older firmware builds it from parameters 98 and
                                                ' 99, newer firmware reads value 25.
                                                If (Firmwareversion < Main.Firmware_Smartcodes) Then
                                                    If (Main.IRDAReadParameter(98, Productionnumber) = IRDAOK) Then
                                                        If (Main.IRDAReadParameter(99, ElProductionnumber) = IRDAOK) Then
                                                            ' Parameter 99 supplies the high byte: low 52 (0x34)
                                                            ' and high 18 (0x12) give 52 + 18*256 = 4660, which
                                                            ' is 0x1234.
                                                            Productionnumber = CInt(Productionnumber + ElProductionnumber * 256.0)
                                                        Else
                                                            GoTo NoCommunication
                                                        End If
                                                    Else
                                                        GoTo NoCommunication
                                                    End If
                                                Else
                                                    If (Main.IRDAReadValue(25, Productionnumber) = IRDAOK) Then
                                                        ' The feature word is value 25, held in
                                                        ' Productionnumber. Value 26 must also be read
                                                        ' successfully for the listing to go on.
                                                        If (Main.IRDAReadValue(26, ElProductionnumber) = IRDAOK) Then
                                                        Else
                                                            GoTo NoCommunication
                                                        End If
                                                    Else
                                                        GoTo NoCommunication
                                                    End If
                                                End If

                                                ' The lines below test the feature word one bit at a
                                                ' time through the binary string from
                                                ' Main.ConvertDecimalToBinaryDouble. Character 16 is
                                                ' paired with key Smartcode0x0001 and character 1
                                                ' with Smartcode0x8000, so the string is read most
                                                ' significant bit first and needs at least 16
                                                ' characters. If the string were "0000000000000101",
                                                ' characters 16 and 14 match and the Smartcode0x0001
                                                ' and Smartcode0x0004 texts are listed.
                                                InfoText.Text = InfoText.text() & vbCrLf & rm.GetString("SmartcodeFeatures") & ":"
                                                ' Mid returns a one-character string that is
                                                ' compared with the number 1, relying on VB's
                                                ' implicit conversion.
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 16, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0001")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 15, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0002")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 14, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0004")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 13, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0008")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 12, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0010")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 11, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0020")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 10, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0040")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 9, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0080")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 8, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0100")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 7, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0200")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 6, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0400")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 5, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x0800")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 4, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x1000")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 3, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x2000")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 2, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x4000")
                                                End If
                                                If (Mid((Main.ConvertDecimalToBinaryDouble(Productionnumber)), 1, 1) = 1) Then
                                                    InfoText.Text = InfoText.Text & vbCrLf & "   " & rm.GetString("Smartcode0x8000")
                                                End If

                                                ' On success the port is closed here and the method
                                                ' returns before NoCommunication, so the error box
                                                ' is not shown.
                                                Main.IRDAComPortClose()
                                                Exit Sub
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
' Reached by every GoTo and by falling out of any failed nested If, including a failed port open.
NoCommunication:
        fmFehler = New ErrorBox
        fmFehler.Show()
        ' The close runs even when the open failed, so Main.IRDAComPortClose must tolerate a port
        ' that is not open.
        Main.IRDAComPortClose()
    End Sub

    ''' <summary>
    ''' Each click reads the device again and replaces InfoText, since the first write in Infoupdate
    ''' assigns rather than appends.
    ''' </summary>
    Private Sub fmUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmUpdate.Click
        Infoupdate()
    End Sub
End Class
