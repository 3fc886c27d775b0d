Imports Tarification1

Public Class MainWindowTests

    Private Shared Function Start(ByVal ParamArray names() As String) As ATarification
        For Each name As String In names
            Execute("Tarife.mdb", "INSERT INTO Tarif (TxtNom, TxtPrenom, DtpNaissance) VALUES (@p0, @p1, @p2)", name, "Jean " & name, "06/15/1990")
        Next
        Dim main As ATarification = Tarification1.My.Forms.ATarification
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub BrowseMovesThroughTheCustomersByName()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Start("Martin", "Bernard", "Dupont")
                Assert.Equal("Bernard", main.TxtNomx.Text)
                main.BtnNext.PerformClick()
                Assert.Equal("Dupont", main.TxtNomx.Text)
                Assert.Equal("Jean Dupont", main.TxtPrenomTextBox.Text)
                main.Button10.PerformClick()
                Assert.Equal("Martin", main.TxtNomx.Text)
                main.BtnPrevious.PerformClick()
                Assert.Equal("Dupont", main.TxtNomx.Text)
                main.Home.PerformClick()
                Assert.Equal("Bernard", main.TxtNomx.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddedAndEditedCustomersReachTheDatabaseWhenTheWindowCloses()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Start("Martin")
                Type(main.TxtPrenomTextBox, "Paul")
                Click(main.Add)
                Type(main.TxtNomx, "Bernard")
                Type(main.TxtPrenomTextBox, "Anne")
                Click(main.Save)
                Assert.Equal("Bernard", main.TxtNomx.Text)
                main.Close()
                Dim rows = Query("Tarife.mdb", "SELECT TxtNom, TxtPrenom FROM Tarif ORDER BY TxtNom")
                Assert.Equal({"Bernard", "Anne"}, rows(0))
                Assert.Equal({"Martin", "Paul"}, rows(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCurrentCustomerAfterConfirmation()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Start("Martin", "Bernard")
                main.BtnFind.PerformClick()
                Answers.Enqueue(DialogResult.Yes)
                main.BtnDelete.PerformClick()
                Assert.Equal("Martin", main.TxtNomx.Text)
                main.Close()
                Assert.Equal({"Martin"}, Query("Tarife.mdb", "SELECT TxtNom FROM Tarif").Select(Function(row) row(0)))
            End Sub)
    End Sub

End Class
