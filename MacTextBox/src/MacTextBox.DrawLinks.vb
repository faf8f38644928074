' Paints a fixed 15-by-22 pixel block of gray shades onto whatever Graphics surface the caller
' passes in, one pixel at a time, with a left edge that curves in at the top and the bottom. The
' one method here reads no fields and no control state. Its output is therefore the same on every
' call and depends only on the transform and clip already set on the Graphics object. Every pixel
' is an opaque color parsed from a six-digit HTML hex string, so each one replaces what was there
' before. Cells outside the curve are left untouched, so earlier painting shows through them. Rows
' run top to bottom and each row left to right, and no cell is filled twice, so the order of the
' calls does not change the result.
Partial Public Class MacTextBox

#Region "private methods"

#Region "drawing"
    ''' <summary>
    ''' Fills 292 single-pixel rectangles at x 0 to 14 and y 0 to 21, measured from the current
    ''' origin of gr. No offset is added here, so a caller that wants the shape anywhere else must
    ''' translate gr before calling. A Rectangle of width and height 1 covers exactly one device
    ''' pixel only while gr draws in pixel units with no scaling transform; under a scaled transform
    ''' each cell becomes a larger block. gr must not be Nothing, because the first statement
    ''' already dereferences it.
    ''' </summary>
    Private Sub DrawLinks(ByVal gr As Graphics)
        ' Row 0, the top edge, covers x 6 to 14, which is nine cells; x 0 to 5 stay unpainted, and
        ' that gap is what rounds the upper-left corner. The shades darken from #E1E1E1 at the
        ' outer tip to #808080 at x 10, the darkest value anywhere in the block. They then settle
        ' at #848484 for x 12 to 14, so this is the darkest row of the block.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E1E1E1")), New Rectangle(6, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#ADADAD")), New Rectangle(7, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#959595")), New Rectangle(8, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#878787")), New Rectangle(9, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#808080")), New Rectangle(10, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#838383")), New Rectangle(11, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#848484")), New Rectangle(12, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#848484")), New Rectangle(13, 0, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#848484")), New Rectangle(14, 0, 1, 1))

        ' Row 1 starts one column further left, at x 5, giving ten cells. Its first two values,
        ' #AAAAAA and #8D8D8D, carry the dark outline down the curve. The rest lighten steadily to
        ' #D8D8D8, which repeats for x 12 to 14, matching the flat three-cell run at the end of
        ' row 0.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#AAAAAA")), New Rectangle(5, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#8D8D8D")), New Rectangle(6, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#A5A5A5")), New Rectangle(7, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#BDBDBD")), New Rectangle(8, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#CDCDCD")), New Rectangle(9, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D6D6D6")), New Rectangle(10, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D7D7D7")), New Rectangle(11, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D8D8D8")), New Rectangle(12, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D8D8D8")), New Rectangle(13, 1, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D8D8D8")), New Rectangle(14, 1, 1, 1))

        ' Row 2 jumps two columns left, to x 3, and holds twelve cells. Over rows 0 to 6 the start
        ' column goes 6, 5, 3, 2, 2, 1, 0, so the edge moves quickly near the top and slowly near
        ' the side rather than along a straight diagonal. The outer cell #D2D2D2 is paler than its
        ' neighbour #939393, and the row brightens to #FAFAFA from x 11 on.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D2D2D2")), New Rectangle(3, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#939393")), New Rectangle(4, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#A9A9A9")), New Rectangle(5, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D0D0D0")), New Rectangle(6, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E5E5E5")), New Rectangle(7, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F1F1F1")), New Rectangle(8, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F7F7F7")), New Rectangle(9, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F9F9F9")), New Rectangle(10, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FAFAFA")), New Rectangle(11, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FAFAFA")), New Rectangle(12, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FAFAFA")), New Rectangle(13, 2, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FAFAFA")), New Rectangle(14, 2, 1, 1))

        ' Row 3 starts at x 2 with thirteen cells and is the first row to reach pure #FFFFFF, from
        ' x 10 to 14. From here down to row 19, column 14 stays #FFFFFF. Like row 2 it opens with
        ' a pale cell, #D8D8D8, followed by a darker one, #969696, before the long climb toward
        ' white.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D8D8D8")), New Rectangle(2, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#969696")), New Rectangle(3, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#BFBFBF")), New Rectangle(4, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E4E4E4")), New Rectangle(5, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F5F5F5")), New Rectangle(6, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FCFCFC")), New Rectangle(7, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FDFDFD")), New Rectangle(8, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(9, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 3, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 3, 1, 1))

        ' Row 4 keeps the same start column as row 3, so rows 3 and 4 share one edge column, the
        ' only flat step in the upper curve. The outline cell here is #9D9D9D, darker than row 3's
        ' outer cell. White arrives at x 7, three columns sooner than in row 3, so the shaded band
        ' narrows as the curve turns toward vertical.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#9D9D9D")), New Rectangle(2, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C5C5C5")), New Rectangle(3, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#EDEDED")), New Rectangle(4, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FAFAFA")), New Rectangle(5, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(6, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 4, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 4, 1, 1))

        ' Row 5 begins at x 1 with fourteen cells. Five non-white cells, #B2B2B2, #BCBCBC,
        ' #EDEDED, #FBFBFB and #FEFEFE, sit at x 1 to 5, and white runs from x 6 to 14. Its shape
        ' is mirrored by row 16, which also starts at x 1.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#B2B2B2")), New Rectangle(1, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#BCBCBC")), New Rectangle(2, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#EDEDED")), New Rectangle(3, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FBFBFB")), New Rectangle(4, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(5, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 5, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 5, 1, 1))

        ' Row 6 is the first full-width row, x 0 to 14, fifteen cells. From here through row 15
        ' every row starts at x 0, so the left side is a straight vertical run ten rows tall. Its
        ' outer cell #D2D2D2 is paler than its neighbour #A9A9A9, the same light-then-dark pair
        ' that opens row 2. White starts at x 5.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D2D2D2")), New Rectangle(0, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#A9A9A9")), New Rectangle(1, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E2E2E2")), New Rectangle(2, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FAFAFA")), New Rectangle(3, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(4, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 6, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 6, 1, 1))

        ' Row 7 has four non-white cells at x 0 to 3, running #B9B9B9, #C9C9C9, #F5F5F5 and
        ' #FEFEFE, then eleven white cells from x 4 to 14. The shaded band keeps shrinking by one
        ' cell per row as the edge straightens.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#B9B9B9")), New Rectangle(0, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C9C9C9")), New Rectangle(1, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F5F5F5")), New Rectangle(2, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(3, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 7, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 7, 1, 1))

        ' From row 8 on, the non-white part shrinks to three cells at x 0 to 2, with white from x
        ' 3 to 14. Rows 8 to 15 all share that layout and differ only in their three edge shades.
        ' In rows 8 to 14 column 0 stays between #B3B3B3 and #C2C2C2, and this row uses the
        ' darkest of them.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#B3B3B3")), New Rectangle(0, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E0E0E0")), New Rectangle(1, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FBFBFB")), New Rectangle(2, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 8, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 8, 1, 1))

        ' Row 9 has column 0 #BABABA, column 1 #EDEDED and column 2 #FDFDFD. Across rows 8 to 14,
        ' column 1 reads #E0E0E0, #EDEDED, #F5F5F5, #F8F8F8, #F6F6F6, #F1F1F1, #E4E4E4, rising to
        ' a peak at row 11 and falling again.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#BABABA")), New Rectangle(0, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#EDEDED")), New Rectangle(1, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FDFDFD")), New Rectangle(2, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 9, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 9, 1, 1))

        ' Row 10, like rows 8, 9 and 11 to 14, writes twelve white cells from x 3 to 14. No
        ' variable or loop holds the interior color, so changing it means editing every one of
        ' these literal calls. The same is true of each edge shade.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C2C2C2")), New Rectangle(0, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F5F5F5")), New Rectangle(1, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(2, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 10, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 10, 1, 1))


        ' Rows 10 and 11 sit at the vertical centre of the 22 rows numbered 0 to 21. The start
        ' columns read the same from the top and from the bottom: row 11 mirrors row 10, row 16
        ' mirrors row 5, and row 21 mirrors row 0. The outline is therefore symmetric top to
        ' bottom even though the shades are not.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#B8B8B8")), New Rectangle(0, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F8F8F8")), New Rectangle(1, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(2, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 11, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 11, 1, 1))

        ' Row 12 has #BCBCBC in the edge column. Changing the height of the straight section means
        ' adding or removing whole rows like this one and shifting the y value of every later row
        ' by hand, because each y is written out literally. Rows 16 to 21 would then no longer
        ' line up.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#BCBCBC")), New Rectangle(0, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F6F6F6")), New Rectangle(1, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(2, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 12, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 12, 1, 1))

        ' Row 13 keeps the three-cell edge, #BABABA, #F1F1F1 and #FEFEFE. Its column-0 value
        ' repeats row 9's exactly, one of several repeated values in column 0 across the straight
        ' section.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#BABABA")), New Rectangle(0, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F1F1F1")), New Rectangle(1, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(2, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 13, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 13, 1, 1))

        ' Row 14 is the last row with a mid-gray outer cell (#C2C2C2, matching row 10). Its column
        ' 1 has dropped back to #E4E4E4, darker than any column-1 value from rows 9 to 13, as the
        ' straight section ends.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C2C2C2")), New Rectangle(0, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E4E4E4")), New Rectangle(1, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FDFDFD")), New Rectangle(2, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 14, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 14, 1, 1))

        ' Row 15 is the last full-width row. As in row 6, its outer cell #D2D2D2 is paler than the
        ' cell beside it, here #CACACA, so rows 6 and 15 bracket the straight part of the edge
        ' with the same pale value. The three-cell band still ends at x 2, and white runs from x
        ' 3.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D2D2D2")), New Rectangle(0, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#CACACA")), New Rectangle(1, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F9F9F9")), New Rectangle(2, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(3, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 15, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 15, 1, 1))

        ' Row 16 starts at x 1, leaving (0, 16) unpainted, and holds fourteen cells, the same
        ' shape as row 5. Its edge shades #C3C3C3 and #EAEAEA are lighter than row 5's #B2B2B2 and
        ' #BCBCBC. This follows the pattern in which the lower half of the outline uses paler
        ' values than the upper half.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C3C3C3")), New Rectangle(1, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#EAEAEA")), New Rectangle(2, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FDFDFD")), New Rectangle(3, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(4, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 16, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 16, 1, 1))

        ' Row 17 moves in to x 2 with thirteen cells. Three shaded cells, #C7C7C7, #F5F5F5 and
        ' #FEFEFE, separate the edge from the interior, and white starts at x 5.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C7C7C7")), New Rectangle(2, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F5F5F5")), New Rectangle(3, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(4, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(5, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 17, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 17, 1, 1))

        ' Row 18 keeps start column x 2, so rows 17 and 18 share one edge column, mirroring rows 3
        ' and 4. It adds a fourth shaded cell: #D2D2D2, then #CBCBCB, #F6F6F6 and #FEFEFE, before
        ' white at x 6.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D2D2D2")), New Rectangle(2, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#CBCBCB")), New Rectangle(3, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F6F6F6")), New Rectangle(4, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(5, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(6, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 18, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 18, 1, 1))

        ' Row 19 starts at x 3 with twelve cells, the two-column jump matching row 2 on the way
        ' in. Over rows 15 to 21 the start column goes 0, 1, 2, 2, 3, 5, 6, the upper sequence
        ' reversed. It opens with the pale-then-darker pair #D2D2D2 and #C9C9C9, and white runs
        ' from x 7 to 14.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D2D2D2")), New Rectangle(3, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#C9C9C9")), New Rectangle(4, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F1F1F1")), New Rectangle(5, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FDFDFD")), New Rectangle(6, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(7, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(8, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(9, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(10, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(11, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(12, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(13, 19, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FFFFFF")), New Rectangle(14, 19, 1, 1))

        ' Row 20 starts at x 5 with ten cells and is the first row since row 2 with no pure
        ' #FFFFFF. It climbs from #CBCBCB through #DCDCDC, #F3F3F3 and #FBFBFB to #FEFEFE, and
        ' holds #FEFEFE for x 10 to 14, one step short of white.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#CBCBCB")), New Rectangle(5, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#DCDCDC")), New Rectangle(6, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#F3F3F3")), New Rectangle(7, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FBFBFB")), New Rectangle(8, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FDFDFD")), New Rectangle(9, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(10, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(11, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(12, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(13, 20, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#FEFEFE")), New Rectangle(14, 20, 1, 1))

        ' Row 21, the bottom edge, covers x 6 to 14, nine cells, the same span as row 0; that
        ' brings the total to 292 painted cells. Its flat run of #E1E1E1 from x 11 to 14 is far
        ' lighter than row 0's #848484 run, so the top and bottom borders differ sharply in
        ' darkness. Nothing is drawn at x 15 or beyond, or below y 21.
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D2D2D2")), New Rectangle(6, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#CBCBCB")), New Rectangle(7, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#CFCFCF")), New Rectangle(8, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#D8D8D8")), New Rectangle(9, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#DFDFDF")), New Rectangle(10, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E1E1E1")), New Rectangle(11, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E1E1E1")), New Rectangle(12, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E1E1E1")), New Rectangle(13, 21, 1, 1))
        gr.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#E1E1E1")), New Rectangle(14, 21, 1, 1))
    End Sub
#End Region
#End Region

End Class
