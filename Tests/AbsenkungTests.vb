''' <summary>
''' Tests drive the chart window Diagramm and the input form Form1 only through their controls,
''' reading the single curve's points from the ZedGraph pane, or checking that the curve list is
''' empty. The Form1 test fills the five text boxes, clicks the button, and picks up the chart the
''' click opened.
''' </summary>
<TestFixture>
Public Class AbsenkungTests

    Private Shared Function Grafik(ByVal Fenster As Diagramm) As GraphPane
        ' The control is looked up by name, so renaming it in the designer makes every test fail
        ' with a null reference.
        Return CType(Fenster.Controls("ZedGraphControl1"), ZedGraphControl).GraphPane
    End Function

    <Test>
    Public Sub Diagramm_ZeigtDiePunkteUndEndetBeiDerLetztenEntfernung()
        Dim Entf() As Double = {1, 2, 5, 10}
        Dim Abs() As Double = {0.9, 0.6, 0.3, 0.1}
        Using Fenster As New Diagramm(Entf, Abs)
            Fenster.Show()
            Dim Punkte As IPointList = Grafik(Fenster).CurveList.Single().Points
            Assert.That(Enumerable.Range(0, Punkte.Count).Select(Function(i) Punkte(i).X), [Is].EqualTo(Entf))
            Assert.That(Enumerable.Range(0, Punkte.Count).Select(Function(i) Punkte(i).Y), [Is].EqualTo(Abs))
            Assert.That(Grafik(Fenster).XAxis.Scale.Max, [Is].EqualTo(10))
        End Using
    End Sub

    <Test>
    Public Sub Diagramm_BleibtOhneWerteLeer()
        Using Fenster As New Diagramm(New Double() {}, New Double() {})
            Assert.DoesNotThrow(AddressOf Fenster.Show)
            Assert.That(Fenster.Visible)
            Assert.That(Grafik(Fenster).CurveList, [Is].Empty)
        End Using
    End Sub

    <Test>
    Public Sub Form1_OeffnetDiagrammDerAbsenkungNachTheis()
        Dim Q As Double = 0.005, T As Double = 0.002
        ' u = r²·S / (4·T·t) ist 0,0005 bei r/100 = 1 m und 5 bei r = 100 m
        Dim Werte() As Double = {Q, T, 0.0004, 100, 100}
        Using Eingabe As New Form1()
            Eingabe.Show()
            For i As Integer = 0 To 4
                Eingabe.Controls("TextBox" & (i + 1)).Text = CStr(Werte(i))
            Next
            CType(Eingabe.Controls("Button1"), Button).PerformClick()
            ' Single fails unless the click opened exactly one chart.
            Using Fenster As Diagramm = Application.OpenForms.OfType(Of Diagramm)().Single()
                Dim Punkte As IPointList = Grafik(Fenster).CurveList.Single().Points
                Dim Faktor As Double = Q / (4 * Math.PI * T)
                Assert.That(Punkte.Count, [Is].EqualTo(100))
                Assert.That(Punkte(0).X, [Is].EqualTo(1).Within(0.000000001))
                ' With u = 0.0005 the series branch of W applies, and W(0.0005) is about 7.0242.
                Assert.That(Punkte(0).Y, [Is].EqualTo(Faktor * 7.0242).Within(0.1).Percent)
                Assert.That(Punkte(99).X, [Is].EqualTo(100))
                ' With u = 5 the rational approximation applies (u > 1), and W(5) is about
                ' 0.0011483.
                Assert.That(Punkte(99).Y, [Is].EqualTo(Faktor * 0.0011483).Within(0.1).Percent)
            End Using
        End Using
    End Sub
End Class
