''' <summary>
''' Checks the Formules screen. A 10 kg, 5-year input gives the four expected results, and a zero
''' input brings up a message box while the earlier results stay in place.
''' </summary>
Public Class FormulesTests

    ' 10 kg and 5 years: PAM, systolic, theoretical weight, body surface.
    Private Shared ReadOnly Expected As Double() = {81.4, 100, 18, 0.5}

    ''' <summary>
    ''' Shows the form, sets weight then age, and clicks Button1 to calculate.
    ''' </summary>
    Private Shared Function Calculated() As Formules
        Dim f As New Formules
        f.Show()
        f.NumericUpDown1.Value = 10
        f.NumericUpDown2.Value = 5
        f.Button1.PerformClick()
        Return f
    End Function

    Private Shared Function Shown(ByVal f As Formules) As Double()
        Return {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4}.Select(Function(t) Double.Parse(t.Text)).ToArray()
    End Function

    <Fact>
    Sub Computes_pressure_weight_and_surface_from_weight_and_age()
        Using f = Calculated()
            Assert.Equal(Expected, Shown(f))
        End Using
    End Sub

    <Fact>
    Sub Zero_weight_or_age_shows_the_message_and_keeps_the_boxes()
        Using f = Calculated()
            For Each zero In {f.NumericUpDown1, f.NumericUpDown2}
                zero.Value = 0
                ' The modal window found is not the Formules form, so it is the message box. The
                ' check does nothing, and WhileModal then closes it.
                Assert.IsNotType(Of Formules)(WhileModal(AddressOf f.Button1.PerformClick, Sub(box) Return))
                Assert.Equal(Expected, Shown(f))
                ' Setting 7 restores a nonzero value before the other input is zeroed, so each
                ' pass tests a single zero.
                zero.Value = 7
            Next
        End Using
    End Sub

End Class
