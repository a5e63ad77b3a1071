''' <summary>
''' Rows and scores are set only in InitializeComponent.
''' </summary>
Public Class GlasgowPed

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Closing returns to the previous screen; nothing here is saved.
        Me.Close()

    End Sub
End Class
