''' <summary>
''' Checks a user name and password against the two lines of Password.txt and, on a match, shows
''' UnitPrice. Load reads the first line as the name and the second as the password, so the file
''' must hold them in that order. After the third failed click both text boxes and both buttons are
''' disabled, and the form hides without showing another.
''' </summary>
Public Class logging
    Private MyName As String
    Private MyUName As String
    Private MyPass As String
    Private Response As Integer
    Private Saved_Name As String
    Private Saved_Pass As String
    Private open As String

    Private NumTries As String

    Private Sub logging_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileOpen(1, "Password.txt", OpenMode.Input)
        Saved_Name = LineInput(1)
        Saved_Pass = LineInput(1)
        FileClose(1)
    End Sub

    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click
        ' Kept as text and converted for the addition and the comparisons, an unset value counting
        ' as 0; nothing here resets it, so failures add up over the form's life.
        NumTries = NumTries + 1 'il ajoute un plus à chaque fois
        If Saved_Name = User_NameTextBox.Text And Saved_Pass = PasswordTextBox.Text Then
            User_NameTextBox.Text = vbNullString
            PasswordTextBox.Text = vbNullString
            Me.Hide()
            UnitPrice.Show()
        ElseIf NumTries < 3 Then
            MsgBox("Invalid Password!Please try again" & _
            vbCr & "Or the Field Is Empty.", MsgBoxStyle.Critical)
            User_NameTextBox.Text = ""
            PasswordTextBox.Text = ""
        ElseIf NumTries >= 3 Then
            Beep()
            MsgBox("You are Not Autorized to use this Program!", MsgBoxStyle.Exclamation)
            User_NameTextBox.Enabled = False
            PasswordTextBox.Enabled = False
            User_NameTextBox.Text = ""
            PasswordTextBox.Text = ""
            BtnEnter.Enabled = False
            btnModify.Enabled = False
            Me.Hide()
        End If
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        ChangePassword.Show()
        Me.Hide()
    End Sub

End Class
