Imports System.Windows.Forms
Imports Xunit

Public Class FormInfoTests

    <Fact>
    Public Sub ShowsTheDialogWithItsTextsLogoAndIcon()
        ' The plain form holds the default icon, so comparing against it shows FormInfo sets its
        ' own. Both forms are disposed at the end.
        Using form As New SeldaVik.FormInfo(), plain As New Form()
            ' Show raises Load, so anything set there is in place before checks.
            form.Show()
            Assert.Equal("Informazioni", form.Text)
            Assert.Equal("WELNOLIO Visual FE", form.Controls("Label1").Text)
            Assert.Equal("by", form.Controls("Label2").Text)
            Assert.Contains("Via Esempio 1", form.Controls("TextBox1").Text)
            Assert.Equal("www.welnolio.example", form.Controls("LinkLabel1").Text)
            Assert.Contains("Licenza", form.Controls("LinkLicenzaUso").Text)
            ' Controls are looked up by their Name key.
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
            Assert.NotSame(plain.Icon, form.Icon)
        End Using
    End Sub
End Class
