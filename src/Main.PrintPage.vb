Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Resources
Imports System.Security.Permissions
Partial Public Class Main
    Inherits System.Windows.Forms.Form
#Region "Print Parameterlist"

    ''' <summary>
    ''' Draws the whole page in one pass and never sets e.HasMorePages, which keeps its default of
    ''' False, so printing ends after this page. Text is never measured. Each label and value starts
    ''' at a fixed X coordinate: section headers at the column anchor, labels 20 units further right
    ''' and values 170 units further right. That gives a fixed 150-unit gap between the start of a
    ''' label and the start of its value, whatever length the translated label has.
    ''' </summary>
    Public Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Labels are looked up in the resources tied to the Dictionary type. GetString resolves
        ' each key for the current UI culture, so the printed text follows the UI language at the
        ' moment the page is rendered. A key that is absent from an existing resource set returns
        ' Nothing rather than raising an exception.
        Dim myResourceProgram As ResourceManager = New ResourceManager(GetType(Dictionary))
        Dim myPen As Pen
        Dim myBrush As SolidBrush
        Dim myFont As Font
        Dim myFontHead As Font
        Dim myStringFormat As StringFormat
        Dim mySizeLine As Single
        ' Row counter for the current column. Every text Y coordinate is myStartPositionTopHead +
        ' mySrcIndex * mySizeLine, so adding or removing a single increment anywhere shifts every
        ' row below it in that column.
        Dim mySrcIndex As Short
        Dim myStartPositionLeft As Single
        Dim myStartPositionValueLeft As Single
        Dim myStartPositionMiddle As Single
        Dim myStartPositionValueRight As Single
        Dim myStartPositionTop As Single
        Dim myStartPositionTopHead As Single
        Dim myEndPositionBottom As Single
        ' All drawing shares one failure path. Any exception stops drawing at that point, shows a
        ' message box and returns normally, so the page still prints with the rows already drawn.
        ' One example is a conversion failing inside Format or Choose.
        Try
            ' Font sizes are given in points. With the printer's default page unit of hundredths
            ' of an inch, an 8-point line is about 11 units tall, just under the 12-unit row pitch
            ' set below. A larger body font would need a larger mySizeLine to keep rows from
            ' overlapping.
            myFont = New Font("Arial", 8)
            myFontHead = New Font("Arial", 20)
            myBrush = New SolidBrush(Color.Black)
            ' The 2-unit pen is used for three lines: the header frame, the divider inside the
            ' header and the vertical divider between the two body columns.
            myPen = New Pen(Color.Black, 2)
            ' X anchors for the left column, measured from PageBounds rather than MarginBounds, so
            ' the document's margin settings do not move anything. Example: with PageBounds.Left =
            ' 0, section headers start at 50, labels at 70 and values at 220.
            myStartPositionLeft = e.PageBounds.Left + 50
            myStartPositionValueLeft = e.PageBounds.Left + 70
            myStartPositionValueRight = e.PageBounds.Left + 220
            ' The header box starts 40 units below the page top and is 30 units tall, so it ends
            ' at 70. Body rows start at 100, leaving a 30-unit gap under the box before row 0.
            myStartPositionTop = e.PageBounds.Top + 40
            myStartPositionTopHead = e.PageBounds.Top + 100
            ' Horizontal middle of the page, floored by Int. Example: bounds from 0 to 827 give
            ' Int(413.5) = 413. That value is the X of the column divider and the base for the
            ' right column's anchors, 463, 483 and 633.
            myStartPositionMiddle = Int((e.PageBounds.Left + e.PageBounds.Right) / 2)
            ' Only the vertical divider uses this limit. Text rows are placed by the counter alone
            ' and are never compared against it.
            myEndPositionBottom = e.PageBounds.Bottom - 100
            ' Row pitch shared by both body columns and by the second row of the header.
            mySizeLine = 12
            ' A default StringFormat keeps near alignment both ways, so each X,Y passed to
            ' DrawString is the top-left corner of the text.
            myStringFormat = New StringFormat

            ' The title is drawn in the 20-point font, 200 units right of the left anchor and at
            ' the box top. A 20-point line is about 28 units tall, so it nearly fills the 30-unit
            ' box.
            e.Graphics.DrawString(myResourceProgram.GetString("lbParameterlist"), myFontHead, myBrush, myStartPositionLeft + 200, myStartPositionTop, myStringFormat)
            ' Right part of the header, past the divider at anchor + 450. Labels go at anchor +
            ' 480 and values at anchor + 630. The first pair sits on the box's top edge and the
            ' second pair one mySizeLine lower.
            e.Graphics.DrawString(myResourceProgram.GetString("lbFabNr"), myFont, myBrush, myStartPositionLeft + 480, myStartPositionTop, myStringFormat)
            ' Two numbers joined by a space, the higher index first: pL(21, 1), then pL(20, 1).
            ' The "0000" pattern pads each to at least four digits, so 7 and 1234 print as "0007
            ' 1234", and a five-digit value prints in full. The optional system block in the right
            ' column prints the same pair with five-digit padding.
            e.Graphics.DrawString(Format(pL(21, 1), "0000") & " " & Format(pL(20, 1), "0000"), myFont, myBrush, myStartPositionLeft + 630, myStartPositionTop, myStringFormat)

            e.Graphics.DrawString(myResourceProgram.GetString("lbElFabNr"), myFont, myBrush, myStartPositionLeft + 480, myStartPositionTop + mySizeLine, myStringFormat)
            ' Same layout one row lower, for pL(28, 1) then pL(27, 1), again padded to four
            ' digits. For example, 12 and 345 print as "0012 0345".
            e.Graphics.DrawString(Format(pL(28, 1), "0000") & " " & Format(pL(27, 1), "0000"), myFont, myBrush, myStartPositionLeft + 630, myStartPositionTop + mySizeLine, myStringFormat)

            ' Header frame from the left anchor to 50 units short of the page's right edge.
            ' Example: PageBounds from 0 to 850 give a box from X 50 to 800 (width 750) and from Y
            ' 40 to 70.
            e.Graphics.DrawRectangle(myPen, myStartPositionLeft, myStartPositionTop, e.PageBounds.Right - 50 - myStartPositionLeft, 30)
            ' Vertical separator inside the header box at anchor + 450 (500 on a page starting at
            ' 0). The title sits to its left and the two number pairs to its right.
            e.Graphics.DrawLine(myPen, myStartPositionLeft + 450, myStartPositionTop, myStartPositionLeft + 450, myStartPositionTop + 30)
            ' Print date from the local clock at render time: two-digit day, two-digit month and
            ' four-digit year, separated by dots. It is placed at anchor + 330, 50 units above the
            ' page bottom. Because the pattern is fixed, the order does not follow the current
            ' culture.
            e.Graphics.DrawString(Format(Now, "dd.MM.yyyy"), myFont, myBrush, myStartPositionLeft + 330, e.PageBounds.Bottom - 50, myStringFormat)
            '1. Column
            mySrcIndex = 0 'index for Zeile
            ' First left-column section header at row 0, exactly at myStartPositionTopHead.
            ' Headers use the column anchor; their entries are indented 20 units to the value-left
            ' anchor.
            e.Graphics.DrawString(myResourceProgram.GetString("lbEndLimit"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            ' Each increment moves to the next row. The label and value of one setting share a row
            ' and are drawn before the next increment.
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbDichtAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Choose is 1-based, hence the + 1: a raw 0 picks lbFalse and 1 picks lbTrue. Any
            ' other value is outside Choose's range, so Choose returns Nothing and the row gets no
            ' value text.
            e.Graphics.DrawString(Choose(pL(13, 1) + 1, myResourceProgram.GetString("lbFalse"), myResourceProgram.GetString("lbTrue")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbDichtZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Same two-way mapping for pL(12, 1). The row order here puts pL(13, 1) before pL(12,
            ' 1).
            e.Graphics.DrawString(Choose(pL(12, 1) + 1, myResourceProgram.GetString("lbFalse"), myResourceProgram.GetString("lbTrue")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbBoolLiArm"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Two-way mapping onto BoolLiArm0 and BoolLiArm1 instead of the shared true/false
            ' strings. Raw 1 prints the BoolLiArm1 text.
            e.Graphics.DrawString(Choose(pL(14, 1) + 1, myResourceProgram.GetString("BoolLiArm0"), myResourceProgram.GetString("BoolLiArm1")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPotiSinn"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Shown as a plain whole number with pattern "0" and no unit, e.g. 1 prints "1". The
            ' same value is printed again in the right column's first system block when that block
            ' is visible.
            e.Graphics.DrawString(Format(pL(11, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Two increments in a row: the first finishes the current row and the second leaves a
            ' blank row before the next section header. This double step separates each
            ' left-column section.
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 6, so its Y is myStartPositionTopHead + 72 (172 on a page whose top is
            ' 0).
            e.Graphics.DrawString(myResourceProgram.GetString("lbTorque"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbMaxMAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Each torque value is divided by the factor that A_Faktor_Abschaltmoment gives for
            ' pL(297, 1) and shown with two decimals, followed by the text that
            ' A_EH_Abschaltmoment gives for the same argument. Example: a raw 450 with a factor of
            ' 10 prints "45.00" plus that text. Visual Basic's / yields a floating result, so a
            ' remainder stays as a fraction instead of being cut off.
            e.Graphics.DrawString(Format(pL(2, 1) / A_Faktor_Abschaltmoment(pL(297, 1)), "0.00") & " " & A_EH_Abschaltmoment(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbMaxMZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Same scaling and suffix for pL(3, 1). The factor and suffix for all three torque
            ' rows depend only on pL(297, 1), so that one value changes the scale of the whole
            ' group.
            e.Graphics.DrawString(Format(pL(3, 1) / A_Faktor_Abschaltmoment(pL(297, 1)), "0.00") & " " & A_EH_Abschaltmoment(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbLimitM"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Third torque row, pL(15, 1), scaled and suffixed exactly like the two above.
            e.Graphics.DrawString(Format(pL(15, 1) / A_Faktor_Abschaltmoment(pL(297, 1)), "0.00") & " " & A_EH_Abschaltmoment(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbBoolNSH"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Two-way mapping: raw 0 prints the Aus string and 1 prints the Ein string.
            e.Graphics.DrawString(Choose(pL(34, 1) + 1, myResourceProgram.GetString("Aus"), myResourceProgram.GetString("Ein")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 12 (Y = myStartPositionTopHead + 144), after the four torque rows and
            ' their spacer.
            e.Graphics.DrawString(myResourceProgram.GetString("lbSpeed"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfAufOrt"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Speed rows use A_Faktor_Drehzahl and A_EH_Drehzahl with pL(297, 1), in the same way
            ' as the torque rows. This row and the next five read pL(4, 1) to pL(9, 1) in order.
            ' With a factor of 2, a raw 65 prints "32.50" followed by the suffix.
            e.Graphics.DrawString(Format(pL(4, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfZuOrt"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(5, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfAufFern"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(6, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfZuFern"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(7, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfAufNot"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(8, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfZuNot"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(9, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfDicht"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' pL(10, 1), the seventh consecutive value in this section, scaled by the same speed
            ' factor.
            e.Graphics.DrawString(Format(pL(10, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbfMin"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' The last speed row reads pL(31, 1) rather than continuing the run from pL(4, 1).
            ' pL(11, 1) is printed elsewhere as a plain number without this scaling.
            e.Graphics.DrawString(Format(pL(31, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 22, after the eight speed rows and a spacer.
            e.Graphics.DrawString(myResourceProgram.GetString("lbRamp"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRampOrt"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Ramp rows follow the torque/speed pattern with A_Faktor_Rampe and A_EH_Rampe. They
            ' cover pL(24, 1), pL(25, 1) and pL(26, 1), each divided by the factor for pL(297, 1)
            ' and shown with two decimals.
            e.Graphics.DrawString(Format(pL(24, 1) / A_Faktor_Rampe(pL(297, 1)), "0.00") & " " & A_EH_Rampe(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRampFern"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(25, 1) / A_Faktor_Rampe(pL(297, 1)), "0.00") & " " & A_EH_Rampe(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRampNot"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(26, 1) / A_Faktor_Rampe(pL(297, 1)), "0.00") & " " & A_EH_Rampe(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 27.
            e.Graphics.DrawString(myResourceProgram.GetString("lbPassword"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lblPasswort"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' ConvPasswordParamToForm turns pL(18, 1) into display text. When the raw value is
            ' exactly 0, the text is followed by " (", the lbnoPassword string and ")". IIf
            ' evaluates both branches before choosing, so the lbnoPassword lookup runs even when
            ' the suffix is left out.
            e.Graphics.DrawString((ConvPasswordParamToForm(pL(18, 1)) + IIf(pL(18, 1) = 0, " (" & myResourceProgram.GetString("lbnoPassword") & ")", "")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbsPasswort"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Same construction for pL(17, 1). A raw 0 prints what ConvPasswordParamToForm returns
            ' for 0, then the bracketed lbnoPassword text; any other raw value prints the
            ' converted text alone.
            e.Graphics.DrawString((ConvPasswordParamToForm(pL(17, 1)) + IIf(pL(17, 1) = 0, " (" & myResourceProgram.GetString("lbnoPassword") & ")", "")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 31.
            e.Graphics.DrawString(myResourceProgram.GetString("lbPosition"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPosZwi1"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Position values are divided by 10 and shown with one decimal and a percent sign. A
            ' raw 455 prints "45.5 %" and 1000 prints "100.0 %". The same scaling is used for the
            ' next four rows.
            e.Graphics.DrawString(Format(pL(150, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPosZwi2"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(151, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPosZwi3"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(152, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPosZwi4"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(153, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRGPosNot1"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' pL(275, 1) is printed here and again in the right column under lbSRGPosNot3, with
            ' the same formatting. The two rows are separate calls, so a formatting change must be
            ' made in both places.
            e.Graphics.DrawString(Format(pL(275, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 38.
            e.Graphics.DrawString(myResourceProgram.GetString("lbBinaryInput"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFernInput1"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Picks one of 21 strings, FernInput0 to FernInput20, so raw values 0 to 20 print
            ' text; anything else gives Nothing from Choose and prints nothing. All 21 GetString
            ' calls run before Choose picks one, because the arguments of an ordinary call are
            ' evaluated first.
            e.Graphics.DrawString(Choose(pL(37, 1) + 1, myResourceProgram.GetString("FernInput0"), myResourceProgram.GetString("FernInput1"), myResourceProgram.GetString("FernInput2"), myResourceProgram.GetString("FernInput3"), myResourceProgram.GetString("FernInput4"), myResourceProgram.GetString("FernInput5"), myResourceProgram.GetString("FernInput6"), myResourceProgram.GetString("FernInput7"), myResourceProgram.GetString("FernInput8"), myResourceProgram.GetString("FernInput9"), myResourceProgram.GetString("FernInput10"), myResourceProgram.GetString("FernInput11"), myResourceProgram.GetString("FernInput12"), myResourceProgram.GetString("FernInput13"), myResourceProgram.GetString("FernInput14"), myResourceProgram.GetString("FernInput15"), myResourceProgram.GetString("FernInput16"), myResourceProgram.GetString("FernInput17"), myResourceProgram.GetString("FernInput18"), myResourceProgram.GetString("FernInput19"), myResourceProgram.GetString("FernInput20")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFernInput2"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' This row and the three after it use the same 21-string table for pL(38, 1), pL(41,
            ' 1), pL(42, 1) and pL(46, 1). Those values are not consecutive, so the rows do not
            ' follow a simple index pattern.
            e.Graphics.DrawString(Choose(pL(38, 1) + 1, myResourceProgram.GetString("FernInput0"), myResourceProgram.GetString("FernInput1"), myResourceProgram.GetString("FernInput2"), myResourceProgram.GetString("FernInput3"), myResourceProgram.GetString("FernInput4"), myResourceProgram.GetString("FernInput5"), myResourceProgram.GetString("FernInput6"), myResourceProgram.GetString("FernInput7"), myResourceProgram.GetString("FernInput8"), myResourceProgram.GetString("FernInput9"), myResourceProgram.GetString("FernInput10"), myResourceProgram.GetString("FernInput11"), myResourceProgram.GetString("FernInput12"), myResourceProgram.GetString("FernInput13"), myResourceProgram.GetString("FernInput14"), myResourceProgram.GetString("FernInput15"), myResourceProgram.GetString("FernInput16"), myResourceProgram.GetString("FernInput17"), myResourceProgram.GetString("FernInput18"), myResourceProgram.GetString("FernInput19"), myResourceProgram.GetString("FernInput20")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFernInput3"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(41, 1) + 1, myResourceProgram.GetString("FernInput0"), myResourceProgram.GetString("FernInput1"), myResourceProgram.GetString("FernInput2"), myResourceProgram.GetString("FernInput3"), myResourceProgram.GetString("FernInput4"), myResourceProgram.GetString("FernInput5"), myResourceProgram.GetString("FernInput6"), myResourceProgram.GetString("FernInput7"), myResourceProgram.GetString("FernInput8"), myResourceProgram.GetString("FernInput9"), myResourceProgram.GetString("FernInput10"), myResourceProgram.GetString("FernInput11"), myResourceProgram.GetString("FernInput12"), myResourceProgram.GetString("FernInput13"), myResourceProgram.GetString("FernInput14"), myResourceProgram.GetString("FernInput15"), myResourceProgram.GetString("FernInput16"), myResourceProgram.GetString("FernInput17"), myResourceProgram.GetString("FernInput18"), myResourceProgram.GetString("FernInput19"), myResourceProgram.GetString("FernInput20")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFernInput4"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(42, 1) + 1, myResourceProgram.GetString("FernInput0"), myResourceProgram.GetString("FernInput1"), myResourceProgram.GetString("FernInput2"), myResourceProgram.GetString("FernInput3"), myResourceProgram.GetString("FernInput4"), myResourceProgram.GetString("FernInput5"), myResourceProgram.GetString("FernInput6"), myResourceProgram.GetString("FernInput7"), myResourceProgram.GetString("FernInput8"), myResourceProgram.GetString("FernInput9"), myResourceProgram.GetString("FernInput10"), myResourceProgram.GetString("FernInput11"), myResourceProgram.GetString("FernInput12"), myResourceProgram.GetString("FernInput13"), myResourceProgram.GetString("FernInput14"), myResourceProgram.GetString("FernInput15"), myResourceProgram.GetString("FernInput16"), myResourceProgram.GetString("FernInput17"), myResourceProgram.GetString("FernInput18"), myResourceProgram.GetString("FernInput19"), myResourceProgram.GetString("FernInput20")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFernInput5"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(46, 1) + 1, myResourceProgram.GetString("FernInput0"), myResourceProgram.GetString("FernInput1"), myResourceProgram.GetString("FernInput2"), myResourceProgram.GetString("FernInput3"), myResourceProgram.GetString("FernInput4"), myResourceProgram.GetString("FernInput5"), myResourceProgram.GetString("FernInput6"), myResourceProgram.GetString("FernInput7"), myResourceProgram.GetString("FernInput8"), myResourceProgram.GetString("FernInput9"), myResourceProgram.GetString("FernInput10"), myResourceProgram.GetString("FernInput11"), myResourceProgram.GetString("FernInput12"), myResourceProgram.GetString("FernInput13"), myResourceProgram.GetString("FernInput14"), myResourceProgram.GetString("FernInput15"), myResourceProgram.GetString("FernInput16"), myResourceProgram.GetString("FernInput17"), myResourceProgram.GetString("FernInput18"), myResourceProgram.GetString("FernInput19"), myResourceProgram.GetString("FernInput20")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 45.
            e.Graphics.DrawString(myResourceProgram.GetString("lbBinaryOutput"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel10MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Each output row combines two lookups. pL(50, 1) picks one of 37 strings, FernOutput0
            ' to FernOutput36, and pL(70, 1) picks one of four FernOutputMask strings shown in
            ' brackets. Because + binds tighter than &, the pieces group as (first + " (") &
            ' (second + ")"). Example: 3 and 1 print the FernOutput3 text, " (", the
            ' FernOutputMask1 text and ")".
            e.Graphics.DrawString(Choose(pL(50, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(70, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel11MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' The eight output rows pair pL(n, 1) with pL(n + 20, 1), from 50/70 through 57/77. A
            ' new row added here must keep that pairing to match its neighbours.
            e.Graphics.DrawString(Choose(pL(51, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(71, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel12MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(52, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(72, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel13MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(53, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(73, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel14MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(54, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(74, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel15MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(55, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(75, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel16MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(56, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(76, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbRel17MaskSelect"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(57, 1) + 1, myResourceProgram.GetString("FernOutput0"), myResourceProgram.GetString("FernOutput1"), myResourceProgram.GetString("FernOutput2"), myResourceProgram.GetString("FernOutput3"), myResourceProgram.GetString("FernOutput4"), myResourceProgram.GetString("FernOutput5"), myResourceProgram.GetString("FernOutput6"), myResourceProgram.GetString("FernOutput7"), myResourceProgram.GetString("FernOutput8"), myResourceProgram.GetString("FernOutput9"), myResourceProgram.GetString("FernOutput10"), myResourceProgram.GetString("FernOutput11"), myResourceProgram.GetString("FernOutput12"), myResourceProgram.GetString("FernOutput13"), myResourceProgram.GetString("FernOutput14"), myResourceProgram.GetString("FernOutput15"), myResourceProgram.GetString("FernOutput16"), myResourceProgram.GetString("FernOutput17"), myResourceProgram.GetString("FernOutput18"), myResourceProgram.GetString("FernOutput19"), myResourceProgram.GetString("FernOutput20"), myResourceProgram.GetString("FernOutput21"), myResourceProgram.GetString("FernOutput22"), myResourceProgram.GetString("FernOutput23"), myResourceProgram.GetString("FernOutput24"), myResourceProgram.GetString("FernOutput25"), myResourceProgram.GetString("FernOutput26"), myResourceProgram.GetString("FernOutput27"), myResourceProgram.GetString("FernOutput28"), myResourceProgram.GetString("FernOutput29"), myResourceProgram.GetString("FernOutput30"), myResourceProgram.GetString("FernOutput31"), myResourceProgram.GetString("FernOutput32"), myResourceProgram.GetString("FernOutput33"), myResourceProgram.GetString("FernOutput34"), myResourceProgram.GetString("FernOutput35"), myResourceProgram.GetString("FernOutput36")) + " (" & Choose(pL(77, 1) + 1, myResourceProgram.GetString("FernOutputMask0"), myResourceProgram.GetString("FernOutputMask1"), myResourceProgram.GetString("FernOutputMask2"), myResourceProgram.GetString("FernOutputMask3")) + ")", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 55.
            e.Graphics.DrawString(myResourceProgram.GetString("lbPositionSignal"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFunction"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Two-way mapping: raw 0 prints lbinaktiv and 1 prints lbaktiviert. The same strings
            ' are reused for the positioner function in the right column.
            e.Graphics.DrawString(Choose(pL(162, 1) + 1, myResourceProgram.GetString("lbinaktiv"), myResourceProgram.GetString("lbaktiviert")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbOut20mAAnf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 100 and shown with two decimals and "mA". A raw 400 prints "4.00 mA" and
            ' 2000 prints "20.00 mA". The next row uses the same scaling for pL(161, 1).
            e.Graphics.DrawString(Format(pL(160, 1) / 100, "0.00") & " mA", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbOut20mAEnd"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(161, 1) / 100, "0.00") & " mA", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbOut20mAKorr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Unlike the rows above, the value first passes through ConvParamToForm. Its result is
            ' then divided by 100 and shown with two decimals and a percent sign. The same
            ' expression appears again in the right column's first system block.
            e.Graphics.DrawString(Format(ConvParamToForm(pL(163, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 61, the last left-column section.
            e.Graphics.DrawString(myResourceProgram.GetString("lbStepMode"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktfunktion"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Five-way mapping: raw 0 to 4 pick Takten0 to Takten4. The right column reuses three
            ' of these strings for its two characteristic rows.
            e.Graphics.DrawString(Choose(pL(60, 1) + 1, myResourceProgram.GetString("Takten0"), myResourceProgram.GetString("Takten1"), myResourceProgram.GetString("Takten2"), myResourceProgram.GetString("Takten3"), myResourceProgram.GetString("Takten4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktBeginnAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Start and end points are divided by 10 and shown with one decimal, so a raw 250
            ' prints "25.0 %". The same scaling applies to the four percent rows in this section.
            e.Graphics.DrawString(Format(pL(61, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktEndeAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(62, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktLaufAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Run and pause times are printed as whole numbers followed by " s", with no scaling,
            ' so a raw 5 prints "5 s". By contrast, the timing rows in the right column divide by
            ' 10.
            e.Graphics.DrawString(Format(pL(63, 1), "0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktPauseAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(64, 1), "0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktBeginnZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(65, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktEndeZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(66, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktLaufZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(67, 1), "0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbTaktPauseZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(68, 1), "0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' The left column ends here at row 70, whose Y is myStartPositionTopHead + 840 (940 on
            ' a page whose top is 0), above the divider's end at Bottom - 100 on a page at least
            ' 1040 units tall.
            mySrcIndex = mySrcIndex + 1
            '3. Column

            mySrcIndex = 0
            ' Switching columns: the counter is reset and the three X anchors are rebased on the
            ' page middle. All row code below then draws in the right column with the same
            ' 50/70/220 offsets as the left. The left anchors are overwritten, so nothing after
            ' this point can reach the left column.
            myStartPositionLeft = myStartPositionMiddle + 50
            myStartPositionValueLeft = myStartPositionMiddle + 70
            myStartPositionValueRight = myStartPositionMiddle + 220
            ' Vertical column divider from myStartPositionTopHead down to 100 units above the page
            ' bottom. It starts level with row 0 of the left column.
            e.Graphics.DrawLine(myPen, myStartPositionMiddle, myStartPositionTopHead, myStartPositionMiddle, myEndPositionBottom)
            ' Incrementing before the first header leaves row 0 of this column empty, so the right
            ' column's sections start one row lower than the left column's.
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPositioner"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFunction"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Two-way mapping for pL(276, 1), using the same inactive/activated strings as the
            ' left column's position-signal function.
            e.Graphics.DrawString(Choose(pL(276, 1) + 1, myResourceProgram.GetString("lbinaktiv"), myResourceProgram.GetString("lbaktiviert")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRG20mAAnf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 100 with two decimals and "mA", as on the left. A raw 2000 prints "20.00
            ' mA". The next row scales pL(271, 1) the same way.
            e.Graphics.DrawString(Format(pL(270, 1) / 100, "0.00") & " mA", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRG20mAEnd"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(271, 1) / 100, "0.00") & " mA", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRGTot"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 10 with one decimal and a percent sign, so a raw 15 prints "1.5 %".
            e.Graphics.DrawString(Format(pL(272, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRGSteig"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Printed without scaling, as a whole number with a percent sign, so a raw 50 prints
            ' "50 %".
            e.Graphics.DrawString(Format(pL(273, 1), "0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbBoolSRGUeber"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Five-way mapping onto SollConfig0 to SollConfig4 for raw 0 to 4. The controller
            ' section below reuses the same table for pL(286, 1).
            e.Graphics.DrawString(Choose(pL(274, 1) + 1, myResourceProgram.GetString("SollConfig0"), myResourceProgram.GetString("SollConfig1"), myResourceProgram.GetString("SollConfig2"), myResourceProgram.GetString("SollConfig3"), myResourceProgram.GetString("SollConfig4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRGPosNot3"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Same expression as the left column's lbSRGPosNot1 row, so the identical value
            ' appears in both columns under different labels.
            e.Graphics.DrawString(Format(pL(275, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSRG20mAKorr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' ConvParamToForm result divided by 100, with two decimals and a percent sign. This
            ' expression appears again in the first system block.
            e.Graphics.DrawString(Format(ConvParamToForm(pL(277, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDMinImp1"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Timing values are divided by 10 with one decimal and " s", so a raw 15 prints "1.5
            ' s". pL(269, 1) and pL(278, 1) each appear twice in this column, here and in the
            ' controller section under lbPIDMinImp2 and lbPIDPer2.
            e.Graphics.DrawString(Format(pL(269, 1) / 10, "0.0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDPer1"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(278, 1) / 10, "0.0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            ' Only one increment comes before this header, so it follows the previous section's
            ' last row directly at row 12, with no blank row between them.
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDcontroller"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFunction"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Three-way mapping onto PIDConfig0 to PIDConfig2 for raw 0 to 2; other values give
            ' Nothing and no text.
            e.Graphics.DrawString(Choose(pL(287, 1) + 1, myResourceProgram.GetString("PIDConfig0"), myResourceProgram.GetString("PIDConfig1"), myResourceProgram.GetString("PIDConfig2")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("fmBoolPIDSollExt"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Two-way false/true mapping for pL(285, 1), the same pattern as the first left-column
            ' section.
            e.Graphics.DrawString(Choose(pL(285, 1) + 1, myResourceProgram.GetString("lbFalse"), myResourceProgram.GetString("lbTrue")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDSollFix"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 10 with one decimal and a percent sign, so a raw 500 prints "50.0 %".
            e.Graphics.DrawString(Format(pL(288, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPID20mAAnf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 100 with two decimals and "mA", like the other current ranges. The next
            ' row applies the same scaling to pL(281, 1).
            e.Graphics.DrawString(Format(pL(280, 1) / 100, "0.00") & " mA", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPID20mAEnd"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(281, 1) / 100, "0.00") & " mA", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDExtIstAnf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 10 with one decimal and a degree-Celsius suffix, so a raw 255 prints
            ' "25.5 °C". The next row formats pL(268, 1) the same way.
            e.Graphics.DrawString(Format(pL(267, 1) / 10, "0.0") & " °C", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDExtIstEnd"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(268, 1) / 10, "0.0") & " °C", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDP"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Only this one of the four controller gain rows passes through ConvParamToForm before
            ' being divided by 100. The following three divide the raw value by 10.
            e.Graphics.DrawString(Format(ConvParamToForm(pL(282, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDI"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Divided by 10 with one decimal and a percent sign, so a raw 125 prints "12.5 %". The
            ' next two rows use the same scaling.
            e.Graphics.DrawString(Format(pL(283, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDD"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(284, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDS"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(279, 1) / 10, "0.0") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDPer2"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(278, 1) / 10, "0.0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPIDMinImp2"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(269, 1) / 10, "0.0") & " s", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbBoolPIDUeber"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Five-way SollConfig mapping for pL(286, 1), the same table as the positioner row
            ' above.
            e.Graphics.DrawString(Choose(pL(286, 1) + 1, myResourceProgram.GetString("SollConfig0"), myResourceProgram.GetString("SollConfig1"), myResourceProgram.GetString("SollConfig2"), myResourceProgram.GetString("SollConfig3"), myResourceProgram.GetString("SollConfig4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbPID20mAKorr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' ConvParamToForm result divided by 100, like the other correction rows. It is printed
            ' again in the first system block.
            e.Graphics.DrawString(Format(ConvParamToForm(pL(289, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            ' Header at row 29 of this column.
            e.Graphics.DrawString(myResourceProgram.GetString("lbProfibus"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbFunction"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Four-way mapping onto ProfiConfig0 to ProfiConfig3 for raw 0 to 3.
            e.Graphics.DrawString(Choose(pL(140, 1) + 1, myResourceProgram.GetString("ProfiConfig0"), myResourceProgram.GetString("ProfiConfig1"), myResourceProgram.GetString("ProfiConfig2"), myResourceProgram.GetString("ProfiConfig3")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbProfibusAdr1"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Addresses are printed as plain whole numbers with no scaling. The next row does the
            ' same for pL(142, 1).
            e.Graphics.DrawString(Format(pL(141, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbProfibusAdr2"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(142, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbIdentification"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbKKS"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' The six values pL(90, 1) to pL(95, 1) each go through ConvKKSParamToForm. The
            ' results are joined in index order with no separator into one string.
            e.Graphics.DrawString((ConvKKSParamToForm(pL(90, 1)) & ConvKKSParamToForm(pL(91, 1)) & ConvKKSParamToForm(pL(92, 1)) & ConvKKSParamToForm(pL(93, 1)) & ConvKKSParamToForm(pL(94, 1)) & ConvKKSParamToForm(pL(95, 1))), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbCharacteristics"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbDrehmoKennAuf"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Three-way table built from Takten0, Takten1 and Takten4. A raw 2 therefore prints
            ' the Takten4 text, not Takten2, and values above 2 print nothing. The next row uses
            ' the same table for pL(169, 1).
            e.Graphics.DrawString(Choose(pL(168, 1) + 1, myResourceProgram.GetString("Takten0"), myResourceProgram.GetString("Takten1"), myResourceProgram.GetString("Takten4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbDrehmoKennZu"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Choose(pL(169, 1) + 1, myResourceProgram.GetString("Takten0"), myResourceProgram.GetString("Takten1"), myResourceProgram.GetString("Takten4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Without the optional blocks, the next row used is 41, where the miscellaneous header
            ' then lands.
            mySrcIndex = mySrcIndex + 1
            ' Optional block controlled by mySystemParameter1Visible. The increment inside the If
            ' supplies its own blank spacer, so when the flag is off no empty row is added and
            ' later sections move up. The same flag also controls the lbSystemParameter3 block
            ' further down.
            If mySystemParameter1Visible Then
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbSystemParameter1"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbDrehmoKalibLinks"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Calibration values are divided by 100 and shown with two decimals and no unit,
                ' so a raw 125 prints "1.25". The next row formats pL(139, 1) the same way.
                e.Graphics.DrawString(Format(pL(138, 1) / 100, "0.00"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbDrehmoKalibRechts"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(pL(139, 1) / 100, "0.00"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbDrehmoOffsetLinks"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Offsets are printed raw as whole numbers, with no scaling.
                e.Graphics.DrawString(Format(pL(133, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbDrehmoOffsetRechts"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(pL(134, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbOut20mAKorr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' These three correction rows repeat the exact expressions already drawn in their
                ' own sections, so the values appear twice when this block is visible.
                e.Graphics.DrawString(Format(ConvParamToForm(pL(163, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbSRG20mAKorr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(ConvParamToForm(pL(277, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbPID20mAKorr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(ConvParamToForm(pL(289, 1)) / 100, "0.00") & " %", myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbFUnr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(pL(136, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbAntriebsnr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' The raw value of pL(297, 1), shown as a whole number. The same value selects the
                ' factors and suffixes for every torque, speed and ramp row.
                e.Graphics.DrawString(Format(pL(297, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbPotiSinn"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Repeats the plain-number output of the first left-column section for pL(11, 1).
                e.Graphics.DrawString(Format(pL(11, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbLCDKontrast"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Printed raw as a whole number, like the two Smartcode rows below.
                e.Graphics.DrawString(Format(pL(296, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbSmartcodeLow"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(pL(98, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbSmartcodeHigh"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(pL(99, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
            End If

            ' Shown when at least one of four flags is True. Each entry inside has its own flag
            ' and advances the counter only when drawn, so hidden entries leave no gaps. With all
            ' four shown, the block uses a header plus four rows.
            If myFabNoVisible Or myElFabNoVisible Or myElSerieVisible Or myElCodeVisible Then 'one is true
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbSystemParameter2"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
                mySrcIndex = mySrcIndex + 1
                If myFabNoVisible Then
                    e.Graphics.DrawString(myResourceProgram.GetString("lbFabNr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    ' Five-digit padding: 123 and 4567 print as "00123 04567". This is wider than
                    ' the header's four-digit form of the same pair.
                    e.Graphics.DrawString(Format(pL(21, 1), "00000") & " " & Format(pL(20, 1), "00000"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    mySrcIndex = mySrcIndex + 1
                End If
                If myElFabNoVisible Then
                    e.Graphics.DrawString(myResourceProgram.GetString("lbElFabNr"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    ' Same five-digit form for pL(28, 1) then pL(27, 1).
                    e.Graphics.DrawString(Format(pL(28, 1), "00000") & " " & Format(pL(27, 1), "00000"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    mySrcIndex = mySrcIndex + 1
                End If
                If myElSerieVisible Then
                    e.Graphics.DrawString(myResourceProgram.GetString("lbElSerie"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    ' Hex gives uppercase hexadecimal with no padding. Values 10, 255, 0 and 4096
                    ' print as "A FF 0 1000", so the width of each group varies with its value.
                    e.Graphics.DrawString(Hex(pL(48, 1)) & " " & Hex(pL(49, 1)) & " " & Hex(pL(58, 1)) & " " & Hex(pL(59, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    mySrcIndex = mySrcIndex + 1
                End If
                If myElCodeVisible Then
                    e.Graphics.DrawString(myResourceProgram.GetString("lbElCode"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    ' pL(30, 1) then pL(29, 1), each padded to five digits and joined by a space.
                    e.Graphics.DrawString(Format(pL(30, 1), "00000") & " " & Format(pL(29, 1), "00000"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                    mySrcIndex = mySrcIndex + 1
                End If
            End If
            ' Second block tied to mySystemParameter1Visible, placed after the optional second
            ' block. With every optional block shown, this header lands at row 62.
            If mySystemParameter1Visible Then
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbSystemParameter3"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbDER"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Five-way table: raw 0 prints the Aus string and 1 to 4 reuse the label keys
                ' lbFernInput1 to lbFernInput4. Those are the same keys used as row labels in the
                ' left column's binary-input section. The next three rows apply this table to
                ' pL(81, 1), pL(82, 1) and pL(83, 1).
                e.Graphics.DrawString(Choose(pL(80, 1) + 1, myResourceProgram.GetString("Aus"), myResourceProgram.GetString("lbFernInput1"), myResourceProgram.GetString("lbFernInput2"), myResourceProgram.GetString("lbFernInput3"), myResourceProgram.GetString("lbFernInput4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbDEL"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Choose(pL(81, 1) + 1, myResourceProgram.GetString("Aus"), myResourceProgram.GetString("lbFernInput1"), myResourceProgram.GetString("lbFernInput2"), myResourceProgram.GetString("lbFernInput3"), myResourceProgram.GetString("lbFernInput4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbWER"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Choose(pL(82, 1) + 1, myResourceProgram.GetString("Aus"), myResourceProgram.GetString("lbFernInput1"), myResourceProgram.GetString("lbFernInput2"), myResourceProgram.GetString("lbFernInput3"), myResourceProgram.GetString("lbFernInput4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbWEL"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Choose(pL(83, 1) + 1, myResourceProgram.GetString("Aus"), myResourceProgram.GetString("lbFernInput1"), myResourceProgram.GetString("lbFernInput2"), myResourceProgram.GetString("lbFernInput3"), myResourceProgram.GetString("lbFernInput4")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbPosMode"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Three-way mapping: raw 0 prints Aus, 1 prints lbPoti and 2 prints lbESM.
                e.Graphics.DrawString(Choose(pL(84, 1) + 1, myResourceProgram.GetString("Aus"), myResourceProgram.GetString("lbPoti"), myResourceProgram.GetString("lbESM")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("lbPosDisplay"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Two-way mapping: raw 0 prints lbProzent and 1 prints lbKlappe.
                e.Graphics.DrawString(Choose(pL(79, 1) + 1, myResourceProgram.GetString("lbProzent"), myResourceProgram.GetString("lbKlappe")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("fAufLimit"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                ' Scaled with the speed factor and suffix for pL(297, 1), the same pattern as the
                ' left column's speed rows. The next row does the same for pL(113, 1).
                e.Graphics.DrawString(Format(pL(112, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
                e.Graphics.DrawString(myResourceProgram.GetString("fZuLimit"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                e.Graphics.DrawString(Format(pL(113, 1) / A_Faktor_Drehzahl(pL(297, 1)), "0.00") & " " & A_EH_Drehzahl(pL(297, 1)), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
                mySrcIndex = mySrcIndex + 1
            End If
            ' This section has no condition. Its spacer row comes from this increment whether or
            ' not the optional blocks above were drawn. With all of them shown, the header lands
            ' at row 72.
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbMiscellaneous"), myFont, myBrush, myStartPositionLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat) 'header of table
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbSprache"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Four-way mapping onto Language0 to Language3 for raw 0 to 3.
            e.Graphics.DrawString(Choose(pL(19, 1) + 1, myResourceProgram.GetString("Language0"), myResourceProgram.GetString("Language1"), myResourceProgram.GetString("Language2"), myResourceProgram.GetString("Language3")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("fmLCDMirror"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Raw whole number with no mapping. The next row prints pL(23, 1) the same way.
            e.Graphics.DrawString(Format(pL(22, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("fmLCDInvers"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(23, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbInfozeile"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            e.Graphics.DrawString(Format(pL(135, 1), "0"), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbLUXOperation"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' pL(85, 1) holds two settings. Mod 16 takes the low part for this row and \ 16 takes
            ' the rest for the next. Example: 35 Mod 16 = 3 picks LUXOperation25 and 35 \ 16 = 2
            ' picks LUXIdle50. Each table has five strings, so for non-negative values only parts
            ' from 0 to 4 print text.
            e.Graphics.DrawString(Choose(pL(85, 1) Mod 16 + 1, myResourceProgram.GetString("LUXOperation100"), myResourceProgram.GetString("LUXOperation75"), myResourceProgram.GetString("LUXOperation50"), myResourceProgram.GetString("LUXOperation25"), myResourceProgram.GetString("LUXOperation0")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
            e.Graphics.DrawString(myResourceProgram.GetString("lbLUXIdle"), myFont, myBrush, myStartPositionValueLeft, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            ' Integer division drops the low part: 80 \ 16 = 5, which becomes Choose index 6, past
            ' the five strings, so nothing is printed. With every optional block shown, this last
            ' row is row 78, drawn at myStartPositionTopHead + 936.
            e.Graphics.DrawString(Choose(pL(85, 1) \ 16 + 1, myResourceProgram.GetString("LUXIdle100"), myResourceProgram.GetString("LUXIdle75"), myResourceProgram.GetString("LUXIdle50"), myResourceProgram.GetString("LUXIdle25"), myResourceProgram.GetString("LUXIdle0")), myFont, myBrush, myStartPositionValueRight, myStartPositionTopHead + mySrcIndex * mySizeLine, myStringFormat)
            mySrcIndex = mySrcIndex + 1
        Catch ex As Exception
            ' The message uses a fixed English prefix rather than a resource string, followed by
            ' ex.Message. The handler then returns without rethrowing, so the PrintPage event
            ' completes normally.
            MessageBox.Show("An error occurred - " & ex.Message)
        End Try

    End Sub

#End Region

End Class
