' Menu handlers and helpers of the main form. They print the parameter set, and they read or write
' only the parameters that belong to the tab now selected on fmSmart, moving values between the
' form and parameter set 1 with FormToParameter and ParameterToForm. A block of Choose-based
' lookup functions maps a drive number from 0 to 7 to a display name, unit texts, limits, step
' sizes and scaling factors. Log-file routines append timestamped lines only while myLogfile is
' nonzero. The options handler writes the dialog's settings back into the shared fields, rewrites
' the ini file and applies the communication speed.
Imports System.IO
Imports System.IO.Ports


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a print dialog bound to PrintDocument1 and prints only when the user confirms with OK.
    ''' </summary>
    Private Sub mPrint_Click(sender As Object, e As EventArgs) Handles mPrint.Click
        Try
            Dim myPrintDialog As New PrintDialog()
            myPrintDialog.Document = PrintDocument1
            If myPrintDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' Copies the current form contents into parameter set 1 before printing, the same
                ' first step the load and save handlers take.
                FormToParameter(1)
                ' StandardPrintController prints without the progress dialog that the default
                ' controller shows.
                PrintDocument1.PrintController = New Printing.StandardPrintController()
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            ' Any failure from the dialog, the form copy or the print is reported in a message box
            ' instead of ending the handler with an exception.
            MessageBox.Show("An error occurred printing the file - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads from the actuator only the parameter numbers that belong to the selected fmSmart tab,
    ''' then redisplays set 1. Tabs are matched by comparing Name strings. Each If is tested
    ''' separately, and only one tab can be selected, so at most one read happens. A tab that is not
    ''' listed leads to no read, and only the form-to-set-to-form round trip runs.
    ''' </summary>
    Private Sub mLoadParameterSingle_Click(sender As Object, e As EventArgs) Handles mLoadParameterSingle.Click
        ' Form values go into set 1 before the partial read, so that the final ParameterToForm(1)
        ' shows the form's current entries for every number the read does not cover.
        FormToParameter(1)
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageEndLimit.Name Then
            ' Each list holds three-digit numbers, each followed by a semicolon, trailing one
            ' included. Most lists start with the same block 020 through 297, read on every tab
            ' before that tab's own numbers.
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;000;001;011;012;013;014;069;166;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageTorque.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;002;003;015;034;095;096;097;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePassword.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;016;017;018;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePosition.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;039;040;150;151;152;153;154;275;165;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageInput.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;037;038;041;042;046;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageOutput.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;050;051;052;053;054;055;056;057;070;071;072;073;074;075;076;077;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePositionSignal.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;160;161;162;163;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageStepMode.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;060;061;062;063;064;065;066;067;068;167;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePositioner.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;269;270;271;272;273;274;275;276;277;278;261;262;263;264;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePID.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;267;268;269;278;279;280;281;282;283;284;285;286;287;288;289;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageProfibus.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;140;141;142;143;148;156;157;158;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageCharacteristics.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;168;169;170;171;172;173;174;175;176;177;178;179;180;181;182;183;184;185;186;187;188;189;190;191;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageIdentification.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;090;091;092;093;094;095;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSystem1.Name Then
            ' The System1 list departs from the shared prefix after 059 and mixes its own numbers
            ' with 097, 098, 099 and 297 later in the string.
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;138;139;133;134;163;277;289;136;297;011;296;097;098;099;298;047;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSystem2.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;198;199;297;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSystem3.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;079;080;081;082;083;084;155;112;113;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageMiscanellanous.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;085;019;022;023;135;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageMotor.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;078;086;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSpeed.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;004;005;006;007;008;009;010;031;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageRamp.Name Then
            ActuatorToParameter(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;297;024;025;026;")
        End If
        ' Runs whatever the selected tab, so the form is refreshed from set 1 even when no read
        ' was made.
        ParameterToForm(1)
    End Sub

    ''' <summary>
    ''' Writes to the actuator only the selected tab's own parameter numbers, taking the values from
    ''' the form. Unlike the load handler, most write lists leave out the shared 020 to 297 block. A
    ''' tab that is not listed writes nothing.
    ''' </summary>
    Private Sub mSaveParameterSingle_Click(sender As Object, e As EventArgs) Handles mSaveParameterSingle.Click
        ' Captures the form into set 1 first, since ParameterToActuator sends values from that
        ' set.
        FormToParameter(1)
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageEndLimit.Name Then
            ParameterToActuator(1, "000;001;011;012;013;014;069;166;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageTorque.Name Then
            ParameterToActuator(1, "002;003;015;034;095;096;097;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePassword.Name Then
            ParameterToActuator(1, "016;017;018;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePosition.Name Then
            ParameterToActuator(1, "039;040;150;151;152;153;154;275;165;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageInput.Name Then
            ParameterToActuator(1, "037;038;041;042;046;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageOutput.Name Then
            ParameterToActuator(1, "050;051;052;053;054;055;056;057;070;071;072;073;074;075;076;077;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePositionSignal.Name Then
            ParameterToActuator(1, "160;161;162;163;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageStepMode.Name Then
            ParameterToActuator(1, "060;061;062;063;064;065;066;067;068;167;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePositioner.Name Then
            ParameterToActuator(1, "269;270;271;272;273;274;275;276;277;278;261;262;263;264;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPagePID.Name Then
            ParameterToActuator(1, "267;268;269;278;279;280;281;282;283;284;285;286;287;288;289;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageProfibus.Name Then
            ParameterToActuator(1, "140;141;142;143;148;156;157;158;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageCharacteristics.Name Then
            ParameterToActuator(1, "168;169;170;171;172;173;174;175;176;177;178;179;180;181;182;183;184;185;186;187;188;189;190;191;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageIdentification.Name Then
            ParameterToActuator(1, "090;091;092;093;094;095;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSystem1.Name Then
            ' For System1 and System3, the lists come from the fields System1Parameter and
            ' System3Parameter rather than from literals here.
            ParameterToActuator(1, System1Parameter)
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSystem2.Name Then
            ' System2 is the one tab whose write list includes the full shared block along with
            ' 198 and 199.
            ParameterToActuator(1, "020;021;024;025;026;027;028;029;030;048;049;058;059;097;098;099;198;199;297;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSystem3.Name Then
            ParameterToActuator(1, System3Parameter)
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageMiscanellanous.Name Then
            ParameterToActuator(1, "019;022;023;085;135;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageMotor.Name Then
            ParameterToActuator(1, "078;086;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageSpeed.Name Then
            ParameterToActuator(1, "004;005;006;007;008;009;010;031;")
        End If
        If fmSmart.Panel.SelectedTab.Name = fmSmart.TabPageRamp.Name Then
            ParameterToActuator(1, "024;025;026;")
        End If
    End Sub

#Region "Pr&auml;dikat Antriebstyp"
    '##########################################################################################################################
    ' Pr&auml;dikate f&uuml;r die Antriebswissensetabelle
    '##########################################################################################################################
    ' Pr&auml;dikat gibt den Antriebsnamen des Antriebes mit der Nummer 
    Function A_Name(ByVal Antriebsnummer As Integer) As String
        ' Choose is 1-based, hence the +1, so drive numbers 0 to 7 select the eight entries.
        ' Choose returns Nothing for any index outside that range, which here gives a Nothing
        ' string.
        A_Name = Choose(Antriebsnummer + 1, "CQ50", "CQS50", "CL16", "CLS16", "SMARTCON", "SMARTCON FU", "CM mit Poti", "CM mit Multiturn")
    End Function

    ' Pr&auml;dikat gibt den String der als Einheit f&uuml;r die Drehzahl benutzt wird 
    Function A_EH_Drehzahl(ByVal Antriebsnummer As Integer) As String
        ' A new ResourceManager over the Dictionary resources is created on each call. The unit
        ' text is looked up by key, so it follows the current UI culture.
        Dim EH_Texte As New Resources.ResourceManager(GetType(Dictionary))
        ' Choose evaluates every argument before it picks one, so all eight GetString lookups run
        ' on every call, not only the selected one.
        A_EH_Drehzahl = Choose(Antriebsnummer + 1, EH_Texte.GetString("EH_GPS"), EH_Texte.GetString("EH_GPS"), EH_Texte.GetString("EH_MMPS"), EH_Texte.GetString("EH_MMPS"), EH_Texte.GetString("EH_NONE"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_GPS"), EH_Texte.GetString("EH_GPS"))
    End Function

    ' Pr&auml;dikat gibt den kleinsten Drehzahlwert in der Einheit der Drehzahl zur&uuml;ck
    Function A_Min_Drehzahl(ByVal Antriebsnummer As Integer) As Double
        ' Each limit is a raw value divided by A_Faktor_Drehzahl for the same drive. Drive 0 gives
        ' 300 / 367.11 ≈ 0.82 and drive 5 gives 200 / 40 = 5. For an out-of-range drive number,
        ' Choose yields Nothing, which becomes 0 as a Double.
        A_Min_Drehzahl = Choose(Antriebsnummer + 1, 300 / A_Faktor_Drehzahl(Antriebsnummer), 300 / A_Faktor_Drehzahl(Antriebsnummer), 300 / A_Faktor_Drehzahl(Antriebsnummer), 300 / A_Faktor_Drehzahl(Antriebsnummer), 2000 / A_Faktor_Drehzahl(Antriebsnummer), 200 / A_Faktor_Drehzahl(Antriebsnummer), 300 / A_Faktor_Drehzahl(Antriebsnummer), 300 / A_Faktor_Drehzahl(Antriebsnummer))
    End Function

    ' Pr&auml;dikat gibt den gr&ouml;&szlig;ten Drehzahlwert in der Einheit der Drehzahl zur&uuml;ck
    Function A_Max_Drehzahl(ByVal Antriebsnummer As Integer) As Double
        ' Drive 4 gives 2000 / 40 = 50, the same as its minimum, so that drive's Drehzahl range is
        ' a single value. Drive 5 gives 4000 / 40 = 100.
        A_Max_Drehzahl = Choose(Antriebsnummer + 1, 5000 / A_Faktor_Drehzahl(Antriebsnummer), 5000 / A_Faktor_Drehzahl(Antriebsnummer), 5000 / A_Faktor_Drehzahl(Antriebsnummer), 5000 / A_Faktor_Drehzahl(Antriebsnummer), 2000 / A_Faktor_Drehzahl(Antriebsnummer), 4000 / A_Faktor_Drehzahl(Antriebsnummer), 5000 / A_Faktor_Drehzahl(Antriebsnummer), 5000 / A_Faktor_Drehzahl(Antriebsnummer))
    End Function

    ' Pr&auml;dikat gibt den Faktor von Stellbereich in D-Byte auf Drehzahl in &Um;/min f&uuml;r Antriebsnummer zur&uuml;ck
    Function A_Faktor_Drehzahl(ByVal Antriebsnummer As Integer) As Double
        ' These are the divisors used by A_Min_Drehzahl and A_Max_Drehzahl to turn raw values into
        ' Drehzahl units. Drives 4 and 5 share 40, and drives 6 and 7 share 98.33.
        A_Faktor_Drehzahl = Choose(Antriebsnummer + 1, 367.11, 238, 590, 382.5, 40, 40, 98.33, 98.33)
    End Function

    ' Pr&auml;dikat gibt die Sprungh&ouml;he f&uuml;r die Drehzahl in der Einheit der Drehzahl zur&uuml;ck
    Function A_Sprung_Drehzahl(ByVal Antriebsnummer As Integer) As Double
        ' The step size is given in the drive's Drehzahl unit. It is 50 for drive 4 and 0.1 for
        ' drive 5, far coarser than the 0.01 used by the other drives.
        A_Sprung_Drehzahl = Choose(Antriebsnummer + 1, 0.01, 0.01, 0.01, 0.01, 50, 0.1, 0.01, 0.01)
    End Function

    ' Pr&auml;dikat gibt den String der als Einheit f&uuml;r die Rampen benutzt wird 
    Function A_EH_Rampe(ByVal Antriebsnummer As Integer) As String
        Dim EH_Texte As New Resources.ResourceManager(GetType(Dictionary))
        ' Every drive gets the same EH_PROZENT unit, but all eight lookups are still made on each
        ' call.
        A_EH_Rampe = Choose(Antriebsnummer + 1, EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"))

    End Function

    ' Pr&auml;dikat gibt den kleinsten Rampenwert in der Einheit der Rampen zur&uuml;ck
    Function A_Min_Rampe(ByVal Antriebsnummer As Integer) As Integer
        ' The ramp limits are the same for every drive, 10 to 100, with steps of 5 from
        ' A_Sprung_Rampe.
        A_Min_Rampe = Choose(Antriebsnummer + 1, 10, 10, 10, 10, 10, 10, 10, 10)
    End Function

    ' Pr&auml;dikat gibt den gr&ouml;&szlig;ten Rampenwert in der Einheit der Rampe zur&uuml;ck
    Function A_Max_Rampe(ByVal Antriebsnummer As Integer) As Integer
        A_Max_Rampe = Choose(Antriebsnummer + 1, 100, 100, 100, 100, 100, 100, 100, 100)
    End Function

    ' Pr&auml;dikat gibt den Faktor von Stellbereich in D-Byte auf Rampe in % zur&uuml;ck
    Function A_Faktor_Rampe(ByVal Antriebsnummer As Integer) As Double
        ' Drives 6 and 7 use 27.2 while all others use 10, so the same ramp setting maps to a
        ' different raw value on those two drives.
        A_Faktor_Rampe = Choose(Antriebsnummer + 1, 10, 10, 10, 10, 10, 10, 27.2, 27.2)
    End Function

    ' Pr&auml;dikat gibt die Sprungh&ouml;he f&uuml;r die Rampen in der Einheit der Rampen zur&uuml;ck
    Function A_Sprung_Rampe(ByVal Antriebsnummer As Integer) As Integer
        A_Sprung_Rampe = Choose(Antriebsnummer + 1, 5, 5, 5, 5, 5, 5, 5, 5)
    End Function

    ' Pr&auml;dikat gibt den String der als Einheit f&uuml;r die Torque benutzt wird 
    Function A_EH_Abschaltmoment(ByVal Antriebsnummer As Integer) As String
        Dim EH_Texte As New Resources.ResourceManager(GetType(Dictionary))
        A_EH_Abschaltmoment = Choose(Antriebsnummer + 1, EH_Texte.GetString("EH_NM"), EH_Texte.GetString("EH_NM"), EH_Texte.GetString("EH_KN"), EH_Texte.GetString("EH_KN"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_NM"), EH_Texte.GetString("EH_NM"))

    End Function

    ' Pr&auml;dikat gibt den kleinsten Drehmomentwert in der Einheit der Torque zur&uuml;ck
    Function A_Min_Abschaltmoment(ByVal Antriebsnummer As Integer) As Integer
        ' These values are in the unit returned by A_EH_Abschaltmoment for the same drive. Drive 0
        ' ranges from 100 to 500 with steps of 10, and drive 3 from 2 to 8 with steps of 1.
        A_Min_Abschaltmoment = Choose(Antriebsnummer + 1, 100, 20, 2, 2, 30, 30, 4, 4)
    End Function

    ' Pr&auml;dikat gibt den gr&ouml;&szlig;ten Drehmomentwert in der Einheit der Torque zur&uuml;ck
    Function A_Max_Abschaltmoment(ByVal Antriebsnummer As Integer) As Integer
        A_Max_Abschaltmoment = Choose(Antriebsnummer + 1, 500, 200, 16, 8, 100, 100, 32, 32)
    End Function

    ' Pr&auml;dikat gibt den Faktor von Stellbereich in D-Byte auf Drehmoment in der Einheit des Drehmomentes f&uuml;r die Antriebsnummer zur&uuml;ck
    Function A_Faktor_Abschaltmoment(ByVal Antriebsnummer As Integer) As Double
        ' Drives 2 and 3 use 10 and every other drive uses 1, so only those two drives scale
        ' between raw and displayed Abschaltmoment values.
        A_Faktor_Abschaltmoment = Choose(Antriebsnummer + 1, 1, 1, 10, 10, 1, 1, 1, 1)
    End Function

    ' Pr&auml;dikat gibt die Sprungh&ouml;he f&uuml;r die Drehmoment in der Einheit der Drehmoment zur&uuml;ck
    Function A_Sprung_Abschaltmoment(ByVal Antriebsnummer As Integer) As Double
        A_Sprung_Abschaltmoment = Choose(Antriebsnummer + 1, 10, 10, 1, 1, 5, 5, 1, 1)
    End Function

    ' Pr&auml;dikat gibt den String der als Einheit f&uuml;r die Endlagen benutzt wird 
    Function A_EH_Endlage(ByVal Antriebsnummer As Integer) As String
        Dim EH_Texte As New Resources.ResourceManager(GetType(Dictionary))
        ' The unit key depends on the drive: EH_GRAD for 0 and 1, EH_MM for 2 and 3, EH_PROZENT
        ' for 4 and 5, and EH_U for 6 and 7.
        A_EH_Endlage = Choose(Antriebsnummer + 1, EH_Texte.GetString("EH_GRAD"), EH_Texte.GetString("EH_GRAD"), EH_Texte.GetString("EH_MM"), EH_Texte.GetString("EH_MM"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_PROZENT"), EH_Texte.GetString("EH_U"), EH_Texte.GetString("EH_U"))

    End Function

    ' Pr&auml;dikat gibt den kleinsten Endlagenwert in der Einheit der Endlage zur&uuml;ck
    Function A_Min_Endlage(ByVal Antriebsnummer As Integer) As Double
        A_Min_Endlage = Choose(Antriebsnummer + 1, 0, 0, 0, 0, 0, 0, 0, 0)
    End Function

    ' Pr&auml;dikat gibt den gr&ouml;&szlig;ten Endlagenwert in der Einheit der Endlage zur&uuml;ck
    Function A_Max_Endlage(ByVal Antriebsnummer As Integer) As Double
        ' A_Faktor_Endlage divides by these maxima, so none of them may be zero. Drives 6 and 7
        ' share a unit text but have different maxima, 7.13 and 108.
        A_Max_Endlage = Choose(Antriebsnummer + 1, 105.35, 105.35, 65.24, 65.24, 100, 100, 7.13, 108)
    End Function

    ' Pr&auml;dikat gibt den Faktor von Stellbereich in D-Byte auf Endlage in der Einheit der Endlage f&uuml;r die Antriebsnummer zur&uuml;ck
    Function A_Faktor_Endlage(ByVal Antriebsnummer As Integer) As Double
        ' Each drive's full raw range of 2^15 − 2^3 = 32760 is spread over its maximum end
        ' position. Drive 0 gives 32760 / 105.35 ≈ 310.96 per unit, drive 4 gives 32760 / 100 =
        ' 327.6, and drive 6 gives 32760 / 7.13 ≈ 4594.7. All eight entries are computed on every
        ' call.
        A_Faktor_Endlage = Choose(Antriebsnummer + 1, (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer), (2 ^ 15 - 2 ^ 3) / A_Max_Endlage(Antriebsnummer))
    End Function

    ' Pr&auml;dikat gibt die Sprungh&ouml;he f&uuml;r die Endlage in der Einheit der Endlage zur&uuml;ck
    Function A_Sprung_Endlage(ByVal Antriebsnummer As Integer) As Double
        ' The step is 0.1 for drives 4 and 5, whose end-position unit is EH_PROZENT, and 0.01 for
        ' all other drives.
        A_Sprung_Endlage = Choose(Antriebsnummer + 1, 0.01, 0.01, 0.01, 0.01, 0.1, 0.1, 0.01, 0.01)

    End Function

#End Region

#Region "Logfile"
    ''' <summary>
    ''' Starts a new log file when logging is enabled. Any error while creating or writing it is
    ''' shown as a localized message instead of being thrown.
    ''' </summary>
    Public Sub LogfileOpen()
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))

        ' A myLogfile value of 0 means logging is off, so nothing is opened. The other log
        ' routines check the same value.
        If myLogfile = 0 Then
        Else
            Try
                ' File.CreateText overwrites any existing SMARTTOOL.log in the user's
                ' application-data folder, so each session starts with an empty log.
                LogfileStreamWriter = File.CreateText(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\SMARTTOOL.log")
                ' Timestamps use year.month.day and 24-hour time with four fractional-second
                ' digits, the same format the other log routines write.
                LogfileStreamWriter.WriteLine(Format(Now, "yyyy.MM.dd HH:mm:ss:ffff") & " : Logfile Created")
                LogfileStreamWriter.Flush()
            Catch
                MsgBox(rm.GetString("CreateLogFileError"))
            End Try
        End If

    End Sub

    '**************************************************************************************
    ' Routinen um LogFiles mit dem StreamWriter zu schreiben oder zu lesen
    Public Sub LogfileWrite(ByVal Info As String)
        ' Appends one timestamped line and flushes it right away, so the text is on disk even if
        ' the program ends without LogfileClose. Any exception is swallowed, including one from a
        ' writer that was never created, so logging never interrupts the caller.
        If myLogfile = 0 Then
        Else
            Try
                LogfileStreamWriter.WriteLine(Format(Now, "yyyy.MM.dd HH:mm:ss:ffff") & " : " & Info)
                LogfileStreamWriter.Flush()
            Catch
            End Try
        End If

    End Sub

    '**************************************************************************************
    Public Sub LogfileClose()
        ' Writes a closing line and then closes the writer in Finally, so the close is attempted
        ' even if that last write fails. The Nothing check covers the case where LogfileOpen could
        ' not create the file.
        If myLogfile = 0 Then
        Else
            Try
                LogfileStreamWriter.WriteLine(Format(Now, "yyyy.MM.dd HH:mm:ss:ffff") & " : Logfile Closed")
                LogfileStreamWriter.Flush()
            Catch
            Finally

                If LogfileStreamWriter Is Nothing Then
                Else
                    LogfileStreamWriter.Close()
                End If
            End Try
        End If

    End Sub
#End Region


    ''' <summary>
    ''' Handles both mMaxauto and mWizzard. Each click creates a new Wizzard form, fills it with the
    ''' current port and standard path, and shows it modally.
    ''' </summary>
    Private Sub mMaxauto_Click(sender As Object, e As EventArgs) Handles mMaxauto.Click, mWizzard.Click
        Dim fmWizzard As New Wizzard()

        fmWizzard.fmmyCom.Text = myCOM
        fmWizzard.myStandardPath.Text = myStandardPath
        ' The SetSmartcode control is enabled only when mySmartCodeGenerateVisible is exactly 1.
        fmWizzard.SetSmartcode.Enabled = (mySmartCodeGenerateVisible = 1)
        fmWizzard.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the shared SetPara default instance from the current settings and applies the dialog's
    ''' values only on OK. Cancel leaves every field, the ini file and the port labels unchanged.
    ''' </summary>
    Private Sub mOptions_Click(sender As Object, e As EventArgs) Handles mOptions.Click
        My.Forms.SetPara.fmSPmyCom.Text = myCOM
        My.Forms.SetPara.mySPStandardPath.Text = myStandardPath
        My.Forms.SetPara.fmSPCommSpeed.Value = myCommSpeed
        My.Forms.SetPara.fmSPLogfile.Checked = (myLogfile = 1)
        My.Forms.SetPara.fmSPBluetooth.Checked = comm.BTActive
        If My.Forms.SetPara.ShowDialog() = DialogResult.OK Then
            myCOM = My.Forms.SetPara.fmSPmyCom.Text
            myStandardPath = My.Forms.SetPara.mySPStandardPath.Text
            myCommSpeed = My.Forms.SetPara.fmSPCommSpeed.Value
            ' CInt(True) is −1 in Visual Basic, so Math.Abs turns a checked box into 1 and an
            ' unchecked one into 0. This matches the myLogfile = 1 test used when the dialog is
            ' filled.
            myLogfile = Math.Abs(CInt(My.Forms.SetPara.fmSPLogfile.Checked))
            comm.BTActive = My.Forms.SetPara.fmSPBluetooth.Checked
            ' The ini file is rewritten and the speed is applied only after all fields have been
            ' assigned from the dialog.
            CreateIniFile()
            SetCommSpeed()
            ' The port label is updated on both fmInfo and fmHistory, so these screens show the
            ' newly chosen myCOM.
            fmInfo.fmComPort.Text = myCOM
            fmHistory.fmComPort.Text = myCOM
        End If

    End Sub

End Class
