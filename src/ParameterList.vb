' Liste aller Parameter des Satzes im Formular (Spalte 4 von Main.pL): Nummer und Wert.
Public Class ParameterList
    Inherits System.Windows.Forms.Form

    Friend WithEvents ParameterText As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        Me.ParameterText = New System.Windows.Forms.TextBox
        Me.ParameterText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ParameterText.Font = New System.Drawing.Font("Courier New", 9)
        Me.ParameterText.Multiline = True
        Me.ParameterText.ReadOnly = True
        Me.ParameterText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ClientSize = New System.Drawing.Size(240, 400)
        Me.Controls.Add(Me.ParameterText)
        Me.Name = "ParameterList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    End Sub

    ''' <summary>
    ''' Writes rows 0 to 300 of column 4 of pL, so pL needs at least 301 rows and 5 columns or the
    ''' indexing throws. Each row is the index padded to three digits, " : " and the value. For
    ''' example, i = 7 with pL(7, 4) = 250 gives "007 : 250".
    ''' </summary>
    Public Sub Liste(ByVal pL(,) As Integer)
        Dim i As Integer
        Dim Zeilen As New System.Text.StringBuilder
        ' The caption is read again on every call, so it follows the current UI language.
        Me.Text = New Resources.ResourceManager(GetType(Dictionary)).GetString("lbParameterlist")
        For i = 0 To 300
            Zeilen.AppendLine(Format(i, "000") & " : " & pL(i, 4))
        Next
        ' The new text replaces the old one, so a second call shows only the new column.
        ParameterText.Text = Zeilen.ToString()
    End Sub

End Class
