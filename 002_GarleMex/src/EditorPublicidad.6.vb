' Lets the user lay out an advertisement by placing labels on Panel1, then saves that layout to a
' single file under Ruta and reads it back. Adding a label and loading a model both attach the
' same shared mouse handlers, so labels made either way can be edited and dragged alike. Saving
' writes one line: a header ending in "-" and then nine fields per label, taken from
' PanelHerramientas and Panel1. cargaModeloSeleccionado splits that line in the same order, so the
' two must change together.
Imports DevExpress.XtraRichEdit.Commands.Internal
Imports DevExpress.XtraRichEdit.Keyboard.ShortCutRichEditCommands

Partial Public Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    Private Sub SimpleButton_AnadirEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_AnadirEtiqueta.Click

        Dim snc As New Label 'funciona
        ' The number is the panel's control count plus one, taken before the Add, so name and text
        ' match: with three controls already on Panel1, both become NuevaEtiqueta_4.
        snc.Text = "NuevaEtiqueta_" & (Panel1.Controls.Count + 1).ToString
        snc.Name = "NuevaEtiqueta_" & (Panel1.Controls.Count + 1).ToString
        snc.AutoSize = True


        ' These are the same handlers cargaModeloSeleccionado attaches to labels it has to
        ' rebuild, so new and reloaded labels behave alike.
        AddHandler snc.MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
        AddHandler snc.MouseClick, AddressOf Me.clickGenerico_MouseClick
        AddHandler snc.MouseDown, AddressOf Me.downGenerico_MouseDown
        AddHandler snc.MouseMove, AddressOf Me.moveGenerico_MouseMove

        Panel1.Controls.Add(snc)

    End Sub


    Private Sub Button_GuardarModelo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GuardarModelo.Click
        Try

            Dim cadenaGuardado As String = ""
            Dim elemento As Label
            Dim elemntoOtros As Control

            Me.Cursor = Cursors.WaitCursor

            If System.IO.Directory.Exists(Ruta & "Publicidad") = False Then System.IO.Directory.CreateDirectory(Ruta & "Publicidad")
            ' Create returns an open stream; closing it at once leaves the file free for the
            ' StreamWriter below.
            If System.IO.File.Exists(Ruta & "Publicidad\SAVEIMP.Dat") = False Then System.IO.File.Create(Ruta & "Publicidad\SAVEIMP.Dat").Close()

            ' The header ends at the first "-", which is where the loader starts reading records;
            ' its day, month, year and second parts contain no "-".
            cadenaGuardado += "SAVEIMP_" & Now.Day.ToString & "_" & Now.Month.ToString & "_" & Now.Year.ToString & "_" & Now.Second.ToString & "-"

            For Each elemento In PanelHerramientas.Controls
                ' Tool-panel records end every field with "#". Panel1 records end their last field
                ' with "$", which the loader turns back into "#".
                cadenaGuardado += elemento.Name & "#" & elemento.Parent.Name & "#" & elemento.Text & "#" & elemento.Location.X.ToString & "#" & elemento.Location.Y.ToString & "#" & elemento.Font.Bold.ToString & "#" & elemento.Font.Name.ToString & "#" & elemento.Font.Size.ToString & "#" & elemento.ForeColor.ToString & "#"
            Next

            For Each elemntoOtros In Panel1.Controls
                cadenaGuardado += elemntoOtros.Name & "#" & elemntoOtros.Parent.Name & "#" & elemntoOtros.Text & "#" & elemntoOtros.Location.X.ToString & "#" & elemntoOtros.Location.Y.ToString & "#" & elemntoOtros.Font.Bold.ToString & "#" & elemntoOtros.Font.Name.ToString & "#" & elemntoOtros.Font.Size.ToString & "#" & elemntoOtros.ForeColor.ToString & "$"
            Next

            ' A StreamWriter opened with only a path overwrites the file, so each save replaces
            ' the one stored model.
            Dim QuieroGuardarElModelo As New System.IO.StreamWriter(Ruta & "Publicidad\SAVEIMP.Dat")
            QuieroGuardarElModelo.WriteLine(cadenaGuardado)
            QuieroGuardarElModelo.Close()

            MsgBox("Modelo guardado correctamente")
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            ' Any error is shown as a message and the cursor is restored.
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub


    ' Fields from another property: the one of this reference goes into INMUEBLE_PUBLICIDAD, which
    ' the fields dropped from now on show.
    Private Sub Button_ImportarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ImportarInmueble.Click
        Dim Referencia As String = InputBox("Referencia del Inmueble", "Importar Inmueble")
        ' InputBox gives an empty string on Cancel, so cancelling or entering only blanks does
        ' nothing.
        If Referencia.Trim = "" Then Exit Sub
        If Gestion_Inmuebles.cargaInmueblePublicidad(Referencia) = False Then
            MsgBox("No existe ningún Inmueble con esa referencia", MsgBoxStyle.Information, "Importar Inmueble")
        End If
    End Sub


    Private Sub Button_CargarModelo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CargarModelo.Click
        ' With no saved model, nothing happens and no message is shown.
        If System.IO.File.Exists(Ruta & "Publicidad\SAVEIMP.Dat") Then cargaModeloSeleccionado(Ruta & "Publicidad\SAVEIMP.Dat")
    End Sub


    ''' <summary>
    ''' Puts the labels back as Button_GuardarModelo saved them: after the header (up to its "-"),
    ''' records of nine fields (name, parent, text, X, Y, bold, font, size, colour), each field
    ''' ended by "#" ("$" ends a design-area record). A label the form lacks (a caption or an added
    ''' label) is made again with the handlers those get.
    ''' </summary>
    Private Sub cargaModeloSeleccionado(ByVal nombreModelo As String)
        Dim Linea As String = System.IO.File.ReadAllText(nombreModelo).Trim
        ' Turning "$" into "#" makes every field end in "#", so the split leaves one empty item
        ' after the last record. Two records give 19 items, and the loop runs for i = 0 and i = 9
        ' only.
        Dim Campos() As String = Mid(Linea, InStr(Linea, "-") + 1).Replace("$", "#").Split("#"c)
        For i As Integer = 0 To Campos.Length - 9 Step 9
            ' Controls.Item by name returns Nothing when the name is absent. Panel1 is searched
            ' first, then PanelHerramientas; Nothing from both means the label must be rebuilt.
            Dim Elemento As Control = If(Panel1.Controls.Item(Campos(i)), PanelHerramientas.Controls.Item(Campos(i)))
            If Elemento Is Nothing Then
                Elemento = New Label With {.Name = Campos(i), .AutoSize = True}
                AddHandler Elemento.MouseDoubleClick, AddressOf Me.clickGenerico_MouseDClickLabel
                AddHandler Elemento.MouseClick, AddressOf Me.clickGenerico_MouseClick
                AddHandler Elemento.MouseDown, AddressOf Me.downGenerico_MouseDown
                AddHandler Elemento.MouseMove, AddressOf Me.moveGenerico_MouseMove
            ElseIf Elemento.Parent Is PanelHerramientas And Campos(i + 1) = Panel1.Name Then
                ' A field label goes onto the page as a drop puts it there.
                AddHandler Elemento.MouseDoubleClick, AddressOf clickGenerico_MouseDClickCampo
                AddHandler Elemento.MouseClick, AddressOf clickGenerico_MouseClick
                RemoveHandler Elemento.MouseMove, AddressOf ControlOnMouseDown
            End If
            ' A control has one parent, so adding it to the other panel's collection moves it
            ' there.
            If Campos(i + 1) = Panel1.Name Then Panel1.Controls.Add(Elemento) Else PanelHerramientas.Controls.Add(Elemento)
            Elemento.Text = Campos(i + 2)
            Elemento.Location = New Point(CInt(Campos(i + 3)), CInt(Campos(i + 4)))
            ' The bold flag was stored through Boolean.ToString, so only "True" gives bold; any
            ' other value gives regular.
            Elemento.Font = New Font(Campos(i + 6), CSng(Campos(i + 7)), If(Campos(i + 5) = "True", FontStyle.Bold, FontStyle.Regular))
            ' The colour as Color.ToString wrote it: "Color [Red]" or "Color [A=255, R=1, G=2, B=3]".
            Dim Color_Texto() As String = Campos(i + 8).Replace("Color [", "").Replace("]", "").Split(","c)
            ' Four parts means the ARGB form. After the split the parts read "A=255", " R=1", "
            ' G=2" and " B=3", so Mid from 3 skips "A=" and Mid from 4 skips the space and letter,
            ' giving 255, 1, 2 and 3.
            If Color_Texto.Length = 4 Then
                Elemento.ForeColor = Color.FromArgb(Val(Mid(Color_Texto(0), 3)), Val(Mid(Color_Texto(1), 4)), Val(Mid(Color_Texto(2), 4)), Val(Mid(Color_Texto(3), 4)))
            Else
                ' A named colour leaves one part, such as "Red", which FromName looks up.
                Elemento.ForeColor = Color.FromName(Color_Texto(0))
            End If
        Next
    End Sub


End Class
