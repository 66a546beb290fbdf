' Prints one page holding the picture box's image and a vertical line of text, either straight to
' the default printer or through a preview dialog. Both buttons route through the same PrintPage
' handler, which draws the page when the print or preview run asks for it. HasMorePages is never
' set, so each run produces a single page.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.ControlChars

Public Class Print_Parameter

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        'Create Graphics Object
        Dim graphicsObj As Graphics = e.Graphics

        '### For Printing Image ###
        Dim _image As Image = PictureBox1.Image
        ' Precondition: PictureBox1 must hold an image, because its Width and Height are read
        ' below.
        Dim _PicLoc As New Point(e.MarginBounds.Left, e.MarginBounds.Top)
        ' The image is placed at the top-left margin at its own Width and Height, without scaling
        ' it to fit the margins.
        Dim _PicRec As New Rectangle(_PicLoc.X, _PicLoc.Y, _image.Width, _image.Height)
        graphicsObj.DrawImage(_image, _PicRec)

        '### For Printing Text ###
        Dim _text As String = "Sample Text"
        Dim _font As New Font("Arial", 16)
        Dim _brush As New SolidBrush(Color.Black)
        ' The text uses fixed page coordinates rather than margin-relative ones, so it can overlap
        ' the image.
        Dim x As Single = 150.0F
        Dim y As Single = 50.0F
        Dim _format As New StringFormat
        ' DirectionVertical lays the characters out top to bottom, starting from the point (150,
        ' 50).
        _format.FormatFlags = StringFormatFlags.DirectionVertical

        e.Graphics.DrawString(_text, _font, _brush, x, y, _format)
        'Dispose own drawing objects; the Graphics object belongs to the print controller
        _font.Dispose()
        _brush.Dispose()
        _format.Dispose()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintDocument1.Print()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        With PrintPreviewDialog1
            ' The preview renders by raising PrintPage, so it shows exactly what Button1 prints.
            .Document = Me.PrintDocument1
            .ShowDialog()
        End With
    End Sub
End Class
