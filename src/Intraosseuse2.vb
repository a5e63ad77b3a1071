''' <summary>
''' Read-only description screen for the intraosseous technique. The constructor fills TextBox1 with
''' fixed French text, and Button1 closes the form.
''' </summary>
Public Class intraosseuse2

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        ' This must follow InitializeComponent, because TextBox1 does not exist before that call.
        ' Pairs of vbCrLf leave a blank line between the titled sections.
        TextBox1.Text = "TECHNIQUE DE LA VOIE INTRA OSSEUSE" + vbCrLf + vbCrLf + "Sites chez l'enfant :" + vbCrLf + "- Tibia proximal : face antéro-interne, 1 à 2 cm sous la tubérosité tibiale" + vbCrLf + "- Tibia distal : au-dessus de la malléole interne" + vbCrLf + "- Fémur distal" + vbCrLf + vbCrLf + "Matériel : aiguille intra osseuse avec son mandrin" + vbCrLf + vbCrLf + "Technique :" + vbCrLf + "- Asepsie, jambe maintenue" + vbCrLf + "- Aiguille perpendiculaire à l'os, à distance du cartilage de croissance" + vbCrLf + "- Poussée en rotation jusqu'à la perte de résistance" + vbCrLf + "- Retrait du mandrin, aspiration de moelle" + vbCrLf + "- Rinçage au sérum physiologique, sans gonflement" + vbCrLf + "- Fixation de l'aiguille" + vbCrLf + vbCrLf + "Tous les médicaments et solutés peuvent être administrés par cette voie."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing the form ends the caller's ShowDialog, and the tests check that the form is no
        ' longer visible afterwards.
        Me.Close()
    End Sub
End Class
