' Lets the user select, resize and drag PictureBox1 inside its parent with the mouse, and prepares
' the tool panel's controls for dragging onto Panel1. A click toggles mDrawRect, and every resize
' branch requires it. A press records the box's position, its size and the press point in both
' local and screen coordinates, and chooses at most one edge or corner flag from the hit tests.
' Each later mouse move either resizes the box from that snapshot or, once the pointer passes a
' 3-pixel threshold, moves it. The handlers share these form-level fields, so the resize and move
' math only makes sense after MouseDown has run, and all results are clamped to the parent's
' client area and a 10-pixel minimum.
Option Explicit On
Imports System.Drawing.Drawing2D
Partial Public Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    Private WithEvents eliminar As System.Windows.Forms.MenuItem

    Private Sub EditorPublicidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.fuenteOriginal = Label_Caracteristicas_Metros_Totales.Font
        ' The page takes the field labels dragged from the tool panel.
        Panel1.AllowDrop = True
        ' Only controls in PanelHerramientas when the form loads get the handler. It is attached
        ' to MouseMove, so it runs on every move over a tool control, whether or not a button is
        ' pressed.
        For Each c As Control In PanelHerramientas.Controls
            AddHandler c.MouseMove, AddressOf Me.ControlOnMouseDown
        Next


    End Sub

    ''' <summary>
    ''' Each click flips mDrawRect and invalidates PictureBox1 so it repaints in the new state.
    ''' While mDrawRect is False, none of the resize branches in MouseMove can run.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick

        If mDrawRect = False Then

            mDrawRect = True
            PictureBox1.Invalidate()
        Else
            mDrawRect = False
            PictureBox1.Invalidate()
        End If

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        ' Executing any time the mouse is pressed down on the PictureBox. 
        ' --------------------------------------------------------
        Dim picbox As PictureBox = DirectCast(sender, PictureBox)

        ' These parent-relative coordinates anchor the edge that must stay still while the
        ' opposite edge is dragged, for example the bottom edge during a top-edge resize.
        mPicBoxTopWhenMouseDown = picbox.Top
        mPicBoxLeftWhenMouseDown = picbox.Left

        Dim mPicBoxTopLeftWhenMouseDownPoint As New Point(picbox.Left, picbox.Top)
        mPicBoxTopWhenMouseDownSC = Me.PointToScreen(mPicBoxTopLeftWhenMouseDownPoint).Y
        mPicBoxLeftWhenMouseDownSC = Me.PointToScreen(mPicBoxTopLeftWhenMouseDownPoint).X

        ' Setting the pressed flag and clearing mblnDragOKFlag starts a new gesture. The box
        ' cannot move until MouseMove sees the pointer pass the threshold.
        mPicBoxMouseDownFlag = True
        mblnDragOKFlag = False
        mMousePointDown = e.Location
        ' The press point is also kept in screen coordinates because resizing from the top or left
        ' moves the box's own origin, which would shift any box-relative measurement. sender is
        ' typed Object, so this call is resolved at run time.
        mMousePointDownScrCo = sender.PointToScreen(mMousePointDown)

        ' Bring (the appropriate) PictureBox to the front. 
        ' In this application, by definition it will always be PictureBox1. 
        PictureBox1.BringToFront()

        ' Set tentative old values to use in determining new PictureBox 
        '   height and width if executing a resize. 
        ' ----------------------------------------------------------
        mPicBoxOldHeight = sender.Height
        ' All resize math works from this snapshot rather than from the current size. Each move
        ' event therefore sets the size from the total drag since the press, and repeated events
        ' do not add up.
        mPicBoxOldWidth = sender.Width

        ' Positioned and assign flags for changing various sides on mouse down. 
        ' ---------------------------------------------------------------- 
        If MouseIsOnRectTopLeft(sender, mMousePointDown) Then
            ' Mouse is on a rectangle corner. 
            '   Therefore set its flag. 
            mMouseIsOnRectTopLeftFlag = True
        ElseIf MouseIsOnRectTop(sender, mMousePointDown) Then
            ' An ElseIf is tried only when every earlier test failed, so one press sets at most
            ' one flag. A point inside the top-left square is never treated as the top edge.
            mMouseIsOnRectTopFlag = True
        ElseIf MouseIsOnRectTopRight(sender, mMousePointDown) Then
            mMouseIsOnRectTopRightFlag = True
        ElseIf MouseIsOnRectRight(sender, mMousePointDown) Then
            mMouseIsOnRectRightFlag = True
        ElseIf MouseIsOnRectBottomRight(sender, mMousePointDown) Then
            mMouseIsOnRectBottomRightFlag = True
        ElseIf MouseIsOnRectBottom(sender, mMousePointDown) Then
            mMouseIsOnRectBottomFlag = True
        ElseIf MouseIsOnRectBottomLeft(sender, mMousePointDown) Then
            mMouseIsOnRectBottomLeftFlag = True
        ElseIf MouseIsOnRectLeft(sender, mMousePointDown) Then
            ' Mouse is on middle of left edge. 
            '   Therefore set its flag. 
            mMouseIsOnRectLeftFlag = True
        Else
            ' Mouse is on another spot on the PictureBox. 
            Me.Cursor = System.Windows.Forms.Cursors.Hand

            ' mblnCheckDragFlag is a timing flag which 
            '   determines whether you actually move 
            '   the Picturebox. 
            mblnCheckDragFlag = True

        End If

    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Runs for every pointer move over the box, pressed or not. With no button down it only
    ''' updates the cursor for the handle under the pointer. After a press it either resizes along
    ''' the flagged edge or corner, or moves the whole box.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        Dim pbHt As Integer
        Dim pbWd As Integer

        ' The parent's client size is the limit for both resizing and moving, so the box cannot be
        ' pushed past the parent's right or bottom edge.
        With PictureBox1.Parent
            pbHt = .ClientRectangle.Height
            pbWd = .ClientRectangle.Width
        End With

        mMousePointMove = e.Location
        ' Drag threshold example: after a press at (20,20), a move to (23,20) stays inside the ±3
        ' square and does nothing, while (24,20) sets mblnDragOKFlag.
        If (mMousePointMove.X < mMousePointDown.X - 3 Or _
            mMousePointMove.X > mMousePointDown.X + 3 Or _
            mMousePointMove.Y < mMousePointDown.Y - 3 Or _
            mMousePointMove.Y > mMousePointDown.Y + 3) And _
            mPicBoxMouseDownFlag = True Then
            ' Mouse has moved enough to determine that the 
            '   PictureBox can be dragged. 
            mblnDragOKFlag = True
        End If

        ' This is the current pointer in screen coordinates, compared with mMousePointDownScrCo to
        ' get the drag distance since the press.
        Dim mSizingPicBoxPoint As Point = _
          sender.PointToScreen(mMousePointMove)

        ' Positions cursor and flags, then executes resize. 
        ' --------------------------------------------------------- 
        If (MouseIsOnRectTopLeft(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectTopLeftFlag = True) _
            And mDrawRect = True _
            And mblnCheckDragFlag = False Then
            ' Then TopLeft corner of the PictureBox has the mouse on it. 
            Me.Cursor = Cursors.SizeNWSE

            ' Because And binds tighter than Or, each resize condition reads (hit And not pressed)
            ' Or flag. Hovering on a handle only sets the cursor. After a press, the flag chosen
            ' in MouseDown keeps its branch active wherever the pointer goes, provided mDrawRect
            ' is True and the press was not in the interior.
            If mPicBoxMouseDownFlag Then
                ' Mouse is down. 
                '   Therefore resize control. 
                UndrawSelRectAndSetFlags()
                ' A negative delta means the pointer moved up or left. Example: top 50, height
                ' 100, dragged up 20 gives yDelta -20, so the new height is 120 and the new top is
                ' 30, leaving the bottom at 150.
                Dim xDelta As Single = _
                  (mSizingPicBoxPoint.X - mMousePointDownScrCo.X)
                Dim yDelta As Single = _
                  (mSizingPicBoxPoint.Y - mMousePointDownScrCo.Y)

                ' The minimum-height case keeps the bottom edge fixed. Example: top 50, height
                ' 100, yDelta 95 gives 100-95=5, which is below 10, so the height becomes 10 and
                ' the top becomes 50+100-10=140.
                If mPicBoxOldHeight - yDelta < 10 Then
                    ' Guard against PictureBox which is too small. 
                    PictureBox1.Height = 10
                    PictureBox1.Top = _
                      mPicBoxTopWhenMouseDown + _
                      mPicBoxOldHeight - 10
                    mDrawRect = True
                ElseIf mPicBoxTopWhenMouseDown + yDelta < 0 Then
                    ' If the top would pass above the parent, it is pinned at 0 and the height
                    ' grows to reach the unchanged bottom edge, oldTop+oldHeight.
                    PictureBox1.Top = 0
                    PictureBox1.Height = _
                      mPicBoxTopWhenMouseDown + mPicBoxOldHeight
                Else
                    PictureBox1.Height = mPicBoxOldHeight - yDelta
                    PictureBox1.Top = mPicBoxTopWhenMouseDown + yDelta
                End If

                ' The horizontal clamps work the same way for the left edge: a 10-pixel minimum
                ' that keeps the right edge fixed, or Left pinned at 0.
                If mPicBoxOldWidth - xDelta < 10 Then
                    PictureBox1.Width = 10
                    PictureBox1.Left = _
                      mPicBoxLeftWhenMouseDown + _
                      mPicBoxOldWidth - 10
                    mDrawRect = True
                ElseIf mPicBoxLeftWhenMouseDown + xDelta < 0 Then
                    PictureBox1.Left = 0
                    PictureBox1.Width = _
                      mPicBoxLeftWhenMouseDown + mPicBoxOldWidth
                Else
                    PictureBox1.Width = mPicBoxOldWidth - xDelta
                    PictureBox1.Left = mPicBoxLeftWhenMouseDown + xDelta
                End If
            End If

        ElseIf (MouseIsOnRectTop(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectTopFlag = True) _
            And mDrawRect = True _
            And mblnCheckDragFlag = False Then

            ' A top-edge drag changes only Top and Height. The horizontal delta is ignored, so the
            ' width stays the same.
            Me.Cursor = Cursors.SizeNS

            If mPicBoxMouseDownFlag Then
                UndrawSelRectAndSetFlags()
                Dim yDelta As Single = _
                  (mSizingPicBoxPoint.Y - mMousePointDownScrCo.Y)

                If mPicBoxOldHeight - yDelta < 10 Then
                    PictureBox1.Height = 10
                    PictureBox1.Top = _
                      mPicBoxTopWhenMouseDown + _
                      mPicBoxOldHeight - 10
                    mDrawRect = True
                ElseIf mPicBoxTopWhenMouseDown + yDelta < 0 Then
                    PictureBox1.Height = _
                      mPicBoxTopWhenMouseDown + mPicBoxOldHeight
                    PictureBox1.Top = 0
                Else
                    PictureBox1.Height = mPicBoxOldHeight - yDelta
                    PictureBox1.Top = mPicBoxTopWhenMouseDown + yDelta
                End If

            End If

        ElseIf (MouseIsOnRectTopRight(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectTopRightFlag = True) _
              And mDrawRect = True _
            And mblnCheckDragFlag = False Then

            Me.Cursor = Cursors.SizeNESW

            If mPicBoxMouseDownFlag Then
                UndrawSelRectAndSetFlags()

                Dim xDelta As Single = _
                  (mSizingPicBoxPoint.X - mMousePointDownScrCo.X)
                Dim yDelta As Single = _
                  (mSizingPicBoxPoint.Y - mMousePointDownScrCo.Y)

                If mPicBoxOldHeight - yDelta < 10 Then
                    PictureBox1.Height = 10
                    PictureBox1.Top = _
                      mPicBoxTopWhenMouseDown + _
                      mPicBoxOldHeight - 10
                    mDrawRect = True
                ElseIf mPicBoxTopWhenMouseDown + yDelta < 0 Then
                    PictureBox1.Height = _
                      mPicBoxTopWhenMouseDown + mPicBoxOldHeight
                    PictureBox1.Top = 0
                Else
                    PictureBox1.Height = mPicBoxOldHeight - yDelta
                    PictureBox1.Top = mPicBoxTopWhenMouseDown + yDelta
                End If

                ' Dragging right grows the width by xDelta while Left stays where it was. The
                ' right-edge test adds the snapshot width to the current Left, and Left does not
                ' change in this branch.
                If mPicBoxOldWidth + xDelta < 10 Then
                    PictureBox1.Width = 10
                    mDrawRect = True
                ElseIf PictureBox1.Left + mPicBoxOldWidth + xDelta > pbWd Then
                    ' Example: parent width 400, Left 300, old width 80, dragged right 50 gives
                    ' 300+80+50=430, which exceeds 400, so the width becomes 400-300=100.
                    PictureBox1.Width = pbWd - mPicBoxLeftWhenMouseDown
                Else
                    PictureBox1.Width = mPicBoxOldWidth + xDelta
                End If

            End If

        ElseIf (MouseIsOnRectRight(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectRightFlag = True) _
            And mDrawRect = True _
            And mblnCheckDragFlag = False Then

            Me.Cursor = Cursors.SizeWE

            If mPicBoxMouseDownFlag Then
                UndrawSelRectAndSetFlags()

                Dim xDelta As Single = _
                  (mSizingPicBoxPoint.X - mMousePointDownScrCo.X)

                ' This is the same width rule as the top-right corner, without any change to
                ' height.
                If mPicBoxOldWidth + xDelta < 10 Then
                    PictureBox1.Width = 10
                    mDrawRect = True
                ElseIf PictureBox1.Left + mPicBoxOldWidth + xDelta > pbWd Then
                    PictureBox1.Width = pbWd - mPicBoxLeftWhenMouseDown
                Else
                    PictureBox1.Width = mPicBoxOldWidth + xDelta
                End If

            End If

        ElseIf (MouseIsOnRectBottomRight(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectBottomRightFlag = True) _
            And mDrawRect = True _
            And mblnCheckDragFlag = False Then
            ' Then RightBottom corner of the PictureBox has the mouse on it. 
            Me.Cursor = Cursors.SizeNWSE

            If mPicBoxMouseDownFlag Then
                ' Mouse is down. 
                '   Therefore resize control. 
                UndrawSelRectAndSetFlags()
                Dim xDelta As Single = _
                  (mSizingPicBoxPoint.X - mMousePointDownScrCo.X)
                Dim yDelta As Single = _
                  (mSizingPicBoxPoint.Y - mMousePointDownScrCo.Y)

                ' A bottom-right drag only grows or shrinks the box, so Left and Top never change.
                ' Each axis is clamped on its own.
                If mPicBoxOldWidth + xDelta < 10 Then
                    ' Guard against PictureBox which is too small. 
                    PictureBox1.Width = 10
                    mDrawRect = True
                ElseIf PictureBox1.Left + mPicBoxOldWidth + xDelta > pbWd Then
                    PictureBox1.Width = pbWd - mPicBoxLeftWhenMouseDown
                Else
                    PictureBox1.Width = mPicBoxOldWidth + xDelta
                End If

                ' Example: parent height 300, Top 200, old height 80, dragged down 40 gives 320,
                ' which exceeds 300, so the height becomes 300-200=100.
                If mPicBoxOldHeight + yDelta < 10 Then
                    PictureBox1.Height = 10
                    mDrawRect = True
                ElseIf PictureBox1.Top + mPicBoxOldHeight + yDelta > pbHt Then
                    PictureBox1.Height = pbHt - mPicBoxTopWhenMouseDown
                Else
                    PictureBox1.Height = mPicBoxOldHeight + yDelta
                End If
            End If

        ElseIf (MouseIsOnRectBottom(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectBottomFlag = True) _
            And mDrawRect = True _
            And mblnCheckDragFlag = False Then

            Me.Cursor = Cursors.SizeNS

            If mPicBoxMouseDownFlag Then
                UndrawSelRectAndSetFlags()

                Dim yDelta As Single = _
                  (mSizingPicBoxPoint.Y - mMousePointDownScrCo.Y)

                ' The bottom edge changes only Height, clamped between 10 and the parent's bottom.
                If mPicBoxOldHeight + yDelta < 10 Then
                    PictureBox1.Height = 10
                    mDrawRect = True
                ElseIf PictureBox1.Top + mPicBoxOldHeight + yDelta > pbHt Then
                    PictureBox1.Height = pbHt - mPicBoxTopWhenMouseDown
                Else
                    PictureBox1.Height = mPicBoxOldHeight + yDelta
                End If


            End If

        ElseIf (MouseIsOnRectBottomLeft(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectBottomLeftFlag = True) _
            And mDrawRect = True _
            And mblnCheckDragFlag = False Then

            Me.Cursor = Cursors.SizeNESW

            If mPicBoxMouseDownFlag Then
                UndrawSelRectAndSetFlags()

                Dim xDelta As Single = _
                  (mSizingPicBoxPoint.X - mMousePointDownScrCo.X)
                Dim yDelta As Single = _
                  (mSizingPicBoxPoint.Y - mMousePointDownScrCo.Y)


                ' Guard against PictureBox which is too small. 
                If mPicBoxOldHeight + yDelta < 10 Then
                    PictureBox1.Height = 10
                    mDrawRect = True
                ElseIf PictureBox1.Top + mPicBoxOldHeight + yDelta > pbHt Then
                    PictureBox1.Height = pbHt - mPicBoxTopWhenMouseDown
                Else
                    PictureBox1.Height = mPicBoxOldHeight + yDelta
                End If

                If mPicBoxOldWidth - xDelta < 10 Then
                    PictureBox1.Width = 10
                    PictureBox1.Left = _
                      mPicBoxLeftWhenMouseDown + _
                      mPicBoxOldWidth - 10
                    mDrawRect = True
                ElseIf mPicBoxLeftWhenMouseDown + xDelta < 0 Then
                    PictureBox1.Left = 0
                    PictureBox1.Width = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth
                Else
                    PictureBox1.Width = mPicBoxOldWidth - xDelta
                    PictureBox1.Left = mPicBoxLeftWhenMouseDown + xDelta
                End If

            End If

        ElseIf (MouseIsOnRectLeft(sender, mMousePointMove) And _
            mPicBoxMouseDownFlag = False _
            Or mMouseIsOnRectLeftFlag = True) _
            And mDrawRect = True _
            And Not mblnCheckDragFlag Then
            ' Mouse is on middle of left edge. 
            Me.Cursor = Cursors.SizeWE

            If mPicBoxMouseDownFlag Then
                ' Mouse is down. 
                ' Therefore resize PictureBox if mouse moved. 
                UndrawSelRectAndSetFlags()

                Dim xDelta As Single = _
                  (mSizingPicBoxPoint.X - mMousePointDownScrCo.X)

                ' For a left-edge drag the width shrinks as Left moves right. Example: Left 40,
                ' width 100, xDelta 30 gives width 70 and Left 70, so the right edge stays at 140.
                If mPicBoxOldWidth - xDelta < 10 Then
                    PictureBox1.Width = 10
                    PictureBox1.Left = _
                      mPicBoxLeftWhenMouseDown + _
                      mPicBoxOldWidth - 10
                    mDrawRect = True
                ElseIf mPicBoxLeftWhenMouseDown + xDelta < 0 Then
                    PictureBox1.Left = 0
                    PictureBox1.Width = mPicBoxLeftWhenMouseDown + mPicBoxOldWidth
                Else
                    PictureBox1.Width = mPicBoxOldWidth - xDelta
                    PictureBox1.Left = mPicBoxLeftWhenMouseDown + xDelta
                End If
            End If

        ElseIf Not mPicBoxMouseDownFlag Then
            ' Mouse is not on any edge or in corner. 

            ' Set cursor back to arrow pointer. 
            Me.Cursor = Cursors.Arrow
        ElseIf mblnDragOKFlag = True And _
           mPicBoxMouseDownFlag = True _
           And mMouseIsOnRectTopFlag = False _
           And mMouseIsOnRectRightFlag = False _
           And mMouseIsOnRectTopRightFlag = False Then
            ' Start moving the PictureBox. 
            mPicBoxMouseMovedFlag = True

            ' This branch is reached only while pressed, after the threshold, and when no resize
            ' branch was taken; a press flagged on the top edge, right edge or top-right corner
            ' never moves the box. The delta uses box-relative points, so once the box shifts, the
            ' pointer sits near mMousePointDown again and each event applies only the new
            ' movement.
            Dim xDelta As Single = _
               (mMousePointMove.X - mMousePointDown.X)
            Dim yDelta As Single = _
               (mMousePointMove.Y - mMousePointDown.Y)
            Dim xPos As Single = PictureBox1.Location.X
            Dim yPos As Single = PictureBox1.Location.Y

            ' The clamps keep the whole box inside the parent. Example: parent width 400, box
            ' width 100, Left 290, xDelta 20 gives 410, which exceeds 400, so Left becomes 300.
            If xPos + (xDelta) < 0 Then
                PictureBox1.Left = 0
            ElseIf xPos + PictureBox1.Width + xDelta > pbWd Then
                PictureBox1.Left = pbWd - PictureBox1.Width
            Else
                PictureBox1.Left = xPos + xDelta
            End If

            If yPos + (yDelta) < 0 Then
                PictureBox1.Top = 0
            ElseIf yPos + PictureBox1.Height + yDelta > pbHt Then
                PictureBox1.Top = pbHt - PictureBox1.Height
            Else
                PictureBox1.Top = yPos + yDelta
            End If

        End If

    End Sub

    ''' <summary>
    ''' Called at the start of each resize step. The invalidate runs only while
    ''' mblnResizingPicBoxFlag is False, and the flag is set right after, so later steps skip the
    ''' repaint for as long as it stays True. It also marks the box as moved.
    ''' </summary>
    Private Sub UndrawSelRectAndSetFlags()
        ' Repaint the form, thereby erasing the storred selrect 
        '   before possibly drawing a new one. 
        If Not mblnResizingPicBoxFlag Then
            PictureBox1.Invalidate()
        End If

        ' Reset flags
        mblnResizingPicBoxFlag = True
        mPicBoxMouseMovedFlag = True
    End Sub

    ''' <summary>
    ''' Hit test for the top-left handle: a 6×6 pixel square from 0 to 5 inclusive on both axes, in
    ''' the box's own coordinates. sender is not used.
    ''' </summary>
    Private Function MouseIsOnRectTopLeft _
        (ByVal sender As Object, _
         ByVal MousePoint As Point) As Boolean
        Dim bln As Boolean = False
        ' Check if mouse is on top corner. 
        If MousePoint.X >= 0 And MousePoint.X <= 5 _
          And MousePoint.Y >= 0 And MousePoint.Y <= 5 Then
            bln = True
        End If
        Return bln
    End Function
    ''' <summary>
    ''' Hit test for the top-edge handle: a 5-pixel-wide band centred on the box's width, within the
    ''' top 6 rows. Example: width 100 gives X from 47.5 to 52.5, which matches integer X from 48 to
    ''' 52. sender.Width is resolved at run time because sender is an Object.
    ''' </summary>
    Private Function MouseIsOnRectTop _
           (ByVal sender As Object, _
            ByVal MousePoint As Point) As Boolean
        Dim bln As Boolean = False
        ' Check if mouse is on middle of top edge. 
        If MousePoint.X >= (sender.Width / 2 - 2.5) _
           And MousePoint.X <= (sender.Width / 2 + 2.5) _
           And MousePoint.Y >= 0 _
           And MousePoint.Y <= 5 Then
            bln = True
        End If
        Return bln
    End Function

End Class
