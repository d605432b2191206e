' When the form loads, its handler moves the window's top-left corner to point (0, 0), which is
' the screen's top-left corner for a top-level form.
Imports Rebex
Imports Rebex.IO
Imports Rebex.Net
Imports Rebex.Mail
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Math
Imports Rebex.IO.Compression

Public Class ProcesandoRegistros

    Private Sub ProcesandoRegistros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim algo As New Point(0, 0)
        Me.Location = algo
    End Sub
End Class
