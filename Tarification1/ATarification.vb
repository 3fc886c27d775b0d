' Keeps customer pricing records from the Jet database Tarife.mdb in a DataTable whose columns are
' bound to this form's text boxes, and one CurrencyManager over that table decides which row every
' box shows. Find, Save, Add, the navigation buttons, delete and print all move or read that
' shared position. A calculate button derives a reduction and a price to pay from sex, age,
' Cbocheveuxx and the unit price, and Compute derives change from cash. Load must run first: it
' opens Tarife, Pass1 and Details and binds the controls. Pass1 supplies UserName, Details
' supplies the company lines of the printed invoice, and edits reach Tarife.mdb only when the form
' closes.
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.OleDb
Imports System.Drawing.Printing
Public Class ATarification

    ''' <summary>
    ''' Opened in ATarification_Load and left open for the form's lifetime; only FormClosing closes
    ''' it.
    ''' </summary>
    Private TarifeConnection As System.Data.OleDb.OleDbConnection
    Private TarifeCommand As OleDbCommand
    Private TarifeAdapter As OleDbDataAdapter
    Private TarifeTable As New DataTable
    ''' <summary>
    ''' The binding position shared by every control bound to TarifeTable. Setting Position here
    ''' changes what all of them show.
    ''' </summary>
    Private TarifeManager As CurrencyManager


    Private Sub ATarification_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'update database if there was changes

        Try
            Dim TarifeBuilder As OleDbCommandBuilder
            ' The builder creates the INSERT, UPDATE and DELETE commands from the adapter's SELECT
            ' * on Tarif, because Load only sets a SelectCommand. Updates and deletes need the
            ' table to return a primary key or unique column.
            TarifeBuilder = New OleDbCommandBuilder(TarifeAdapter)
            ' This is the only place where rows added, edited or removed on this form reach
            ' Tarife.mdb. An error is shown, then closing and the cleanup below still go ahead.
            TarifeAdapter.Update(TarifeTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur de base de données Sauvegarde", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' These objects are created only in ATarification_Load, so this cleanup relies on the load
        ' having completed.
        TarifeConnection.Close()
        TarifeCommand.Dispose()
        TarifeAdapter.Dispose()
        TarifeTable.Dispose()
        ' Pass1 and Details are only read by this form. No Update is issued for them, so edits
        ' made in UserName or in the company fields are dropped.
        Pass1Connection.Close()
        Pass1Command.Dispose()
        Pass1Adapter.Dispose()
        Pass1Table.Dispose()
        DetailsConnection.Close()
        DetailsCommand.Dispose()
        DetailsAdapter.Dispose()
        DetailsTable.Dispose()
    End Sub

    ''' <summary>
    ''' Each of the three databases is loaded the same way: open the connection, set a sorted
    ''' SELECT, and Fill a DataTable. Controls are then bound to the table's columns.
    ''' </summary>
    Private Sub ATarification_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'establish database connection
        TarifeConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Tarife.mdb")
        ' Fill leaves an already open connection open, so the connection stays open until
        ' FormClosing.
        TarifeConnection.Open()

        'setup Select command
        TarifeCommand = New OleDbCommand("SELECT * FROM Tarif ORDER BY TxtNom", TarifeConnection)

        'setup data adapter
        TarifeAdapter = New OleDbDataAdapter
        TarifeAdapter.SelectCommand = TarifeCommand

        'setup data table
        TarifeTable = New DataTable
        ' Rows arrive ordered by TxtNom, and the bound controls start on the first of them.
        TarifeAdapter.Fill(TarifeTable)

        '--------------------------------

        TxtNomx.DataBindings.Add("Text", TarifeTable, "TxtNom")
        TxtPrenomTextBox.DataBindings.Add("Text", TarifeTable, "TxtPrenom")
        DtpNaissancex.DataBindings.Add("Text", TarifeTable, "DtpNaissance")
        DtpPermisx.DataBindings.Add("Text", TarifeTable, "DtpPermis")
        TxtLieuDeNaissancex.DataBindings.Add("Text", TarifeTable, "TxtLieuDeNaissance")
        cboSexx.DataBindings.Add("Text", TarifeTable, "cboSex")
        TxtAddressPostalx.DataBindings.Add("Text", TarifeTable, "TxtAddressPostal")
        TxtDomicilex.DataBindings.Add("Text", TarifeTable, "TxtDomicile")
        TxtPortablex.DataBindings.Add("Text", TarifeTable, "TxtPortable")
        TxtReductionx.DataBindings.Add("Text", TarifeTable, "TxtReduction")
        TxtPrixaPayerx.DataBindings.Add("Text", TarifeTable, "TxtPrixaPayer")
        TxtAgex.DataBindings.Add("Text", TarifeTable, "TxtAge")
        Cbocheveuxx.DataBindings.Add("Text", TarifeTable, "CboCheveux")
        DtpMecx.DataBindings.Add("Text", TarifeTable, "DtpMec")
        Dtpacquisationx.DataBindings.Add("Text", TarifeTable, "Dtpacquisation")
        TxtPeriodex.DataBindings.Add("Text", TarifeTable, "TxtPeriode")
        TxtPeriodeDeMECx.DataBindings.Add("Text", TarifeTable, "TxtPeriodeDeMec")
        TxtPeriodeACx.DataBindings.Add("Text", TarifeTable, "TxtPeriodeAC")
        Cashx.DataBindings.Add("Text", TarifeTable, "Cash")
        Changex.DataBindings.Add("Text", TarifeTable, "Changex")
        TxtMarquex.DataBindings.Add("Text", TarifeTable, "TxtMarque")
        txtPercentage.DataBindings.Add("Text", TarifeTable, "TxtDiscount")
        ' BindingContext returns the same manager the bindings above use. Setting its Position
        ' from the buttons therefore moves every bound field.
        TarifeManager = Me.BindingContext(TarifeTable)
        ' Starts the ticks that update and scroll TimeControl and AnimationBar.
        Timer1.Enabled = True
        Me.PriceTableAdapter.Fill(Me.PricesDataSet.Price)
        ' Reformats the first Price row's value for display. With no Price row the text stays
        ' empty, since an empty text cannot be converted to a number.
        If PricesTextBox.Text <> "" Then PricesTextBox.Text = FormatNumber(PricesTextBox.Text)

        Pass1Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pass1.mdb")
        Pass1Connection.Open()
        Pass1Command = New OleDbCommand("SELECT * FROM Pass1 ORDER BY Pass", Pass1Connection)
        Pass1Adapter = New OleDbDataAdapter
        Pass1Adapter.SelectCommand = Pass1Command
        Pass1Table = New DataTable
        Pass1Adapter.Fill(Pass1Table)
        ' UserName shows the UserName column of the first Pass1 row in Pass order. BtnPrint_Click
        ' checks this value and prints it at the foot of the invoice.
        UserName.DataBindings.Add("Text", Pass1Table, "UserName")

        DetailsConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Details.mdb")
        DetailsConnection.Open()
        DetailsCommand = New OleDbCommand("SELECT * FROM Details ORDER BY Animationbar", DetailsConnection)
        DetailsAdapter = New OleDbDataAdapter
        DetailsAdapter.SelectCommand = DetailsCommand
        DetailsTable = New DataTable
        DetailsAdapter.Fill(DetailsTable)

        ' Only the first Details row, in Animationbar order, is shown. These texts feed the
        ' scrolling bar and the invoice header and footer in PrintForm1.
        AnimationBar.DataBindings.Add("Text", DetailsTable, "AnimationBar")
        CompanyName.DataBindings.Add("Text", DetailsTable, "CompanyName")
        Addresse.DataBindings.Add("Text", DetailsTable, "Addresse")
        Tele.DataBindings.Add("Text", DetailsTable, "Tele")
        CustomerMessage.DataBindings.Add("Text", DetailsTable, "CustomerMessage")
        CustomerCare.DataBindings.Add("Text", DetailsTable, "CustomerCare")

        'Delete Button is disabled When the Pass "Name is Empty or Notfound
        BtnDelete.Enabled = False

    End Sub

    '***--Verifier l'entrer de l'utilisateur--***

    Dim Pass1Connection As System.Data.OleDb.OleDbConnection
    Dim Pass1Command As OleDbCommand
    Dim Pass1Table As New DataTable
    Dim Pass1Adapter As OleDbDataAdapter
    Dim Pass1Manager As CurrencyManager

    '********LOCAL*********
    Dim DetailsConnection As System.Data.OleDb.OleDbConnection
    Dim DetailsCommand As OleDbCommand
    Dim DetailsAdapter As OleDbDataAdapter
    Dim DetailsTable As New DataTable
    Dim DetailsManager As CurrencyManager

    ''' <summary>
    ''' Validates the inputs and then picks one pricing tier by sex ("F" or "M"), by age above 25 or
    ''' at most 25, and by Cbocheveuxx below 5, from 5 to 7, or above 7. The unit price comes from
    ''' PricesTextBox, and each reduction is a sum of fractions of that price. Every message uses
    ''' YesNo buttons, but the answer is never read, so either button just ends the click.
    ''' </summary>
    Private Sub BtnCalculer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalculer.Click
        ' The sex must be present and not numeric, the age must be numeric, and Cbocheveuxx must
        ' be numeric. A failing box is cleared before leaving.
        If cboSexx.Text = "" Or IsNumeric(cboSexx.Text) = True Then
            MsgBox("S'il Vous Plait entrer Une valide valeur.", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            cboSexx.Text = ""
            Exit Sub
        End If

        If TxtAgex.Text = vbNullString Or IsNumeric(TxtAgex.Text) = False Then
            MsgBox("S'il Vous Plait entrer Une valide valeur.", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Age doit être Numeric")
            TxtAgex.Text = ""
            Exit Sub
        End If

        If Cbocheveuxx.Text = vbNullString Or IsNumeric(Cbocheveuxx.Text) = False Then
            MsgBox("S'il Vous Plait entrer Une valide valeur.", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Nombre De Cheveux")
            Cbocheveuxx.Text = ""
            Exit Sub

        ElseIf cboSexx.Text = "" Or IsNumeric(cboSexx.Text) = True Or TxtAgex.Text = vbNullString Or IsNumeric(TxtAgex.Text) = False Or Cbocheveuxx.Text = vbNullString Or IsNumeric(Cbocheveuxx.Text) = False Then
            Exit Sub

        ElseIf PricesTextBox.Text = "" Or IsNumeric(PricesTextBox.Text) = False Then
            MsgBox("S'il Vous Plait entrer Une valide valeur. & Unit Price can not be Empty", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "")
            cboSexx.Text = ""
            TxtAgex.Text = ""
            Cbocheveuxx.Text = ""
            ' Val keeps any leading number, so "abc" becomes 0 and "12x" becomes 12.
            PricesTextBox.Text = Val(PricesTextBox.Text)
            Exit Sub
        End If

        ' Multiplication binds tighter than addition, so the last term is 0.9 of 80% of the price,
        ' times 0.2. On a price of 1000 the terms are 200 + 80 + 144 = 424, so 576 is to pay.
        If cboSexx.Text = "F" And Val(TxtAgex.Text) > 25 And Val(Cbocheveuxx.Text) < 5 Then
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2) + (0.1 * (PricesTextBox.Text * 0.8)) + (0.9 * (PricesTextBox.Text * 0.8)) * 0.2)
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "F" And Val(TxtAgex.Text) > 25 And Val(Cbocheveuxx.Text) >= 5 And Val(Cbocheveuxx.Text) <= 7 Then
            ' Same as the branch above, but the last term uses 0.1 instead of 0.2. On 1000 this
            ' gives 200 + 80 + 72 = 352, so 648 is to pay.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2) + (0.1 * (PricesTextBox.Text * 0.8)) + (0.9 * (PricesTextBox.Text * 0.8)) * 0.1)
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "F" And Val(TxtAgex.Text) > 25 And Val(Cbocheveuxx.Text) > 7 Then
            ' On 1000 this gives 200 + 80 = 280, so 720 is to pay.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2) + (0.1 * (PricesTextBox.Text * 0.8)))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "F" And Val(TxtAgex.Text) <= 25 And Val(Cbocheveuxx.Text) < 5 Then
            ' On 1000 this gives 200 + 160 = 360, so 640 is to pay.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2) + (0.2 * (PricesTextBox.Text * 0.8)))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "F" And Val(TxtAgex.Text) <= 25 And Val(Cbocheveuxx.Text) >= 5 And Cbocheveuxx.Text <= 7 Then
            ' Between the 360 and 200 of the tiers beside it: 200 + 80 = 280 on a price of 1000.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2) + (0.1 * (PricesTextBox.Text * 0.8)))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "F" And Val(TxtAgex.Text) <= 25 And Val(Cbocheveuxx.Text) > 7 Then
            ' A flat 20%, so 200 on a price of 1000.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)


        ElseIf cboSexx.Text = "M" And Val(TxtAgex.Text) > 25 And Val(Cbocheveuxx.Text) < 5 Then
            ' On 1000 this gives 100 + 180 = 280, so 720 is to pay.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.1) + (0.2 * (PricesTextBox.Text * 0.9)))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "M" And Val(TxtAgex.Text) > 25 And Val(Cbocheveuxx.Text) >= 5 And Val(Cbocheveuxx.Text) <= 7 Then
            ' On 1000 this gives 100 + 90 = 190, so 810 is to pay.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.1) + (0.1 * (PricesTextBox.Text * 0.9)))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "M" And Val(TxtAgex.Text) > 25 And Val(Cbocheveuxx.Text) > 7 Then
            ' A flat 10%, so 100 on a price of 1000.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.1))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "M" And Val(TxtAgex.Text) <= 25 And Val(Cbocheveuxx.Text) < 5 Then
            ' A flat 20%, so 200 on 1000, the same as the female tier for 25 or under with above
            ' 7.
            TxtReductionx.Text = ((PricesTextBox.Text * 0.2))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "M" And Val(TxtAgex.Text) <= 25 And Val(Cbocheveuxx.Text) >= 5 And Val(Cbocheveuxx.Text) <= 7 Then
            TxtReductionx.Text = ((PricesTextBox.Text * 0.1))
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        ElseIf cboSexx.Text = "M" And Val(TxtAgex.Text) <= 25 And Val(Cbocheveuxx.Text) >= 7 Then
            TxtReductionx.Text = (0)
            TxtPrixaPayerx.Text = PricesTextBox.Text - Val(TxtReductionx.Text)

        End If
        ' The reduction as a share of the price, for example 424 / 1000 = 0.424, which
        ' FormatPercent shows as a percentage. A sex other than F or M matches no branch above, so
        ' the ratio uses whatever reduction text was already there.
        txtPercentage.Text = Val(TxtReductionx.Text) / PricesTextBox.Text
        txtPercentage.Text = FormatPercent(txtPercentage.Text)

    End Sub

    ''' <summary>
    ''' Each tick refreshes the clock text and moves both labels 2 units right. A label reaching 500
    ''' jumps back to -300, so one full pass is 800 units, or 400 ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        '***************************************TIME

        TimeControl.Text = My.Computer.Clock.LocalTime.ToString("MM/dd/yyyy    hh:mm:ss")

        ' The hh format gives a 12-hour clock with no AM/PM marker. The text this leaves in
        ' TimeControl is what PrintForm1 prints.
        TimeControl.Left = TimeControl.Left + 2
        AnimationBar.Left = AnimationBar.Left + 2
        If (TimeControl.Left >= 500) Then
            TimeControl.Left = -300
        End If
        If (AnimationBar.Left >= 500) Then
            AnimationBar.Left = -300
        End If
    End Sub

    Private Sub BtnAge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAge.Click
        ' DateDiff with DayOfYear counts whole days, and dividing by 365.25 averages out leap
        ' years. The age is the completed years: the dates as yyyyMMdd numbers differ by 10000 a
        ' year, so 25 years and seven months gives 25, which counts as 25 or under in
        ' BtnCalculer_Click. Under about a year only a message with the whole months is shown and
        ' TxtAgex is left as it was.
        If Int(DateDiff(DateInterval.DayOfYear, DtpNaissancex.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 > 1 Then
            TxtAgex.Text = Int((Format(Today.Date, "yyyyMMdd") - Format(DtpNaissancex.Value, "yyyyMMdd")) / 10000)
        Else
            MsgBox((Int(Int(DateDiff(DateInterval.DayOfYear, DtpNaissancex.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 * 12) & "Month"))
        End If
    End Sub

    ''' <summary>
    ''' Same computation as BtnAge_Click, on DtpPermisx. Whole years go to TxtPeriodex, and under
    ''' about a year a month count is shown instead.
    ''' </summary>
    Private Sub BtnPeriode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPeriode.Click
        If Int(DateDiff(DateInterval.DayOfYear, DtpPermisx.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 > 1 Then
            TxtPeriodex.Text = Int((Format(Today.Date, "yyyyMMdd") - Format(DtpPermisx.Value, "yyyyMMdd")) / 10000)
        Else
            ' The month count is Int(days / 365.25 * 12), so 200 days gives 6.57, which shows as
            ' 6. The number and "Month" are joined with no space between them.
            MsgBox((Int(Int(DateDiff(DateInterval.DayOfYear, DtpPermisx.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 * 12) & "Month"))
        End If
    End Sub

    ''' <summary>
    ''' Same computation as BtnAge_Click, on DtpMecx, writing the whole years to TxtPeriodeDeMECx.
    ''' </summary>
    Private Sub BtnPeriMEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPeriMEC.Click
        If Int(DateDiff(DateInterval.DayOfYear, DtpMecx.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 > 1 Then
            TxtPeriodeDeMECx.Text = Int((Format(Today.Date, "yyyyMMdd") - Format(DtpMecx.Value, "yyyyMMdd")) / 10000)
        Else
            MsgBox((Int(Int(DateDiff(DateInterval.DayOfYear, DtpMecx.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 * 12) & "Month"))
        End If
    End Sub

    ''' <summary>
    ''' Same computation as BtnAge_Click, on Dtpacquisationx, writing to TxtPeriodeACx. Its message
    ''' adds " Months" with a leading space.
    ''' </summary>
    Private Sub BtnPeriAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPeriAC.Click
        If Int(DateDiff(DateInterval.DayOfYear, Dtpacquisationx.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 > 1 Then
            TxtPeriodeACx.Text = Int((Format(Today.Date, "yyyyMMdd") - Format(Dtpacquisationx.Value, "yyyyMMdd")) / 10000)
        Else
            MsgBox((Int(Int(DateDiff(DateInterval.DayOfYear, Dtpacquisationx.Value, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)) / 365.25 * 12) & " Months"))
        End If
    End Sub

    ''' <summary>
    ''' Checks the search text in Trouver and then looks for a row whose TxtNom equals it exactly,
    ''' as a whole value and not a prefix. On a match the shared position jumps there and BtnDelete
    ''' is enabled.
    ''' </summary>
    Private Sub BtnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFind.Click

        Dim i As Integer
        '
        ' To not allow a text longer than 20 characters

        Dim R As Integer
        R = Len(Trouver.Text)
        If R > 20 Then
            Beep()

            MessageBox.Show("votre Prénom est Trop long,Ou invalid! .", "Prénom erreur", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Trouver.Text = vbNullString
            Trouver.Focus()
            Exit Sub
        End If

        '
        '----------------------------------
        'To make sure the field is not empty
        If R = 0 Then
            Beep()
            MessageBox.Show("Le champ est vide,s'il vous plait Entrez un prénom", "FirstName Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Trouver.Focus()
            BtnDelete.Enabled = False
            Exit Sub

        ElseIf IsNumeric(Trouver.Text) Then
            Beep()
            MsgBox("Aucun chiffre n'est permis ici", MsgBoxStyle.Information)
            Trouver.Text = vbNullString
            Exit Sub
        End If

        'search the customer table on the "TxtNom" column

        TarifeTable.DefaultView.Sort = "TxtNom"

        ' The CurrencyManager walks this same DefaultView, so sorting it on TxtNom also orders the
        ' rows the manager shows. The index Find returns is therefore a valid Position.
        i = TarifeTable.DefaultView.Find(Trouver.Text)

        '
        'the find function returns minus 1(-1) when the record has not been found 
        'in database
        If Not (i = -1) Then
            ' record found, Sets the find record to the Currency Manager object position

            MsgBox("Record Trouve de base de donnés", MsgBoxStyle.Information)
            ' These calls show and enable the customer fields. Nothing in this form hides or
            ' disables them again.
            BtnFind.Enabled = True
            BtnDelete.Enabled = True
            TxtNomx.Visible = True
            TxtPrenomTextBox.Visible = True
            TxtLieuDeNaissancex.Visible = True
            TxtAddressPostalx.Visible = True
            TxtMarquex.Visible = True
            cboSexx.Enabled = True
            TxtAgex.Visible = True
            Cbocheveuxx.Enabled = True
            DtpMecx.Enabled = True

            TarifeManager.Position = i
        Else
            'record not found
            ' displays message to user and clear text boxes
            MsgBox("Aucun dossier n'a été trouvé pour cette requête." & vbNewLine & "Vérifier votre entrée que vous avez entré?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Error")

            Trouver.Text = ""
            ' A failed search leaves the position where it was but prevents deleting it.
            BtnDelete.Enabled = False
        End If

    End Sub

    Private Sub BtnPriceSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPriceSet.Click
        ' Show returns at once and does not wait for Loggin1 to close.
        Loggin1.Show()

    End Sub

    ''' <summary>
    ''' Needs UserName to be 3 to 20 characters and not numeric. It then previews a one-page invoice
    ''' drawn by PrintForm1 from the texts of the current record.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click

        If UserName.Text = "" Then
            MessageBox.Show("Pour imprimer,Vous devez entrer Un Prénom", "Prenom Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        ElseIf IsNumeric(UserName.Text) = True Then
            MessageBox.Show("Aucun numéro est autorisé ici.", "Prénom Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End If
        'validate / test the length of UsertName
        Dim TestUserName As Integer
        TestUserName = Len(UserName.Text)
        If TestUserName > 20 Or TestUserName < 3 Then
            Beep()
            MessageBox.Show("Votre Prénom est trop long ou trop court! .", "Prénom Erreur", MessageBoxButtons.OK, MessageBoxIcon.Error)
            UserName.Focus()
            Exit Sub
        End If
        '
        ' print a form
        Dim doc As New PrintDocument()
        Dim SavedPosition As Integer

        doc.DocumentName = "Tarif Invoice"
        AddHandler doc.PrintPage, AddressOf PrintForm1

        ' Saves the Tarif position before the preview and restores it afterwards, so the record on
        ' screen is unchanged once the preview closes.
        SavedPosition = TarifeManager.Position
        dlgPreview.Document = doc
        dlgPreview.ShowDialog()

        ' ShowDialog is modal, so the document is released only after the preview has closed.
        doc.Dispose()

        TarifeManager.Position = SavedPosition


    End Sub

    ''' <summary>
    ''' Draws the invoice from the current control texts. Printer graphics default to units of 1/100
    ''' inch, so the rules at 150, 500, 900 and 950 are 9.5 inches long. HasMorePages is never set,
    ''' so each run prints exactly one page.
    ''' </summary>
    Private Sub PrintForm1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '***************************************************************

        Dim MyPen As New Pen(Color.Red, 3) 'création d'un style
        Dim MyFont As New Font("Arial", 16, FontStyle.Bold)

        e.Graphics.DrawLine(Pens.Black, 0, 150, 950, 150)
        e.Graphics.DrawLine(Pens.Black, 0, 500, 950, 500)
        e.Graphics.DrawLine(Pens.Black, 0, 900, 950, 900)
        e.Graphics.DrawLine(Pens.Black, 0, 950, 950, 950)

        '---------Company detail
        MyFont.Dispose()
        MyFont = New Font("bold", 16)
        ' Header lines are placed relative to the top margin, at -80, -40 and 0. With the default
        ' one-inch margin they land at 20, 60 and 100, above the rule at 150.
        Dim CompanyNameSize As SizeF = e.Graphics.MeasureString(CompanyName.Text, MyFont)
        ' The header lines all use CompanyNameSize, the company name's width, so the address,
        ' telephone and message share the name's left edge. A 250-wide name inside 650 starts 200
        ' units in from the left margin.
        e.Graphics.DrawString(CompanyName.Text, MyFont, Brushes.Black, e.MarginBounds.X + CInt(0.5 * (650 - CompanyNameSize.Width)), e.MarginBounds.Y - 80)

        '---------Adresse
        e.Graphics.DrawString(Addresse.Text, MyFont, Brushes.Black, e.MarginBounds.X + CInt(0.5 * (650 - CompanyNameSize.Width)), e.MarginBounds.Y - 40)

        '---------Telephone
        e.Graphics.DrawString(Tele.Text, MyFont, Brushes.Black, e.MarginBounds.X + CInt(0.5 * (650 - CompanyNameSize.Width)), e.MarginBounds.Y - 0)

        '---------CustomerMessage
        e.Graphics.DrawString(CustomerMessage.Text, MyFont, Brushes.Black, e.MarginBounds.X + CInt(0.5 * (650 - CompanyNameSize.Width)), e.MarginBounds.Y + 870)

        '---------CustomerCare
        ' Centred against 800 instead of 650, so this line sits 75 units further right than the
        ' other header lines.
        e.Graphics.DrawString(CustomerCare.Text, MyFont, Brushes.Black, e.MarginBounds.X + CInt(0.5 * (800 - CompanyNameSize.Width)), e.MarginBounds.Y + 910)


        '---------Time
        e.Graphics.DrawString(TimeControl.Text, MyFont, Brushes.Black, 550, 1100)

        '************************************************************
        '---------PErson detail
        MyFont.Dispose()
        ' Labels are drawn at x 20 and values at x 600, one row every 50 units. Customer details
        ' fill 200 to 420, between the rules at 150 and 500, and prices fill 550 to 800, above the
        ' rule at 900.
        MyFont = New Font("Arial", 14)
        e.Graphics.DrawString(lblNom.Text, MyFont, Brushes.Black, 20, 200)

        '---------TxtNomx
        e.Graphics.DrawString(TxtNomx.Text, MyFont, Brushes.Black, 600, 200)

        '---------Prenom
        e.Graphics.DrawString(lblPrenom.Text, MyFont, Brushes.Black, 20, 250)

        '---------PrenomTextBox
        e.Graphics.DrawString(TxtPrenomTextBox.Text, MyFont, Brushes.Black, 600, 250)
        '----
        '---------Sexe
        e.Graphics.DrawString(CboSexLabel.Text, MyFont, Brushes.Black, 20, 300)

        '---------SexTextbox
        e.Graphics.DrawString(cboSexx.Text, MyFont, Brushes.Black, 600, 300)

        '---------Addressposatl
        e.Graphics.DrawString(lblAddress.Text, MyFont, Brushes.Black, 20, 350)

        '---------Addressposatl
        e.Graphics.DrawString(TxtAddressPostalx.Text, MyFont, Brushes.Black, 600, 350)


        '---------Contact
        e.Graphics.DrawString(lblContact.Text, MyFont, Brushes.Black, 20, 420)

        '---------Portable
        e.Graphics.DrawString(TxtPortablex.Text, MyFont, Brushes.Black, 600, 420)

        '************************************************************
        '---------Unit Price

        e.Graphics.DrawString(lblPrice.Text, MyFont, Brushes.Black, 20, 550)

        '---------TextBox Price

        e.Graphics.DrawString(PricesTextBox.Text, MyFont, Brushes.Black, 600, 550)

        '---------Discount

        e.Graphics.DrawString(lbldiscount.Text, MyFont, Brushes.Black, 20, 600)

        '---------TextBox Reduction

        e.Graphics.DrawString(txtPercentage.Text, MyFont, Brushes.Black, 600, 600)

        '---------Reduction
        e.Graphics.DrawString(lblReduction.Text, MyFont, Brushes.Black, 20, 650)

        '---------TextBox Reduction

        e.Graphics.DrawString(TxtReductionx.Text, MyFont, Brushes.Black, 600, 650)
        '-----'
        '---------Prix a payer
        e.Graphics.DrawString(lblPrixaPayer.Text, MyFont, Brushes.Black, 20, 700)

        '---------TextBox Prix a payer:

        e.Graphics.DrawString(TxtPrixaPayerx.Text, MyFont, Brushes.Black, 600, 700)


        '---------Cash label
        e.Graphics.DrawString(lblCash.Text, MyFont, Brushes.Black, 20, 750)


        '---------TextBox Cash
        e.Graphics.DrawString(Cashx.Text, MyFont, Brushes.Black, 600, 750)

        '---------Change label
        e.Graphics.DrawString(lblChange.Text, MyFont, Brushes.Black, 20, 800)

        '---------TextBox Change
        e.Graphics.DrawString(Changex.Text, MyFont, Brushes.Black, 600, 800)

        '######################################################################
        '--------Username

        e.Graphics.DrawString("UserName :", MyFont, Brushes.Black, 20, 1120)

        '---------TextBox UserName

        e.Graphics.DrawString(UserName.Text, MyFont, Brushes.Black, 130, 1120)
        MyFont.Dispose()
        MyPen.Dispose()

    End Sub

    ''' <summary>
    ''' Checks that a price is present and that the cash is numeric, then writes the change. It also
    ''' reformats the cash, the price and the reduction with thousands separators.
    ''' </summary>
    Private Sub BtnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCompute.Click

        ' CDbl reads a value already formatted as 1,000.00 whole, so that Compute may run again on
        ' its own result.
        If TxtPrixaPayerx.Text = "" Or Not IsNumeric(Cashx.Text) Then
            MessageBox.Show("S'il vous plait entrer le montant à calculer", "UserName Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        ElseIf Cashx.Text = Nothing Then
            MessageBox.Show("S'il vous plaît entrer en espèces dans la case prévue", "Cash est vide", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf CDbl(Cashx.Text) < CDbl(TxtPrixaPayerx.Text) Then
            MessageBox.Show("S'il vous plaît Inscrivez assez d'argent pour Compute.", "Pas assez d'argent", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            ' Cash is at least the price here, so the change is never negative; exact cash gives 0.
            ' Example: cash of 1000 against 720 gives 280.
            Changex.Text = CDbl(Cashx.Text) - CDbl(TxtPrixaPayerx.Text)

            ' Cashx, TxtPrixaPayerx and TxtReductionx are bound columns, so the formatted text is
            ' what the current row holds. CDbl on TxtReductionx expects the number that
            ' BtnCalculer_Click writes there.
            Cashx.Text = Format(CDbl(Cashx.Text), "#,##0.00")
            TxtPrixaPayerx.Text = (Format(CDbl(TxtPrixaPayerx.Text), "#,##0.00"))
            TxtReductionx.Text = (Format(CDbl(TxtReductionx.Text), "#,##0.00"))
        End If


    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CurrencyManager keeps Position within 0 to Count - 1, so stepping past either end leaves
        ' it on the first or last row.
        TarifeManager.Position += 1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TarifeManager.Position -= 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ChangePassword.Show()
    End Sub

    ''' <summary>
    ''' Asks the same question as BtnDelete_Click and removes the current row, but it leaves
    ''' BtnDelete's state alone.
    ''' </summary>
    Public Sub Delete()
        Select Case MessageBox.Show("Etes-vous sûr de vouloir suprimer ce dossier ?", "Effacer", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Case DialogResult.Yes
                TarifeManager.RemoveAt(TarifeManager.Position)
            Case DialogResult.No

        End Select

    End Sub

    ''' <summary>
    ''' Deletes the current customer record after confirmation
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click

        ' The button is disabled before asking, so each enabling allows one attempt. BtnFind_Click
        ' enables it again when a search finds a customer.
        BtnDelete.Enabled = False

        Select Case MessageBox.Show("Are you sure you want to delete this record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Case DialogResult.Yes
                ' Removing through the manager marks a stored row as deleted in TarifeTable, and
                ' the DELETE reaches Tarife.mdb only in FormClosing. A row added and never saved
                ' is simply dropped.
                TarifeManager.RemoveAt(TarifeManager.Position)
            Case DialogResult.No

        End Select


    End Sub

    ''' <summary>
    ''' Pushes the control values into the current row and ends its edit, which also commits a row
    ''' begun by Add_Click. It then re-sorts and returns to that row, whose place may have moved.
    ''' Tarife.mdb changes only at closing.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click

        ' Save the customer record and move to it by its "TxtNom" field
        Dim TempFirstName As String
        Dim CustomerFound As Integer


        TempFirstName = TxtNomx.Text


        'Save the edited data to the DataTable
        Me.ValidateChildren()
        TarifeManager.EndCurrentEdit()

        TarifeTable.DefaultView.Sort = "TxtNom"

        ' The name is taken before the commit because committing and re-sorting can change which
        ' row is current. A name with no match gives -1, which the manager clamps to the first
        ' row.
        CustomerFound = TarifeTable.DefaultView.Find(TempFirstName)

        ' Change the  Datatable Manager to the location of recently found or new record...
        TarifeManager.Position = CustomerFound

    End Sub

    Private Sub Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click
        ' Appends a blank row and moves to it, so every bound box empties. Save_Click or a later
        ' move commits it.
        TarifeManager.AddNew()

    End Sub

    Private Sub BtnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrevious.Click
        TarifeManager.Position -= 1


    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        TarifeManager.Position += 1
        TxtNomx.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Home_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Home.Click
        TarifeManager.Position = 0
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Count - 1 is the last row, and an empty table gives -1, which the manager clamps.
        TarifeManager.Position = TarifeManager.Count - 1
    End Sub

    Private Sub BtnSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Loggin1.Show()
    End Sub

    Private Sub Changex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Changex.TextChanged
        ' Rewrites numeric text with two decimals and thousands separators, so 280 becomes 280.00
        ' and 1234.5 becomes 1,234.50. The new text is still numeric and formats to the same
        ' string again.
        If IsNumeric(Changex.Text) Then Changex.Text = Format(CDbl(Changex.Text), "#,##0.00")
    End Sub

    Private Sub cmddetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddetails.Click
        CompanyDetails.Show()
        ' Hiding does not close the form, so FormClosing does not run. Pending edits stay unsaved
        ' and the connections stay open.
        Me.Hide()
    End Sub

    Private Sub CmdCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCal.Click

        ' With Resume Next, a failure to start the program is ignored without a message. Shell
        ' with Wait set to False returns at once.
        On Error Resume Next
        Shell("calc.exe", AppWinStyle.NormalFocus, False)

    End Sub

End Class
