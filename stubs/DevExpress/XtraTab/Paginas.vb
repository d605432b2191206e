' Stand-in for DevExpress.XtraTab (not DevExpress code): XtraTabControl is a WinForms TabControl
' and XtraTabPage a TabPage; appearances and look-and-feel are plain properties.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraTab

    ''' <summary>
    ''' Tab control and pages on WinForms tabs; SelectedTabPage reads the selected WinForms tab,
    ''' giving Nothing when that tab is not an XtraTabPage.
    ''' </summary>
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New PageAppearance
    End Class

End Namespace
