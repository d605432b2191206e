''' <summary>
''' Hosts a Crystal Reports viewer; its load handler does nothing.
''' </summary>
Public Class frmVisorInformes

    Private Sub CrystalReportViewer_VisorInformes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer_VisorInformes.Load

    End Sub
End Class
