Imports DWSIM.SharedClasses.Utility

Module Program

    ' Usage: PressureUnits <from unit> <to unit> <value in Pa>
    Sub Main(args As String())
        Dim value = Double.Parse(args(2), Globalization.CultureInfo.InvariantCulture)
        Console.WriteLine($"1 {args(0)} = {ThermoCSConverter.GetConversionFactor(args(0), args(1))} {args(1)}")
        Console.WriteLine($"{value} Pa = {ThermoCSConverter.ConvertFromSI(args(1), value)} {args(1)}")
    End Sub

End Module
