' Stand-in for DevExpress.XtraBars (BarManager, bars and bar items; not DevExpress code): when the
' designer ends its BarManager's initialisation, each bar becomes a WinForms ToolStrip in the
' form's dock control, rows in DockRow order. Buttons raise ItemClick, edit items are combo or
' text boxes whose EditValue follows what is chosen or typed (EditValueChanged), list items raise
' ListItemClick. Appearance and paint style are plain properties.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace Global.DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As BarItem

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ListItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Index As Integer

        Public Sub New(index As Integer)
            Me.Index = index
        End Sub
    End Class

    Public Delegate Sub ListItemClickEventHandler(sender As Object, e As ListItemClickEventArgs)

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        ''' <summary>The strip items of these links, a separator before each group.</summary>
        Friend Shared Function Crear(enlaces As List(Of LinkPersistInfo)) As List(Of ToolStripItem)
            Dim lista As New List(Of ToolStripItem)
            For Each enlace In enlaces
                If enlace.BeginGroup AndAlso lista.Count > 0 Then lista.Add(New ToolStripSeparator)
                lista.Add(enlace.Item.Crear())
            Next
            Return lista
        End Function
    End Class

    Public Class BarManagerCategory
        Public ReadOnly Property Name As String
        Public ReadOnly Property Guid As Guid

        Public Sub New(name As String, guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub
    End Class

    Public Class BarOptionsBar
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class BarDockControl
        Inherits Panel
    End Class

    Public Class BarAndDockingControllerProperties
        Public Property AllowLinkLighting As Boolean = True
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>
        ''' This is only stored here, unlike DevExpress, where PaintStyleName changes how the bars
        ''' are painted.
        ''' </summary>
        Public Property PaintStyleName As String
        Public ReadOnly Property PropertiesBar As New BarAndDockingControllerProperties

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A toolbar: its links become one ToolStrip.</summary>
    Public Class Bar
        Inherits Component

        Private Visto As Boolean = True
        Friend Tira As ToolStrip
        Public Property BarName As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property Offset As Integer
        Public Property Text As String
        Public ReadOnly Property OptionsBar As New BarOptionsBar
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Public Property Visible As Boolean
            Get
                Return Visto
            End Get
            Set(value As Boolean)
                Visto = value
                If Tira IsNot Nothing Then Tira.Visible = value
            End Set
        End Property

        Friend Function Crear() As ToolStrip
            Tira = New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = Windows.Forms.DockStyle.None,
                                       .AutoSize = True, .Visible = Visto, .Text = Text}
            Tira.Items.AddRange(LinkPersistInfo.Crear(LinksPersistInfo).ToArray())
            Return Tira
        End Function
    End Class

    ''' <summary>Puts the bars on the form when the designer ends its initialisation.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property Categories As New List(Of BarManagerCategory)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property Controller As BarAndDockingController
        Public Property Form As Control
        ''' <summary>
        ''' Here the main-menu bar is only stored and is laid out like any other bar, unlike
        ''' DevExpress, which stretches it across its whole row as the form's menu.
        ''' </summary>
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Form Is Nothing Then Return
            For Each lado In Bars.GroupBy(Function(b) b.DockStyle)
                ' Here Left, Right, None and Standalone bars all go to the top, unlike DevExpress,
                ' which docks each bar on its own side or floats it.
                Dim dock = If(lado.Key = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
                Dim destino As Control = DockControls.FirstOrDefault(Function(d) d.Dock = dock)
                If destino Is Nothing Then destino = Form
                destino.AutoSize = True
                ' A control docked later sits nearer the edge: the first row goes in last.
                For Each fila In lado.GroupBy(Function(b) b.DockRow).OrderBy(Function(g) If(dock = DockStyle.Top, -g.Key, g.Key))
                    Dim panel As New FlowLayoutPanel With {.Dock = dock, .AutoSize = True, .WrapContents = True}
                    ' Here the bars of a row only sit side by side in DockCol order and Offset
                    ' places nothing, unlike DevExpress, where Offset sets a bar's distance along
                    ' its row.
                    For Each barra In fila.OrderBy(Function(b) b.DockCol)
                        panel.Controls.Add(barra.Crear())
                    Next
                    destino.Controls.Add(panel)
                Next
            Next
        End Sub
    End Class

    Public Class BarItem
        Inherits Component

        Private Titulo As String
        Protected ReadOnly Vistas As New List(Of ToolStripItem)
        Public Property Id As Integer
        Public Property Name As String
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property PaintStyle As BarItemPaintStyle
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return Titulo
            End Get
            Set(value As String)
                Titulo = value
                For Each v In Vistas
                    v.Text = value
                Next
            End Set
        End Property

        ''' <summary>Raises ItemClick, as a click on the item does.</summary>
        Public Overridable Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Function Crear() As ToolStripItem
            Dim v = CrearVista()
            Vistas.Add(v)
            Return v
        End Function

        ''' <summary>A button with the caption (or, without one, the tip's title) and the glyph.</summary>
        Protected Overridable Function CrearVista() As ToolStripItem
            Dim consejo = If(SuperTip Is Nothing, Nothing, SuperTip.Items.Select(Function(i) i.Text).ToArray())
            Dim titulo = If(Not String.IsNullOrEmpty(Caption), Caption, If(consejo IsNot Nothing AndAlso consejo.Length > 0, consejo(0), Name))
            Dim boton As New ToolStripButton(titulo, Glyph)
            boton.DisplayStyle = If(Glyph Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.ImageAndText)
            If consejo IsNot Nothing Then boton.ToolTipText = String.Join(vbCrLf, consejo)
            AddHandler boton.Click, Sub() PerformClick()
            Return boton
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' Here a click only raises ItemClick and there is no Checked state to toggle, unlike
    ''' DevExpress, whose check item flips Checked on each click.
    ''' </summary>
    Public Class BarCheckItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment

        Protected Overrides Function CrearVista() As ToolStripItem
            Return New ToolStripLabel(Caption, Glyph)
        End Function
    End Class

    ''' <summary>A menu of the linked items.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Protected Overrides Function CrearVista() As ToolStripItem
            Dim menu As New ToolStripDropDownButton(Caption, Glyph)
            menu.DropDownItems.AddRange(LinkPersistInfo.Crear(LinksPersistInfo).ToArray())
            Return menu
        End Function
    End Class

    Public Class BarLinkContainerItem
        Inherits BarSubItem
    End Class

    ''' <summary>
    ''' Here it shows only its linked items, unlike DevExpress, which fills this list with the
    ''' form's open MDI child windows.
    ''' </summary>
    Public Class BarMdiChildrenListItem
        Inherits BarSubItem
    End Class

    Public Class BarMenuAppearance
        Public ReadOnly Property AppearanceMenu As New BarMenuStateAppearance
        Public ReadOnly Property MenuBar As New AppearanceObject
        Public ReadOnly Property MenuCaption As New AppearanceObject
        Public ReadOnly Property SideStrip As New AppearanceObject
        Public ReadOnly Property SideStripNonRecent As New AppearanceObject
    End Class

    Public Class BarMenuStateAppearance
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class

    ''' <summary>A menu of its Strings; choosing one raises ListItemClick with its index.</summary>
    Public Class BarListItem
        Inherits BarItem

        Public ReadOnly Property Strings As New List(Of String)
        Public ReadOnly Property MenuAppearance As New BarMenuAppearance
        Public Event ListItemClick As ListItemClickEventHandler

        Public Sub PerformListItemClick(index As Integer)
            RaiseEvent ListItemClick(Me, New ListItemClickEventArgs(index))
        End Sub

        Protected Overrides Function CrearVista() As ToolStripItem
            Dim menu As New ToolStripDropDownButton(Caption, Glyph)
            AddHandler menu.DropDownOpening,
                Sub()
                    menu.DropDownItems.Clear()
                    For i = 0 To Strings.Count - 1
                        Dim indice = i
                        menu.DropDownItems.Add(Strings(i), Nothing, Sub() PerformListItemClick(indice))
                    Next
                End Sub
            Return menu
        End Function
    End Class

    ''' <summary>
    ''' An editor on a bar: a combo box for a combo Edit (its Items are the ones shown), else a text
    ''' box. EditValue is what is chosen or typed there; each change raises EditValueChanged.
    ''' </summary>
    Public Class BarEditItem
        Inherits BarItem

        Private Valor As Object
        Private Poniendo As Boolean
        Public Property Edit As RepositoryItem
        Public Property Width As Integer = 100
        Public Property CausesValidation As Boolean
        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return Valor
            End Get
            Set(value As Object)
                If Equals(value, Valor) Then Return
                Valor = value
                If Not Poniendo Then
                    Poniendo = True
                    For Each v In Vistas
                        v.Text = If(value Is Nothing, "", value.ToString())
                    Next
                    Poniendo = False
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Escrito(sender As Object, e As EventArgs)
            If Poniendo Then Return
            Poniendo = True
            EditValue = CType(sender, ToolStripItem).Text
            Poniendo = False
        End Sub

        Protected Overrides Function CrearVista() As ToolStripItem
            Dim texto = If(Valor Is Nothing, "", Valor.ToString())
            Dim combo = TryCast(Edit, RepositoryItemComboBox)
            If combo Is Nothing Then
                Dim caja As New CajaDeBarra With {.Ancho = Width, .Text = texto}
                AddHandler caja.TextChanged, AddressOf Escrito
                Return caja
            End If
            Dim lista As New ToolStripComboBox With {.AutoSize = False, .Width = Width, .DropDownWidth = Math.Max(Width, 200)}
            combo.Items.Enlazar(lista.Items)
            lista.Text = texto
            AddHandler lista.TextChanged, AddressOf Escrito
            AddHandler lista.SelectedIndexChanged, AddressOf Escrito
            Return lista
        End Function

        ''' <summary>A text box that keeps its width on an auto-sized strip.</summary>
        Private Class CajaDeBarra
            Inherits ToolStripTextBox

            Public Ancho As Integer

            Public Overrides Function GetPreferredSize(constrainingSize As Size) As Size
                Return New Size(Ancho, MyBase.GetPreferredSize(constrainingSize).Height)
            End Function
        End Class
    End Class

End Namespace

Namespace Global.DevExpress.XtraBars.Ribbon

    Public Class RibbonPage
        Inherits Component

        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Public Property Name As String
        Public Property Text As String
    End Class

End Namespace
