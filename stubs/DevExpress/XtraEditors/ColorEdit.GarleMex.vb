' Stand-in for DevExpress.XtraEditors.ColorEdit (not DevExpress code): the further members that
' GarleMex's leaflet (002) calls, beside the rest of this class: the colour shown, the change of
' value, and a click that picks the colour in a colour dialog.
Namespace Global.DevExpress.XtraEditors

    Partial Public Class ColorEdit

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Color As System.Drawing.Color
            Get
                Return BackColor
            End Get
        End Property

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using Dialogo As New ColorDialog With {.Color = BackColor}
                If Dialogo.ShowDialog() = DialogResult.OK Then EditValue = Dialogo.Color
            End Using
        End Sub

    End Class

End Namespace
