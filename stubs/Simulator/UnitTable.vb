' Stand-in for the process simulator's units of measure: each unit belongs to one quantity and
' converts to that quantity's base unit as base = value * factor + offset.
Public Module UnitTable
    Private ReadOnly Table As String() = {
        "temperature: K 1 0; C 1 273.15; F 0.5555555555555556 255.3722222222222; R 0.5555555555555556 0",
        "pressure: Pa 1; kPa 1000; bar 100000; MPa 1000000; atm 101325; psia 6894.757293; mbar 100",
        "length: m 1; cm 0.01; mm 0.001; ft 0.3048; in 0.0254",
        "area: m2 1; cm2 0.0001; ft2 0.09290304",
        "volume: m3 1; L 0.001; cm3 0.000001; ft3 0.028316846592; gal 0.003785411784",
        "mass: kg 1; g 0.001; lb 0.45359237; tonne 1000",
        "moles: kmol 1; mol 0.001; lbmol 0.45359237",
        "moleflow: kmol/s 1; kmol/h 0.000277777777777778; mol/s 0.001; lbmol/h 0.000126000658333333",
        "massflow: kg/s 1; kg/h 0.000277777777777778; lb/h 0.000125997880555556",
        "power: W 1; kW 1000; MW 1000000; kJ/h 0.277777777777778; Btu/h 0.293071070172222",
        "energy: J 1; kJ 1000; Btu 1055.05585262",
        "htc: W/m2/K 1; kW/m2/K 1000; Btu/h/ft2/F 5.67826334111348",
        "ua: W/K 1; kW/K 1000; kJ/h/K 0.277777777777778; Btu/h/F 0.527527926310",
        "cp: J/kg/K 1; kJ/kg/K 1000; Btu/lb/F 4186.8",
        "specificenergy: J/kg 1; kJ/kg 1000; Btu/lb 2326",
        "molarcp: J/kmol/K 1; kJ/kmol/K 1000",
        "density: kg/m3 1; g/cm3 1000; lb/ft3 16.01846337",
        "conductivity: W/m/K 1; Btu/h/ft/F 1.73073467",
        "time: s 1; min 60; h 3600",
        "molarconc: kmol/m3 1; mol/L 1",
        "fraction: frac 1; % 0.01"}

    Private ReadOnly Factors As New Dictionary(Of String, Double())(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Family As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

    Sub New()
        For Each row As String In Table
            Dim names As New List(Of String)
            For Each entry As String In row.Substring(row.IndexOf(":"c) + 1).Split(";"c)
                Dim parts As String() = entry.Trim().Split(" "c)
                Dim offset As Double = If(parts.Length > 2, Double.Parse(parts(2), Globalization.CultureInfo.InvariantCulture), 0)
                Factors(parts(0)) = {Double.Parse(parts(1), Globalization.CultureInfo.InvariantCulture), offset}
                names.Add(parts(0))
                Family(parts(0)) = names
            Next
        Next
    End Sub

    ''' <summary>The units of the same quantity as this one; a unit not in the table stands alone.</summary>
    Public Function Siblings(ByVal unit As String) As List(Of String)
        If unit <> "" AndAlso Family.ContainsKey(unit) Then Return Family(unit)
        Return New List(Of String) From {unit}
    End Function

    Public Function ToBase(ByVal value As Double, ByVal unit As String) As Double
        If unit = "" OrElse Not Factors.ContainsKey(unit) Then Return value
        Return value * Factors(unit)(0) + Factors(unit)(1)
    End Function

    Public Function FromBase(ByVal value As Double, ByVal unit As String) As Double
        If unit = "" OrElse Not Factors.ContainsKey(unit) Then Return value
        Return (value - Factors(unit)(1)) / Factors(unit)(0)
    End Function
End Module
