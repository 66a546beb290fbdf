' Historie des Antriebs: Wert und Zeit jedes Eintrags (serialClass.HistoryRead über Main.IRDAReadHistory).
Public Class History
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Status code that the Main wrappers return on success; each call result in this form is
    ''' compared with it.
    ''' </summary>
    Private Shared IRDAOK As Byte = 1
    Private LongId As Integer
    Private ShortId As Integer
    ' Alle Einträge nur mit myHistoryFullVisible = 1, sonst die ersten zehn
    Public HistoryFull As Boolean = False

    Friend WithEvents fmUpdate As System.Windows.Forms.Button
    Friend WithEvents fmComPort As System.Windows.Forms.TextBox
    Friend WithEvents HistoryText As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        Me.fmUpdate = New System.Windows.Forms.Button
        Me.fmComPort = New System.Windows.Forms.TextBox
        Me.HistoryText = New System.Windows.Forms.TextBox
        Me.fmUpdate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.fmUpdate.Location = New System.Drawing.Point(72, 152)
        Me.fmUpdate.Size = New System.Drawing.Size(88, 24)
        ' The box stays hidden and only carries the port name, which Main_Load fills from myCOM
        ' and HistoryUpdate passes to ComPortOpen.
        Me.fmComPort.Visible = False
        Me.HistoryText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HistoryText.Location = New System.Drawing.Point(8, 8)
        Me.HistoryText.Multiline = True
        Me.HistoryText.ReadOnly = True
        Me.HistoryText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.HistoryText.Size = New System.Drawing.Size(232, 136)
        Me.ClientSize = New System.Drawing.Size(248, 179)
        Me.ControlBox = False
        Me.Controls.Add(Me.HistoryText)
        Me.Controls.Add(Me.fmComPort)
        Me.Controls.Add(Me.fmUpdate)
        Me.Name = "History"
        Me.ShowInTaskbar = False
    End Sub

    Public Sub Beschriftung()
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))
        Me.Text = rm.GetString("lbHistory")
        fmUpdate.Text = rm.GetString("lbUpdate")
    End Sub

    Public Sub HistoryUpdate()
        Dim rm As New Resources.ResourceManager(GetType(Dictionary))
        Dim i, Wert, Zeit As Integer
        HistoryText.Text = ""
        If Main.ComPortOpen(fmComPort.Text, ShortId, LongId) = IRDAOK Then
            ' IIf gives 9 or 99 as the last index, so ten or a hundred entries are requested, and
            ' the loop stops at the first read that fails.
            For i = 0 To IIf(HistoryFull, 99, 9)
                If Main.IRDAReadHistory(i, Wert, Zeit) <> IRDAOK Then Exit For
                ' Entries are numbered from 1 with two digits: index 0 prints as 01 and index 99
                ' as 100, since Format only pads and never cuts.
                HistoryText.AppendText(Format(i + 1, "00") & ": " & rm.GetString("lbHistoryValue") & " " & Wert & ", " & rm.GetString("lbHistoryTime") & " " & Zeit & vbCrLf)
            Next
        End If
        ' i is 0 both when the port cannot be opened, because the loop never runs, and when the
        ' first read fails; later failures only shorten the list.
        If i = 0 Then
            Dim fmFehler As New ErrorBox
            fmFehler.Show()
        End If
        ' The port is closed on every path, also after a failed open.
        Main.IRDAComPortClose()
    End Sub

    Private Sub fmUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmUpdate.Click
        HistoryUpdate()
    End Sub

End Class
