''' <summary>
''' Checks the intubation screen in three ways: the tube size for age 4 under each type choice, the
''' message shown when no type is chosen, and the Materiel table opened by Button5.
''' </summary>
Public Class IntubationTests

    <Fact>
    Sub Tube_size_follows_age_and_type()
        Using f As New intubation
            f.Show()
            f.NumericUpDown1.Value = 4
            f.RadioButton1.Checked = True
            f.Button1.PerformClick()
            Assert.Equal(4.5D, Decimal.Parse(f.TextBox1.Text))
            ' With the same age, choosing RadioButton2 must give 5 where RadioButton1 gave 4.5.
            f.RadioButton2.Checked = True
            f.Button1.PerformClick()
            Assert.Equal(5D, Decimal.Parse(f.TextBox1.Text))
        End Using
    End Sub

    <Fact>
    Sub No_type_chosen_shows_the_message()
        Using f As New intubation
            f.Show()
            f.NumericUpDown1.Value = 4
            ' With neither radio button checked, the click shows a message box instead of a
            ' result, so TextBox1 stays empty.
            Assert.IsNotType(Of intubation)(WhileModal(AddressOf f.Button1.PerformClick, Sub(box) Return))
            Assert.Equal("", f.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub Tableau_opens_Materiel_with_its_rows()
        Using f As New intubation
            f.Show()
            WhileModal(AddressOf f.Button5.PerformClick,
                Sub(m)
                    Dim materiel = Assert.IsType(Of Materiel)(m)
                    ' Materiel must come up with 15 rows in its first list and 5 in its second.
                    Assert.Equal(15, materiel.ListView1.Items.Count)
                    Assert.Equal(5, materiel.ListView2.Items.Count)
                    Retour(materiel, materiel.Button1)
                End Sub)
        End Using
    End Sub

End Class
