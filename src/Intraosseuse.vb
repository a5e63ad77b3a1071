''' <summary>
''' Windows form that swaps PictureBox1's image between the first two ImageList1 entries as
''' RadioButton1 or RadioButton2 is chosen. Button1 closes it, and Button2 opens intraosseuse2
''' modally.
''' </summary>
Public Class intraosseuse

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so only the newly checked one
        ' sets the image.
        If RadioButton1.Checked = True Then
            PictureBox1.Image = ImageList1.Images.Item(0)
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            PictureBox1.Image = ImageList1.Images.Item(1)
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim VIO2 As New intraosseuse2
        VIO2.ShowDialog()
        ' ShowDialog returns once the dialog closes, and a modal form is not disposed on close, so
        ' it is freed here.
        VIO2.Dispose()
    End Sub
End Class
