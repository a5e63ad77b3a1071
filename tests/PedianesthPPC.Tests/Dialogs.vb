''' <summary>
''' Runs an action that opens a modal window (a screen's ShowDialog or a MsgBox), hands that
''' window to a check while it is open, then closes it if the check left it open.
''' </summary>
Module Dialogs

    Function WhileModal(ByVal action As Action, ByVal check As Action(Of Form)) As Form
        Dim opened As Form = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Modal AndAlso f.Visible Then opened = f
                Next
                If opened Is Nothing Then Return
                timer.Stop()
                Try
                    check(opened)
                Catch ex As Exception
                    failure = ex
                End Try
                If opened.Visible Then opened.Close()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Assert.NotNull(opened)
        Return opened
    End Function

    ''' <summary>Clicks a screen's Retour button and checks that the screen closed.</summary>
    Sub Retour(ByVal screen As Form, ByVal button As Button)
        Assert.Equal("Retour", button.Text)
        button.PerformClick()
        Assert.False(screen.Visible)
    End Sub

End Module
