' Loads the Details table from an Access file into a DataTable and binds six text boxes to its
' columns through one CurrencyManager. Ok commits the edit in the boxes, moves to the row whose
' AnimationBar matches the box text, writes changed rows back through generated commands, then
' hides this form and shows ATarification. Cancel switches forms without saving, and closing
' disposes the data objects.
Imports System.Data.OleDb
Public Class CompanyDetails
    Private DetailsConnection As OleDbConnection
    Private DetailsCommand As OleDbCommand
    Private DetailsAdapter As OleDbDataAdapter
    Private DetailsTable As New DataTable
    Private DetailsManager As CurrencyManager
    Private Sub CompanyDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Retrouver les données de la table Details de l'accès database file Details.mdb  
        DetailsConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=|DataDirectory|\Details.mdb")
        DetailsConnection.Open()

        ' The ORDER BY fixes the row order, so the boxes first show the row that sorts first by
        ' AnimationBar.
        DetailsCommand = New OleDbCommand("SELECT * FROM Details ORDER BY AnimationBar", DetailsConnection)
        DetailsAdapter = New OleDbDataAdapter()
        DetailsAdapter.SelectCommand = DetailsCommand
        DetailsTable = New DataTable
        DetailsAdapter.Fill(DetailsTable)
        ' Update opens the connection again to save.
        DetailsConnection.Close()
        ' assigner les colonnes de la database Details.mdb aux champs correspondands 
        AnimationBar.DataBindings.Add("Text", DetailsTable, "AnimationBar")
        CompanyName.DataBindings.Add("Text", DetailsTable, "CompanyName")
        Addresse.DataBindings.Add("Text", DetailsTable, "Addresse")
        Tele.DataBindings.Add("Text", DetailsTable, "Tele")
        CustomerMessage.DataBindings.Add("Text", DetailsTable, "CustomerMessage")
        CustomerCare.DataBindings.Add("Text", DetailsTable, "CustomerCare")
        ' affecter une valeur à DetailsManager   

        DetailsManager = Me.BindingContext(DetailsTable)
    End Sub
    Private Sub CmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOk.Click
        Dim strFindText As String = AnimationBar.Text
        ' Pushes the box values into the current DataRow, which marks it Modified; without this,
        ' Update would not see the latest typing.
        DetailsManager.EndCurrentEdit()
        DetailsTable.DefaultView.Sort = "AnimationBar"
        ' Find works only on the sort column set just above, and it returns -1 when no row
        ' matches.
        Dim nRowIndex As Integer = DetailsTable.DefaultView.Find(strFindText)
        DetailsManager.Position = nRowIndex
        Try
            ' The builder is never named again, yet it gives the adapter its update, insert and
            ' delete commands, built from the SELECT.
            Dim DetailsBuilder As OleDbCommandBuilder = New OleDbCommandBuilder(DetailsAdapter)
            ' Only rows whose state has changed are sent to the file.
            DetailsAdapter.Update(DetailsTable)
            MsgBox("Details has been changed", MsgBoxStyle.Information)
            Me.Hide()
            My.Forms.ATarification.Show()
        Catch ex As Exception
            ' On failure the form stays open and the edits remain in DetailsTable.
            MessageBox.Show(ex.Message, "Error Saving Database", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub CompanyDetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Ok only hides this form, which may show and save again, so these are released when it
        ' closes.
        DetailsCommand.Dispose()
        DetailsAdapter.Dispose()
        DetailsTable.Dispose()
    End Sub

    ''' <summary>
    ''' Edits already committed to DetailsTable stay unsaved here, and a later Ok would send them.
    ''' </summary>
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        My.Forms.ATarification.Show()
        Me.Hide()
    End Sub

End Class
