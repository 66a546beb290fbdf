<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents fmUpdate As System.Windows.Forms.Button
    Friend WithEvents fmComPort As System.Windows.Forms.TextBox
    Friend WithEvents InfoText As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fmUpdate = New System.Windows.Forms.Button
        Me.fmComPort = New System.Windows.Forms.TextBox
        Me.InfoText = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'fmUpdate
        '
        Me.fmUpdate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.fmUpdate.Location = New System.Drawing.Point(72, 152)
        Me.fmUpdate.Name = "fmUpdate"
        Me.fmUpdate.Size = New System.Drawing.Size(88, 24)
        Me.fmUpdate.TabIndex = 2
        Me.fmUpdate.Text = "Button1"
        '
        'fmComPort
        '
        Me.fmComPort.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.fmComPort.Location = New System.Drawing.Point(20, 152)
        Me.fmComPort.Name = "fmComPort"
        Me.fmComPort.Size = New System.Drawing.Size(40, 20)
        Me.fmComPort.TabIndex = 4
        Me.fmComPort.Text = "TextBox1"
        Me.fmComPort.Visible = False
        '
        'InfoText
        '
        Me.InfoText.AcceptsReturn = True
        Me.InfoText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoText.Location = New System.Drawing.Point(8, 8)
        Me.InfoText.Multiline = True
        Me.InfoText.Name = "InfoText"
        Me.InfoText.ReadOnly = True
        Me.InfoText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.InfoText.Size = New System.Drawing.Size(232, 136)
        Me.InfoText.TabIndex = 5
        Me.InfoText.Text = ""
        '
        'Info
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(248, 179)
        Me.ControlBox = False
        Me.Controls.Add(Me.InfoText)
        Me.Controls.Add(Me.fmComPort)
        Me.Controls.Add(Me.fmUpdate)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Info"
        Me.ShowInTaskbar = False
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub

End Class
