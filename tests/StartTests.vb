Imports Tarification1

Public Class StartTests

    <Fact>
    Public Sub StartShowsTheDatabasesValues()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Tarification1.My.Forms.ATarification
                main.Show()
                Application.DoEvents()
                Assert.Equal("1,000.00", main.PricesTextBox.Text)
                Assert.Equal("Admin", main.UserName.Text)
                Assert.Equal("Assurance Auto", main.CompanyName.Text)
                main.BtnFind.PerformClick()
                Assert.Equal({"Le champ est vide,s'il vous plait Entrez un prénom"}, Boxes)
            End Sub)
    End Sub

End Class
