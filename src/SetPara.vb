' Einstellungen (Extra > Optionen): COM-Port, Standardpfad und die übrigen Werte der smart.ini.
Public Class SetPara
    Inherits System.Windows.Forms.Form

    Friend WithEvents fmSPmyCom As System.Windows.Forms.TextBox
    Friend WithEvents mySPStandardPath As System.Windows.Forms.TextBox
    Friend WithEvents fmSPCommSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmSPLogfile As System.Windows.Forms.CheckBox
    Friend WithEvents fmSPBluetooth As System.Windows.Forms.CheckBox
    Friend WithEvents fmOK As System.Windows.Forms.Button
    Friend WithEvents fmCancel As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        Dim Zeile As Integer
        Me.fmSPmyCom = New System.Windows.Forms.TextBox
        Me.mySPStandardPath = New System.Windows.Forms.TextBox
        Me.fmSPCommSpeed = New System.Windows.Forms.NumericUpDown
        Me.fmSPLogfile = New System.Windows.Forms.CheckBox
        Me.fmSPBluetooth = New System.Windows.Forms.CheckBox
        Me.fmOK = New System.Windows.Forms.Button
        Me.fmCancel = New System.Windows.Forms.Button
        ' Schluessel and the control array below are parallel: the n-th key labels the n-th field.
        ' Both must keep the same order and length, or Schluessel(Zeile) throws.
        Dim Schluessel() As String = {"lbCOM", "lbStandardPath", "lbCommSpeed", "lbLogfile", "lbBluetooth"}
        For Each Feld As Control In New Control() {fmSPmyCom, mySPStandardPath, fmSPCommSpeed, fmSPLogfile, fmSPBluetooth}
            Dim Beschriftung As New System.Windows.Forms.Label
            ' Rows are 28 pixels apart, and each label sits 2 pixels below its field. For example,
            ' Zeile = 2 puts the label at y = 68 and the field at y = 66.
            Beschriftung.Location = New System.Drawing.Point(8, 12 + Zeile * 28)
            Beschriftung.Size = New System.Drawing.Size(120, 20)
            Beschriftung.Text = rm.GetString(Schluessel(Zeile))
            Feld.Location = New System.Drawing.Point(136, 10 + Zeile * 28)
            ' Every field gets the same 260 x 20 size, including the check boxes and the
            ' NumericUpDown.
            Feld.Size = New System.Drawing.Size(260, 20)
            Me.Controls.Add(Beschriftung)
            Me.Controls.Add(Feld)
            Zeile += 1
        Next
        ' The speed field accepts only whole codes from 1 to 3.
        Me.fmSPCommSpeed.Minimum = 1
        Me.fmSPCommSpeed.Maximum = 3
        ' With DialogResult set on the buttons, a click ends ShowDialog with that result without
        ' any handler. AcceptButton and CancelButton also map Enter and Esc to them.
        Me.fmOK.DialogResult = System.Windows.Forms.DialogResult.OK
        ' y = 156 lies below the fifth row, whose field starts at 10 + 4 * 28 = 122.
        Me.fmOK.Location = New System.Drawing.Point(136, 156)
        Me.fmOK.Text = "OK"
        Me.fmCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.fmCancel.Location = New System.Drawing.Point(224, 156)
        Me.fmCancel.Text = rm.GetString("lbCancel")
        Me.AcceptButton = Me.fmOK
        Me.CancelButton = Me.fmCancel
        Me.ClientSize = New System.Drawing.Size(408, 190)
        Me.Controls.Add(Me.fmOK)
        Me.Controls.Add(Me.fmCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = rm.GetString("mOptions")
    End Sub

End Class
