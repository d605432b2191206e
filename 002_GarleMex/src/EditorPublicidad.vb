' Declares a Windows Forms window along with its WithEvents controls and the fields that hold
' mouse, picture-box position, drag and resize state. The constructor builds the controls through
' InitializeComponent. Dispose releases the shared component container before handing off to the
' base form's disposal.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Form
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EditorPublicidad
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Label_Texto As System.Windows.Forms.Label
    Friend WithEvents Button_CerrarBusqueda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton_Estilo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Picture_Impresora As System.Windows.Forms.PictureBox
    Friend WithEvents menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SimpleButton_AnadirEtiqueta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_AnadirEtiqueta As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button_CargarModelo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_GuardarModelo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button_ImportarInmueble As DevExpress.XtraEditors.SimpleButton

    'Variables de uso Global en esta clase.
    Dim mMousePointDown As System.Drawing.Point
    Dim mMousePointDownScrCo As System.Drawing.Point
    Dim mMousePointMove As System.Drawing.Point
    Dim mMousePointUp As System.Drawing.Point
    Dim mMousePointDeltaX As Single
    ''' <summary>
    ''' These stored picture-box positions start at zero until they are assigned.
    ''' </summary>
    Dim mPicBoxTopWhenMouseDown As Integer = 0
    Dim mPicBoxLeftWhenMouseDown As Integer = 0
    Dim mPicBoxTopWhenMouseDownSC As Integer = 0
    Dim mPicBoxLeftWhenMouseDownSC As Integer = 0
    Dim mPicBoxOldHeight As Integer
    Dim mPicBoxOldWidth As Integer

    Dim mDrawRect As Boolean = False

    Dim mPicBoxMouseDownFlag As Boolean = False
    Dim mPicBoxMouseMovedFlag As Boolean = False

    ''' <summary>
    ''' There is one flag for each corner and each edge of a rectangle, eight in all, and every one
    ''' starts False.
    ''' </summary>
    Dim mMouseIsOnRectTopLeftFlag As Boolean = False
    Dim mMouseIsOnRectTopFlag As Boolean = False
    Dim mMouseIsOnRectTopRightFlag As Boolean = False
    Dim mMouseIsOnRectRightFlag As Boolean = False
    Dim mMouseIsOnRectBottomRightFlag As Boolean = False
    Dim mMouseIsOnRectBottomFlag As Boolean = False
    Dim mMouseIsOnRectBottomLeftFlag As Boolean = False
    Dim mMouseIsOnRectLeftFlag As Boolean = False
    Dim mblnResizingPicBoxFlag As Boolean = False
    Dim mblnCheckDragFlag As Boolean = False
    Dim mblnDragOKFlag As Boolean = False

    Dim miI As Integer = 0
    Dim miI2 As Integer = 0

    Dim miLB1Lines As Integer = 0

    Dim xR As Integer
    Dim yR As Integer
    Dim m_ty As System.Type
    Friend WithEvents labelGenerico As System.Windows.Forms.Label
    Private controlSeleccionado As String
    Private xy As String
    ''' <summary>
    ''' This ContextMenu is created along with each form instance, and it is a separate object from
    ''' the ContextMenuStrip held in menu.
    ''' </summary>
    Private menuCntxt As New ContextMenu
    Dim fuenteOriginal As Font

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure MyBase.Dispose runs even when disposing the container
        ' throws.
        Try
            ' When disposing is False the container is left untouched. The Nothing check skips the
            ' call when no container was ever assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
