Imports System.Data.OleDb

Public Class UnitPrice

    ' Les variables de la page UnitPrice

    Dim PricesConnection As OleDbConnection
    Dim PricesCommand As OleDbCommand
    Dim PricesAdapter As OleDbDataAdapter
    Dim PricesTable As New DataTable
    Dim PricesManager As CurrencyManager


    ' Lorsque le bouton de sauvegarde est cliqué
    Private Sub PriceBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ' Le chargement de la page
    Private Sub UnitPrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PriceTableAdapter.Fill(Me.PricesDataSet.Price)

        ' Runs once after the fill, so only the first record shown gets this formatting; with no
        ' Price row the text stays empty.
        If PricesTextBox.Text <> "" Then PricesTextBox.Text = FormatNumber(PricesTextBox.Text)

    End Sub

    Private Sub PriceBindingNavigatorSaveItem_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles PriceBindingNavigatorSaveItem.Click
        ' Validate and EndEdit first, so an edit still in the text box reaches the row UpdateAll
        ' saves.
        Me.ValidateChildren()
        Me.PriceBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PricesDataSet)

    End Sub
End Class
