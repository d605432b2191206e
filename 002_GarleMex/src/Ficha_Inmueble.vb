' Partial WinForms form class marked DesignerGenerated so the Windows Forms designer manages it;
' it declares the controls as WithEvents fields, which lets Handles clauses elsewhere in the class
' bind to their events, plus public and private state fields that no shown code reads or writes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this is WithEvents, assigning a different control instance moves any Handles-bound
    ''' handlers to the new instance.
    ''' </summary>
    Friend WithEvents ListView_ModelosDocumentosInmobiliaria As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListView_ModelosDocumentosInmobiliariaAlq As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ComboBox_Inquilinos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_PropietariosVent As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_PropietariosAlq As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Picture_AVISO As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_AVISO As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Date_Visita_Fecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Visita_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBox_Visita_Hora As DevExpress.XtraEditors.ComboBoxEdit

    ''' <summary>
    ''' Being Public, these fields can be set or read by code outside the class, for example before
    ''' the form is shown or after it closes.
    ''' </summary>
    Public GUARDAR As Boolean
    Public Numero_de_Inmueble_al_Abrir As Int64
    Public Numero_de_REFERENCIA_al_Abrir As String
    Public referencia_seleccionada As String
    ''' <summary>
    ''' Dim at class level makes these fields Private, and each Int64 starts at 0.
    ''' </summary>
    Dim numero_Propietario As Int64
    Dim numero_Inmueble As Int64
    ''' <summary>
    ''' This field stays Nothing until it is assigned, so any call on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim colaPropietarios_en_Memoria As Queue

    Dim Foto_que_Tocas As Integer

    Dim NombreInicialVideo As String
    Dim NombreInicialDocumento As String
    Dim Primera_VisualMapaWeb As Boolean

    ''' <summary>
    ''' This field starts as Nothing rather than an empty string until it is assigned.
    ''' </summary>
    Dim Venta_o_Alquiler As String

End Class
