' Reads a parameter and value table from a text file into the VerID, VerBez, VerType and VerStd
' arrays and the VerValID and VerValBez tables, and converts firmware numbers between a long and a
' dotted string. It also writes a value into a CheckBox, NumericUpDown, ComboBox or TextBox. The
' Parameter class holds the Name/Value items used when a ComboBox is rebuilt to show a value it
' did not list.
Imports System.IO

Imports System.Math

Partial Public Class Main
    Inherits Form

    Public Sub SetVer()
        Dim VerStreamReader As StreamReader
        Dim Ver As String
        Dim i, j As Integer

        ' Zeroes VerID slots 0 through 100 inclusive, so slots the file does not fill read as 0.
        i = 0
        Do


            VerID(i) = 0
            i += 1

        Loop While (i <= 100)

        VerStreamReader = Nothing
        Try

            VerStreamReader = File.OpenText("\\fileserver.example\IRDA\SMARTCON_Ver\Ver.dat")
            Ver = VerStreamReader.ReadLine()
            ' i counts P lines, and the first one lands in slot 1. j indexes that parameter's
            ' values starting at 1.
            i = 0
            j = 1

            While (Not Ver Is Nothing)
                If Strings.Left(Ver, 1) = "P" Then 'Parameter
                    i = i + 1
                    ' Fields are fixed character positions. The ID is columns 2 to 6, the name
                    ' runs from column 8 and stops 15 characters short of the line length (a
                    ' 30-character line gives a 15-character name), the type is the 7th character
                    ' from the end, and VerStd is the last 5 characters.
                    VerID(i) = Val(Mid(Ver, 2, 5))
                    VerBez(i) = Mid(Ver, 8, Len(Ver) - 15)
                    VerType(i) = Val(Strings.Left(Strings.Right(Ver, 7), 1))
                    VerStd(i) = Val(Strings.Right(Ver, 5))
                    j = 1
                End If
                If Strings.Left(Ver, 1) = "W" Then 'Werte
                    ' W lines attach to the latest P line. A W line before any P line goes to row
                    ' 0.
                    VerValID(i, j) = Val(Mid(Ver, 8, 5))
                    VerValBez(i, j) = Mid(Ver, 14, Len(Ver))
                    j = j + 1
                End If

                Ver = VerStreamReader.ReadLine()

            End While
        Catch e As Exception
            ' On any error, slots 0 and 1 are zeroed, but rows parsed before the error remain.
            VerID(0) = 0
            VerID(1) = 0
        Finally
            ' The reader stays Nothing if OpenText threw, so only an opened reader is closed.
            If (Not (VerStreamReader Is Nothing)) Then
                VerStreamReader.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Puts a dot before the last three digits, so 12345 becomes "12.345". Values of three digits
    ''' or fewer, such as 45, stay "45".
    ''' </summary>
    Public Function FirmwareToString(ByVal Firmware As Long) As String
        Dim txtString As String = Format(Firmware, "0")
        If (Len(txtString) <= 3) Then
            FirmwareToString = txtString
        Else
            FirmwareToString = Mid(txtString, 1, Len(txtString) - 3) & "." & Mid(txtString, Len(txtString) - 2, 3)
        End If
    End Function

    ''' <summary>
    ''' "12345" returns 12345, and "12.345" is multiplied by 1000 to give 12345. Non-numeric text
    ''' keeps only its digit characters, so "V1.2a" gives 12. Empty text gives 0.
    ''' </summary>
    Public Function FirmwareToInteger(ByVal FirmwareString As String) As Long
        Dim IntString As String
        IntString = ""
        If FirmwareString <> "" Then
            If IsNumeric(FirmwareString) Then
                If Val(FirmwareString) = Int(Val(FirmwareString)) Then
                    FirmwareToInteger = Val(FirmwareString)
                Else
                    FirmwareToInteger = Val(FirmwareString) * 1000
                End If
            Else
                Dim I As Integer
                For I = 1 To Len(FirmwareString)
                    If IsNumeric(Mid(FirmwareString, I, 1)) Then
                        IntString = IntString & Mid(FirmwareString, I, 1)
                    End If
                Next I
                FirmwareToInteger = Val(IntString)
            End If
        Else
            FirmwareToInteger = 0
        End If
    End Function


    Public Function SetParameterToForm(ByVal Feld As Control, ByRef SetToValue As Object)

        Dim CmbBox As ComboBox

        Dim itemList As New ArrayList

        ' The first matching Case wins, and other control types are left unchanged. The function
        ' always returns 0.
        Select Case True
            '*** CheckBox *************
            Case TypeOf Feld Is CheckBox
                CType(Feld, CheckBox).Checked = SetToValue
            Case TypeOf Feld Is NumericUpDown
                With CType(Feld, NumericUpDown)
                    ' Widens the range first, because assigning Value outside Minimum to Maximum
                    ' raises an error.
                    If .Maximum < SetToValue Then .Maximum = SetToValue
                    If .Minimum > SetToValue Then .Minimum = SetToValue
                    .Value = SetToValue
                End With
                '*** ComboBox ********
            Case TypeOf Feld Is ComboBox
                CmbBox = Feld
                CmbBox.SelectedValue = Int(SetToValue)
                Dim index As Integer
                ' The comparison is unequal when no item has the truncated value or the value had
                ' a fraction. The list is then rebuilt from copies of the existing Parameter items
                ' plus a "???" item holding the value, and the selection is set again.
                If CmbBox.SelectedValue <> SetToValue Then
                    Dim CurrentItem As Parameter
                    CurrentItem = CmbBox.SelectedItem
                    For index = 0 To CmbBox.Items.Count - 1
                        CurrentItem = CmbBox.Items(index)
                        itemList.Add(New Parameter(CurrentItem.Name, CurrentItem.Value))
                    Next index
                    itemList.Add(New Parameter("???", SetToValue))
                    CmbBox.DataSource = itemList
                    CmbBox.DisplayMember = "Name"
                    CmbBox.ValueMember = "Value"
                    CmbBox.SelectedValue = Int(SetToValue)
                End If
            Case TypeOf Feld Is TextBox
                CType(Feld, TextBox).Text = SetToValue
        End Select

        Return 0
    End Function
End Class

''' <summary>
''' An immutable name and integer pair, bound to the ComboBox through DisplayMember "Name" and
''' ValueMember "Value".
''' </summary>
Public Class Parameter
    Private myName As String
    Private myValue As Integer


    Public Sub New(ByVal strName As String, ByVal Value As Integer)
        myName = strName
        myValue = Value
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return myName
        End Get
    End Property

    Public ReadOnly Property Value() As Integer
        Get
            Return myValue
        End Get
    End Property

End Class
