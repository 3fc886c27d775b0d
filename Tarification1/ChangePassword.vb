Imports System.Data.OleDb

Public Class ChangePassword

    Dim Pass2Connection As OleDbConnection
    Dim Pass2Command As OleDbCommand
    Dim Pass2Table As New DataTable
    Dim Pass2Adapter As OleDbDataAdapter
    Dim Pass2Manager As CurrencyManager


    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Hide()
    End Sub

    Private Sub PasswordBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PasswordBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PasswordDataSet1)

    End Sub

    Private Sub ChangePassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Pass2ConnectionStr As String
        Pass2ConnectionStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pass2.mdb"
        ' Connect to the database.
        Pass2Connection = New OleDbConnection(Pass2ConnectionStr)
        Pass2Connection.Open()

        ' Get all the columns and sort by password.
        Pass2Command = New OleDbCommand _
            ("SELECT * FROM Pass2 ORDER BY Passe", Pass2Connection)

        ' Load the Adapter.
        Pass2Adapter = New OleDbDataAdapter
        Pass2Adapter.SelectCommand = Pass2Command

        ' Load the data table.
        Pass2Table = New DataTable
        Pass2Adapter.Fill(Pass2Table)
        ' Update opens the connection again to save.
        Pass2Connection.Close()

        ' Bind the controls.
        Password.DataBindings.Add("Text", Pass2Table, "Passe")
        UserName.DataBindings.Add("Text", Pass2Table, "UserName")
        Password.Text = Nothing
        UserName.Text = Nothing

        ' Get the CurrencyManager.
        Pass2Manager = Me.BindingContext.Item(Pass2Table)


    End Sub

    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click

        ' Find this item and make it the current item

        Dim NewPassword As String = Password.Text

        ' The boxes have written into the current row. Where another row already holds the new
        ' user name, that edit is undone and that row takes the new password instead.
        Dim Account As DataRowView = Pass2Manager.Current
        Pass2Table.DefaultView.Sort = "UserName"
        Dim Index As Integer = Pass2Table.DefaultView.Find(UserName.Text)
        If Index <> -1 AndAlso Pass2Table.DefaultView(Index).Row IsNot Account.Row Then
            Account.CancelEdit()
            Pass2Table.DefaultView(Index)("Passe") = NewPassword
        End If

        Pass2Manager.EndCurrentEdit()
        Pass2Table.DefaultView.Sort = "Passe"
        Index = Pass2Table.DefaultView.Find(NewPassword)
        Pass2Manager.Position = Index

        ' Save the changes.
        Try
            Dim Pass2Builder As New OleDbCommandBuilder(Pass2Adapter)
            Pass2Adapter.Update(Pass2Table)
            MsgBox("Le mot de Passe a été changé", MsgBoxStyle.Information)
            Me.Hide()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur de base de données Sauvegarde", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ChangePassword_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enter only hides this form, which may show and save again, so the command, the adapter
        ' and the table are released when it closes.
        Pass2Command.Dispose()
        Pass2Adapter.Dispose()
        Pass2Table.Dispose()
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Password.PasswordChar = ""
        End If
    End Sub
End Class
