''' <summary>
''' Checks that the Smart form is an MDI child of Main with 21 tab pages. It also checks that column
''' 1 of pL survives a trip into the form and back.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub ParameterformHaeltSeitenUndEineSpalteBleibtUnveraendert()
        Dim m As Main = Hauptfenster()
        Dim smart As Smart = Feld(m, "fmSmart")
        Assert.Same(m, smart.MdiParent)
        Assert.Equal(21, smart.Panel.TabPages.Count)
        Dim Werte() As Integer = Ersatzparameter()
        Assert.Equal(0, Werte(297))
        For n As Integer = 0 To 300
            m.pL(n, 1) = Werte(n)
        Next
        Aufruf(m, "ParameterToForm", 1)
        For n As Integer = 0 To 300
            ' Overwriting with -1 proves that FormToParameter refilled every slot, rather than
            ' values simply being left over.
            m.pL(n, 1) = -1
        Next
        Aufruf(m, "FormToParameter", 1)
        For n As Integer = 0 To 300
            Assert.True(Werte(n) = m.pL(n, 1), "Parameter " & n & ": " & Werte(n) & " <> " & m.pL(n, 1))
        Next
    End Sub

End Class
