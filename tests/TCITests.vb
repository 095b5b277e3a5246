Imports Xunit

Public Class TCITests
    Private ReadOnly Window As New WindowsApplication4.TCI

    Private Function Calculate(ParamArray values() As String) As String
        ' PerformClick raises Click only for a button that can be selected, so the window is shown
        ' first.
        Window.Show()
        For i = 0 To 6 : Window.Inputs()(i).Text = values(i) : Next
        Window.BTcal.PerformClick()
        Return String.Join(" ", Window.Results().Select(Function(result) result.Text))
    End Function

    <Fact> Sub CalculateRatesTheClimate()
        ' The index of 98 is 2*(4*5 + 4 + 2*5 + 2*5 + 5).
        Assert.Equal("5 4 5 5 5 98 Ideal", Calculate(25, 50, 20, 60, 10, 10, 1))
    End Sub

    <Fact> Sub WindSystemChangesWindAndIndex()
        Window.radhot.Checked = True
        Assert.Equal("4.5 5 2 3 0 66 Good", Calculate(30, 70, 26, 80, 100, 6.5, 15))
        ' Wind checks radaliz before radhot, so this choice alone switches tables: band 4 reads 5
        ' instead of 0, which adds 10 to the index.
        Window.radaliz.Checked = True
        Assert.Equal("4.5 5 2 3 5 76 Very good", Calculate(30, 70, 26, 80, 100, 6.5, 15))
    End Sub

    <Fact> Sub NewCalculationEmptiesAndExitCloses()
        Calculate(1, 1, 1, 1, 1, 1, 1)
        Window.BTrecal.PerformClick()
        Assert.Equal("", Window.TextBox1.Text & Window.LBLfinal.Text)
        Window.BTex.PerformClick()
        Assert.True(Window.IsDisposed)
    End Sub
End Class
