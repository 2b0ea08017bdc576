' Shows drawdown over distance as one blue line in a ZedGraph control. The constructor stores both
' arrays, and on load Init_Diagramm styles the pane and attaches the curve to an empty point list,
' which is then filled and redrawn.
Imports ZedGraph
Public Class Diagramm

    Dim Entf As Double()
    Dim Abs As Double()

    Dim lineDiagramm As LineItem
    Dim ptlDiagramm As New PointPairList

    Private Sub Diagramm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Init_Diagramm() Then
            ptlDiagramm.Clear()
            ' The curve holds this list, so points added after AddCurve still appear, and Add
            ' pairs Entf and Abs by index.
            ptlDiagramm.Add(Entf, Abs)
            ZedGraphControl1.AxisChange()
            ZedGraphControl1.Invalidate()
        End If
    End Sub

    Private Function Init_Diagramm() As Boolean
        Try
            Dim myPane As GraphPane = Me.ZedGraphControl1.GraphPane
            myPane.Fill = New Fill(Color.FromArgb(200, Color.White), Color.FromArgb(140, Color.LightGreen), 90)
            ' X-Achse
            myPane.XAxis.Scale.Min = 0
            ' The last distance sets the axis end, so Entf must be non-empty; an empty array
            ' throws here and nothing is plotted.
            myPane.XAxis.Scale.Max = Entf(Entf.Length - 1)
            myPane.XAxis.Title.Text = "Entfernung in [m]"
            ' Titel
            myPane.Title.Text = "Absenkung nach Theis"
            ' DIAGRAMM
            lineDiagramm = myPane.AddCurve("", ptlDiagramm, Color.Blue, SymbolType.None)
            lineDiagramm.Line.IsAntiAlias = True
            lineDiagramm.Line.Width = 2
            ' Y-Achse
            myPane.YAxis.Scale.MaxAuto = True
            myPane.YAxis.Scale.MinAuto = True
            myPane.YAxis.Title.Text = "Absenkung in [m]"
            ' Neu Anzeigen
            ZedGraphControl1.AxisChange()
            ZedGraphControl1.Invalidate()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub New(ByVal _Entf As Double(), ByVal _Abs As Double())
        InitializeComponent()
        Entf = _Entf
        Abs = _Abs
    End Sub
End Class
