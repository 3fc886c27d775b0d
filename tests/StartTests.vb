Imports System.Reflection
Imports Tarification1

Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowOnTheDatabasesValuesWithTheClockRunning()
        RunOnUiThread(
            Sub()
                Dim start As New Tarification1.My.MyApplication()
                ' Calls OnCreateMainForm by reflection, as the application's start does before
                ' running, then reads the protected MainForm property it sets.
                GetType(Tarification1.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start, Nothing)
                Dim main As Form = CType(GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(start), Form)
                Assert.Same(Tarification1.My.Forms.ATarification, main)
                main.Show()
                Dim window As ATarification = Tarification1.My.Forms.ATarification
                ' Fresh databases give these values, and BtnDelete starts off until a find selects
                ' a customer.
                Assert.Equal("1,000.00", window.PricesTextBox.Text)
                Assert.Equal("Admin", window.UserName.Text)
                Assert.Equal("Assurance Auto", window.CompanyName.Text)
                Assert.Equal("Bienvenue", window.AnimationBar.Text)
                Assert.False(window.BtnDelete.Enabled)
                Dim left As Integer = window.AnimationBar.Left
                ' Pumping lets the window's timers tick: the clock then shows today's date as
                ' MM/dd/yyyy and the welcome bar has moved right.
                Pump(300)
                Assert.Equal(Date.Now.ToString("MM/dd/yyyy"), window.TimeControl.Text.Substring(0, 10))
                Assert.True(window.AnimationBar.Left > left)
            End Sub)
    End Sub

End Class
