''' <summary>
''' Checks that Constantes fills its three lists with 8, 10 and 4 rows and GlasgowPed fills its list
''' with 18, spot-checking one cell of each.
''' </summary>
Public Class TablesTests

    <Fact>
    Sub Constantes_and_GlasgowPed_open_with_their_rows()
        Using c As New Constantes, g As New GlasgowPed
            c.Show()
            Assert.Equal({8, 10, 4}, {c.ListView1, c.ListView2, c.ListView3}.Select(Function(l) l.Items.Count))
            ' SubItems(1) is the second column of the row.
            Assert.Equal("140 +/- 40", c.ListView1.Items(0).SubItems(1).Text)
            g.Show()
            Assert.Equal(18, g.ListView1.Items.Count)
            Assert.Equal("6", g.ListView1.Items(12).SubItems(1).Text)
        End Using
    End Sub

End Class
