' A form that opens a rich-text document or template from disk and lets the user insert a chosen
' database-field text at the caret. It also reads linked visit, client, property and owner records
' from fixed-length random-access .dat files and hands them to TRASPASA_Datos. The caller sets the
' public fields, Timer1_Tick then loads the file and picks template or document mode, and
' Rellena_la_Plantilla uses the record numbers. In template mode those numbers are zeroed first,
' so no record is read or passed on.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraScheduler.Drawing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Math

Partial Public Class EditaDocumento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True selects template mode: Bar1 is shown, the window title changes and the record numbers
    ''' are reset to 0.
    ''' </summary>
    Public Es_Plantilla As Boolean
    Public Nombre_Documento As String
    ''' <summary>
    ''' Joined to Nombre_Documento with no separator added, so it must end with a path separator.
    ''' </summary>
    Public Ruta_de_la_Plantilla As String

    ''' <summary>
    ''' One-based record positions in the matching .dat files; 0 or a number past the last record
    ''' means that file is not read in Rellena_la_Plantilla.
    ''' </summary>
    Public Numero_de_Visita_al_Abrir As Integer
    Public Numero_de_Inmueble_al_Abrir As Integer
    Public Numero_de_Cliente_al_Abrir As Integer
    Public Numero_de_Propietario_al_Abrir As Integer

    ''' <summary>
    ''' Set to False for templates and True for documents in Timer1_Tick.
    ''' </summary>
    Dim Rellenar_Plantilla01 As Boolean


    ' The direct-print caller leaves it unset: it stays empty, as the callers that have no title set it.
    Public Titulo_Documento_Visita_a_Inmueble_Cliente As String = ""

    Friend WithEvents RichEditControl1 As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Titulo_Documento As DevExpress.XtraBars.BarEditItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Datos_BD As DevExpress.XtraBars.BarListItem

    ''' <summary>
    ''' The caller sets the public fields between New and Show; the timers start once the form is
    ''' up: Timer1 opens the document, Timer_otros then fills it (and prints it for direct printing).
    ''' </summary>
    Private Sub EditaDocumento_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Timer_otros.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so the load runs only once.
        Timer1.Enabled = False


        ' Nombre_Documento must be set before this tick, since Trim on Nothing throws.
        Titulo_Documento.EditValue = Nombre_Documento.Trim()

        If Es_Plantilla = True Then
            BarEditItem_BasesdeDatos.EditValue = "Todas las BD"
            ' With all four numbers at 0, every guard in Rellena_la_Plantilla fails, so a template
            ' is never filled with record data.
            Numero_de_Cliente_al_Abrir = 0
            Numero_de_Inmueble_al_Abrir = 0
            Numero_de_Propietario_al_Abrir = 0
            Numero_de_Visita_al_Abrir = 0
            Me.Text = "Editor de Plantillas de la Inmobiliaria"
            Me.Bar1.Visible = True
            Rellenar_Plantilla01 = False
        Else
            Me.Text = "Editor de Documentos de la Inmobiliaria"

            Me.Bar1.Visible = False
            Rellenar_Plantilla01 = True
        End If

        ' A blank name skips loading and leaves the editor empty.
        If Nombre_Documento.Trim <> "" Then
            RichEditControl1.LoadDocument(Ruta_de_la_Plantilla + Nombre_Documento)
        End If

        ' For documents the title box is cleared after loading, so the file name is not shown
        ' unless the override below supplies a title.
        If Es_Plantilla = False Then
            Titulo_Documento.EditValue = ""
        End If

        ' When this title is non-blank it overrides the title and also becomes Nombre_Documento.
        If Titulo_Documento_Visita_a_Inmueble_Cliente.Trim <> "" Then

            Nombre_Documento = Titulo_Documento_Visita_a_Inmueble_Cliente
            Titulo_Documento.EditValue = Titulo_Documento_Visita_a_Inmueble_Cliente
        End If

    End Sub

    Private Sub Datos_BD_ListItemClick(sender As System.Object, e As DevExpress.XtraBars.ListItemClickEventArgs) Handles Datos_BD.ListItemClick

        ' The caption shows the text of the entry just picked.
        Datos_BD.Caption = Datos_BD.Strings(e.Index)

    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        ' Inserts the value of BarEditItem_Datos_BD at the caret. BeginUpdateDocument on the caret
        ' position returns the sub-document holding the caret, so text typed into a header or a
        ' text box lands there.
        Dim position As DevExpress.XtraRichEdit.API.Native.DocumentPosition = RichEditControl1.Document.CaretPosition
        Dim replaceRange As DevExpress.XtraRichEdit.API.Native.SubDocument
        replaceRange = position.BeginUpdateDocument()
        Try
            replaceRange.InsertText(position, BarEditItem_Datos_BD.EditValue.ToString)
        Catch ex As Exception
            Dim replaceRange2 As DevExpress.XtraRichEdit.API.Native.SubDocument
            replaceRange2 = RichEditControl1.Document.Selection.BeginUpdateDocument()
            replaceRange2.InsertText(position, BarEditItem_Datos_BD.EditValue.ToString)
            RichEditControl1.Document.Selection.EndUpdateDocument(replaceRange2)
        End Try
        ' Pairs the BeginUpdateDocument above and runs after either branch.
        position.EndUpdateDocument(replaceRange)

    End Sub

    ''' <summary>
    ''' Works on visit record 1 only: it reads that visit's client and property, then calls
    ''' TRASPASA_Datos once for each owner slice of the property.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim Visitas01_RECORD As Estructura_Visitas01

        Dim s_Ruta As String = RUTA_LOCAL & "\Data\" & "Visitas01.dat"
        ' FreeFile is called after the previous FileOpen, so each of the four files gets its own
        ' number.
        Dim FICHERO_visitas01 As Integer = FreeFile()


        FileClose(FICHERO_visitas01)
        ' Random mode with record length Len(record) makes FileGet(n) read the n-th fixed-size
        ' record.
        FileOpen(FICHERO_visitas01, s_Ruta, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visitas01_RECORD))

        Dim Clientes01_RECORD As Estructura_Clientes01

        Dim s_Ruta_clientes As String = RUTA_LOCAL & "\Data\" & "Clientes01.dat"
        Dim FICHERO_clientes01 As Integer = FreeFile()

        FileClose(FICHERO_clientes01)
        FileOpen(FICHERO_clientes01, s_Ruta_clientes, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Clientes01_RECORD))

        Dim Inmuebles01_RECORD As Estructura_Inmueble01

        Dim s_Ruta_inmuebles As String = RUTA_LOCAL & "\Data\" & "Inmuebles01.dat"
        Dim FICHERO_inmuebles01 As Integer = FreeFile()

        FileClose(FICHERO_inmuebles01)
        FileOpen(FICHERO_inmuebles01, s_Ruta_inmuebles, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmuebles01_RECORD))


        Dim Propietarios01_RECORD As Estructura_Propietario01

        ' The owners file is built from Ruta plus "Data\" rather than RUTA_LOCAL plus "\Data\", so
        ' Ruta must end in a separator.
        Dim s_Ruta_propietarios As String = Ruta & "Data\" & "Propietarios01.dat"
        Dim FICHERO_propietarios01 As Integer = FreeFile()

        FileClose(FICHERO_propietarios01)
        FileOpen(FICHERO_propietarios01, s_Ruta_propietarios, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietarios01_RECORD))

        Try
        Dim NumReg As Integer
        Dim NumReg_cliente As Integer
        Dim NumReg_inmueble As Integer

        Dim Referencia_Propietarios01 As String = ""

        Dim Referencia01 As String = ""
        NumReg = 1
        FileGet(FICHERO_visitas01, Visitas01_RECORD, NumReg)

        ' Val of the stored text; a blank or non-numeric value gives 0 and leaves the client
        ' record at its defaults.
        NumReg_cliente = Val(Visitas01_RECORD.NumReg_Cliente)
        If NumReg_cliente > 0 Then FileGet(FICHERO_clientes01, Clientes01_RECORD, NumReg_cliente)

        NumReg_inmueble = Val(Visitas01_RECORD.NumReg_Inmueble)
        FileGet(FICHERO_inmuebles01, Inmuebles01_RECORD, NumReg_inmueble)

        Referencia_Propietarios01 = ""
        ' The owner field holds 8-character references back to back. With a trimmed length of 20,
        ' i takes 1, 9 and 17, giving three slices joined by "|", and the last slice has 4
        ' characters.
        For i As Integer = 1 To Len(Inmuebles01_RECORD.REFERENCIA_PROPIETARIO.Trim) Step 8
            If i = 1 Then
                Referencia_Propietarios01 = Mid(Inmuebles01_RECORD.REFERENCIA_PROPIETARIO, i, 8)
            Else
                Referencia_Propietarios01 = Referencia_Propietarios01 & "|" & Mid(Inmuebles01_RECORD.REFERENCIA_PROPIETARIO, i, 8)
            End If
        Next i

        ' A blank owner field gives a single empty element, so the loop still runs once.
        Dim Nombres_Propietarios01() As String = Split(Referencia_Propietarios01, "|")

        Referencia_Propietarios01 = ""
        Referencia01 = ""
        For i As Integer = 0 To Nombres_Propietarios01.Count - 1

            ' A slice whose Val is 0 reads nothing. The record then keeps the previous owner's
            ' data, or its defaults, and TRASPASA_Datos is still called.
            If Val(Nombres_Propietarios01(i)) > 0 Then FileGet(FICHERO_propietarios01, Propietarios01_RECORD, Val(Nombres_Propietarios01(i)))

            TRASPASA_Datos(Clientes01_RECORD, Inmuebles01_RECORD, Propietarios01_RECORD, Visitas01_RECORD)

        Next i

        Finally
        ' The Finally closes all four files even when a read inside the Try throws.
        FileClose(FICHERO_clientes01)
        FileClose(FICHERO_inmuebles01)
        FileClose(FICHERO_propietarios01)
        FileClose(FICHERO_visitas01)
        End Try

    End Sub

    ''' <summary>
    ''' Reads each record whose number lies between 1 and the record count of its file. It then
    ''' calls TRASPASA_Datos once per valid number, each time with all four records, so it can make
    ''' up to four identical calls.
    ''' </summary>
    Private Sub Rellena_la_Plantilla()

        Dim Visitas01_RECORD As Estructura_Visitas01

        Dim s_Ruta As String = RUTA_LOCAL & "\Data\" & "Visitas01.dat"
        Dim FICHERO_visitas01 As Integer = FreeFile()

        FileClose(FICHERO_visitas01)
        FileOpen(FICHERO_visitas01, s_Ruta, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visitas01_RECORD))

        Dim Clientes01_RECORD As Estructura_Clientes01

        Dim s_Ruta_clientes As String = RUTA_LOCAL & "\Data\" & "Clientes01.dat"
        Dim FICHERO_clientes01 As Integer = FreeFile()

        FileClose(FICHERO_clientes01)
        FileOpen(FICHERO_clientes01, s_Ruta_clientes, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Clientes01_RECORD))

        Dim Inmuebles01_RECORD As Estructura_Inmueble01

        Dim s_Ruta_inmuebles As String = RUTA_LOCAL & "\Data\" & "Inmuebles01.dat"
        Dim FICHERO_inmuebles01 As Integer = FreeFile()

        FileClose(FICHERO_inmuebles01)
        FileOpen(FICHERO_inmuebles01, s_Ruta_inmuebles, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmuebles01_RECORD))


        Dim Propietarios01_RECORD As Estructura_Propietario01

        Dim s_Ruta_propietarios As String = Ruta & "Data\" & "Propietarios01.dat"
        Dim FICHERO_propietarios01 As Integer = FreeFile()

        FileClose(FICHERO_propietarios01)
        FileOpen(FICHERO_propietarios01, s_Ruta_propietarios, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietarios01_RECORD))


        ' "/" is floating division, so a trailing partial record does not count. For example, a
        ' 1000-byte file with 300-byte records gives 3.33: record 3 passes and record 4 fails.
        If Numero_de_Visita_al_Abrir > 0 And Numero_de_Visita_al_Abrir <= (LOF(FICHERO_visitas01) / Len(Visitas01_RECORD)) Then


            FileGet(FICHERO_visitas01, Visitas01_RECORD, Numero_de_Visita_al_Abrir)

        End If

        If Numero_de_Cliente_al_Abrir > 0 And Numero_de_Cliente_al_Abrir <= (LOF(FICHERO_clientes01) / Len(Clientes01_RECORD)) Then

            FileGet(FICHERO_clientes01, Clientes01_RECORD, Numero_de_Cliente_al_Abrir)

        End If

        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= (LOF(FICHERO_inmuebles01) / Len(Inmuebles01_RECORD)) Then

            FileGet(FICHERO_inmuebles01, Inmuebles01_RECORD, Numero_de_Inmueble_al_Abrir)

        End If

        If Numero_de_Propietario_al_Abrir > 0 And Numero_de_Propietario_al_Abrir <= (LOF(FICHERO_propietarios01) / Len(Propietarios01_RECORD)) Then

            FileGet(FICHERO_propietarios01, Propietarios01_RECORD, Numero_de_Propietario_al_Abrir)

        End If

        ' The same range checks are repeated here. If only the visit and client numbers are valid,
        ' TRASPASA_Datos runs twice, and the property and owner records stay at their defaults.
        If Numero_de_Visita_al_Abrir > 0 And Numero_de_Visita_al_Abrir <= (LOF(FICHERO_visitas01) / Len(Visitas01_RECORD)) Then

            TRASPASA_Datos(Clientes01_RECORD, Inmuebles01_RECORD, Propietarios01_RECORD, Visitas01_RECORD)

        End If
        If Numero_de_Cliente_al_Abrir > 0 And Numero_de_Cliente_al_Abrir <= (LOF(FICHERO_clientes01) / Len(Clientes01_RECORD)) Then

            TRASPASA_Datos(Clientes01_RECORD, Inmuebles01_RECORD, Propietarios01_RECORD, Visitas01_RECORD)

        End If
        If Numero_de_Propietario_al_Abrir > 0 And Numero_de_Propietario_al_Abrir <= (LOF(FICHERO_propietarios01) / Len(Propietarios01_RECORD)) Then

            TRASPASA_Datos(Clientes01_RECORD, Inmuebles01_RECORD, Propietarios01_RECORD, Visitas01_RECORD)

        End If
        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= (LOF(FICHERO_inmuebles01) / Len(Inmuebles01_RECORD)) Then

            TRASPASA_Datos(Clientes01_RECORD, Inmuebles01_RECORD, Propietarios01_RECORD, Visitas01_RECORD)

        End If

        ' All four files are closed at the end, in the same order as in SimpleButton1_Click.
        FileClose(FICHERO_clientes01)
        FileClose(FICHERO_inmuebles01)
        FileClose(FICHERO_propietarios01)
        FileClose(FICHERO_visitas01)

    End Sub


End Class
