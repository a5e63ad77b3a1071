''' <summary>
''' Checks that each drug combo box's OK button writes the sheet for the drug picked in that same
''' row.
''' </summary>
Public Class PharmacoTests

    <Fact>
    Sub Each_OK_button_shows_the_drug_of_its_own_row()
        Using f As New pharmaco
            f.Show()
            Dim rows = {(f.ComboBox1, f.Button1, "Rocuronium", "ROCURONIUM"),
                        (f.ComboBox2, f.Button2, "Rémifentanil", "REMIFENTANIL"),
                        (f.ComboBox3, f.Button3, "Propofol", "PROPOFOL"),
                        (f.ComboBox4, f.Button5, "Adrénaline", "Arrêt cardiaque en pédiatrie"),
                        (f.ComboBox5, f.Button6, "Sevoflurane", "SEVOFLURANE")}
            ' Every row is selected before any click, so a button reading the wrong combo box
            ' would show another row's drug.
            For Each row In rows
                row.Item1.SelectedItem = row.Item3
            Next
            For Each row In rows
                row.Item2.PerformClick()
                ' The text must begin with the heading followed by a line break. The fourth row's
                ' button is Button5.
                Assert.StartsWith(row.Item4 + vbCrLf, f.TextBox1.Text)
            Next
        End Using
    End Sub

End Class
