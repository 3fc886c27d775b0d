Imports Tarification1

Public Class SetPriceTests

    <Fact>
    Public Sub SetPriceLogsInThenAddsEditsDeletesAndSavesThePrices()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = ShowMainWindow()
                Click(main.BtnPriceSet)
                ' With the pair this test treats as valid, the log-in form hides and the price
                ' form opens on the stored price, shown with a thousands separator and two
                ' decimals, so 1000 reads "1,000.00".
                Dim login As Loggin1 = LogInAs("Admin", "1234")
                Assert.False(login.Visible)
                Dim prices As UnitPrice = Tarification1.My.Forms.UnitPrice
                Assert.True(prices.Visible)
                Assert.Equal("1,000.00", prices.PricesTextBox.Text)
                ' Adding a row and then moving to the last one puts the navigator on the new row,
                ' so the typed 1500 fills it instead of overwriting the first price.
                prices.BindingNavigatorAddNewItem.PerformClick()
                prices.BindingNavigatorMoveLastItem.PerformClick()
                Type(prices.PricesTextBox, "1500")
                prices.PriceBindingNavigatorSaveItem.PerformClick()
                ' Sorting the read-back makes the expected sequence independent of row order in
                ' the file, and reading the file after the save checks that both rows were
                ' written.
                Assert.Equal({1000L, 1500L}, Query("Prices.mdb", "SELECT Prices FROM Price ORDER BY Prices").Select(Function(row) row(0)))
                ' Moving to the first row (1000) and typing 900 edits that row in place, so the
                ' table still has two rows, now 900 and 1500.
                prices.BindingNavigatorMoveFirstItem.PerformClick()
                Type(prices.PricesTextBox, "900")
                prices.PriceBindingNavigatorSaveItem.PerformClick()
                Assert.Equal({900L, 1500L}, Query("Prices.mdb", "SELECT Prices FROM Price ORDER BY Prices").Select(Function(row) row(0)))
                ' The delete acts on the current row, which is still the edited first one, so only
                ' 1500 is left, and a single row needs no ORDER BY.
                prices.BindingNavigatorDeleteItem.PerformClick()
                prices.PriceBindingNavigatorSaveItem.PerformClick()
                Assert.Equal({1500L}, Query("Prices.mdb", "SELECT Prices FROM Price").Select(Function(row) row(0)))
                ' On this path, where every step succeeds, no message text is expected.
                Assert.Empty(Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheMainWindowAndSetPriceOpenOnAnEmptyPriceTable()
        RunOnUiThread(
            Sub()
                ' The table is emptied before the main window loads, so both forms must bind to a
                ' table with no rows and show an empty price box.
                Execute("Prices.mdb", "DELETE FROM Price")
                Dim main As ATarification = ShowMainWindow()
                Assert.Equal({"", "Admin"}, {main.PricesTextBox.Text, main.UserName.Text})
                Click(main.BtnPriceSet)
                LogInAs("Admin", "1234")
                Assert.True(Tarification1.My.Forms.UnitPrice.Visible)
                Assert.Equal("", Tarification1.My.Forms.UnitPrice.PricesTextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogInWantsTheUserNameAndPasswordOfOneRowAndLocksAfterThreeFailures()
        RunOnUiThread(
            Sub()
                ' A second account lets the test show that the user name and the password must
                ' come from the same row: "Admin" with the other account's password is refused.
                Execute("Pass2.mdb", "INSERT INTO Pass2 (Passe, UserName) VALUES (@p0, @p1)", "abcd", "Paul")
                Dim main As ATarification = ShowMainWindow()
                Click(main.BtnPriceSet)
                main.Hide()
                Dim login As Loggin1 = LogInAs("Admin", "abcd")
                ' After a refusal the form stays open and both fields are cleared for the next
                ' attempt.
                Assert.True(login.Visible)
                Assert.Equal({"", ""}, {login.UserName.Text, login.Password.Text})
                ' The second and third attempts also fail, one with an empty password and one with
                ' both fields empty. After the third failure the log-in form hides, its Enter
                ' button is disabled, the main window comes back and the price form stays closed.
                LogInAs("Paul", "")
                LogInAs("", "")
                Assert.False(login.Visible)
                Assert.False(login.BtnEnter.Enabled)
                Assert.True(main.Visible)
                Assert.False(Tarification1.My.Forms.UnitPrice.Visible)
                Dim refused As String = "Mot de Passe Invalide!s'il vous plait essayer de nouveau" & vbCr & "Ou le champ est vide."
                ' Two refusal messages come before the lock message, so the third failure shows
                ' only the lock message. vbCr splits the refusal text into two lines.
                Assert.Equal({refused, refused, "Vous n'êtes pas Autorisé à utiliser ce programme!"}, Boxes)
            End Sub)
    End Sub

End Class

Public Class ChangePasswordTests

    <Fact>
    Public Sub EditWritesTheNewUserNameAndPasswordThatTheLogInThenAcceptsAndCancelWritesNothing()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = ShowMainWindow()
                Click(main.BtnPriceSet)
                Click(Tarification1.My.Forms.Loggin1.BtnEdit)
                Dim change As ChangePassword = Tarification1.My.Forms.ChangePassword
                Assert.True(change.Visible)
                Type(change.UserName, "Jacques")
                ' Cancel hides the form and leaves the only account row at its starting pair, even
                ' though a new name was typed.
                Click(change.BtnCancel)
                Assert.False(change.Visible)
                Assert.Equal({"1234", "Admin"}, Query("Pass2.mdb", "SELECT Passe, UserName FROM Pass2").Single())
                Click(main.BtnPriceSet)
                Click(Tarification1.My.Forms.Loggin1.BtnEdit)
                Type(change.UserName, "Paul")
                Type(change.Password, "abcd")
                Click(change.BtnEnter)
                Assert.False(change.Visible)
                Assert.Equal({"Le mot de Passe a été changé"}, Boxes)
                Assert.Equal({"abcd", "Paul"}, Query("Pass2.mdb", "SELECT Passe, UserName FROM Pass2").Single())
                ' Clearing the default instance makes the next click build a new log-in form, so
                ' this log-in does not reuse the form from earlier in the test.
                Tarification1.My.Forms.Loggin1 = Nothing
                Click(main.BtnPriceSet)
                LogInAs("Paul", "abcd")
                Assert.True(Tarification1.My.Forms.UnitPrice.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditGivesTheNewPasswordToTheAccountOfThatUserNameAndLeavesTheOthers()
        RunOnUiThread(
            Sub()
                ' With a second account present, the change has to match on user name. Ordering by
                ' UserName puts the edited account first and shows the other row is untouched.
                Execute("Pass2.mdb", "INSERT INTO Pass2 (Passe, UserName) VALUES (@p0, @p1)", "0000", "Luc")
                Click(ShowMainWindow().BtnPriceSet)
                Click(Tarification1.My.Forms.Loggin1.BtnEdit)
                Dim change As ChangePassword = Tarification1.My.Forms.ChangePassword
                Type(change.UserName, "Admin")
                Type(change.Password, "abcd")
                Click(change.BtnEnter)
                Assert.Equal({"Le mot de Passe a été changé"}, Boxes)
                Dim rows = Query("Pass2.mdb", "SELECT Passe, UserName FROM Pass2 ORDER BY UserName")
                Assert.Equal({"abcd", "Admin"}, rows(0))
                Assert.Equal({"0000", "Luc"}, rows(1))
            End Sub)
    End Sub

End Class

Public Class CompanyDetailsTests

    <Fact>
    Public Sub PlusWritesTheEditedDetailsOrCancelsThenShowsTheMainWindowAgain()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = ShowMainWindow()
                ' Opening the details form hides the main window until that form is closed by
                ' either button.
                Click(main.cmddetails)
                Assert.False(main.Visible)
                Dim details As CompanyDetails = Tarification1.My.Forms.CompanyDetails
                Assert.Equal("Assurance Auto", details.CompanyName.Text)
                Type(details.CompanyName, "Autre Assurance")
                ' Cancel closes the form and writes nothing, so the stored name stays the same.
                Click(details.CmdCancel)
                Assert.True(main.Visible)
                Assert.False(details.Visible)
                Assert.Equal("Assurance Auto", Query("Details.mdb", "SELECT CompanyName FROM Details").Single()(0))
                Click(main.cmddetails)
                Type(details.CompanyName, "Nouvelle Assurance")
                Type(details.Tele, "04 00 00 00 00")
                Click(details.CmdOk)
                Assert.False(details.Visible)
                Assert.True(main.Visible)
                Assert.Equal({"Details has been changed"}, Boxes)
                ' The AnimationBar field was not edited and keeps its value, while the two edited
                ' fields are written.
                Assert.Equal({"Bienvenue", "Nouvelle Assurance", "04 00 00 00 00"}, Query("Details.mdb", "SELECT AnimationBar, CompanyName, Tele FROM Details").Single())
            End Sub)
    End Sub

End Class

Public Class DeleteControleTests

    <Fact>
    Public Sub EffacerAndOkDeleteOnlyForTheUserNameAndPasswordAndTheDeleteReachesTheDatabase()
        RunOnUiThread(
            Sub()
                ' Two rows are inserted so the test can tell which record the delete removed.
                Execute("Tarife.mdb", "INSERT INTO Tarif (TxtNom) VALUES ('Martin'), ('Bernard')")
                Click(ShowMainWindow().BtnNext)
                Dim control As deleteControle = Tarification1.My.Forms.deleteControle
                control.Show()
                ' Yes is queued as the reply to a confirmation. With both fields empty the delete
                ' is refused, and the refusal checked below is the only message.
                Answers.Enqueue(DialogResult.Yes)
                Click(control.BtnDelete)
                Assert.Equal({"Mot de Passe invalide!S'il vous palit Essayer de nouveau" & Chr(13) & "Or the Field Is Empty."}, Boxes)
                Type(control.UserName, "Admin")
                Type(control.Password, "1234")
                Answers.Enqueue(DialogResult.Yes)
                Click(control.BtnEnter)
                ' After valid credentials and a Yes reply, only the second inserted row remains,
                ' so the first was deleted and the change reached the file.
                Assert.Equal({"Bernard"}, Query("Tarife.mdb", "SELECT TxtNom FROM Tarif").Select(Function(row) row(0)))
            End Sub)
    End Sub

End Class
