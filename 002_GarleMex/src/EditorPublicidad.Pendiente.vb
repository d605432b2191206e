' Members that EditorPublicidad's code uses and no file holds: placeholders, only so that 002 builds.
' Each is written from its callers with issue 9 (document editor, advertising, e-mail, statistics, maps).
Partial Public Class EditorPublicidad

    Private Function MouseIsOnRectTopRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Throw New NotImplementedException()
    End Function

    Private Function MouseIsOnRectRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Throw New NotImplementedException()
    End Function

    Private Function MouseIsOnRectBottomRight(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Throw New NotImplementedException()
    End Function

    Private Function MouseIsOnRectBottom(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Throw New NotImplementedException()
    End Function

    Private Function MouseIsOnRectBottomLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Throw New NotImplementedException()
    End Function

    Private Function MouseIsOnRectLeft(ByVal sender As Object, ByVal MousePoint As Point) As Boolean
        Throw New NotImplementedException()
    End Function

    Private Sub ControlOnMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
