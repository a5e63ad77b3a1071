''' <summary>
''' A form that estimates four values for a child from the weight and age in two numeric fields, and
''' writes them to four text boxes when Button1 is clicked. Buttons 2, 4, 5 and 6 each show the
''' formula behind one of those boxes, and Button7 closes the form.
''' </summary>
Public Class Formules

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Age As Decimal
        Dim Poids As Decimal
        Poids = NumericUpDown1.Value
        Age = NumericUpDown2.Value
        ' The warning does not end the method; the separate test below decides whether results are
        ' written.
        If Age = 0 Or Poids = 0 Then
            MsgBox("Veuillez entrer le poids et l'age de l'enfant")
        End If
        ' Results are written only when both inputs are above zero; otherwise the boxes keep their
        ' previous text.
        If Age > 0 And Poids > 0 Then
            ' For 10 kg this gives 51.6 + 29.8 = 81.4 mmHg.
            TextBox1.Text = (Math.Round(5.16 * Poids + 29.8, 1)).ToString
            ' This value is not rounded. For age 4 it gives 8 + 90 = 98.
            TextBox2.Text = (2 * Age + 90).ToString
            ' For age 4 this gives 8 + 8 = 16.
            TextBox3.Text = (Math.Round(Age * 2 + 8, 1)).ToString
            ' For 10 kg this gives (40 + 7) / (10 + 90) = 0.47, shown as 0.5 after rounding to one
            ' decimal.
            TextBox4.Text = (Math.Round((4 * Poids + 7) / (Poids + 90), 1)).ToString
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The message writes the decimals with commas, and the numbers match the first formula in
        ' Button1_Click.
        MsgBox("PAM = (5,16 x poids)+29,8")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("Syst. Théorique" & vbCrLf & "(2x age)+90")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsgBox("Poids théorique" & vbCrLf & "(agex2)+8")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("SUrface corporelle" & vbCrLf & "(4xpoids+7)/(poids+90)")
    End Sub
End Class
