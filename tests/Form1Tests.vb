Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub ChoosingACodeShowsItsText()
        ' Show runs the Load handler that fills ComboBox1.
        Using form As New Form1()
            form.Show()
            ' Setting SelectedItem raises SelectedIndexChanged, which fills TextBox1.
            form.ComboBox1.SelectedItem = "R"
            Assert.Equal(My.Resources.R, form.TextBox1.Text)
            form.ComboBox1.SelectedItem = "ADK"
            Assert.Equal(My.Resources.ADK, form.TextBox1.Text)
            ' Checks the top-left pixel of the icon made from icon1.
            Assert.Equal(Drawing.Color.White.ToArgb(), form.Icon.ToBitmap().GetPixel(0, 0).ToArgb())
        End Using
    End Sub
End Class
