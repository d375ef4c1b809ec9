Public Class MainForm

    'objects to be used in the GUI
    Private reading0 As Double
    Private reading1 As Double
    Private volume As Double
    Private price As Double
    Private dist As Double

    Private carMilage As fuelCalc
    Private person As bmrCalc
    'the texts of ListBox1's lines, before any figure is added to them
    Private bmrLines(7) As String

    'form initialization

    Sub New()
        'needed for initialization
        InitializeComponent()

        'initialize GUI (private subroutine)
        InitializeGUI()
    End Sub

    'GUI initialization
    Private Sub InitializeGUI()

        carMilage = New fuelCalc
        person = New bmrCalc
        ListBox1.Items.CopyTo(bmrLines, 0)
    End Sub

    'any validation checks should be performed here
    'by convention, valid() should report any problems to the user
    Private Function valid() As Boolean

        ' Val takes the leading number and ignores the rest, so "120km" gives 120 here, while
        ' TryParse below rejects the same text.
        reading0 = Val(TxtReading0.Text)
        reading1 = Val(txtReading1.Text)
        ' Distance driven since the previous reading, e.g. 10500 - 10000 = 500 km.
        dist = reading1 - reading0

        ' And evaluates every operand, so each TryParse runs and overwrites its field even when
        ' dist is not positive.
        If (dist > 0) And (reading0 >= 0) And Double.TryParse(TxtReading0.Text, reading0) And Double.TryParse(txtReading1.Text, reading1) And
            Double.TryParse(TxtVol.Text, volume) And Double.TryParse(TxtPrice.Text, price) Then
            carMilage.Dist = dist
            carMilage.Volume = volume
            carMilage.Price = price
            carMilage.ConsKmLit()
            carMilage.ConsLitKm()
            carMilage.ConsLitMile()
            carMilage.ConsLitSMile()
            carMilage.Tcost()
            valid = True
        Else
            ' valid is left at its default False on this path.
            MsgBox("Please write a valid number")
        End If

    End Function

    Private Sub updateGUI()

        txtConsKmLit.Text = carMilage.ConsKmLit.ToString
        txtConsLitKm.Text = carMilage.ConsLitKm.ToString
        txtConsLitMile.Text = carMilage.ConsLitMile.ToString
        txtConsLitSMile.Text = carMilage.ConsLitSMile.ToString
        txtCost.Text = carMilage.Tcost.ToString
    End Sub

    Private Sub btnFuel_Click(sender As Object, e As EventArgs) Handles btnFuel.Click
        'validate the input
        If valid() Then

            'update the GUI
            updateGUI()
        Else

            MessageBox.Show("invalid input")
        End If
    End Sub

    'checks the BMR input and, like valid(), reports any problem to the user
    Private Function validBMR() As Boolean
        Dim levels() As RadioButton = {rbtnSed, rbtnLight, rbtnModerate, rbtnVery, rbtnExtra}
        person.Male = RbtnMale.Checked
        person.Activity = Array.FindIndex(levels, Function(level) level.Checked)

        If (rbtnFemale.Checked Or RbtnMale.Checked) And (person.Activity >= 0) And Double.TryParse(txtAge.Text, person.Age) And
            Double.TryParse(txtHeight.Text, person.Height) And Double.TryParse(txtWeight.Text, person.Weight) Then
            Return True
        End If
        MsgBox("Please write a valid number and choose a gender and an activity level")
        Return False
    End Function

    Private Sub updateBMR()
        Dim maintain As Double = person.Maintain
        Dim figures() As Double = {person.Bmr, maintain, maintain - 500, maintain - 1000, maintain + 500, maintain + 1000}

        For i As Integer = 0 To 5
            ListBox1.Items(i) = bmrLines(i) & ": " & Math.Round(figures(i))
        Next
    End Sub

    Private Sub btnBMR_Click(sender As Object, e As EventArgs) Handles btnBMR.Click
        If validBMR() Then
            updateBMR()
        End If
    End Sub

    'radio buttons cannot be unchecked by clicking them, nor a list line deselected
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        For Each choice As RadioButton In {rbtnFemale, RbtnMale, rbtnSed, rbtnLight, rbtnModerate, rbtnVery, rbtnExtra}
            choice.Checked = False
        Next
        ListBox1.ClearSelected()
    End Sub
End Class
