' Stand-in for DevExpress.XtraEditors.ProgressBarControl (not DevExpress code): a WinForms
' ProgressBar whose Properties carry Minimum/Maximum and whose Position is the value.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraEditors.Repository

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        ''' <summary>
        ''' Minimum and Maximum live on this owning control, so without one they throw; DevExpress's
        ''' repository item keeps them itself.
        ''' </summary>
        Friend Owner As ProgressBar
        Public Property PercentView As Boolean = True
        Public Property ShowTitle As Boolean

        Public Property Minimum As Integer
            Get
                Return Owner.Minimum
            End Get
            Set(value As Integer)
                Owner.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return Owner.Maximum
            End Get
            Set(value As Integer)
                Owner.Maximum = value
            End Set
        End Property
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New Repository.RepositoryItemProgressBar With {.Owner = Me}

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(value As Integer)
                Me.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property
    End Class

End Namespace
