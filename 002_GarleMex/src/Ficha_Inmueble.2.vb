' Declares the form's state fields plus its constructor and teardown; the constructor builds the
' designer controls, and Dispose releases the component container before the base form cleans up.
Imports System.Data.OleDb
Imports Rebex.Net

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

#Region "Variables Globales"
    Public Inmueble_de_un_Propietario As String = ""
    Dim NoAbrirDocumento As Boolean = False
    Dim NoAbrirVideo As Boolean = False
    ''' <summary>
    ''' This page counter starts at 1, not 0.
    ''' </summary>
    Dim Pagina_Fotos As Integer = 1

#End Region
#Region "Variables Globales para la Consulta Rápida de Particular"
    Public CADENA_Propietarios_REFERENCIAS As String = ""
    Private CADENA_Clientes_VENTAS_REFERENCIAS As String = ""
    Private CADENA_Clientes_ALQUILER_REFERENCIAS As String = ""
    Private CADENA_Clientes_INTERESADOS_REFERENCIAS As String = ""
    Private NoModifica As Boolean = False
    Public Asociando_Inmueble_a_Visita As Boolean = False
#End Region


#Region "Variables para Documentación"
    Private Comprador_Seleccionado_para_Documentacion As Integer = 0
    Private Inquilino_Seleccionado_para_Documentacion As Integer = 0
    Private Propietario_Seleccionado_para_Documentacion As Integer = 0

#End Region

#Region "Variables para el control del FTP"
    Dim Docu02 As String = ""
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created controls exist before any other
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's disposal still runs if releasing the
        ' components throws.
        Try
            ' Components are released only on an explicit dispose, not during finalization, and
            ' only when a container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms

End Class
