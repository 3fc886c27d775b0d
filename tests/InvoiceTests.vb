Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports Tarification1

Public Class InvoiceTests

    ''' <summary>How many dark pixels a part of a page holds.</summary>
    Private Shared Function Ink(ByVal page As Bitmap, ByVal area As Rectangle) As Integer
        Dim count As Integer = 0
        ' Counts pixels darker than half brightness; Right and Bottom are exclusive, so a 200 by
        ' 40 area tests 8000 pixels.
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then count += 1
            Next
        Next
        Return count
    End Function

    <Fact>
    Public Sub ImprimerPreviewsTheInvoicePageOfTheCurrentCustomer()
        RunOnUiThread(
            Sub()
                Execute("Tarife.mdb", "INSERT INTO Tarif (TxtNom, TxtPrenom) VALUES (@p0, @p1)", "Dupont", "Jean")
                Dim main As ATarification = ShowMainWindow()
                Dim pages() As PreviewPageInfo = Nothing
                ' Runs the preview's document through a PreviewPrintController to get its page
                ' images; the harness closes the dialog after this returns.
                OnDialog = Sub(dialog)
                               Dim controller As New PreviewPrintController()
                               Dim document As PrintDocument = DirectCast(dialog, PrintPreviewDialog).Document
                               document.PrintController = controller
                               document.Print()
                               pages = controller.GetPreviewPageInfo()
                           End Sub
                Click(main.BtnPrint)
                Assert.Empty(Boxes)
                ' Exactly one page is expected; the areas at x 600 hold the name, the first name
                ' and a third field left blank because the insert filled only two columns, and the
                ' one near the bottom holds the user name.
                Dim page As Bitmap = DirectCast(Assert.Single(pages).Image, Bitmap)
                Assert.True(Ink(page, New Rectangle(600, 195, 200, 40)) > 0, "the customer's name")
                Assert.True(Ink(page, New Rectangle(600, 245, 200, 40)) > 0, "the customer's first name")
                Assert.Equal(0, Ink(page, New Rectangle(600, 295, 200, 40)))
                Assert.True(Ink(page, New Rectangle(130, 1115, 200, 40)) > 0, "the user name")
            End Sub)
    End Sub

    <Fact>
    Public Sub ImprimerWantsAUserNameOfThreeToTwentyLettersThatIsNotANumber()
        RunOnUiThread(
            Sub()
                Dim main As ATarification = ShowMainWindow()
                ' Any preview would add "preview" to Boxes, so the exact list below also proves
                ' that none opened.
                OnDialog = Sub(dialog) Boxes.Add("preview")
                ' Empty, all digits, 2 letters and 21 letters: the last two sit just outside the
                ' three to twenty letters a name must have.
                For Each name As String In {"", "12345", "Al", "Abcdefghijklmnopqrstu"}
                    Type(main.UserName, name)
                    Click(main.BtnPrint)
                Next
                Assert.Equal({"Pour imprimer,Vous devez entrer Un Prénom",
                              "Aucun numéro est autorisé ici.",
                              "Votre Prénom est trop long ou trop court! .",
                              "Votre Prénom est trop long ou trop court! ."}, Boxes)
            End Sub)
    End Sub

End Class

Public Class CalculatorTests

    <Fact>
    Public Sub CalculatriceStartsCalcExeFromThePath()
        RunOnUiThread(
            Sub()
                Dim folder As String = Path.Combine(DataFolder, "bin")
                Directory.CreateDirectory(folder)
                ' A shell script named calc.exe that creates a marker file, so the test can see
                ' that the button started a process found through PATH.
                File.WriteAllText(Path.Combine(folder, "calc.exe"), "#!/bin/sh" & vbLf & "touch """ & Path.Combine(DataFolder, "calculator started") & """" & vbLf)
                Process.Start("chmod", "+x """ & Path.Combine(folder, "calc.exe") & """").WaitForExit()
                Dim searched As String = Environment.GetEnvironmentVariable("PATH")
                ' Prepended with the Unix separator so this folder is searched first; the Finally
                ' restores PATH even when the assertion fails.
                Environment.SetEnvironmentVariable("PATH", folder & ":" & searched)
                Try
                    Dim main As ATarification = ShowMainWindow()
                    Click(main.CmdCal)
                    ' Polls for up to 10 seconds while pumping messages, since the started process
                    ' runs on its own.
                    Dim until As Date = Date.Now.AddSeconds(10)
                    While Not File.Exists(Path.Combine(DataFolder, "calculator started")) AndAlso Date.Now < until
                        Pump(50)
                    End While
                    Assert.True(File.Exists(Path.Combine(DataFolder, "calculator started")))
                Finally
                    Environment.SetEnvironmentVariable("PATH", searched)
                End Try
            End Sub)
    End Sub

End Class
