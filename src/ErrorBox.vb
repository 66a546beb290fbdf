' Meldung, dass der Antrieb nicht antwortet (Info.Infoupdate zeigt sie nicht modal).
Public Class ErrorBox
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbError As System.Windows.Forms.Label
    Friend WithEvents fmOK As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        ' Label text and window title are looked up by key in the Dictionary resources for the
        ' current UI culture, so both follow the user's language while the OK caption stays fixed.
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        Me.lbError = New System.Windows.Forms.Label
        Me.fmOK = New System.Windows.Forms.Button
        Me.lbError.Location = New System.Drawing.Point(12, 12)
        Me.lbError.Size = New System.Drawing.Size(260, 40)
        Me.lbError.Text = rm.GetString("NoCommunication")
        Me.fmOK.Location = New System.Drawing.Point(102, 60)
        Me.fmOK.Size = New System.Drawing.Size(80, 24)
        Me.fmOK.Text = "OK"
        Me.ClientSize = New System.Drawing.Size(284, 96)
        Me.Controls.Add(Me.lbError)
        Me.Controls.Add(Me.fmOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = rm.GetString("lbInfo")
    End Sub

    Private Sub fmOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmOK.Click
        ' History shows this box with Show, not ShowDialog, so closing it disposes the form and
        ' each failed read builds a new one.
        Me.Close()
    End Sub

End Class
