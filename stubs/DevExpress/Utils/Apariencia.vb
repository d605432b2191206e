' Stand-in for DevExpress.Utils and DevExpress.LookAndFeel (not DevExpress code): the appearance,
' look-and-feel and tool-tip objects that the designers set. Looks are plain properties; tool tips
' hand on to a WinForms ToolTip. No DevExpress.Utils.Drawing namespace on purpose: a file that
' imports DevExpress.Utils writes Drawing.Image meaning System.Drawing.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class AppearanceObject
        ''' <summary>
        ''' Setting a colour here leaves Options.UseBackColor and the other Use flags false, and
        ''' nothing draws with it, unlike DevExpress, where setting BackColor, ForeColor, Font and
        ''' the like turns on the matching Use flag.
        ''' </summary>
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property Font As Font
        Public Property GradientMode As LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys

        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
    End Class

    ''' <summary>Tool tips of the controls of a form, shown by a WinForms ToolTip.</summary>
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly Consejo As New ToolTip

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Active As Boolean
            Get
                Return Consejo.Active
            End Get
            Set(value As Boolean)
                Consejo.Active = value
            End Set
        End Property

        Public Property AutoPopDelay As Integer
            Get
                Return Consejo.AutoPopDelay
            End Get
            Set(value As Integer)
                Consejo.AutoPopDelay = value
            End Set
        End Property

        ''' <summary>The title is the tip's text until a text of its own is set.</summary>
        Public Sub SetTitle(control As Control, value As String)
            ' Here a title only fills an empty tip, and a later SetToolTip replaces it, unlike
            ' DevExpress, which shows the title above the tip's text.
            If Consejo.GetToolTip(control) = "" Then Consejo.SetToolTip(control, value)
        End Sub

        Public Sub SetToolTip(control As Control, value As String)
            Consejo.SetToolTip(control, value)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Consejo.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
    End Class

End Namespace
