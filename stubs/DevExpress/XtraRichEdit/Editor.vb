' Stand-in for DevExpress.XtraRichEdit (RichEditControl, its Document API and the font/style
' repository items; not DevExpress code): a WinForms RichTextBox holding the document as RTF.
' LoadDocument reads an RTF file (other files as plain text); SaveDocument writes RTF whatever the
' format asked (a ".doc" written here is RTF, which word processors open); Print prints the text.
' Document positions are character offsets in Document.Text. Mono's RichTextBox drops pictures,
' so each picture stands in the text as a mark "[Imagen N]" and goes back into the RTF on saving.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraRichEdit.API.Native

Namespace Global.DevExpress.XtraRichEdit

    Public Enum DocumentFormat
        Undefined
        PlainText
        Rtf
        Doc
    End Enum

    Public Class RichEditControl
        Inherits RichTextBox

        Public ReadOnly Property Document As Document
        Public Property MenuManager As Object
        ' The RTF picture groups of the document; picture i stands in the text as Marca(i).
        Private ReadOnly Imagenes As New List(Of String)

        Public Sub New()
            Document = New Document(Me)
            HideSelection = False
        End Sub

        Public Sub LoadDocument(fileName As String)
            Dim contenido = File.ReadAllText(fileName, System.Text.Encoding.Default)
            Imagenes.Clear()
            If contenido.TrimStart().StartsWith("{\rtf") Then Rtf = SacarImagenes(contenido) Else Text = contenido
            Modified = False
        End Sub

        Private Shared Function Marca(indice As Integer) As String
            Return "[Imagen " & (indice + 1) & "]"
        End Function

        ''' <summary>Puts a mark in place of each picture group (a Word picture's plain copy goes).</summary>
        Private Function SacarImagenes(rtf As String) As String
            Dim i = rtf.IndexOf("{\nonshppict", StringComparison.Ordinal)
            While i >= 0
                rtf = rtf.Remove(i, FinDeGrupo(rtf, i) - i)
                i = rtf.IndexOf("{\nonshppict", StringComparison.Ordinal)
            End While
            i = rtf.IndexOf("{\pict", StringComparison.Ordinal)
            While i >= 0
                Dim desde = rtf.LastIndexOf("{\*\shppict", i, StringComparison.Ordinal)
                If desde < 0 OrElse FinDeGrupo(rtf, desde) < i Then desde = i
                Dim hasta = FinDeGrupo(rtf, desde)
                Dim fin = FinDeGrupo(rtf, i)
                Imagenes.Add(rtf.Substring(i, fin - i))
                rtf = rtf.Substring(0, desde) & Marca(Imagenes.Count - 1) & rtf.Substring(hasta)
                i = rtf.IndexOf("{\pict", StringComparison.Ordinal)
            End While
            Return rtf
        End Function

        ''' <summary>The offset just after the group that opens at this brace.</summary>
        Private Shared Function FinDeGrupo(rtf As String, inicio As Integer) As Integer
            Dim nivel = 0
            For i = inicio To rtf.Length - 1
                Select Case rtf(i)
                    Case "\"c
                        i += 1
                    Case "{"c
                        nivel += 1
                    Case "}"c
                        nivel -= 1
                        If nivel = 0 Then Return i + 1
                End Select
            Next
            Return rtf.Length
        End Function

        Public Sub SaveDocument(fileName As String, documentFormat As DocumentFormat)
            If documentFormat = DocumentFormat.PlainText Then
                File.WriteAllText(fileName, Text, System.Text.Encoding.Default)
            Else
                Dim contenido = Rtf
                For i = 0 To Imagenes.Count - 1
                    contenido = contenido.Replace(Marca(i), Imagenes(i))
                Next
                File.WriteAllText(fileName, contenido, System.Text.Encoding.Default)
            End If
            Modified = False
        End Sub

        ''' <summary>Prints the document's text, wrapped to the page, as many pages as it takes.</summary>
        Public Sub Print()
            Dim resto = Text
            For i = 0 To Imagenes.Count - 1
                resto = resto.Replace(Marca(i), "")
            Next
            ' Its own layout, whole lines a page: Mono's GenericTypographic is one shared object, which
            ' its controls leave without wrapping.
            Using documento As New PrintDocument, letra As New Font(Font.FontFamily, 10),
                  forma As New StringFormat(StringFormatFlags.LineLimit Or StringFormatFlags.NoClip) With {.Trimming = StringTrimming.None}
                AddHandler documento.PrintPage,
                    Sub(sender, e)
                        ' The page laid out in points, the margins (hundredths of an inch) turned to them:
                        ' Mono's printer page takes its own units as points and sent the lines past the paper.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        Dim margen = New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
                        Dim caben, lineas As Integer
                        e.Graphics.MeasureString(resto, letra, margen.Size, forma, caben, lineas)
                        e.Graphics.DrawString(resto, letra, Brushes.Black, margen, forma)
                        resto = resto.Substring(Math.Min(Math.Max(caben, 1), resto.Length))
                        e.HasMorePages = resto.Length > 0
                    End Sub
                documento.Print()
            End Using
        End Sub

        ''' <summary>Puts a picture (as an RTF PNG picture) at this character offset: its mark goes in the text.</summary>
        Friend Sub PonerImagen(posicion As Integer, imagen As Image)
            Dim datos As Byte()
            Using flujo As New MemoryStream
                imagen.Save(flujo, ImageFormat.Png)
                datos = flujo.ToArray()
            End Using
            Dim ancho = CInt(imagen.Width * 1440 / Math.Max(imagen.HorizontalResolution, 1))
            Dim alto = CInt(imagen.Height * 1440 / Math.Max(imagen.VerticalResolution, 1))
            Imagenes.Add("{\pict\pngblip\picw" & imagen.Width & "\pich" & imagen.Height & "\picwgoal" & ancho &
                         "\pichgoal" & alto & " " & BitConverter.ToString(datos).Replace("-", "") & "}")
            PonerTexto(posicion, Marca(Imagenes.Count - 1))
        End Sub

        Friend Sub PonerTexto(posicion As Integer, texto As String)
            [Select](Math.Min(posicion, TextLength), 0)
            SelectedText = texto
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraRichEdit.API.Native

    <Flags>
    Public Enum SearchOptions
        None = 0
        CaseSensitive = 1
        WholeWord = 2
    End Enum

    Public Enum SearchDirection
        Forward
        Backward
    End Enum

    Public Class DocumentPosition
        Friend ReadOnly Editor As RichEditControl
        Friend ReadOnly Posicion As Integer

        Friend Sub New(editor As RichEditControl, posicion As Integer)
            Me.Editor = editor
            Me.Posicion = posicion
        End Sub

        Public Function ToInt() As Integer
            Return Posicion
        End Function

        ''' <summary>The document holding this position, to change between Begin and End.</summary>
        Public Function BeginUpdateDocument() As SubDocument
            Return New SubDocument(Editor)
        End Function

        Public Sub EndUpdateDocument(document As SubDocument)
        End Sub

        Public Overrides Function ToString() As String
            Return Posicion.ToString()
        End Function
    End Class

    Public Class DocumentRange
        Public ReadOnly Property Start As DocumentPosition
        Public ReadOnly Property Length As Integer

        Friend Sub New(start As DocumentPosition, length As Integer)
            Me.Start = start
            Me.Length = length
        End Sub

        Public ReadOnly Property [End] As DocumentPosition
            Get
                Return New DocumentPosition(Start.Editor, Start.Posicion + Length)
            End Get
        End Property

        Public Function BeginUpdateDocument() As SubDocument
            Return New SubDocument(Start.Editor)
        End Function

        Public Sub EndUpdateDocument(document As SubDocument)
        End Sub
    End Class

    Public Class CharacterProperties
        Friend ReadOnly Rango As DocumentRange
        Public Property ForeColor As Color?
        Public Property BackColor As Color?

        Friend Sub New(rango As DocumentRange)
            Me.Rango = rango
        End Sub
    End Class

    Public Interface ISearchResult
        ReadOnly Property CurrentResult As DocumentRange
        Function FindNext() As Boolean
    End Interface

    ''' <summary>The text of the document: text and pictures go in at a position.</summary>
    Public Class SubDocument
        Protected ReadOnly Editor As RichEditControl

        Friend Sub New(editor As RichEditControl)
            Me.Editor = editor
        End Sub

        Public ReadOnly Property Text As String
            Get
                Return Editor.Text
            End Get
        End Property

        Public ReadOnly Property Range As DocumentRange
            Get
                Return CreateRange(0, Editor.TextLength)
            End Get
        End Property

        Public Function CreateRange(start As Integer, length As Integer) As DocumentRange
            start = Math.Max(0, Math.Min(start, Editor.TextLength))
            Return New DocumentRange(New DocumentPosition(Editor, start), Math.Max(0, Math.Min(length, Editor.TextLength - start)))
        End Function

        Public Function InsertText(position As DocumentPosition, text As String) As DocumentRange
            Editor.PonerTexto(position.Posicion, text)
            Return CreateRange(position.Posicion, text.Length)
        End Function

        Public Sub InsertImage(position As DocumentPosition, image As Image)
            Editor.PonerImagen(position.Posicion, image)
        End Sub

        ''' <summary>Where the text is found from this offset on, or -1.</summary>
        Friend Function Buscar(texto As String, desde As Integer, opciones As SearchOptions) As Integer
            Dim todo = Editor.Text
            Dim comparar = If(opciones.HasFlag(SearchOptions.CaseSensitive), StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim i = If(texto = "" OrElse desde > todo.Length, -1, todo.IndexOf(texto, desde, comparar))
            While i >= 0 AndAlso opciones.HasFlag(SearchOptions.WholeWord) AndAlso Not PalabraEntera(todo, i, texto.Length)
                i = If(i + 1 > todo.Length, -1, todo.IndexOf(texto, i + 1, comparar))
            End While
            Return i
        End Function

        ''' <summary>No letter or digit joins the match on a side where the match itself starts or ends with one.</summary>
        Private Shared Function PalabraEntera(todo As String, i As Integer, largo As Integer) As Boolean
            Dim pegadoAntes = i > 0 AndAlso Char.IsLetterOrDigit(todo(i)) AndAlso Char.IsLetterOrDigit(todo(i - 1))
            Dim fin = i + largo
            Dim pegadoDespues = fin < todo.Length AndAlso Char.IsLetterOrDigit(todo(fin - 1)) AndAlso Char.IsLetterOrDigit(todo(fin))
            Return Not pegadoAntes AndAlso Not pegadoDespues
        End Function
    End Class

    ''' <summary>The main document of a RichEditControl.</summary>
    Public Class Document
        Inherits SubDocument

        Friend Sub New(editor As RichEditControl)
            MyBase.New(editor)
        End Sub

        Public ReadOnly Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(Editor, Editor.SelectionStart)
            End Get
        End Property

        Public ReadOnly Property Selection As DocumentRange
            Get
                Return New DocumentRange(CaretPosition, Editor.SelectionLength)
            End Get
        End Property

        ''' <summary>Replaces every match, keeping the formatting around it; returns how many.</summary>
        Public Function ReplaceAll(searchString As String, replaceString As String, options As SearchOptions) As Integer
            Dim cuantos = 0
            Dim i = Buscar(searchString, 0, options)
            While i >= 0
                Editor.Select(i, searchString.Length)
                Editor.SelectedText = replaceString
                cuantos += 1
                i = Buscar(searchString, i + replaceString.Length, options)
            End While
            Return cuantos
        End Function

        Public Function StartSearch(searchString As String, options As SearchOptions, direction As SearchDirection, range As DocumentRange) As ISearchResult
            Return New Busqueda(Me, searchString, options, range)
        End Function

        Public Function BeginUpdateCharacters(range As DocumentRange) As CharacterProperties
            Return New CharacterProperties(range)
        End Function

        ''' <summary>Gives the range the colours that were set.</summary>
        Public Sub EndUpdateCharacters(properties As CharacterProperties)
            Dim inicio = Editor.SelectionStart, largo = Editor.SelectionLength
            Editor.Select(properties.Rango.Start.Posicion, properties.Rango.Length)
            If properties.ForeColor.HasValue Then Editor.SelectionColor = properties.ForeColor.Value
            If properties.BackColor.HasValue Then Editor.SelectionBackColor = properties.BackColor.Value
            Editor.Select(inicio, largo)
        End Sub

        Private Class Busqueda
            Implements ISearchResult

            Private ReadOnly Documento As Document
            Private ReadOnly Texto As String
            Private ReadOnly Opciones As SearchOptions
            Private ReadOnly Rango As DocumentRange
            Private Hallado As DocumentRange

            Public Sub New(documento As Document, texto As String, opciones As SearchOptions, rango As DocumentRange)
                Me.Documento = documento
                Me.Texto = texto
                Me.Opciones = opciones
                Me.Rango = rango
            End Sub

            Public ReadOnly Property CurrentResult As DocumentRange Implements ISearchResult.CurrentResult
                Get
                    Return Hallado
                End Get
            End Property

            Public Function FindNext() As Boolean Implements ISearchResult.FindNext
                Dim desde = If(Hallado Is Nothing, Rango.Start.Posicion, Hallado.Start.Posicion + Hallado.Length)
                Dim i = Documento.Buscar(Texto, desde, Opciones)
                Hallado = If(i >= 0 AndAlso i + Texto.Length <= Rango.Start.Posicion + Rango.Length, Documento.CreateRange(i, Texto.Length), Nothing)
                Return Hallado IsNot Nothing
            End Function
        End Class
    End Class

End Namespace

Namespace Global.DevExpress.XtraRichEdit.Design

    ''' <summary>The font sizes to choose from.</summary>
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits XtraEditors.Repository.RepositoryItemComboBox

        Public Property Control As RichEditControl

        Public Sub New()
            Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "24", "28", "36", "48", "72"})
        End Sub
    End Class

    Public Class RepositoryItemRichEditStyleEdit
        Inherits XtraEditors.Repository.RepositoryItemComboBox

        Public Property Control As RichEditControl
    End Class

End Namespace
