''' <summary>
''' Drives the real Form1 through its controls, as a user does.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShowForm() As Form1
        ' The expected totals are written with en-US digit grouping.
        CultureInfo.CurrentCulture = New CultureInfo("en-US")
        ' Show comes before any click because Button.PerformClick raises Click only when the
        ' button can be selected, which a hidden form's button cannot.
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Private Shared Function Calculate(ByVal form As Form1) As String
        ' PerformClick runs the Click handler synchronously, so TotalEXP already holds the new
        ' total when it is read on the next line.
        CType(form.Controls("ExpCalc"), Button).PerformClick()
        Return form.Controls("TotalEXP").Text
    End Function

    <Fact>
    Public Sub Calculate_AddsJobsAndMerits()
        Using form = ShowForm()
            form.Controls("WarInput").Text = "10"
            form.Controls("MerInput").Text = "3"
            ' Calculate_AddsNothingForLevelsOutOfRangeOrNoNumber shows WarInput at 10 alone yields
            ' 13,350, so the 3 merits account for the remaining 30,000.
            Assert.Equal("43,350", Calculate(form))

            ' This loop sets MerInput to 75 as well, so it is set back to 0 before calculating to
            ' leave only the job levels in the total.
            For Each box In form.Controls.OfType(Of TextBox)()
                box.Text = "75"
            Next
            form.Controls("MerInput").Text = "0"
            Assert.Equal("16,027,000", Calculate(form))
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_AddsNothingForLevelsOutOfRangeOrNoNumber()
        Using form = ShowForm()
            form.Controls("WarInput").Text = "10"
            form.Controls("WhmInput").Text = "0"
            form.Controls("RdmInput").Text = "76"
            form.Controls("PldInput").Text = ""
            form.Controls("BstInput").Text = "abc"
            ' Levels of 0 and 76, an empty box and non-numeric text each add nothing, so the total
            ' equals WarInput at 10 alone.
            Assert.Equal("13,350", Calculate(form))
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_SecondClickShowsLoweredLevel()
        Using form = ShowForm()
            form.Controls("WarInput").Text = "75"
            Assert.Equal("801,350", Calculate(form))
            form.Controls("WarInput").Text = "0"
            ' The second click must recompute from the current boxes rather than keep the earlier
            ' 801,350.
            Assert.Equal("0", Calculate(form))
        End Using
    End Sub

    <Fact>
    Public Sub Clear_ResetsEveryBoxAndTheTotal()
        Using form = ShowForm()
            For Each box In form.Controls.OfType(Of TextBox)()
                box.Text = "20"
            Next
            Calculate(form)
            CType(form.Controls("btnClear"), Button).PerformClick()
            ' Clear leaves each box at "0" but empties the total instead of writing "0".
            Assert.All(form.Controls.OfType(Of TextBox)(), Sub(box) Assert.Equal("0", box.Text))
            Assert.Equal("", form.Controls("TotalEXP").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_EndsMain()
        ' Main does not return until the form closes, so the Exit click comes from a timer tick;
        ' stopping the timer first keeps it from firing again.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       CType(Application.OpenForms.OfType(Of Form1)().Single().Controls("btnExit"), Button).PerformClick()
                                   End Sub
            timer.Start()
            Form1.Main()
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of Form1)())
    End Sub

    <Fact>
    Public Sub Information_ShowsTheAuthor()
        Dim message As String = Nothing
        Using form = ShowForm(), timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' Clicking btnInfo opens the message box modally, so each
                                       ' tick looks for any open form other than the test form and
                                       ' returns until one appears.
                                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open IsNot form)
                                       If box Is Nothing Then Return
                                       timer.Stop()
                                       ' Mono's message box draws its text; UIAMessage is where it keeps it.
                                       message = box.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                       box.Close()
                                   End Sub
            timer.Start()
            CType(form.Controls("btnInfo"), Button).PerformClick()
        End Using
        ' message stays Nothing if no message box ever opened, failing this check.
        Assert.Equal("Created by Sample Player, Fairy server", message)
    End Sub
End Class
