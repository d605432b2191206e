' Stand-in for the .NET Framework chart control (System.Windows.Forms.DataVisualization.Charting;
' not its code), which Mono ships unimplemented: a plain chart with the members GarleMex calls.
' The points of the first series are drawn as a pie (or as bars), with their labels, on the
' control and when printed; areas, legends and styles are only kept.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Bar
        Column
        ''' <summary>
        ''' Bar is the first member, so it is the chart type of any Series whose ChartType is not
        ''' set, while in the .NET chart the default is Column.
        ''' </summary>
        Pie
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        Yes
        No
    End Enum

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property IsTextAutoFit As Boolean
        Public Property TitleAlignment As StringAlignment
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValue As Double
    End Class

    ''' <summary>The points of a series; a change repaints the chart that shows it.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Grafico As Chart

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.AxisLabel = Convert.ToString(xValue), .YValue = Convert.ToDouble(yValue)})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If Grafico IsNot Nothing Then Grafico.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Grafico IsNot Nothing Then Grafico.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly Grafico As Chart

        Friend Sub New(grafico As Chart)
            Me.Grafico = grafico
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Points.Grafico = Grafico
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class ChartPrinting
        Private ReadOnly Grafico As Chart

        Friend Sub New(grafico As Chart)
            Me.Grafico = grafico
        End Sub

        Public Sub PrintPaint(graphics As Graphics, position As Rectangle)
            Grafico.Dibujar(graphics, position)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Printing As ChartPrinting
        Public Property BackSecondaryColor As Color
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle

        Public Sub New()
            Printing = New ChartPrinting(Me)
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dibujar(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>The first series' points in the rectangle: a pie with a legend, or bars.</summary>
        Friend Sub Dibujar(g As Graphics, r As Rectangle)
            If BorderlineDashStyle = ChartDashStyle.Solid Then g.DrawRectangle(New Pen(BorderlineColor), r.X, r.Y, r.Width - 1, r.Height - 1)
            ' Only the first series is drawn, unlike the .NET chart, which draws every series.
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Exit Sub
            Dim Puntos = Series(0).Points
            Dim Total = Puntos.Sum(Function(p) Math.Abs(p.YValue))
            Dim Colores = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.Gray}
            Dim Lado = Math.Min(r.Width * 2 \ 3, r.Height) - 20
            Dim Inicio As Single = -90
            For i = 0 To Puntos.Count - 1
                Using Brocha As New SolidBrush(Colores(i Mod Colores.Length))
                    ' Every type but Pie is drawn as upright bars, so Bar looks the same as
                    ' Column, unlike the .NET chart, which draws Bar as horizontal bars.
                    If Series(0).ChartType = SeriesChartType.Pie Then
                        Dim Angulo = If(Total = 0, 0, CSng(360 * Math.Abs(Puntos(i).YValue) / Total))
                        g.FillPie(Brocha, r.X + 10, r.Y + 10, Lado, Lado, Inicio, Angulo)
                        Inicio += Angulo
                    Else
                        Dim Alto = If(Total = 0, 0, CInt((r.Height - 20) * Math.Abs(Puntos(i).YValue) / Puntos.Max(Function(p) Math.Abs(p.YValue))))
                        g.FillRectangle(Brocha, r.X + 10 + i * (Lado \ Puntos.Count), r.Bottom - 10 - Alto, Math.Max(1, Lado \ Puntos.Count - 4), Alto)
                    End If
                    g.FillRectangle(Brocha, r.X + Lado + 20, r.Y + 10 + i * 18, 10, 10)
                End Using
                g.DrawString(Puntos(i).AxisLabel & ": " & Puntos(i).YValue, Font, Brushes.Black, r.X + Lado + 34, r.Y + 8 + i * 18)
            Next
        End Sub
    End Class

End Namespace
