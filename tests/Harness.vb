Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Microsoft.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test as the program runs: on a UI thread of its own, so that My.Forms gives new forms,
''' on fresh databases made from the program's scripts, with every message box answered and
''' every other modal window handed to the test, then closed.
''' </summary>
Friend Module Harness

    ''' <summary>The texts of the message boxes shown so far.</summary>
    Friend Boxes As New List(Of String)
    ''' <summary>How many buttons each of those message boxes offers.</summary>
    Friend BoxButtons As New List(Of Integer)
    ''' <summary>The answers to the next message boxes; OK when there are none.</summary>
    Friend Answers As New Queue(Of DialogResult)
    ''' <summary>What the test does with a modal window that is not a message box.</summary>
    Friend OnDialog As Action(Of Form)
    Friend DataFolder As String

    Friend Sub RunOnUiThread(ByVal body As Action)
        Boxes.Clear()
        BoxButtons.Clear()
        Answers.Clear()
        OnDialog = Nothing
        DataFolder = Path.Combine(Path.GetTempPath(), "Tarification1-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DataFolder)
        AppDomain.CurrentDomain.SetData("DataDirectory", DataFolder)
        For Each script As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"), "*.sql")
            Execute(Path.GetFileNameWithoutExtension(script), File.ReadAllText(script))
        Next
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler watcher.Tick, AddressOf CloseModalWindows
                watcher.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                watcher.Dispose()
                ' Forms left to the finalizer would be disposed off this thread, which Mono's
                ' Windows Forms does not survive.
                Dim forms As Object = Tarification1.My.Forms
                For Each field As FieldInfo In forms.GetType().GetFields()
                    Dim form As Form = TryCast(field.GetValue(forms), Form)
                    If form IsNot Nothing Then form.Dispose()
                Next
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub CloseModalWindows(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not form.Modal OrElse Not form.Visible Then Continue For
            If form.GetType().Name = "MessageBoxForm" Then
                Boxes.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                BoxButtons.Add(form.Controls.OfType(Of Button)().Count())
                form.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            Else
                If OnDialog IsNot Nothing Then OnDialog(form)
                form.Close()
            End If
        Next
    End Sub

    ''' <summary>Shows the program's main window, as its start does.</summary>
    Friend Function ShowMainWindow() As Tarification1.ATarification
        Tarification1.My.Forms.ATarification.Show()
        Return Tarification1.My.Forms.ATarification
    End Function

    ''' <summary>Enters a user name and password in the log-in window, then clicks OK.</summary>
    Friend Function LogInAs(ByVal user As String, ByVal password As String) As Tarification1.Loggin1
        Dim login As Tarification1.Loggin1 = Tarification1.My.Forms.Loggin1
        Type(login.UserName, user)
        Type(login.Password, password)
        Click(login.BtnEnter)
        Return login
    End Function

    ''' <summary>Types into a control as a user does: it has the focus while its text changes.</summary>
    Friend Sub Type(ByVal control As Control, ByVal text As String)
        control.Select()
        control.Text = text
    End Sub

    ''' <summary>Clicks a button as a user does: the control that had the focus validates first.</summary>
    Friend Sub Click(ByVal button As Button)
        button.Select()
        button.PerformClick()
    End Sub

    ''' <summary>Lets the UI thread handle its messages (timers among them) for a while.</summary>
    Friend Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs SQL with its values as parameters @p0, @p1, … on a database file of DataFolder.</summary>
    Friend Sub Execute(ByVal database As String, ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(DataFolder, database)), command As SqliteCommand = Prepare(connection, sql, values)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows that a query finds in a database file of DataFolder, each as its values.</summary>
    Friend Function Query(ByVal database As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of Object())
        Dim rows As New List(Of Object())
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(DataFolder, database)), command As SqliteCommand = Prepare(connection, sql, values), reader As SqliteDataReader = command.ExecuteReader()
            While reader.Read()
                Dim row(reader.FieldCount - 1) As Object
                reader.GetValues(row)
                rows.Add(row)
            End While
        End Using
        Return rows
    End Function

    Private Function Prepare(ByVal connection As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
        connection.Open()
        Dim command As SqliteCommand = connection.CreateCommand()
        command.CommandText = sql
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return command
    End Function

End Module
