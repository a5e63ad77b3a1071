''' <summary>
''' Checks that the two radio buttons swap the picture and that Button2 opens the description screen
''' modally.
''' </summary>
Public Class IntraosseuseTests

    ''' <summary>
    ''' Reads the red channel of one pixel to tell the two images apart. The cast assumes the image
    ''' is a Bitmap.
    ''' </summary>
    Private Shared Function Shade(ByVal f As intraosseuse) As Integer
        Return CType(f.PictureBox1.Image, Bitmap).GetPixel(120, 92).R
    End Function

    <Fact>
    Sub Schemas_and_Photo_switch_the_picture()
        Using f As New intraosseuse
            f.Show()
            f.RadioButton1.Checked = True
            Assert.Equal(255, Shade(f))
            f.RadioButton2.Checked = True
            Assert.Equal(128, Shade(f))
            ' Switching back proves that the first radio button reloads its image, not only on
            ' first show.
            f.RadioButton1.Checked = True
            Assert.Equal(255, Shade(f))
        End Using
    End Sub

    <Fact>
    Sub Descriptif_technique_opens_the_description_and_Retour_closes_it()
        Using f As New intraosseuse
            f.Show()
            WhileModal(AddressOf f.Button2.PerformClick,
                Sub(d)
                    ' Assert.IsType returns the form typed as intraosseuse2, which gives access to
                    ' its TextBox1 and Button1.
                    Dim description = Assert.IsType(Of intraosseuse2)(d)
                    Assert.Contains("tubérosité tibiale", description.TextBox1.Text)
                    Assert.True(description.TextBox1.ReadOnly)
                    Retour(description, description.Button1)
                End Sub)
        End Using
    End Sub

End Class
