' Partial Windows Forms class whose constructor sets up its controls through InitializeComponent,
' and whose Dispose frees the components container only when disposing is true and the container
' exists, then runs the base form's cleanup.
Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form


    Dim TimerType As Integer = 1
    Dim TimerCount As Integer = 0
    Dim pL = New Integer(300) {}
    Dim SmartCodeUpdate As Integer = 0
    Dim PP(50, 50, 50, 2) As Integer
    Dim PN(50, 50) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Form Control"
#End Region

End Class
