' Declares the state and controls of a Windows Forms form. The class is Partial, so these
' declarations join every other Partial Class Wizzard declaration in the project to form one type.
' A few private integers and a string hold form state, and one public integer is open to callers.
' All other fields are Friend WithEvents references to controls: a TabControl with fifteen tab
' pages, numeric up-down boxes, check boxes, combo boxes, text boxes, track bars, buttons, labels,
' panels, picture boxes, a progress bar and three timers. Because each control field is
' WithEvents, a method in the class with a Handles clause for that field is wired to the control's
' events, and assigning a new control to the field moves that wiring to the new control.
Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Dim at class level makes ShortID and LongID private to Wizzard. Both start at 0 until code
    ''' assigns them, so a 0 cannot be told apart from a value that was never set.
    ''' </summary>
    Dim ShortID As Integer
    Dim LongID As Integer

    ''' <summary>
    ''' Private and Nothing until assigned, so code that reads myFileName before it is set must
    ''' allow for Nothing.
    ''' </summary>
    Dim myFileName As String
    ''' <summary>
    ''' FirmwareVersion and BFirmwareVersion are separate private integers and both start at 0, so
    ''' reading one says nothing about whether the other has been filled in.
    ''' </summary>
    Dim FirmwareVersion As Integer
    Dim BFirmwareVersion As Integer


    ''' <summary>
    ''' A Public field rather than a property, so any caller can write any Integer here with no
    ''' check; a caller that never sets it leaves it at 0.
    ''' </summary>
    Public openWizzard As Integer 'Hier wird das Register benotigt, das nach dem ?ffnen angewi?hlt wird

    ''' <summary>
    ''' Friend access lets any code in the same assembly read these controls or replace them, not
    ''' just code in this form.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents StateElCode As System.Windows.Forms.Label
    Friend WithEvents SetElCode As System.Windows.Forms.Button
    Friend WithEvents StateElSerie As System.Windows.Forms.Label
    Friend WithEvents SetElSerie As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents fmTable1 As System.Windows.Forms.TableLayoutPanel

    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents fmSerialSMART As System.Windows.Forms.TextBox
    Friend WithEvents lbSerialSMART As System.Windows.Forms.Label
    Friend WithEvents fmSerialSMARTStart As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both are ComboBoxes, so SelectedIndex is -1 while nothing is selected; code that reads the
    ''' selection has to handle that case before using it as an index.
    ''' </summary>
    Friend WithEvents fmElFabNrCode As System.Windows.Forms.ComboBox
    Friend WithEvents fmFabNrCode As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The fmHWConfcb and fmBasisConfcb check boxes are declared out of numeric order. Declaration
    ''' order has no effect on where they appear or on tab order, which come from each control's
    ''' Location and TabIndex.
    ''' </summary>
    Friend WithEvents fmBasisConfcb13 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb12 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb11 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb10 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb09 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb08 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb07 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb06 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb05 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb04 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb03 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb02 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb01 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb08 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb07 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb06 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb05 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb04 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb03 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb02 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb01 As System.Windows.Forms.CheckBox
    Friend WithEvents SetConfigCode As System.Windows.Forms.Button

    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button

    Friend WithEvents Label28 As System.Windows.Forms.Label

    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown holds its Value as a Decimal between Minimum and Maximum, and assigning a
    ''' value outside that range throws ArgumentOutOfRangeException, so a number taken from
    ''' elsewhere has to be range-checked before it is shown here.
    ''' </summary>
    Friend WithEvents fmHWConfig As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmBasisConf As System.Windows.Forms.NumericUpDown
    Friend WithEvents StateConfigCode As System.Windows.Forms.Label
    Friend WithEvents fmHWConfcb15 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb14 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb13 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb16 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb15 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb14 As System.Windows.Forms.CheckBox
    Friend WithEvents fmHWConfcb16 As System.Windows.Forms.CheckBox
    Friend WithEvents fmBasisConfcb12 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike its fmBasisConf neighbours, this is a ComboBox rather than a check box or number box,
    ''' so its value comes from the selected item and may be absent (SelectedIndex -1).
    ''' </summary>
    Friend WithEvents fmBasisConfdb As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Setting a ProgressBar's Value outside Minimum to Maximum throws ArgumentOutOfRangeException,
    ''' so any progress count written here has to stay within the bar's range.
    ''' </summary>
    Friend WithEvents fmReadParameterStatus As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' These text boxes hold only strings; any numeric use has to parse Text and deal with text
    ''' that is not a number.
    ''' </summary>
    Friend WithEvents fmDLLVersion As System.Windows.Forms.TextBox
    Friend WithEvents fmIrdaError As System.Windows.Forms.TextBox
    Friend WithEvents fmTimerStatus As System.Windows.Forms.TextBox
    Friend WithEvents myStandardPath As System.Windows.Forms.TextBox

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbMaxautoWizzardText5 As System.Windows.Forms.Label
    Friend WithEvents lbMaxautoWizzardText6 As System.Windows.Forms.Label
    Friend WithEvents lbMaxautoWizzardText4 As System.Windows.Forms.Label
    Friend WithEvents lbMaxautoWizzardText1 As System.Windows.Forms.Label
    Friend WithEvents lbMaxautoWizzardText2 As System.Windows.Forms.Label
    Friend WithEvents lbMaxautoWizzardText3 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are six lbMaxautoWizzardText labels but only four fmMaxautoWizzardOK picture boxes, so
    ''' not every numbered label has a picture box with the same number.
    ''' </summary>
    Friend WithEvents fmMaxautoWizzardOK1 As System.Windows.Forms.PictureBox
    Friend WithEvents fmMaxautoWizzardOK2 As System.Windows.Forms.PictureBox
    Friend WithEvents fmMaxautoWizzardOK3 As System.Windows.Forms.PictureBox
    Friend WithEvents fmMaxautoWizzardOK4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a Tick handler can update these
    ''' controls directly without Invoke. It raises nothing until Enabled is set to True or Start is
    ''' called.
    ''' </summary>
    Friend WithEvents Timer_Work As System.Windows.Forms.Timer
    Friend WithEvents Button34 As System.Windows.Forms.Button
    ''' <summary>
    ''' Private and declared without WithEvents, unlike the controls, so no Handles clause can bind
    ''' to it. As an IContainer it can hold components so that they are disposed together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Fifteen TabPage fields are declared across this list. A page appears in TabControl1 only
    ''' after it is added to the TabPages collection, and SelectedIndex counts in that collection's
    ''' order, not by the number in a page's field name.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbSmartcodeLow As System.Windows.Forms.Label
    Friend WithEvents lbSmartcodeHigh As System.Windows.Forms.Label
    Friend WithEvents fmSmartcodeLow As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmSmartcodeHigh As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSprache As System.Windows.Forms.Label
    Friend WithEvents fmSprache As System.Windows.Forms.ComboBox
    Friend WithEvents lbInfozeile As System.Windows.Forms.Label
    Friend WithEvents fmInfozeile As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' AutoISTCall is a CheckBox, while AutoSollCal, AutoDEROffset and AutoDELOffset further down
    ''' are Buttons, so only AutoISTCall keeps a Checked state between clicks.
    ''' </summary>
    Friend WithEvents AutoISTCall As System.Windows.Forms.CheckBox
    Friend WithEvents SetIstCall As System.Windows.Forms.Button
    Friend WithEvents fmOut20mAKorr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbOut20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents AutoSollCal As System.Windows.Forms.Button
    Friend WithEvents fmSRG20mAKorr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSRG20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbSollVal As System.Windows.Forms.Label
    Friend WithEvents SetDEROffset As System.Windows.Forms.Button
    Friend WithEvents SetDELOffset As System.Windows.Forms.Button
    Friend WithEvents AutoDEROffset As System.Windows.Forms.Button
    Friend WithEvents AutoDELOffset As System.Windows.Forms.Button
    ''' <summary>
    ''' The offset and calibration inputs come in Links/Rechts pairs of NumericUpDown controls, each
    ''' with its own lb and State label. Each member of a pair has its own Minimum, Maximum and
    ''' DecimalPlaces, so a value that fits one is not guaranteed to fit the other.
    ''' </summary>
    Friend WithEvents fmDrehmoOffsetRechts As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmDrehmoOffsetLinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDrehmoOffsetRechts As System.Windows.Forms.Label
    Friend WithEvents lbDrehmoOffsetLinks As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SetT As System.Windows.Forms.Button
    Friend WithEvents SetDERCal As System.Windows.Forms.Button
    Friend WithEvents SetDELCal As System.Windows.Forms.Button
    ''' <summary>
    ''' fmLimitM, fmMaxMZu and fmMaxMAuf are independent NumericUpDown controls; nothing in their
    ''' declarations ties their values to one another.
    ''' </summary>
    Friend WithEvents fmLimitM As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmMaxMZu As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmMaxMAuf As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbLimitM As System.Windows.Forms.Label
    Friend WithEvents lbMaxMZu As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoKalibRechts As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmDrehmoKalibLinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDrehmoKalibRechts As System.Windows.Forms.Label
    Friend WithEvents lbDrehmoKalibLinks As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value is an Integer, while a NumericUpDown's Value is a Decimal. Copying a
    ''' track bar value into a number box widens without loss, but the reverse needs an explicit
    ''' conversion under Option Strict, and it throws if the result falls outside the track bar's
    ''' range.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents fmMyCom As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These buttons carry only numbered names. What each one does is set by whichever methods name
    ''' it in a Handles clause or an AddHandler call.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    ''' <summary>
    ''' Most lb-prefixed fields are Labels, but lbCalibGMR and lbAbort are Buttons, so they raise
    ''' Click and can take keyboard focus.
    ''' </summary>
    Friend WithEvents lbCalibGMR As System.Windows.Forms.Button
    Friend WithEvents SetSmartcode As System.Windows.Forms.Button
    Friend WithEvents SetInfoZeile As System.Windows.Forms.Button
    Friend WithEvents SetLanguage As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer_Work, WizzardTimer1 and WizzardTimer2 all run on the one UI thread, so their Tick
    ''' handlers never overlap with one another or with a button's Click handler. A handler that
    ''' blocks, though, stalls the whole form.
    ''' </summary>
    Friend WithEvents WizzardTimer1 As System.Windows.Forms.Timer
    Friend WithEvents SetFabNo As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbAbort As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lbPotiSinn As System.Windows.Forms.Label
    Friend WithEvents lbLCDKontrast As System.Windows.Forms.Label
    Friend WithEvents fmPotiSinn As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmLCDKontrast As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetRot As System.Windows.Forms.Button
    Friend WithEvents SetLCD As System.Windows.Forms.Button
    Friend WithEvents SetEISTCall As System.Windows.Forms.Button
    Friend WithEvents SetSollCall As System.Windows.Forms.Button
    Friend WithEvents fmPID20mAKorr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbPID20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents WizzardTimer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A Label is never edited by the user, so the text shown in a State label is whatever code
    ''' last assigned to its Text.
    ''' </summary>
    Friend WithEvents StateSmartcode As System.Windows.Forms.Label
    Friend WithEvents StateSprache As System.Windows.Forms.Label
    Friend WithEvents StateInfozeile As System.Windows.Forms.Label
    Friend WithEvents StatePotiSinn As System.Windows.Forms.Label
    Friend WithEvents StateLCDKontrast As System.Windows.Forms.Label
    Friend WithEvents StateOut20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents StateSRG20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents StatePID20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents StateDrehmoOffsetLinks As System.Windows.Forms.Label
    Friend WithEvents StateDrehmoOffsetRechts As System.Windows.Forms.Label
    Friend WithEvents StateDrehmoKalibLinks As System.Windows.Forms.Label
    Friend WithEvents StateDrehmoKalibRechts As System.Windows.Forms.Label
    Friend WithEvents StateTorque As System.Windows.Forms.Label
    Friend WithEvents StateOut20mAKorr2Set As System.Windows.Forms.Label
    ''' <summary>
    ''' The L and H text boxes come in three pairs, for fmElCode, fmElFabNr and fmFabNr. Each box
    ''' holds a separate string, so code that joins a pair has to parse both halves and deal with
    ''' either one being empty or not numeric.
    ''' </summary>
    Friend WithEvents fmElCodeL As System.Windows.Forms.TextBox
    Friend WithEvents fmElFabNrL As System.Windows.Forms.TextBox
    Friend WithEvents fmFabNrL As System.Windows.Forms.TextBox
    Friend WithEvents fmElCodeH As System.Windows.Forms.TextBox
    Friend WithEvents fmElFabNrH As System.Windows.Forms.TextBox
    Friend WithEvents fmFabNrH As System.Windows.Forms.TextBox
    Friend WithEvents StateFabNo As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite its fm prefix, fmBackup is a Button, not an input field, so it has no value to read,
    ''' only a Click event.
    ''' </summary>
    Friend WithEvents fmBackup As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StateS2Set As System.Windows.Forms.Label

End Class
