''' <summary>
''' Rates a climate from seven numeric inputs: two temperature and humidity pairs each get a comfort
''' rating, precipitation, sunshine and wind get their own ratings, and a weighted sum gives an
''' index and its verbal class. Inputs and Results fix the order in which values are read and shown,
''' and that order matches the indices used in BTcal_Click.
''' </summary>
Public Class TCI
    Friend Function Inputs() As TextBox()
        Return {TextBox1, TextBox2, TXtem, TXhum, TXprec, TXsun, TXwind}
    End Function

    Friend Function Results() As Label()
        Return {LBCID, LBCIA, LBLprec, LBLsun, LBLwind, LBLfinal, LBLkind}
    End Function

    Private Function Comfort(temperature As Double, humidity As Double) As Double
        Dim effective = temperature - 0.4 * (temperature - 10) * (1 - humidity / 100)
        Dim lows = {20, 19, 18, 17, 15, 10, 5, 0, -5, -10, -15, -20, -25}
        Dim ratings = {5, 4.5, 4, 3.5, 3, 2.5, 2, 1.5, 1, 0.5, 0, -1, -2}
        For band = 0 To 12
            ' Band b needs lows(b) <= effective < 27 + b, so heat lowers the rating too: 25 and 50
            ' give effective 22 and rating 5, while 30 and 70 give 27.6, which fails band 0 and
            ' gets 4.5.
            If effective >= lows(band) AndAlso effective < 27 + band Then Return ratings(band)
        Next
        Return -3
    End Function

    Private Function Wind(speed As Double) As Double
        ' Counts the limits reached, giving 0 to 8, so speed 15 lands in band 4.
        Dim band = {2.88, 5.76, 9.04, 12.24, 19.8, 24.3, 28.8, 38.52}.Count(Function(limit) speed >= limit)
        Return If(radaliz.Checked, {2, 2.5, 3, 4, 5, 4, 3, 2, 0}, If(radhot.Checked, {2, 1.5, 1, 0.5, 0, 0, 0, 0, 0}, {5, 4.5, 4, 3.5, 3, 2.5, 2, 1, 0}))(band)
    End Function

    Private Sub BTcal_Click(sender As Object, e As EventArgs) Handles BTcal.Click
        For Each box In Inputs()
            If Not IsNumeric(box.Text) Then
                MsgBox("Each box needs a number.")
                box.Focus()
                Return
            End If
        Next
        Dim v = Inputs().Select(Function(box) CDbl(box.Text)).ToArray()
        ' Inputs of 100 and 6.5 give p = 5 - 6/2 = 2 and s = 6/2 = 3.
        Dim cid = Comfort(v(0), v(1)), cia = Comfort(v(2), v(3)), p = Math.Max(0, 5 - Int(v(4) / 15) / 2), s = Math.Min(5, Int(v(5)) / 2), w = Wind(v(6)), index = 2 * (4 * cid + cia + 2 * p + 2 * s + w)
        ' Index/10 is clamped to 0..9, so an index of 100 reads Ideal.
        Dim shown = {cid, cia, p, s, w, index, {"Impossible", "Extremely unfavourable", "Very unfavourable", "Unfavourable", "Marginal", "Acceptable", "Good", "Very good", "Excellent", "Ideal"}(Math.Min(9, Math.Max(0, Int(index / 10))))}
        For i = 0 To 6 : Results()(i).Text = shown(i) : Next
    End Sub

    Private Sub BTrecal_Click(sender As Object, e As EventArgs) Handles BTrecal.Click
        For Each c In Enumerable.Concat(Of Control)(Inputs(), Results())
            c.Text = ""
        Next
        TextBox1.Focus()
    End Sub

    Private Sub BTex_Click(sender As Object, e As EventArgs) Handles BTex.Click
        Close()
    End Sub
End Class
