' Stand-in for DevExpress.XtraGrid (GridControl, GridView, GridColumn; not DevExpress code): the
' grid is a read-only WinForms DataGridView that shows the rows of its DataSource (a DataTable, a
' DataView or a list) in the columns of its main view. Row handles are the rows in display order
' (0 .. RowCount-1; columns do not sort). Print() prints the shown table. Appearance and option
' objects are plain properties.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace Global.DevExpress.XtraGrid

    Public Class GridControl
        Inherits DataGridView

        Private Vista As BaseView
        Private Origen As Object
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            [ReadOnly] = True
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            ColumnHeadersHeight = 20
            BackgroundColor = SystemColors.Window
        End Sub

        Public Property MainView As BaseView
            Get
                Return Vista
            End Get
            Set(value As BaseView)
                Vista = value
                If value IsNot Nothing Then value.Enlazar(Me)
            End Set
        End Property

        ''' <summary>Setting it shows its rows at once.</summary>
        Public Shadows Property DataSource As Object
            Get
                Return Origen
            End Get
            Set(value As Object)
                Origen = value
                If Vista IsNot Nothing Then Vista.Recargar()
            End Set
        End Property

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If Vista IsNot Nothing Then Vista.CambioDeFoco()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Vista IsNot Nothing Then Vista.AvisarMouseDown(e)
        End Sub

        ''' <summary>Prints the shown table: captions, then the rows, as many pages as they take.</summary>
        Public Sub Print()
            Dim visibles = Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim fila = 0
            Using documento As New PrintDocument, letra As New Font("Arial", 8), negrita As New Font("Arial", 8, FontStyle.Bold)
                AddHandler documento.PrintPage,
                    Sub(sender, e)
                        Dim escala = If(visibles.Sum(Function(c) c.Width) > e.MarginBounds.Width, e.MarginBounds.Width / visibles.Sum(Function(c) c.Width), 1.0)
                        Dim y = e.MarginBounds.Top
                        Dim alto = CInt(letra.GetHeight(e.Graphics)) + 4
                        Dim escribir = Sub(textos As IEnumerable(Of String), tipo As Font)
                                           Dim x = CSng(e.MarginBounds.Left)
                                           For Each par In visibles.Zip(textos, Function(c, t) New With {c.Width, t})
                                               Dim ancho = CSng(par.Width * escala), texto = par.t
                                               While texto.Length > 0 AndAlso e.Graphics.MeasureString(texto, tipo).Width > ancho
                                                   texto = texto.Substring(0, texto.Length - 1)
                                               End While
                                               e.Graphics.DrawString(texto, tipo, Brushes.Black, x, y)
                                               x += ancho
                                           Next
                                           y += alto
                                       End Sub
                        escribir(visibles.Select(Function(c) c.HeaderText), negrita)
                        While fila < Rows.Count AndAlso y + alto <= e.MarginBounds.Bottom
                            Dim r = Rows(fila)
                            escribir(visibles.Select(Function(c) Convert.ToString(r.Cells(c.Index).Value)), letra)
                            fila += 1
                        End While
                        e.HasMorePages = fila < Rows.Count
                    End Sub
                documento.Print()
            End Using
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Columns

    ''' <summary>A column of a view: a DataGridView column showing the field FieldName.</summary>
    Public Class GridColumn
        Friend ReadOnly Columna As New DataGridViewTextBoxColumn With {.SortMode = DataGridViewColumnSortMode.NotSortable, .Visible = False}
        Friend Vista As ColumnView
        Private Indice As Integer = -1

        Public Property Name As String
        Public Property FieldName As String

        Public Property Caption As String
            Get
                Return Columna.HeaderText
            End Get
            Set(value As String)
                Columna.HeaderText = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Columna.Width
            End Get
            Set(value As Integer)
                Columna.Width = Math.Max(value, Columna.MinimumWidth)
            End Set
        End Property

        Public ReadOnly Property VisibleWidth As Integer
            Get
                Return If(Visible, Width, 0)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return Columna.Visible
            End Get
            Set(value As Boolean)
                Columna.Visible = value
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return If(Visible, Indice, -1)
            End Get
            Set(value As Integer)
                Indice = value
                Visible = value >= 0
                If Vista IsNot Nothing Then Vista.Colocar()
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Implements IEnumerable

        Private ReadOnly Vista As ColumnView
        Private ReadOnly Lista As New List(Of GridColumn)

        Friend Sub New(vista As ColumnView)
            Me.Vista = vista
        End Sub

        Public Sub AddRange(columnas As GridColumn())
            For Each c In columnas
                c.Vista = Vista
                Lista.Add(c)
            Next
            Vista.Colocar()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridColumn
            Get
                Return Lista(index)
            End Get
        End Property

        ''' <summary>The column that shows this field, or Nothing.</summary>
        Default Public ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Lista.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Lista.GetEnumerator()
        End Function
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Base

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer

        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property ViewCaption As String
        Public Property PaintStyleName As String
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public Property GridControl As GridControl

        Friend Overridable Sub Enlazar(rejilla As GridControl)
            GridControl = rejilla
        End Sub

        Friend Overridable Sub Recargar()
        End Sub

        Friend Overridable Sub CambioDeFoco()
        End Sub

        Friend Overridable Sub AvisarMouseDown(e As MouseEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Rows and columns of a grid: the data items of the DataSource, in the order shown.</summary>
    Public Class ColumnView
        Inherits BaseView

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Private Filas As New List(Of Object)
        Private Foco As Integer = InvalidRowHandle
        Private Cargando As Boolean
        Public ReadOnly Property Columns As GridColumnCollection
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event MouseDown As MouseEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return Filas.Count
            End Get
        End Property

        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                Return Foco
            End Get
        End Property

        Friend Overrides Sub Enlazar(rejilla As GridControl)
            MyBase.Enlazar(rejilla)
            Colocar()
            Recargar()
        End Sub

        ''' <summary>Puts the columns in the grid, the visible ones in VisibleIndex order.</summary>
        Friend Sub Colocar()
            If GridControl Is Nothing Then Return
            For Each c As GridColumn In Columns
                If c.Columna.DataGridView Is Nothing Then GridControl.Columns.Add(c.Columna)
            Next
            Dim orden = 0
            For Each c In Columns.Cast(Of GridColumn).OrderBy(Function(x) If(x.VisibleIndex < 0, Integer.MaxValue, x.VisibleIndex))
                c.Columna.DisplayIndex = orden
                orden += 1
            Next
        End Sub

        ''' <summary>Reads the DataSource again and shows its rows; the first row takes the focus.</summary>
        Friend Overrides Sub Recargar()
            If GridControl Is Nothing Then Return
            Dim antes = Filas.Count, focoAntes = Foco
            ' The rows are copied out of the source only here, so rows added, removed or changed
            ' in the source afterwards appear only when DataSource is set again, whereas
            ' DevExpress's grid follows the list's change notifications and updates on its own.
            Filas = Elementos(GridControl.DataSource)
            If Columns.Count = 0 AndAlso Filas.Count > 0 Then
                Columns.AddRange(Campos(Filas(0)).Select(Function(n, i) New GridColumn With {.FieldName = n, .Caption = n, .Width = 100, .VisibleIndex = i}).ToArray())
            End If
            Cargando = True
            GridControl.Rows.Clear()
            Dim enRejilla = GridControl.Columns.Cast(Of DataGridViewColumn).ToList()
            For Each fila In Filas
                Dim textos = enRejilla.Select(Function(dc) CObj(Texto(fila, Columns.Cast(Of GridColumn).First(Function(c) c.Columna Is dc).FieldName))).ToArray()
                GridControl.Rows.Add(textos)
            Next
            GridControl.ClearSelection()
            Foco = If(Filas.Count > 0, 0, InvalidRowHandle)
            If Foco = 0 Then
                GridControl.Rows(0).Selected = True
                Dim primera = enRejilla.FirstOrDefault(Function(c) c.Visible)
                Try
                    If primera IsNot Nothing Then GridControl.CurrentCell = GridControl.Rows(0).Cells(primera.Index)
                Catch ex As InvalidOperationException
                End Try
            End If
            Cargando = False
            If antes <> Filas.Count Then RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            If Foco <> InvalidRowHandle OrElse focoAntes <> InvalidRowHandle Then
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(focoAntes, Foco))
            End If
        End Sub

        Friend Overrides Sub CambioDeFoco()
            If Cargando OrElse GridControl.CurrentCell Is Nothing Then Return
            Dim nuevo = GridControl.CurrentCell.RowIndex
            If nuevo = Foco Then Return
            Dim antes = Foco
            Foco = nuevo
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(antes, nuevo))
        End Sub

        Friend Overrides Sub AvisarMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        ''' <summary>The selected row handles, lowest first; with one-row selection, the focused row.</summary>
        Public Function GetSelectedRows() As Integer()
            If GridControl Is Nothing OrElse Filas.Count = 0 Then Return New Integer() {}
            If Not GridControl.MultiSelect Then
                Return If(Foco >= 0 AndAlso Foco < Filas.Count, New Integer() {Foco}, New Integer() {})
            End If
            Return GridControl.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Index).OrderBy(Function(i) i).ToArray()
        End Function

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function

        ''' <summary>The text the row shows for this field ("" for no row or no such field).</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            If rowHandle < 0 OrElse rowHandle >= Filas.Count Then Return ""
            Return Texto(Filas(rowHandle), fieldName)
        End Function

        Private Shared Function Elementos(origen As Object) As List(Of Object)
            If TypeOf origen Is IListSource Then origen = CType(origen, IListSource).GetList()
            If TypeOf origen Is IEnumerable Then Return CType(origen, IEnumerable).Cast(Of Object).ToList()
            Return New List(Of Object)
        End Function

        Private Shared Function Campos(fila As Object) As List(Of String)
            Return TypeDescriptor.GetProperties(fila).Cast(Of PropertyDescriptor).Select(Function(p) p.Name).ToList()
        End Function

        Private Shared Function Texto(fila As Object, campo As String) As String
            Dim p = TypeDescriptor.GetProperties(fila).Find(campo, True)
            If p Is Nothing Then Return ""
            Dim valor = p.GetValue(fila)
            If TypeOf valor Is Date Then Return CDate(valor).ToShortDateString()
            Return Convert.ToString(valor)
        End Function
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsBehavior
        ''' <summary>
        ''' This stub stores Editable but never applies it, so the grid stays read-only whatever it
        ''' holds, whereas in DevExpress an Editable of True, the default, lets the user edit cells
        ''' in place.
        ''' </summary>
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Friend Rejilla As GridView
        Public Property EnableAppearanceFocusedCell As Boolean = True

        ''' <summary>Several rows may be selected at once.</summary>
        Public Property MultiSelect As Boolean
            Get
                Return Rejilla.MultiSelect
            End Get
            Set(value As Boolean)
                Rejilla.MultiSelect = value
            End Set
        End Property
    End Class

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    Public Class GridView
        Inherits ColumnView

        Private Multiple As Boolean
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection With {.Rejilla = Me}
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public Property CustomizationFormBounds As Rectangle

        Friend Property MultiSelect As Boolean
            Get
                Return Multiple
            End Get
            Set(value As Boolean)
                Multiple = value
                If GridControl IsNot Nothing Then GridControl.MultiSelect = value
            End Set
        End Property

        Friend Overrides Sub Enlazar(rejilla As GridControl)
            rejilla.MultiSelect = Multiple
            MyBase.Enlazar(rejilla)
        End Sub
    End Class

End Namespace
