Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Q, T, S, t und r in der Reihenfolge der Felder
        Dim Felder() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5}
        Dim Werte(4) As Double
        For i As Integer = 0 To 4
            If Not Double.TryParse(Felder(i).Text, Werte(i)) OrElse Not Werte(i) > 0 Then
                MessageBox.Show("Bitte in jedes Feld eine positive Zahl eingeben.", Me.Text)
                Felder(i).Focus()
                Return
            End If
        Next
        Dim Q As Double = Werte(0), T As Double = Werte(1), S As Double = Werte(2)
        Dim Zeit As Double = Werte(3), r As Double = Werte(4)
        ' 100 Entfernungen von r/100 bis r
        Dim Entf(99) As Double
        Dim Abs(99) As Double
        For i As Integer = 0 To 99
            Entf(i) = r * (i + 1) / 100
            Abs(i) = Q / (4 * Math.PI * T) * W(Entf(i) ^ 2 * S / (4 * T * Zeit))
        Next
        Dim Fenster As New Diagramm(Entf, Abs)
        Fenster.Show()
    End Sub

    ''' <summary>
    ''' Brunnenfunktion nach Theis W(u) = E1(u): Reihe bis u = 1,
    ''' darüber die Näherung nach Abramowitz und Stegun (5.1.56).
    ''' </summary>
    Private Function W(ByVal u As Double) As Double
        If u > 1 Then
            Return Math.Exp(-u) / u * (u * u + 2.334733 * u + 0.250621) / (u * u + 3.330657 * u + 1.681534)
        End If
        Dim Summe As Double = -0.5772156649015329 - Math.Log(u)
        Dim Glied As Double = -1
        For n As Integer = 1 To 30
            Glied = -Glied * u / n
            Summe += Glied / n
        Next
        Return Summe
    End Function
End Class
