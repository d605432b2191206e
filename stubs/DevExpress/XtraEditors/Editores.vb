' Stand-in for the DevExpress.XtraEditors controls (not DevExpress code): each is the WinForms
' control it looks like (SimpleButton a Button, LabelControl a Label, ComboBoxEdit a ComboBox,
' DateEdit a DateTimePicker, CheckEdit a CheckBox, CheckedListBoxControl a CheckedListBox,
' PanelControl a Panel) with the members the programs call. Appearance and look-and-feel are
' plain properties.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace Global.DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ButtonStyle As BorderStyles
        Public Property ToolTip As String
        Public Property SuperTip As SuperToolTip

        ' Its text colour is its Appearance's, as the designers and the code set either.
        Public Shadows Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                Appearance.ForeColor = value
                MyBase.ForeColor = value
            End Set
        End Property

        ' Painted in the colours its Appearance asks for. Its face inside the border, its image at the
        ' left and its caption on one line, or broken into lines where its Appearance asks for
        ' wrapping, are drawn here: Mono's Button leaves no room for the caption in a low button, and
        ' wraps it in a narrow one.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
            If Not Appearance.ForeColor.IsEmpty Then MyBase.ForeColor = Appearance.ForeColor
            MyBase.OnPaint(e)
            Using Cara As New SolidBrush(BackColor)
                e.Graphics.FillRectangle(Cara, Rectangle.Inflate(ClientRectangle, -2, -2))
            End Using
            If Image IsNot Nothing Then e.Graphics.DrawImage(Image, 3, (Height - Image.Height) \ 2)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or
                                  If(Appearance.TextOptions.WordWrap = WordWrap.Wrap, TextFormatFlags.WordBreak, TextFormatFlags.SingleLine))
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Private Tamaño As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel

        ''' <summary>None keeps the size that is set; Vertical keeps the width and makes the height follow
        ''' the text, broken into lines at the width inside its border; the other modes size the label to its text.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return Tamaño
            End Get
            Set(value As LabelAutoSizeMode)
                Tamaño = value
                AutoSize = value <> LabelAutoSizeMode.None AndAlso value <> LabelAutoSizeMode.Vertical
                Ajusta_Alto()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Ajusta_Alto()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Ajusta_Alto()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Ajusta_Alto()
        End Sub

        Private Sub Ajusta_Alto()
            If Tamaño <> LabelAutoSizeMode.Vertical Then Return
            ' The border counts too: a client area short of the text's lines leaves the last one out.
            Dim Alto = TextRenderer.MeasureText(Text, Font, New Size(ClientSize.Width - Padding.Horizontal, 0), TextFormatFlags.WordBreak).Height + Padding.Vertical + Height - ClientSize.Height
            If Height <> Alto Then Height = Alto
        End Sub

        ''' <summary>A border is drawn unless NoBorder.</summary>
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return If(MyBase.BorderStyle = Windows.Forms.BorderStyle.None, BorderStyles.NoBorder, BorderStyles.Simple)
            End Get
            Set(value As BorderStyles)
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default,
                                        Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
                Ajusta_Alto()
            End Set
        End Property
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A combo whose Properties.Items are the items it shows; EditValue is its text or chosen item.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New RepositoryItemComboBox
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties.Items.Enlazar(MyBase.Items)
        End Sub

        Public Property EditValue As Object
            Get
                If SelectedItem IsNot Nothing Then Return SelectedItem
                Return Text
            End Get
            Set(value As Object)
                Dim i = If(value Is Nothing, -1, Items.IndexOf(value))
                If i >= 0 Then SelectedIndex = i Else Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class FontEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New RepositoryItemFontEdit

        Public Sub New()
            Properties.Items.Enlazar(MyBase.Items)
        End Sub
    End Class

    ''' <summary>A date picker that may be empty: EditValue Nothing shows no date and Text is "".</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Private Valor As Object
        Private Poniendo As Boolean
        Public ReadOnly Property Properties As New RepositoryItemDateEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            EditValue = Nothing
            ' Mono's calendar raises no CloseUp (nor calls OnDropDown): the date it opens on is
            ' taken when it drops down.
            AddHandler DropDown, Sub() If Valor Is Nothing Then EditValue = Value.Date
        End Sub

        Public Property EditValue As Object
            Get
                Return Valor
            End Get
            Set(value As Object)
                Poniendo = True
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse Not IsDate(value) Then
                    Valor = Nothing
                    CustomFormat = " "
                Else
                    Valor = CDate(value)
                    CustomFormat = "dd/MM/yyyy"
                    Me.Value = CDate(value)
                End If
                Poniendo = False
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(Valor Is Nothing, "", CDate(Valor).ToString("dd/MM/yyyy"))
            End Get
            Set(value As String)
                EditValue = If(value = "", Nothing, value)
            End Set
        End Property

        ''' <summary>A date the user picks becomes the value (also the one the calendar opened on).</summary>
        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If Not Poniendo Then EditValue = Value.Date
        End Sub

        Protected Overrides Sub OnCloseUp(e As EventArgs)
            MyBase.OnCloseUp(e)
            If Valor Is Nothing Then EditValue = Value.Date
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit With {.Owner = Me}

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>A colour swatch: EditValue is the colour it shows.</summary>
    Public Class ColorEdit
        Inherits Panel

        Public ReadOnly Property Properties As New RepositoryItemColorEdit

        Public Property EditValue As Object
            Get
                Return BackColor
            End Get
            Set(value As Object)
                BackColor = If(TypeOf value Is Color AndAlso Not CType(value, Color).IsEmpty, CType(value, Color), SystemColors.Window)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A checked list whose items keep their check state. A change, by a click or by setting an
    ''' item's CheckState, raises ItemChecking (which may cancel it) and then ItemCheck.
    ''' </summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Private Poniendo As Boolean
        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property HotTrackSelectMode As HotTrackSelectMode
        Public Shadows Property BorderStyle As BorderStyles
        Public Shadows Event ItemCheck As ItemCheckEventHandler
        Public Event ItemChecking As ItemCheckingEventHandler

        Public Sub New()
            Items = New CheckedListBoxItemCollection(Me)
        End Sub

        Friend Function Mostrar(item As CheckedListBoxItem) As Integer
            Poniendo = True
            Dim i = MyBase.Items.Add(item, item.Estado)
            Poniendo = False
            Return i
        End Function

        Friend Sub Vaciar()
            MyBase.Items.Clear()
        End Sub

        Friend Sub CambiarEstado(item As CheckedListBoxItem, nuevo As CheckState)
            If item.Estado = nuevo Then Return
            Dim i = Items.IndexOf(item)
            Dim consulta As New ItemCheckingEventArgs(i, nuevo, item.Estado)
            RaiseEvent ItemChecking(Me, consulta)
            If consulta.Cancel Then Return
            item.Estado = consulta.NewValue
            Poniendo = True
            MyBase.SetItemCheckState(i, item.Estado)
            Poniendo = False
            RaiseEvent ItemCheck(Me, New ItemCheckEventArgs(i, item.Estado))
        End Sub

        ''' <summary>A click: asked first, then the item takes its new state and ItemCheck follows.</summary>
        Protected Overrides Sub OnItemCheck(e As Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(e)
            If Poniendo OrElse e.Index < 0 OrElse e.Index >= Items.Count Then Return
            Dim item = Items(e.Index)
            Dim consulta As New ItemCheckingEventArgs(e.Index, e.NewValue, item.Estado)
            RaiseEvent ItemChecking(Me, consulta)
            If consulta.Cancel OrElse Not item.Enabled Then
                e.NewValue = e.CurrentValue
                Return
            End If
            item.Estado = consulta.NewValue
            e.NewValue = item.Estado
            RaiseEvent ItemCheck(Me, New ItemCheckEventArgs(e.Index, item.Estado))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
