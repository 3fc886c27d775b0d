''' <summary>
''' Checks a user name and password against the rows of the Pass2 table in Pass2.mdb and sends the
''' user on. The Load handler reads every row into Pass2Table once and closes the connection, so
''' each BtnEnter click searches that in-memory copy through its DefaultView. A match shows
''' UnitPrice. Each failure clears both boxes, and the third locks the form and shows ATarification
''' instead. BtnEdit opens ChangePassword, and every path away hides this form rather than closing
''' it.
''' </summary>
Public Class Loggin1
    Dim Pass2Connection As System.Data.OleDb.OleDbConnection
    Dim Pass2Command As System.Data.OleDb.OleDbCommand
    Dim Pass2Table As New DataTable
    Dim Pass2Adapter As System.Data.OleDb.OleDbDataAdapter

    Dim Pass2Manager As CurrencyManager

    ''' <summary>
    ''' Kept as text; VB converts it to a number for the addition and the comparisons, an unset
    ''' value counting as 0, so it goes 1, 2, 3 over the clicks.
    ''' </summary>
    Private NumTries As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click
        NumTries = NumTries + 1

        'est pour le mot de passe
        Pass2Table.DefaultView.Sort = "Passe"
        Dim PasswordIndex = Pass2Table.DefaultView.Find(Password.Text)

        'est pour le nom de Utilisateur
        Pass2Table.DefaultView.Sort = "UserName"
        Dim UserNameIndex = Pass2Table.DefaultView.Find(UserName.Text)

        Dim SameUser As Boolean = False
        If UserNameIndex <> -1 Then
            ' Find gives a position in the view as it is sorted now, so this lookup must follow
            ' the switch to UserName with no sort change in between; it confirms the typed
            ' password belongs to that user's own row, not merely to some row.
            SameUser = (Pass2Table.DefaultView(UserNameIndex)("Passe").ToString() = Password.Text)
        End If

        If PasswordIndex <> -1 And UserNameIndex <> -1 And SameUser Then
            UnitPrice.Show()
            Me.Hide()

        ElseIf NumTries < 3 Then
            MsgBox("Mot de Passe Invalide!" & _
            "s'il vous plait essayer de nouveau" & vbCr & "Ou le champ est vide.", MsgBoxStyle.Critical)
            UserName.Text = ""
            Password.Text = ""
        ElseIf NumTries >= 3 Then
            Beep()
            MsgBox("Vous n'êtes pas Autorisé à utiliser ce programme!", MsgBoxStyle.Exclamation)
            UserName.Enabled = False
            Password.Enabled = False
            UserName.Text = ""
            Password.Text = ""
            BtnEnter.Enabled = False
            ATarification.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Loggin1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pass2Connection = New System.Data.OleDb.OleDbConnection( _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pass2.mdb")
        Pass2Connection.Open()
        Pass2Command = New System.Data.OleDb.OleDbCommand("SELECT * FROM Pass2 ORDER BY Passe", Pass2Connection)
        Pass2Adapter = New System.Data.OleDb.OleDbDataAdapter
        Pass2Adapter.SelectCommand = Pass2Command
        Pass2Table = New DataTable
        Pass2Adapter.Fill(Pass2Table)
        Pass2Connection.Close()
    End Sub

    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        ChangePassword.Show()
        Me.Hide()
    End Sub
End Class
