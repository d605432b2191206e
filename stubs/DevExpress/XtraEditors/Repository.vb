' Stand-in for DevExpress.XtraEditors.Repository and DevExpress.XtraEditors.Controls (not
' DevExpress code): the editors' Properties objects, editor buttons, the combo item list and the
' checked-list items with their check events.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        MiddleCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum HighlightStyle
        [Default]
        Standard
        Skinned
    End Enum

    Public Enum HotTrackSelectMode
        SelectItemOnHotTrack
        SelectItemOnHotTrackEx
        SelectItemOnClick
    End Enum

End Namespace

Namespace Global.DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Combo
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines
        Public Property Caption As String
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' Only the kind, caption, enabled and visible arguments are kept; the width, side, image
        ''' location, image, shortcut, appearance, tool tips, tag and image transparency are
        ''' dropped, whereas DevExpress's EditorButton keeps each of them as a property.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut,
                       appearance As AppearanceObject, toolTip As String, tag As Object, superTip As SuperToolTip,
                       enableImageTransparency As Boolean)
            Me.Kind = kind
            Me.Caption = caption
            Me.Enabled = enabled
            Me.Visible = visible
        End Sub
    End Class

    ''' <summary>The items of a combo: its own list, or the list of the combo box that shows it.</summary>
    Public Class ComboBoxItemCollection
        Implements IEnumerable

        Private Lista As IList = New ArrayList

        ''' <summary>From now on the items live in the list of a shown combo (the ones held move there).</summary>
        Friend Sub Enlazar(destino As IList)
            For Each elemento In Lista
                destino.Add(elemento)
            Next
            Lista = destino
        End Sub

        Public Function Add(item As Object) As Integer
            Return Lista.Add(item)
        End Function

        Public Sub AddRange(items As Object())
            For Each elemento In items
                Lista.Add(elemento)
            Next
        End Sub

        Public Sub Clear()
            Lista.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return Lista(index)
            End Get
        End Property

        Public Function IndexOf(item As Object) As Integer
            Return Lista.IndexOf(item)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Lista.GetEnumerator()
        End Function
    End Class

    Public Class CheckedListBoxItem
        Friend Owner As CheckedListBoxControl
        Friend Estado As CheckState
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.New(value, description, CheckState.Unchecked)
        End Sub

        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.Value = value
            Me.Description = description
            Estado = checkState
        End Sub

        ''' <summary>Set from code it raises the list's ItemChecking and ItemCheck, as a click does.</summary>
        Public Property CheckState As CheckState
            Get
                Return Estado
            End Get
            Set(value As CheckState)
                If Owner Is Nothing Then
                    Estado = value
                Else
                    Owner.CambiarEstado(Me, value)
                End If
            End Set
        End Property

        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Implements IEnumerable

        Private ReadOnly Owner As CheckedListBoxControl
        Private ReadOnly Lista As New List(Of CheckedListBoxItem)

        Friend Sub New(owner As CheckedListBoxControl)
            Me.Owner = owner
        End Sub

        Public Function Add(value As Object, checkState As CheckState) As Integer
            Return Add(New CheckedListBoxItem(value, Nothing, checkState))
        End Function

        Public Function Add(value As Object, description As String, checkState As CheckState, enabled As Boolean) As Integer
            Return Add(New CheckedListBoxItem(value, description, checkState) With {.Enabled = enabled})
        End Function

        Public Function Add(item As CheckedListBoxItem) As Integer
            item.Owner = Owner
            Lista.Add(item)
            Return Owner.Mostrar(item)
        End Function

        Public Sub AddRange(items As CheckedListBoxItem())
            For Each elemento In items
                Add(elemento)
            Next
        End Sub

        Public Sub Clear()
            Lista.Clear()
            Owner.Vaciar()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return Lista(index)
            End Get
        End Property

        Public Function IndexOf(item As CheckedListBoxItem) As Integer
            Return Lista.IndexOf(item)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Lista.GetEnumerator()
        End Function
    End Class

    Public Class ItemCheckEventArgs
        Inherits EventArgs

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState

        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index
            Me.State = state
        End Sub
    End Class

    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)

    Public Class ItemCheckingEventArgs
        Inherits CancelEventArgs

        Public ReadOnly Property Index As Integer
        Public Property NewValue As CheckState
        Public ReadOnly Property OldValue As CheckState

        Public Sub New(index As Integer, newValue As CheckState, oldValue As CheckState)
            Me.Index = index
            Me.NewValue = newValue
            Me.OldValue = oldValue
        End Sub
    End Class

    Public Delegate Sub ItemCheckingEventHandler(sender As Object, e As ItemCheckingEventArgs)

End Namespace

Namespace Global.DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor; also the editor of a bar item or grid.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New Controls.ComboBoxItemCollection
    End Class

    ''' <summary>The installed font families to choose from.</summary>
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox

        Public Sub New()
            Items.AddRange(FontFamily.Families.Select(Function(f) CObj(f.Name)).ToArray())
        End Sub
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property VistaTimeProperties As New RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        ''' <summary>
        ''' The caption lives only on this owning check box, so a repository item created on its
        ''' own, with no owner, throws on Caption; DevExpress's repository item keeps the caption
        ''' itself.
        ''' </summary>
        Friend Owner As CheckBox

        ''' <summary>The caption is the text of the check box.</summary>
        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

End Namespace
