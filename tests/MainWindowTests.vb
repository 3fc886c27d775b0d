Imports Tarification1

Public Class MainWindowTests

    ''' <summary>
    ''' Inserts each customer with the first name "Jean " plus the name and a fixed birth date, then
    ''' opens the main window on them.
    ''' </summary>
    Private Shared Function Start(ByVal ParamArray names() As String) As ATarification
        For Each name As String In names
            Execute("Tarife.mdb", "INSERT INTO Tarif (TxtNom, TxtPrenom, DtpNaissance) VALUES (@p0, @p1, @p2)", name, "Jean " & name, "06/15/1990")
        Next
        Return ShowMainWindow()
    End Function

    <Fact>
    Public Sub BrowseMovesThroughTheCustomersByName()
        RunOnUiThread(
            Sub()
                ' Inserted as Martin, Bernard, Dupont but shown from Bernard: the window browses
                ' by name, so the order is Bernard, Dupont, Martin, with Button10 going to the
                ' last and Home to the first.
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
                ' This edits Martin's record before Add, so the close must write back an edited
                ' row as well as a new one.
                Type(main.TxtPrenomTextBox, "Paul")
                Click(main.Add)
                Type(main.TxtNomx, "Bernard")
                Type(main.TxtPrenomTextBox, "Anne")
                ' A date 46 years back makes BtnAge fill in 46, and F with horsepower 4 then gets
                ' 42.40% off the 1000 price from the fresh databases: 424 off, 576 to pay.
                main.DtpNaissancex.Value = Date.Today.AddYears(-46)
                Click(main.BtnAge)
                Type(main.cboSexx, "F")
                Type(main.Cbocheveuxx, "4")
                Click(main.BtnCalculer)
                Click(main.Save)
                Assert.Equal("Bernard", main.TxtNomx.Text)
                main.Close()
                ' Values come back as text, and ordering by name puts the new Bernard row before
                ' Martin.
                Dim rows = Query("Tarife.mdb", "SELECT TxtNom, TxtPrenom, TxtAge, TxtReduction, TxtPrixaPayer FROM Tarif ORDER BY TxtNom")
                Assert.Equal({"Bernard", "Anne", "46", "424", "576"}, rows(0))
                Assert.Equal({"Martin", "Paul"}, rows(1).Take(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub ASaveThatFailsWhenTheWindowClosesIsShown()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Start("Martin")
                Type(main.TxtPrenomTextBox, "Paul")
                Click(main.Save)
                ' Removing the rows behind the window leaves the write made at close with no row
                ' to change, and that failure must show as exactly one message box.
                Execute("Tarife.mdb", "DELETE FROM Tarif")
                main.Close()
                Assert.Single(Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCurrentCustomerAfterConfirmation()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Start("Martin", "Bernard")
                Type(main.Trouver, "Bernard")
                Click(main.BtnFind)
                ' Queued only after the find, whose own message box is answered OK while Click
                ' runs; queued earlier, that box would take this No.
                Answers.Enqueue(DialogResult.No)
                Click(main.BtnDelete)
                ' Declining leaves the customer in place but still turns BtnDelete off, so a new
                ' find is needed before the next delete.
                Assert.False(main.BtnDelete.Enabled)
                Assert.Equal("Bernard", main.TxtNomx.Text)
                Click(main.BtnFind)
                Answers.Enqueue(DialogResult.Yes)
                Click(main.BtnDelete)
                Assert.Equal("Martin", main.TxtNomx.Text)
                main.Close()
                ' The deletion reaches the file only once the window closes.
                Assert.Equal({"Martin"}, Query("Tarife.mdb", "SELECT TxtNom FROM Tarif").Select(Function(row) row(0)))
            End Sub)
    End Sub

End Class

Public Class FindTests

    <Fact>
    Public Sub FindMovesToTheCustomerAndChecksTheName()
        RunOnUiThread(
            Sub()
                Execute("Tarife.mdb", "INSERT INTO Tarif (TxtNom) VALUES ('Martin'), ('Bernard'), ('Dupont')")
                Dim main As ATarification = ShowMainWindow()
                ' Lower case still finds Dupont, so the search ignores case.
                Type(main.Trouver, "dupont")
                Click(main.BtnFind)
                Assert.Equal("Dupont", main.TxtNomx.Text)
                Assert.True(main.BtnDelete.Enabled)
                ' Each failed search from here on clears the search box and leaves the window on
                ' Dupont.
                Type(main.Trouver, "Durand")
                Click(main.BtnFind)
                Assert.Equal("", main.Trouver.Text)
                Assert.False(main.BtnDelete.Enabled)
                Type(main.Trouver, "Abcdefghijklmnopqrstu")
                Click(main.BtnFind)
                Assert.Equal("", main.Trouver.Text)
                Type(main.Trouver, "123")
                Click(main.BtnFind)
                Assert.Equal("", main.Trouver.Text)
                Click(main.BtnFind)
                Assert.False(main.BtnDelete.Enabled)
                Assert.Equal("Dupont", main.TxtNomx.Text)
                ' Only the not-found message offers two buttons; with nothing queued, the harness
                ' answers every box with OK.
                Assert.Equal({1, 2, 1, 1, 1}, BoxButtons)
                Assert.Equal({"Record Trouve de base de donnés",
                              "Aucun dossier n'a été trouvé pour cette requête." & vbNewLine & "Vérifier votre entrée que vous avez entré?",
                              "votre Prénom est Trop long,Ou invalid! .",
                              "Aucun chiffre n'est permis ici",
                              "Le champ est vide,s'il vous plait Entrez un prénom"}, Boxes)
            End Sub)
    End Sub

End Class

Public Class DateTests

    <Fact>
    Public Sub TheEqualsButtonsGiveTheAgeAndPeriodsInYearsOrAMessageUnderAYear()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = ShowMainWindow()
                ' Each picker goes back a whole number of years except the acquisition date, 73
                ' days back, which is two full months and so under a year.
                main.DtpNaissancex.Value = Date.Today.AddYears(-30)
                main.DtpPermisx.Value = Date.Today.AddYears(-12)
                main.DtpMecx.Value = Date.Today.AddYears(-5)
                main.Dtpacquisationx.Value = Date.Today.AddDays(-73)
                Click(main.BtnAge)
                Click(main.BtnPeriode)
                Click(main.BtnPeriMEC)
                Click(main.BtnPeriAC)
                Assert.Equal("30", main.TxtAgex.Text)
                Assert.Equal("12", main.TxtPeriodex.Text)
                Assert.Equal("5", main.TxtPeriodeDeMECx.Text)
                ' Under a year the period box stays empty and a message gives the months instead;
                ' the whole-year results show no message.
                Assert.Equal("", main.TxtPeriodeACx.Text)
                Assert.Equal({"2 Months"}, Boxes)
                ' Twenty-five years and seven months still gives 25: the age counts whole years
                ' only.
                main.DtpNaissancex.Value = Date.Today.AddYears(-25).AddMonths(-7)
                Click(main.BtnAge)
                Assert.Equal("25", main.TxtAgex.Text)
            End Sub)
    End Sub

End Class

Public Class PriceTests

    ''' <summary>
    ''' Types sex, age and horsepower straight into the fields, so these tests do not depend on
    ''' BtnAge, then clicks Calculer.
    ''' </summary>
    Private Shared Function Calculate(ByVal sex As String, ByVal age As String, ByVal horsepower As String) As ATarification
        Dim main As ATarification = ShowMainWindow()
        Type(main.cboSexx, sex)
        Type(main.TxtAgex, age)
        Type(main.Cbocheveuxx, horsepower)
        Click(main.BtnCalculer)
        Return main
    End Function

    ''' <summary>
    ''' The reduction is a percentage of the unit price: with 1200, 42.40% gives 508.8 off and 1200
    ''' − 508.8 = 691.2 to pay, while the other rows use 1000. Within each sex and age, the
    ''' percentage falls as horsepower rises.
    ''' </summary>
    <Theory>
    <InlineData("F", "30", "4", "508.8", "691.2", "42.40%", 1200)>
    <InlineData("F", "30", "6", "352", "648", "35.20%")>
    <InlineData("F", "30", "8", "280", "720", "28.00%")>
    <InlineData("F", "25", "4", "360", "640", "36.00%")>
    <InlineData("F", "25", "7", "280", "720", "28.00%")>
    <InlineData("F", "25", "8", "200", "800", "20.00%")>
    <InlineData("M", "26", "4", "280", "720", "28.00%")>
    <InlineData("M", "26", "5", "190", "810", "19.00%")>
    <InlineData("M", "26", "9", "100", "900", "10.00%")>
    <InlineData("M", "20", "1", "200", "800", "20.00%")>
    <InlineData("M", "20", "7", "100", "900", "10.00%")>
    <InlineData("M", "20", "8", "0", "1000", "0.00%")>
    Public Sub CalculerGivesTheReductionBySexAgeAndHorsepower(ByVal sex As String, ByVal age As String, ByVal horsepower As String, ByVal reduction As String, ByVal toPay As String, ByVal percentage As String, Optional ByVal price As Integer = 1000)
        RunOnUiThread(
            Sub()
                ' Every row of the Price table gets the price, so the window reads it whichever
                ' row it uses.
                Execute("Prices.mdb", "UPDATE Price SET Prices = @p0", price)
                Dim main As ATarification = Calculate(sex, age, horsepower)
                Assert.Equal({reduction, toPay, percentage}, {main.TxtReductionx.Text, main.TxtPrixaPayerx.Text, main.txtPercentage.Text})
                ' The to-pay text must differ from its background by more than half the brightness
                ' range.
                Assert.True(Math.Abs(main.TxtPrixaPayerx.ForeColor.GetBrightness() - main.TxtPrixaPayerx.BackColor.GetBrightness()) > 0.5)
                Assert.Empty(Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub CalculerRefusesAMissingSexAgeHorsepowerOrUnitPrice()
        RunOnUiThread(
            Sub()
                ' A sex of "1" is cleared; then an age in words, an empty horsepower and an empty
                ' unit price are refused in turn, the last with a longer message.
                Dim main As ATarification = Calculate("1", "30", "4")
                Assert.Equal("", main.cboSexx.Text)
                Type(main.cboSexx, "F")
                Type(main.TxtAgex, "trente")
                Click(main.BtnCalculer)
                Assert.Equal("", main.TxtAgex.Text)
                Type(main.TxtAgex, "30")
                Type(main.Cbocheveuxx, "")
                Click(main.BtnCalculer)
                Type(main.Cbocheveuxx, "4")
                Type(main.PricesTextBox, "")
                Click(main.BtnCalculer)
                ' Every refused field ends blank except the unit price box, which is left at 0.
                Assert.Equal({"", "", "", "0"}, {main.cboSexx.Text, main.TxtAgex.Text, main.Cbocheveuxx.Text, main.PricesTextBox.Text})
                Assert.Equal("", main.TxtReductionx.Text)
                Assert.Equal({"S'il Vous Plait entrer Une valide valeur.",
                              "S'il Vous Plait entrer Une valide valeur.",
                              "S'il Vous Plait entrer Une valide valeur.",
                              "S'il Vous Plait entrer Une valide valeur. & Unit Price can not be Empty"}, Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub ComputeGivesTheChangeOfTheCash()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = Calculate("F", "30", "4")
                ' With 576 to pay, 2000 in cash gives 1424 in change, and all four amounts come
                ' back with a thousands separator and two decimals.
                Type(main.Cashx, "2000")
                Click(main.BtnCompute)
                Assert.Equal({"1,424.00", "2,000.00", "576.00", "424.00"}, {main.Changex.Text, main.Cashx.Text, main.TxtPrixaPayerx.Text, main.TxtReductionx.Text})
                ' A second click on amounts that are already formatted must give the same results.
                Click(main.BtnCompute)
                Assert.Equal({"1,424.00", "2,000.00", "576.00", "424.00"}, {main.Changex.Text, main.Cashx.Text, main.TxtPrixaPayerx.Text, main.TxtReductionx.Text})
                Assert.Empty(Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub ComputeRefusesCashThatIsNotANumberOrNotEnough()
        RunOnUiThread(
            Sub()
                ' M, 26 and horsepower 4 gives 28% off 1000, so 720 to pay, and 700 falls short.
                Dim main As ATarification = Calculate("M", "26", "4")
                Type(main.Cashx, "mille")
                Click(main.BtnCompute)
                Type(main.Cashx, "700")
                Click(main.BtnCompute)
                ' Refused cash stays as typed, the change stays empty and the price to pay is left
                ' unformatted.
                Assert.Equal({"", "700", "720"}, {main.Changex.Text, main.Cashx.Text, main.TxtPrixaPayerx.Text})
                Assert.Equal({"S'il vous plait entrer le montant à calculer", "S'il vous plaît Inscrivez assez d'argent pour Compute."}, Boxes)
            End Sub)
    End Sub

End Class
