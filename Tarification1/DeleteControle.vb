Imports System.Data.OleDb

Public Class deleteControle

    ''' <summary>
    ''' Holds the user names and passwords from Pass2.mdb, loaded once in Load and then only
    ''' searched by the two button handlers.
    ''' </summary>
    Dim Pass2Connection As OleDbConnection
    Dim Pass2Command As OleDbCommand
    Dim Pass2Table As New DataTable
    Dim Pass2Adapter As OleDbDataAdapter
    Dim Pass2Manager As CurrencyManager

    Dim TarifeConnection As OleDbConnection
    Dim TarifeCommand As OleDbCommand
    Dim TarifeAdapter As OleDbDataAdapter
    Dim TarifeTable As New DataTable
    Dim TarifeManager As CurrencyManager

    ''' <summary>
    ''' Counts failed and successful attempts across clicks of both buttons; nothing here resets it,
    ''' so a lockout persists while the form object lives.
    ''' </summary>
    Dim NumTries As String

    Public Sub Delete()
        Dim Answer As Integer
        Answer = MessageBox.Show("Are you sure you want to delete this record?", "Delete", _
         MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If Answer = vbYes Then
            ' The record deleted is the customer that the main window shows, when this form's
            ' copy of the table holds it.
            TarifeTable.DefaultView.Sort = "TxtNom"
            ' BindingContext hands back a CurrencyManager over the table's DefaultView, so the
            ' index Find returns in the TxtNom-sorted view is the same position RemoveAt removes.
            Dim Shown As Integer = TarifeTable.DefaultView.Find(My.Forms.ATarification.TxtNomx.Text)
            ' With no match nothing is removed, and the Update below then finds no changed rows to
            ' send.
            If Shown <> -1 Then TarifeManager.RemoveAt(Shown)
            ' The form keeps no other save, so the deleted row leaves Tarife.mdb here.
            Dim TarifeBuilder As New OleDbCommandBuilder(TarifeAdapter)
            TarifeAdapter.Update(TarifeTable)
        End If
    End Sub

    ''' <summary>
    ''' Delete relies on the tables and TarifeManager set up here, so the form must have loaded
    ''' before anyone calls it.
    ''' </summary>
    Private Sub deleteControle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Pass2Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pass2.mdb")

        Pass2Connection.Open()
        Pass2Command = New OleDbCommand("SELECT * FROM Pass2 ORDER BY Passe", Pass2Connection)
        Pass2Adapter = New OleDbDataAdapter()
        Pass2Adapter.SelectCommand = Pass2Command
        Pass2Table = New DataTable()
        Pass2Adapter.Fill(Pass2Table)
        Pass2Connection.Close()

        TarifeConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Tarife.mdb")

        TarifeConnection.Open()
        TarifeCommand = New OleDbCommand("SELECT * FROM Tarif ORDER BY TxtNom", TarifeConnection)
        TarifeAdapter = New OleDbDataAdapter()
        TarifeAdapter.SelectCommand = TarifeCommand
        TarifeTable = New DataTable()
        TarifeAdapter.Fill(TarifeTable)
        ' Update opens the connection again for the delete.
        TarifeConnection.Close()
        ' Taken from this form's BindingContext, the manager ties position and removal to this
        ' form's copy of Tarif.
        TarifeManager = BindingContext(TarifeTable)

    End Sub

    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click
        Dim UserPos As Integer

        NumTries = NumTries + 1

        ' The key array's order must match this sort order, so UserName is compared first and then
        ' Passe, both as exact values.
        Pass2Table.DefaultView.Sort = "UserName, Passe"
        UserPos = Pass2Table.DefaultView.Find(New Object() {UserName.Text, Password.Text})
        If UserPos <> -1 Then
            Delete()
            Me.Hide()
        ElseIf NumTries < 3 Then
            MsgBox("Mot de Passe invalide!S'il vous palit Essayer de nouveau" & vbCr + "Or the Field Is Empty.", MsgBoxStyle.Critical)
            UserName.Text = ""
            Password.Text = ""
        ElseIf NumTries >= 3 Then
            Beep()
            MsgBox("Vous n'êtes pas Autorisé à utiliser ce programme!", MsgBoxStyle.Exclamation)
            ' The controls stay disabled because the form is only hidden, so showing it again
            ' keeps the lockout.
            UserName.Enabled = False
            Password.Enabled = False
            UserName.Text = ""
            Password.Text = ""
            BtnEnter.Enabled = False
            Me.Hide()

            ATarification.Show()

        End If
    End Sub

Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
    ' Hiding keeps the loaded tables and the attempt count for the next time the form is shown.
    Me.Hide()

End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' Effacer wants the same user name and password as OK, and counts a refusal as OK does.
        Pass2Table.DefaultView.Sort = "UserName, Passe"
        If Pass2Table.DefaultView.Find(New Object() {UserName.Text, Password.Text}) = -1 Then
            ' The pair is already known to fail, so BtnEnter_Click takes one of its refusal
            ' branches and adds to the attempt count.
            BtnEnter_Click(sender, e)
            Exit Sub
        End If
        ' Then it asks and deletes as OK does, but leaves the form shown.
        Delete()
    End Sub
End Class
