''' <summary>
''' Form that computes (age + 14 or 16) / 4 from NumericUpDown1 and the checked radio button, then
''' writes it to TextBox1. Button2 closes it, and Button5 opens Materiel modally.
''' </summary>
Public Class intubation

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim age As Decimal
        Dim taille As Decimal
        Dim sonde As Decimal
        age = NumericUpDown1.Value
        taille = 0
        sonde = 0
        If RadioButton1.Checked Then sonde = 14
        If RadioButton2.Checked Then sonde = 16
        ' With neither radio checked, only this message shows and TextBox1 keeps its previous
        ' text.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            MsgBox("Selectionnez un type de sonde")
        End If
        If RadioButton1.Checked = True Or RadioButton2.Checked = True Then
            ' Decimal division keeps fractions: age 6 with RadioButton2 gives (6 + 16) / 4 = 5.5.
            taille = (age + sonde) / 4
            TextBox1.Text = taille.ToString
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim TDM As New Materiel
        ' The dialog blocks this form until closed, then is disposed because modal forms are not
        ' freed on close.
        TDM.ShowDialog()
        TDM.Dispose()

    End Sub
End Class
