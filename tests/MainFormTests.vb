' Drives the Calculator window as the program builds it: MainForm shown, fields filled, buttons clicked.
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As New MainForm

    Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    'clicks the button, closing the modal messages it opens, and returns how many there were
    Private Function ClickAndCloseMessages(button As Button) As Integer
        Dim messages As New Collections.Generic.List(Of Form)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In New Collections.ArrayList(Application.OpenForms)
                                        If open IsNot form AndAlso Not messages.Contains(open) Then
                                            messages.Add(open)
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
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
        Assert.Equal({"12.5", "0.08", "0.12874752", "0.8", "1.6"}, FuelResults())
    End Sub

    <Fact>
    Public Sub FuelInvalidInputShowsBothMessagesAndNoResults()
        FillFuel("9000", "10000", "40", "20")
        Assert.Equal(2, ClickAndCloseMessages(form.btnFuel))
        Assert.Equal({"", "", "", "", ""}, FuelResults())

        FillFuel("10500", "10000", "", "20")
        Assert.Equal(2, ClickAndCloseMessages(form.btnFuel))
        Assert.Equal({"", "", "", "", ""}, FuelResults())
    End Sub
End Class
