''' <summary>
''' Home screen that opens one of seven screens as a modal dialog from each button. Every handler
''' builds a fresh form, blocks in ShowDialog until that form closes, and then disposes it, so each
''' opening starts from the form's designer defaults and nothing carries over between visits.
''' </summary>
Public Class Accueil

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim VC As New Constantes
        VC.ShowDialog()
        ' Dispose is needed because a form shown with ShowDialog is only hidden, not disposed,
        ' when it closes.
        VC.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim VF As New Formules
        VF.ShowDialog()
        VF.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim VG As New GlasgowPed
        VG.ShowDialog()
        VG.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim VIO As New intraosseuse
        VIO.ShowDialog()
        VIO.Dispose()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim VI As New intubation
        VI.ShowDialog()
        VI.Dispose()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim VP As New pharmaco
        VP.ShowDialog()
        VP.Dispose()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim VW As New Wallaceped
        VW.ShowDialog()
        VW.Dispose()
    End Sub
End Class
