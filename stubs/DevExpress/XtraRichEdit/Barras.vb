' Stand-in for DevExpress.XtraRichEdit.UI (the editing bars, their command items and the bar
' controller; not DevExpress code): each command item is a bar button that, once the controller
' ties it to a RichEditControl, does its edit on the RichTextBox (cut, paste, bold, alignment,
' colours, open, save as, print...). Items whose edit a RichTextBox lacks only raise ItemClick.
Imports System.ComponentModel
Imports DevExpress.XtraBars

Namespace Global.DevExpress.XtraRichEdit.UI

    ''' <summary>Ties the command items to the editor they act on.</summary>
    Public Class RichEditBarController
        Inherits Component
        Implements ISupportInitialize

        Private Editor As RichEditControl
        Public ReadOnly Property BarItems As New List(Of BarItem)

        Public Property RichEditControl As RichEditControl
            Get
                Return Editor
            End Get
            Set(value As RichEditControl)
                Editor = value
                Atar()
            End Set
        End Property

        Private Sub Atar()
            For Each item In BarItems
                If TypeOf item Is OrdenDeEdicion Then CType(item, OrdenDeEdicion).Control = Editor
                If TypeOf item Is EdicionDeLetra Then CType(item, EdicionDeLetra).Control = Editor
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Atar()
        End Sub
    End Class

    Public Class ClipboardBar
        Inherits Bar
    End Class

    Public Class FontBar
        Inherits Bar
    End Class

    Public Class ParagraphBar
        Inherits Bar
    End Class

    Public Class CommonBar
        Inherits Bar
    End Class

    ''' <summary>A bar button that does its edit on the editor after ItemClick.</summary>
    Public Class OrdenDeEdicion
        Inherits BarButtonItem

        Friend Control As RichEditControl
        Private ReadOnly Accion As Action(Of RichEditControl)

        Protected Sub New(titulo As String, accion As Action(Of RichEditControl))
            Caption = titulo
            Me.Accion = accion
        End Sub

        Public Overrides Sub PerformClick()
            MyBase.PerformClick()
            If Control IsNot Nothing AndAlso Accion IsNot Nothing Then Accion(Control)
        End Sub

        Protected Shared Sub CambiarEstilo(r As RichEditControl, estilo As FontStyle)
            Dim letra = If(r.SelectionFont, r.Font)
            r.SelectionFont = New Font(letra, letra.Style Xor estilo)
        End Sub

        Protected Shared Sub CambiarTamaño(r As RichEditControl, puntos As Single)
            Dim letra = If(r.SelectionFont, r.Font)
            r.SelectionFont = New Font(letra.FontFamily, Math.Max(1, letra.Size + puntos), letra.Style)
        End Sub

        Protected Shared Sub ElegirColor(actual As Color, poner As Action(Of Color))
            Using dialogo As New ColorDialog With {.Color = actual}
                If dialogo.ShowDialog() = DialogResult.OK Then poner(dialogo.Color)
            End Using
        End Sub

        Protected Shared Sub ElegirLetra(r As RichEditControl)
            Using dialogo As New FontDialog With {.Font = If(r.SelectionFont, r.Font)}
                If dialogo.ShowDialog() = DialogResult.OK Then r.SelectionFont = dialogo.Font
            End Using
        End Sub

        Protected Shared Sub AbrirDocumento(r As RichEditControl)
            Using dialogo As New OpenFileDialog
                If dialogo.ShowDialog() = DialogResult.OK Then r.LoadDocument(dialogo.FileName)
            End Using
        End Sub

        Protected Shared Sub GuardarDocumento(r As RichEditControl)
            Using dialogo As New SaveFileDialog
                ' Always writes RTF, whatever extension the file name has, whereas DevExpress
                ' saves in the format the chosen file type names.
                If dialogo.ShowDialog() = DialogResult.OK Then r.SaveDocument(dialogo.FileName, DocumentFormat.Rtf)
            End Using
        End Sub
    End Class

    ''' <summary>A bar combo whose chosen value the editor's selection takes (font name, size or style).</summary>
    Public Class EdicionDeLetra
        Inherits BarEditItem

        Friend Control As RichEditControl

        Protected Sub New(poner As Action(Of RichEditControl, String))
            AddHandler EditValueChanged,
                Sub()
                    If Control IsNot Nothing AndAlso EditValue IsNot Nothing AndAlso EditValue.ToString() <> "" Then
                        Try
                            poner(Control, EditValue.ToString())
                        Catch ex As ArgumentException
                        End Try
                    End If
                End Sub
        End Sub
    End Class

    Public Class ChangeFontNameItem
        Inherits EdicionDeLetra

        Public Sub New()
            MyBase.New(Sub(r, nombre) r.SelectionFont = New Font(nombre, If(r.SelectionFont, r.Font).Size, If(r.SelectionFont, r.Font).Style))
        End Sub
    End Class

    Public Class ChangeFontSizeItem
        Inherits EdicionDeLetra

        Public Sub New()
            MyBase.New(Sub(r, tamaño) r.SelectionFont = New Font(If(r.SelectionFont, r.Font).FontFamily, CSng(tamaño), If(r.SelectionFont, r.Font).Style))
        End Sub
    End Class

    Public Class ChangeStyleItem
        Inherits BarEditItem
    End Class

    Public Class PasteItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Pegar", Sub(r) r.Paste())
        End Sub
    End Class

    Public Class CutItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Cortar", Sub(r) r.Cut())
        End Sub
    End Class

    Public Class CopyItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Copiar", Sub(r) r.Copy())
        End Sub
    End Class

    Public Class PasteSpecialItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Pastes just as PasteItem does, whereas DevExpress's item opens the Paste Special
            ' dialog to choose a format.
            MyBase.New("Pegado especial", Sub(r) r.Paste())
        End Sub
    End Class

    Public Class UndoItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Deshacer", Sub(r) r.Undo())
        End Sub
    End Class

    Public Class RedoItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Rehacer", Sub(r) r.Redo())
        End Sub
    End Class

    Public Class FontSizeIncreaseItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("A+", Sub(r) CambiarTamaño(r, 2))
        End Sub
    End Class

    Public Class FontSizeDecreaseItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("A-", Sub(r) CambiarTamaño(r, -2))
        End Sub
    End Class

    Public Class ToggleFontBoldItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("N", Sub(r) CambiarEstilo(r, FontStyle.Bold))
        End Sub
    End Class

    Public Class ToggleFontItalicItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("K", Sub(r) CambiarEstilo(r, FontStyle.Italic))
        End Sub
    End Class

    Public Class ToggleFontUnderlineItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("S", Sub(r) CambiarEstilo(r, FontStyle.Underline))
        End Sub
    End Class

    Public Class ToggleFontDoubleUnderlineItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Toggles single underline, the same as ToggleFontUnderlineItem, whereas DevExpress's
            ' item applies a double underline.
            MyBase.New("SS", Sub(r) CambiarEstilo(r, FontStyle.Underline))
        End Sub
    End Class

    Public Class ToggleFontStrikeoutItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Tachado", Sub(r) CambiarEstilo(r, FontStyle.Strikeout))
        End Sub
    End Class

    Public Class ToggleFontDoubleStrikeoutItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Toggles single strikeout, the same as ToggleFontStrikeoutItem, whereas DevExpress's
            ' item applies a double strikeout.
            MyBase.New("Tachado doble", Sub(r) CambiarEstilo(r, FontStyle.Strikeout))
        End Sub
    End Class

    Public Class ToggleFontSuperscriptItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("x²", Sub(r) r.SelectionCharOffset = If(r.SelectionCharOffset > 0, 0, 4))
        End Sub
    End Class

    Public Class ToggleFontSubscriptItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("x₂", Sub(r) r.SelectionCharOffset = If(r.SelectionCharOffset < 0, 0, -4))
        End Sub
    End Class

    Public Class ChangeFontColorItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Color", Sub(r) ElegirColor(r.SelectionColor, Sub(c) r.SelectionColor = c))
        End Sub
    End Class

    Public Class ChangeFontBackColorItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Resaltar", Sub(r) ElegirColor(r.SelectionBackColor, Sub(c) r.SelectionBackColor = c))
        End Sub
    End Class

    Public Class ChangeTextCaseItem
        Inherits BarSubItem

        Public Sub New()
            Caption = "Aa"
        End Sub
    End Class

    Public Class MakeTextUpperCaseItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("MAYÚSCULAS", Sub(r) r.SelectedText = r.SelectedText.ToUpper())
        End Sub
    End Class

    Public Class MakeTextLowerCaseItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("minúsculas", Sub(r) r.SelectedText = r.SelectedText.ToLower())
        End Sub
    End Class

    Public Class ToggleTextCaseItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("aA", Nothing)
        End Sub
    End Class

    Public Class ClearFormattingItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Only resets the selection's font to the control's font, so colours, highlight and
            ' offsets stay, whereas DevExpress's item clears all character formatting.
            MyBase.New("Borrar formato", Sub(r) r.SelectionFont = r.Font)
        End Sub
    End Class

    Public Class ShowFontFormItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Fuente...", Sub(r) ElegirLetra(r))
        End Sub
    End Class

    Public Class ToggleBulletedListItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Viñetas", Sub(r) r.SelectionBullet = Not r.SelectionBullet)
        End Sub
    End Class

    Public Class ToggleNumberingListItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Numeración", Nothing)
        End Sub
    End Class

    Public Class ToggleMultiLevelListItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Lista multinivel", Nothing)
        End Sub
    End Class

    Public Class DecreaseIndentItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("<-", Sub(r) r.SelectionIndent = Math.Max(0, r.SelectionIndent - 20))
        End Sub
    End Class

    Public Class IncreaseIndentItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("->", Sub(r) r.SelectionIndent += 20)
        End Sub
    End Class

    Public Class ToggleParagraphAlignmentLeftItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Izquierda", Sub(r) r.SelectionAlignment = HorizontalAlignment.Left)
        End Sub
    End Class

    Public Class ToggleParagraphAlignmentCenterItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Centro", Sub(r) r.SelectionAlignment = HorizontalAlignment.Center)
        End Sub
    End Class

    Public Class ToggleParagraphAlignmentRightItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Derecha", Sub(r) r.SelectionAlignment = HorizontalAlignment.Right)
        End Sub
    End Class

    Public Class ToggleParagraphAlignmentJustifyItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Sets left alignment, the same as the left-alignment item, whereas DevExpress's item
            ' justifies the paragraph.
            MyBase.New("Justificar", Sub(r) r.SelectionAlignment = HorizontalAlignment.Left)
        End Sub
    End Class

    Public Class ToggleShowWhitespaceItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("¶", Nothing)
        End Sub
    End Class

    Public Class ChangeParagraphLineSpacingItem
        Inherits BarSubItem

        Public Sub New()
            Caption = "Interlineado"
        End Sub
    End Class

    Public Class SetSingleParagraphSpacingItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Interlineado 1", Nothing)
        End Sub
    End Class

    Public Class SetSesquialteralParagraphSpacingItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Interlineado 1,5", Nothing)
        End Sub
    End Class

    Public Class SetDoubleParagraphSpacingItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Interlineado 2", Nothing)
        End Sub
    End Class

    Public Class ShowLineSpacingFormItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Interlineado...", Nothing)
        End Sub
    End Class

    Public Class AddSpacingBeforeParagraphItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Espacio antes", Nothing)
        End Sub
    End Class

    Public Class RemoveSpacingBeforeParagraphItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Quitar espacio antes", Nothing)
        End Sub
    End Class

    Public Class AddSpacingAfterParagraphItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Espacio después", Nothing)
        End Sub
    End Class

    Public Class RemoveSpacingAfterParagraphItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Quitar espacio después", Nothing)
        End Sub
    End Class

    Public Class ChangeParagraphBackColorItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Colours the selected text's background, the same as the highlight item, whereas
            ' DevExpress's item shades the whole paragraph.
            MyBase.New("Sombreado", Sub(r) ElegirColor(r.SelectionBackColor, Sub(c) r.SelectionBackColor = c))
        End Sub
    End Class

    Public Class ShowParagraphFormItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Párrafo...", Nothing)
        End Sub
    End Class

    Public Class ShowEditStyleFormItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Estilos...", Nothing)
        End Sub
    End Class

    Public Class FindItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Buscar", Nothing)
        End Sub
    End Class

    Public Class ReplaceItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Reemplazar", Nothing)
        End Sub
    End Class

    Public Class FileNewItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Nuevo", Sub(r) r.Clear())
        End Sub
    End Class

    Public Class FileOpenItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Abrir", Sub(r) AbrirDocumento(r))
        End Sub
    End Class

    Public Class FileSaveItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Guardar", Nothing)
        End Sub
    End Class

    Public Class FileSaveAsItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Guardar como", Sub(r) GuardarDocumento(r))
        End Sub
    End Class

    Public Class QuickPrintItem
        Inherits OrdenDeEdicion

        Public Sub New()
            MyBase.New("Imprimir", Sub(r) r.Print())
        End Sub
    End Class

    Public Class PrintItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Calls the same Print as QuickPrintItem, whereas DevExpress's item first shows a
            ' print dialog.
            MyBase.New("Imprimir...", Sub(r) r.Print())
        End Sub
    End Class

    Public Class PrintPreviewItem
        Inherits OrdenDeEdicion

        Public Sub New()
            ' Calls the same Print as QuickPrintItem, whereas DevExpress's item opens a print
            ' preview window.
            MyBase.New("Vista previa", Sub(r) r.Print())
        End Sub
    End Class

End Namespace
