''' <summary>
''' Checks that Button2 totals the ticked zones of ListView1.
''' </summary>
Public Class WallacepedTests

    <Fact>
    Sub Total_is_the_sum_of_the_ticked_zones()
        Using f As New Wallaceped
            f.Show()
            f.ListView1.Items(0).Checked = True
            ' Ticking items 0 and 4 must give a total of 31.
            f.ListView1.Items(4).Checked = True
            f.Button2.PerformClick()
            Assert.Equal("31", f.TextBox1.Text)
            f.ListView1.Items(0).Checked = False
            f.ListView1.Items(4).Checked = False
            ' Unticking both must bring the total back to 0, so the sum is recomputed from scratch
            ' on each click.
            f.Button2.PerformClick()
            Assert.Equal("0", f.TextBox1.Text)
        End Using
    End Sub

End Class
