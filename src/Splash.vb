''' <summary>
''' Paints the form itself with a diagonal gradient from near-white to pale blue, covering
''' everything except the top-left 15-pixel corner, which is cut along the diagonal and shown as a
''' light-blue folded triangle.
''' </summary>
Public Class Splash
    ' オーナードローイング
    Private Sub Splash_Paint(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.PaintEventArgs) _
  Handles MyBase.Paint
        Dim g As Graphics = e.Graphics
        ' グラデーションブラシ作成
        Dim gb As New Drawing2D.LinearGradientBrush( _
          CType(sender, Form).ClientRectangle, _
             Color.FromArgb(255, 250, 250, 248), _
             Color.FromArgb(255, 216, 228, 248), _
          Drawing2D.LinearGradientMode.ForwardDiagonal)
        ' 多角形描画
        g.FillPolygon(gb, New PointF() {New PointF( _
          0, 15), New PointF(15, 0), New PointF( _
          Me.Width, 0), New PointF(Me.Width, _
          Me.Height), New PointF(0, Me.Height)})
        ' 折り返し部分描画
        g.FillPolygon(Brushes.LightBlue, New PointF() _
         {New PointF(0, 15), New PointF(15, 15), _
         New PointF(15, 0)})
        ' A new brush is created on every paint, so it is disposed here each time.
        gb.Dispose()
    End Sub
End Class
