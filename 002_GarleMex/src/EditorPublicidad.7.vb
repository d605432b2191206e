' Members of EditorPublicidad that its code uses and no file held, written from their callers: the
' hit tests of the logo's grab squares (beside MouseIsOnRectTopLeft and MouseIsOnRectTop), the
' squares drawn, the end of a move or resize, the deselection, and the drag of a field label from
' the tool panel onto the page.
Partial Public Class EditorPublicidad

    ' The grab squares are 5 px at the corners and at the middle of each edge (±2.5 px).
    Private Function MouseIsOnRectTopRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Return MousePoint.X >= sender.Width - 5 And MousePoint.X <= sender.Width And MousePoint.Y >= 0 And MousePoint.Y <= 5
    End Function

    Private Function MouseIsOnRectRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Return MousePoint.X >= sender.Width - 5 And MousePoint.X <= sender.Width _
           And MousePoint.Y >= (sender.Height / 2 - 2.5) And MousePoint.Y <= (sender.Height / 2 + 2.5)
    End Function

    Private Function MouseIsOnRectBottomRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Return MousePoint.X >= sender.Width - 5 And MousePoint.X <= sender.Width _
           And MousePoint.Y >= sender.Height - 5 And MousePoint.Y <= sender.Height
    End Function

    Private Function MouseIsOnRectBottom(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Return MousePoint.X >= (sender.Width / 2 - 2.5) And MousePoint.X <= (sender.Width / 2 + 2.5) _
           And MousePoint.Y >= sender.Height - 5 And MousePoint.Y <= sender.Height
    End Function

    Private Function MouseIsOnRectBottomLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Return MousePoint.X >= 0 And MousePoint.X <= 5 And MousePoint.Y >= sender.Height - 5 And MousePoint.Y <= sender.Height
    End Function

    Private Function MouseIsOnRectLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Return MousePoint.X >= 0 And MousePoint.X <= 5 _
           And MousePoint.Y >= (sender.Height / 2 - 2.5) And MousePoint.Y <= (sender.Height / 2 + 2.5)
    End Function

    ''' <summary>
    ''' The selected logo shows its frame and the eight grab squares of the hit tests.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If mDrawRect = False Then Exit Sub
        Dim An As Integer = PictureBox1.Width - 1
        Dim Al As Integer = PictureBox1.Height - 1
        e.Graphics.DrawRectangle(Pens.Black, 0, 0, An, Al)
        For Each Punto In {New Point(0, 0), New Point(An \ 2 - 2, 0), New Point(An - 5, 0), New Point(An - 5, Al \ 2 - 2),
                           New Point(An - 5, Al - 5), New Point(An \ 2 - 2, Al - 5), New Point(0, Al - 5), New Point(0, Al \ 2 - 2)}
            e.Graphics.FillRectangle(Brushes.Black, Punto.X, Punto.Y, 5, 5)
        Next
    End Sub

    ''' <summary>
    ''' Ends the move or resize that MouseDown started.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        mMousePointUp = e.Location
        mPicBoxMouseDownFlag = False
        mPicBoxMouseMovedFlag = False
        mblnCheckDragFlag = False
        mblnDragOKFlag = False
        mblnResizingPicBoxFlag = False
        mMouseIsOnRectTopLeftFlag = False
        mMouseIsOnRectTopFlag = False
        mMouseIsOnRectTopRightFlag = False
        mMouseIsOnRectRightFlag = False
        mMouseIsOnRectBottomRightFlag = False
        mMouseIsOnRectBottomFlag = False
        mMouseIsOnRectBottomLeftFlag = False
        mMouseIsOnRectLeftFlag = False
        Me.Cursor = Cursors.Arrow
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' A click off the logo takes its selection away (the inverse of PictureBox1_MouseClick).
    ''' </summary>
    Private Sub EditorPublicidad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        mDrawRect = False
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' On the tool panel's labels (MouseMove): dragging one with the left button carries it, as a
    ''' Control, to Panel1_DragDrop.
    ''' </summary>
    Private Sub ControlOnMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            CType(sender, Control).DoDragDrop(New DataObject(GetType(Control).FullName, sender), DragDropEffects.Copy)
        End If
    End Sub

End Class
