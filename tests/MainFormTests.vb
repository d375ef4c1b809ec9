' Drives the Calculator window as the program builds it: MainForm shown, fields filled, buttons clicked.
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own MainForm, because xUnit builds a new instance of the class per test
    ''' and calls Dispose after it.
    ''' </summary>
    Private ReadOnly form As New MainForm

    Sub New()
        ' Invariant culture makes "." the decimal separator, which the expected fuel strings such
        ' as "12.5" and "0.12874752" depend on.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ' The form is shown so that its controls exist and PerformClick on its buttons raises
        ' Click.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    'clicks the button, closing the modal messages it opens, and returns how many there were
    Private Function ClickAndCloseMessages(button As Button) As Integer
        Dim messages As New Collections.Generic.List(Of Form)
        ' While a modal message is open, PerformClick blocks, but the message's own loop still
        ' runs this UI timer every 100 ms.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    ' OpenForms is copied because closing a window changes it
                                    ' during the loop; the list of already-seen windows keeps each
                                    ' message from being counted twice.
                                    For Each open As Form In New Collections.ArrayList(Application.OpenForms)
                                        If open IsNot form AndAlso Not messages.Contains(open) Then
                                            messages.Add(open)
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        ' The timer is disposed once the click returns, so nothing opened afterwards is closed or
        ' counted.
        closer.Dispose()
        Return messages.Count
    End Function

    Private Function FuelResults() As String()
        Return {form.txtConsKmLit.Text, form.txtConsLitKm.Text, form.txtConsLitMile.Text, form.txtConsLitSMile.Text, form.txtCost.Text}
    End Function

    Private Sub FillFuel(current As String, previous As String, volume As String, price As String)
        form.txtReading1.Text = current
        form.TxtReading0.Text = previous
        form.TxtVol.Text = volume
        form.TxtPrice.Text = price
    End Sub

    <Fact>
    Public Sub FuelExampleFillsTheFiveResults()
        FillFuel("10500", "10000", "40", "20")

        Assert.Equal(0, ClickAndCloseMessages(form.btnFuel))
        ' Distance 10500 − 10000 = 500 with 40 litres gives 500/40 = 12.5, 40/500 = 0.08, then
        ' 0.08 × 1.609344 = 0.12874752 and 0.08 × 10 = 0.8, and 40 × 20 / 500 = 1.6.
        Assert.Equal({"12.5", "0.08", "0.12874752", "0.8", "1.6"}, FuelResults())
    End Sub

    <Fact>
    Public Sub FuelInvalidInputShowsBothMessagesAndNoResults()
        FillFuel("9000", "10000", "40", "20")
        ' A current reading below the previous one, like an empty volume below, raises two
        ' messages and leaves all five results blank.
        Assert.Equal(2, ClickAndCloseMessages(form.btnFuel))
        Assert.Equal({"", "", "", "", ""}, FuelResults())

        FillFuel("10500", "10000", "", "20")
        Assert.Equal(2, ClickAndCloseMessages(form.btnFuel))
        Assert.Equal({"", "", "", "", ""}, FuelResults())
    End Sub

    Private Function ListLines() As String()
        Dim lines(form.ListBox1.Items.Count - 1) As String
        form.ListBox1.Items.CopyTo(lines, 0)
        Return lines
    End Function

    Private Sub FillBmr(gender As RadioButton, age As String, height As String, weight As String, activity As RadioButton)
        gender.Checked = True
        form.txtAge.Text = age
        form.txtHeight.Text = height
        form.txtWeight.Text = weight
        activity.Checked = True
    End Sub

    <Fact>
    Public Sub BmrExampleFillsTheSixFigures()
        FillBmr(form.RbtnMale, "30", "180", "80", form.rbtnModerate)

        Assert.Equal(0, ClickAndCloseMessages(form.btnBMR))
        ' These agree with bmrCalc's male formula: 88.362 + 13.397×80 + 4.799×180 − 5.677×30 =
        ' 1853.632, shown as 1854, and 1853.632 × 1.55 ≈ 2873; the other four lines are 2873 ∓ 500
        ' and ∓ 1000.
        Assert.Equal({"Your BMR (calories/day): 1854", "Calories to maintain your weight: 2873",
                      "Calories to lose 0,5 kg peer week: 2373", "Calories to lose 1 kg per week: 1873",
                      "Calories to gain 0,5 kg per week: 3373", "Calories to gain 1 kg per week: 3873", "",
                      "Loosing more than 1000 calories per day is to be avoided"}, ListLines())
    End Sub

    <Fact>
    Public Sub BmrGenderAndActivityReplaceTheFigures()
        FillBmr(form.RbtnMale, "30", "180", "80", form.rbtnModerate)
        ' The first click fills the list, so the assertions below prove that a second click
        ' replaces the lines instead of appending.
        ClickAndCloseMessages(form.btnBMR)
        FillBmr(form.rbtnFemale, "25", "165", "60", form.rbtnSed)

        Assert.Equal(0, ClickAndCloseMessages(form.btnBMR))
        ' For the female formula, 447.593 + 9.247×60 + 3.098×165 − 4.33×25 = 1405.333, and × 1.2 =
        ' 1686.4, shown as 1686.
        Assert.Equal({"Your BMR (calories/day): 1405", "Calories to maintain your weight: 1686",
                      "Calories to lose 0,5 kg peer week: 1186", "Calories to lose 1 kg per week: 686",
                      "Calories to gain 0,5 kg per week: 2186", "Calories to gain 1 kg per week: 2686", "",
                      "Loosing more than 1000 calories per day is to be avoided"}, ListLines())
    End Sub

    <Fact>
    Public Sub BmrInvalidInputShowsMessageAndKeepsTheList()
        ' The fresh form has no gender checked, then age is empty, then no activity is checked;
        ' each case gives one message and leaves the list as it was.
        Dim before As String() = ListLines()
        form.txtAge.Text = "30"
        form.txtHeight.Text = "180"
        form.txtWeight.Text = "80"
        form.rbtnLight.Checked = True
        Assert.Equal(1, ClickAndCloseMessages(form.btnBMR))
        Assert.Equal(before, ListLines())

        FillBmr(form.rbtnFemale, "", "180", "80", form.rbtnLight)
        Assert.Equal(1, ClickAndCloseMessages(form.btnBMR))
        Assert.Equal(before, ListLines())

        form.rbtnLight.Checked = False
        form.txtAge.Text = "30"
        Assert.Equal(1, ClickAndCloseMessages(form.btnBMR))
        Assert.Equal(before, ListLines())
    End Sub

    <Fact>
    Public Sub UnselectClearsTheChoicesAndTheListSelection()
        FillBmr(form.RbtnMale, "30", "180", "80", form.rbtnVery)
        form.ListBox1.SelectedIndex = 1

        ' Button3 must clear both the radio choices and the list selection, which -1 means.
        form.Button3.PerformClick()

        Assert.False(form.RbtnMale.Checked Or form.rbtnVery.Checked)
        Assert.Equal(-1, form.ListBox1.SelectedIndex)
    End Sub
End Class
