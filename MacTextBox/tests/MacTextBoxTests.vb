''' <summary>
''' Checks MacTextBox through xUnit facts by rendering it to a bitmap and reading pixels, then
''' checking the layout, event forwarding and height rule that the control enforces.
''' </summary>
Public Class MacTextBoxTests

    ''' <summary>
    ''' DrawToBitmap raises the control's Paint handler, so this both yields the pixels and runs the
    ''' inner-box layout code.
    ''' </summary>
    Private Shared Function Paint(ByVal box As MacTextBox) As Bitmap
        Dim Img As New Bitmap(box.Width, box.Height)
        box.DrawToBitmap(Img, New Rectangle(0, 0, box.Width, box.Height))
        Return Img
    End Function

    <Fact>
    Public Sub PaintDrawsBothCapsAndTheMiddleStrips()
        Dim box As New MacTextBox With {.Width = 120}
        Dim Img As Bitmap = Paint(box)
        ' Columns 10 and Width-11 lie in the 15-pixel end caps, left of x 15 and right of
        ' Width-16.
        Assert.Equal(ColorTranslator.FromHtml("#808080").ToArgb(), Img.GetPixel(10, 0).ToArgb())
        Assert.Equal(ColorTranslator.FromHtml("#808080").ToArgb(), Img.GetPixel(120 - 11, 0).ToArgb())
        ' Column 60 lies within the middle strips (15 to 104 at width 120).
        Assert.Equal(ColorTranslator.FromHtml("#d8d8d8").ToArgb(), Img.GetPixel(60, 1).ToArgb())
        Assert.Equal(ColorTranslator.FromHtml("#e1e1e1").ToArgb(), Img.GetPixel(60, 21).ToArgb())
    End Sub

    <Fact>
    Public Sub PaintPlacesTheInnerBoxInsideTheFrame()
        Dim box As New MacTextBox With {.Width = 150}
        ' The inner box is placed only during painting, so this call must precede the checks.
        Paint(box)
        Assert.Equal(New Point(10, 5), box.TextBox1.Location)
        ' 150 minus 10 minus 10.
        Assert.Equal(130, box.TextBox1.Width)
    End Sub

    <Fact>
    Public Sub TextChangedReportsTheInnerText()
        Dim box As New MacTextBox
        Dim Reported As New List(Of String)
        AddHandler box.Text_Changed, Sub(t) Reported.Add(t)
        box.TextBox1.Text = "abc"
        box.TextBox1.Text = ""
        ' Clearing the text is reported too, as an empty string.
        Assert.Equal(New String() {"abc", ""}, Reported)
    End Sub

    <Fact>
    Public Sub FontAndForeColorPassToTheInnerBox()
        Dim box As New MacTextBox
        Dim NewFont As New Font(FontFamily.GenericSerif, 14)
        box.Font = NewFont
        box.ForeColor = Color.Red
        Assert.Same(NewFont, box.TextBox1.Font)
        Assert.Equal(Color.Red, box.TextBox1.ForeColor)
    End Sub

    <Fact>
    Public Sub HeightStaysAt22()
        ' Resize forces the height back to 22 and keeps the width.
        Dim box As New MacTextBox With {.Size = New Size(130, 60)}
        Assert.Equal(New Size(130, 22), box.Size)
    End Sub

End Class
