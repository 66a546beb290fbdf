' Statusfenster: der Code gibt ihm keinen Inhalt außer seiner Position (xStatus/yStatus in smart.ini).
Public Class Status
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        Me.ClientSize = New System.Drawing.Size(200, 60)
        Me.ControlBox = False
        Me.Name = "Status"
        Me.ShowInTaskbar = False
        Me.Text = "Status"
    End Sub

End Class
