''' <summary>
''' Checks that each home button opens the expected screen modally and that the screen's Retour
''' button closes it.
''' </summary>
Public Class AccueilTests

    <Fact>
    Sub Each_button_opens_its_screen_and_Retour_closes_it()
        Using home As New Accueil
            home.Show()
            Dim expected As New Dictionary(Of Button, Type) From {
                {home.Button1, GetType(Constantes)}, {home.Button2, GetType(Formules)},
                {home.Button3, GetType(GlasgowPed)}, {home.Button4, GetType(intraosseuse)},
                {home.Button5, GetType(intubation)}, {home.Button6, GetType(pharmaco)},
                {home.Button7, GetType(Wallaceped)}}
            ' WhileModal clicks the button and catches the modal form once it is visible. It then
            ' clicks that form's Retour button, and Single throws if there is no such button or
            ' more than one.
            For Each pair In expected
                Dim screen = WhileModal(AddressOf pair.Key.PerformClick,
                    Sub(f) Retour(f, f.Controls.OfType(Of Button).Single(Function(b) b.Text = "Retour")))
                Assert.IsType(pair.Value, screen)
            Next
        End Using
    End Sub

End Class
