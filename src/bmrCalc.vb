Public Class bmrCalc

    'values handed on by MainForm
    Public Male As Boolean
    Public Age As Double
    Public Height As Double
    Public Weight As Double
    'activity level, from Sedentary (0) to Extra active (4)
    Public Activity As Integer

    Private ReadOnly activityFactors() As Double = {1.2, 1.375, 1.55, 1.725, 1.9}

    'Your BMR (calories/day), revised Harris-Benedict: weight in kg, height in cm, age in years
    Public Function Bmr() As Double
        If Male Then
            Return 88.362 + 13.397 * Weight + 4.799 * Height - 5.677 * Age
        End If
        Return 447.593 + 9.247 * Weight + 3.098 * Height - 4.33 * Age
    End Function

    'Calories to maintain your weight
    Public Function Maintain() As Double
        Return Bmr() * activityFactors(Activity)
    End Function
End Class
