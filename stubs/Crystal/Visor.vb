' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports; not its code):
' a plain viewer. There is no report engine: a DataTable or DataSet given as ReportSource is shown
' as a read-only table (a DataSet's first table); the selection formulas are only kept.
Imports System.Data

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Tabla As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                         .RowHeadersVisible = False, .BackgroundColor = SystemColors.Window}
        Private Origen As Object
        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Sub New()
            Controls.Add(Tabla)
        End Sub

        Public Property ReportSource As Object
            Get
                Return Origen
            End Get
            Set(value As Object)
                Origen = value
                Dim datos = TryCast(value, DataSet)
                Tabla.DataSource = If(datos IsNot Nothing AndAlso datos.Tables.Count > 0, datos.Tables(0), TryCast(value, DataTable))
            End Set
        End Property
    End Class

End Namespace
