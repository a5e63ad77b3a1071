Public Class Wallaceped
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim surfTot As Integer = 0
        Dim Item As ListViewItem
        For Each Item In ListView1.Items
            If Item.Checked Then
                ' Column 1 holds whole percentages; all eight zones ticked give
                ' 17+18+18+14+14+9+9+1 = 100.
                surfTot = surfTot + CInt(Item.SubItems(1).Text)
            End If
            ' With no zone ticked the box still shows 0.
            TextBox1.Text = surfTot.ToString
        Next Item
    End Sub

End Class
