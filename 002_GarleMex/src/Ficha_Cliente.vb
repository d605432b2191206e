' Sets up and guards a client record form. On load it tags documents as client type with an
' all-zero record number, shows the logo file if present, fills the lists and the visit-time
' picker, loads the client for editing when one was requested, and loads visits. The shared
' GUARDAR flag marks unsaved changes: load clears it last, and closing checks it to offer a save.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Filtering
Imports System.Windows.Forms
Imports DevExpress.XtraRichEdit
Imports DevExpress.Office.Utils
Partial Public Class Ficha_Cliente
    Inherits System.Windows.Forms.Form

    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NumRegVis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Zona As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_GrupoClientes As System.Windows.Forms.ComboBox
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Button_EliminarDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_Informacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Button__EscanearDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_ModificarNombreDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AñadirNuevosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_DescargarTodosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AbrirDocumento As DevExpress.XtraEditors.SimpleButton
    Public WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer_OpenFile2 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents TextBox_Rename_Docu As System.Windows.Forms.TextBox
    Friend WithEvents Timer_EsperandoDocumentoScaneado As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Picture_AVISO As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_AVISO As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Visita_Hora As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox_Visita_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Date_Visita_Fecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label60 As System.Windows.Forms.Label

    Private Sub Ficha_Cliente_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a modified form prompts. Answering No lets the close go ahead and discards the
        ' changes.
        If GUARDAR = True Then
            Dim RESPUESTA
            RESPUESTA = MsgBox("La ficha del Cliente se ha modificado ¿Desea Guardar el Cliente?", vbYesNo + vbQuestion, "Ficha del Cliente Modificada")
            If RESPUESTA = vbYes Then
                ' The flag is cleared before saving so that the next close attempt does not ask
                ' again.
                GUARDAR = False
                guardaCliente()
                ' Cancelling keeps the form open after a save, so the user closes it a second time
                ' to leave.
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Ficha_Cliente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' "CL" marks the documents handled by this form as belonging to a client record.
        Tipo_Registro_Documento = "CL"
        '' CARGAR EL LOGOTIPO DE LA EMPRESA PARA IMPRIMIR EN LAS FICHAS DE LOS CLIENTES
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            ' The stream is opened read-only, so the logo file is never changed.
            Dim bip As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As System.Drawing.Image = System.Drawing.Image.FromStream(bip)
                ' The image is copied into a new Bitmap so the picture box does not depend on the
                ' stream, which is closed right after.
                Picture_LogoCliente.Image = New System.Drawing.Bitmap(Imagen_Leida)
            End Using
            bip.Close()
        End If
        ' Padding "0" on the right to 8 characters gives "00000000", the record number used before
        ' any client is loaded.
        Numero_Registro_Documento = "0".PadRight(8, "0")

        Carga_Tipos_de_Inmuebles()
        cargaCombos()

        ComboBox_Visita_Hora.Properties.Items.Clear()
        ' Hours 7 to 21 with minutes 0 to 55 in steps of 5 give 15 × 12 = 180 entries, from
        ' "07:00" to "21:55".
        For IH As Integer = 7 To 21
            For [IN] As Integer = 0 To 55 Step 5
                ' Both parts are left-padded to two digits, so hour 7 and minute 5 become "07:05".
                ComboBox_Visita_Hora.Properties.Items.Add(IH.ToString.Trim.PadLeft(2, "0") & ":" & [IN].ToString.Trim.PadLeft(2, "0"))
            Next
        Next

        Label_Situacion.Visible = False
        Picture_Impresora.Enabled = False
        '' CARGAR FICHA CLIENTE PARA EDICION

        If Val(Numero_de_Cliente_al_Abrir) > 0 Then
            cargaClienteEditar(Numero_de_Cliente_al_Abrir)
        End If
        ' Visits load whether or not a client was loaded for editing.
        Carga_Visitas()

        If Asociando_Cliente_a_Visita = True Then
            Me.Button_Grabar_Cliente.Text = "Guardar y Asociar a la Visita"
            ' The longer caption needs a wider button. A width of 100 becomes 150.
            Me.Button_Grabar_Cliente.Width = Me.Button_Grabar_Cliente.Width * 1.5
        End If

        ' The flag is cleared after all loading, so a freshly opened form counts as unmodified and
        ' closing it gives no prompt.
        GUARDAR = False
    End Sub
End Class
