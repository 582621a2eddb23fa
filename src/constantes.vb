Module constantes
    ' Mole percent of each grid row, filled by ConvertirAfraccionMolar from the % kg/kg entries.
    ' Sized like Coefs in Button2_Click.
    Public FraccionMolar(100) As Double
End Module
