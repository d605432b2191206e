' Form for one visit record, with a documents list, an owners list and time pickers. Load fills
' the two time combo boxes with the same slots, then calls Carga_Clientes, Carga_Inmueble and
' Carga_Propietarios, and calls Carga_Visita only when a visit number was supplied. It then takes
' the associated client and property numbers from the shared entry values, showing the associate
' buttons when a value is zero. Closing reads the GUARDAR flag and may offer to save through
' SimpleButton6_Click before the form goes away.
Partial Public Class Ficha_Visita
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pending-changes flag read by FormClosing. Load always ends by clearing it, so a form that
    ''' has just opened closes without a prompt unless something sets it again.
    ''' </summary>
    Dim GUARDAR As Boolean

    Friend WithEvents Button_ModificarNombreDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AñadirNuevosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_DescargarTodosDocumentos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AbrirDocumento As DevExpress.XtraEditors.SimpleButton
    Public WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox_HoraPrevista As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBox_HoraVisita As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_AsociarInmueble01 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AsociarInmueble02 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AsociarCliente01 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_AsociarCliente02 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_ClienteAsociado As System.Windows.Forms.Timer
    Friend WithEvents Timer_InmuebleAsociado As System.Windows.Forms.Timer
    Friend WithEvents Operaciones01 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListView_ListaPropietarios As System.Windows.Forms.ListView
    Friend WithEvents Propietario As System.Windows.Forms.ColumnHeader
    Friend WithEvents NIF As System.Windows.Forms.ColumnHeader
    Friend WithEvents NumReg As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents TextBox_Rename_Docu As System.Windows.Forms.TextBox
    Friend WithEvents Timer_OpenFile2 As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer_EsperandoDocumentoScaneado As System.Windows.Forms.Timer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton

    Private Sub Ficha_Visita_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If GUARDAR = True Then
            Dim RESPUESTA As Object

            ' Only reached while GUARDAR is True. Answering No falls through, and the form closes
            ' without saving.
            RESPUESTA = MsgBox("La ficha de Visita se ha modificado ¿Desea Guardar la Ficha de Visita?", vbYesNo + vbQuestion, "Ficha de Visita Modificada")
            If RESPUESTA = vbYes Then
                ' The flag is cleared before the save runs, so a later close attempt does not ask
                ' again unless something sets the flag back to True.
                GUARDAR = False
                SimpleButton6_Click(SimpleButton6, System.EventArgs.Empty)
                ' Cancelling the close keeps the form open after the save, so the user must close
                ' it a second time.
                e.Cancel = True
            End If

        End If

    End Sub

#Region "DATAGRID Documentos Asociados a la VISITA"
    Private Sub Ficha_Visita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This shared value is set before any loading calls run.
        Tipo_Registro_Documento = "VI"

        With ComboBox_HoraPrevista
            .Properties.Items.Clear()
            ComboBox_HoraVisita.Properties.Items.Clear()

            Dim chora As String
            ' Hours 7 to 21 with minutes 0 to 55 in steps of 5 give 15 × 12 = 180 identical
            ' entries in each combo box, from "07:00" to "21:55". PadLeft turns 7 into "07" and 5
            ' into "05".
            For hora As Integer = 7 To 21
                For minutos As Integer = 0 To 55 Step 5
                    chora = hora.ToString.Trim.PadLeft(2, "0"c) & ":" & _
                                            minutos.ToString.Trim.PadLeft(2, "0"c)
                    ComboBox_HoraPrevista.Properties.Items.Add(chora)
                    ComboBox_HoraVisita.Properties.Items.Add(chora)

                Next

            Next
        End With

        Call Carga_Clientes()
        Call Carga_Inmueble()
        Call Carga_Propietarios()

        ' A zero or negative number means a new visit, so no stored visit is loaded.
        If Numero_de_la_Visita_al_Entrar > 0 Then
            Call Carga_Visita()
        End If

        ' This reset runs after Carga_Visita, so the two associated numbers end up holding only
        ' the entry values, or zero.
        NumClienteAsociadoaVisita = 0
        NumInmuebleAsociadoaVisita = 0

        ' Zero means the form was opened without a client. The associate buttons are made visible
        ' so one can be chosen. Otherwise they keep their designer visibility.
        If Numero_de_Cliente_al_Entrar = 0 Then
            Button_AsociarCliente01.Visible = True
            Button_AsociarCliente02.Visible = True

        Else
            NumClienteAsociadoaVisita = Numero_de_Cliente_al_Entrar 'Cargado por main_Crm
        End If

        If Numero_de_Inmueble_al_Entrar = 0 Then
            Button_AsociarInmueble01.Visible = True
            Button_AsociarInmueble02.Visible = True

        Else
            NumInmuebleAsociadoaVisita = Numero_de_Inmueble_al_Entrar 'Cargado por Main_crm
        End If


        ' The flag is cleared last, after every control has been filled.
        GUARDAR = False
    End Sub


#End Region

End Class
