' A fixed-height text input that places an inner TextBox inside a painted frame. Font and
' ForeColor changes on the control are copied to the inner box, and each text change is re-raised
' as Text_Changed carrying the new text. Each paint draws the frame on an off-screen bitmap, then
' positions and sizes the inner box.
Partial Public Class MacTextBox
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Public Event Text_Changed As Text_ChangedEventHandler

    Public Delegate Sub Text_ChangedEventHandler(ByVal e As String)

    Private Sub MacTextBox_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FontChanged
        TextBox1.Font = Me.Font
    End Sub

    Private Sub MacTextBox_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ForeColorChanged
        TextBox1.ForeColor = Me.ForeColor
    End Sub

    Private Sub MacTextBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The frame is drawn off-screen at the control's size; DrawLinks is called before the
        ' horizontal strips and DrawRechts after them.
        Dim Img As New Bitmap(Me.Width, Me.Height)
        Dim Canvas As Graphics = Graphics.FromImage(Img)
        DrawLinks(Canvas)
        Dim Brush As New SolidBrush(ColorTranslator.FromHtml("#848484"))
        ' Each strip runs from x=15 to Width-15 (200 wide gives 170); rows 0 through 21 cover the
        ' 22-pixel height set in Resize.
        Canvas.FillRectangle(Brush, New Rectangle(15, 0, Me.Width - 30, 1))
        Brush.Color = ColorTranslator.FromHtml("#d8d8d8")
        Canvas.FillRectangle(Brush, New Rectangle(15, 1, Me.Width - 30, 1))
        Brush.Color = ColorTranslator.FromHtml("#fafafa")
        Canvas.FillRectangle(Brush, New Rectangle(15, 2, Me.Width - 30, 1))
        Brush.Color = ColorTranslator.FromHtml("#ffffff")
        Canvas.FillRectangle(Brush, New Rectangle(15, 3, Me.Width - 30, 18))
        Brush.Color = ColorTranslator.FromHtml("#e1e1e1")
        Canvas.FillRectangle(Brush, New Rectangle(15, 21, Me.Width - 30, 1))
        Brush.Dispose()
        DrawRechts(Canvas)
        Canvas.Dispose()
        e.Graphics.DrawImage(Img, 0, 0)
        Img.Dispose()
        TextBox1.Location = New Point(10, 5)
        ' This leaves a 10-pixel margin on each side, so a 200-pixel control gives a 180-pixel
        ' box.
        TextBox1.Width = Me.Width - 10 - 10
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        RaiseEvent Text_Changed(TextBox1.Text)
    End Sub

    Private Sub MacTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Height is pinned at 22 whatever size is requested, so only the width can change.
        Me.Height = 22
    End Sub

    Private Sub MacTextBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
