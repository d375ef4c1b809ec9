Public Class fuelCalc

    'values handed on by MainForm
    Public Dist As Double
    Public Volume As Double
    Public Price As Double

    'Fuel consumption (km/lit)
    Public Function ConsKmLit() As Double
        Return Dist / Volume
    End Function

    'Fuel consumption (lit/km)
    Public Function ConsLitKm() As Double
        Return Volume / Dist
    End Function

    'Fuel consumption (liter/metric mile), a mile being 1.609344 km
    Public Function ConsLitMile() As Double
        Return Volume / Dist * 1.609344
    End Function

    'Fuel consumption (lit/swe mile), a Swedish mile being 10 km
    Public Function ConsLitSMile() As Double
        Return Volume / Dist * 10
    End Function

    'Cost per km
    Public Function Tcost() As Double
        Return Volume * Price / Dist
    End Function
End Class
