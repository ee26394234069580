Imports DWSIM.SharedClasses.Utility
Imports Xunit

Public Class ThermoCSConverterTests

    <Fact>
    Public Sub GetConversionFactorConvertsBetweenPressureUnits()
        ' The expected 100 is 100000 Pa per bar over 1000 Pa per kPa, as in the pressure table;
        ' the 9 compares to nine decimal places.
        Assert.Equal(100.0, ThermoCSConverter.GetConversionFactor("bar", "kPa"), 9)
        Assert.Equal(101325.0, ThermoCSConverter.GetConversionFactor("atm", "Pa"), 9)
    End Sub

    <Fact>
    Public Sub ConvertFromSIExpressesPascalInTheUnit()
        ' 250000 Pa over 100000 Pa per bar gives 2.5.
        Assert.Equal(2.5, ThermoCSConverter.ConvertFromSI("bar", 250000.0), 9)
    End Sub

    <Fact>
    Public Sub UnknownUnitIsRejectedEachTime()
        Assert.Throws(Of ArgumentException)(Function() ThermoCSConverter.GetConversionFactor("bar", "furlong"))
        ' Repeating the identical call checks that the rejection holds each time, not only the
        ' first.
        Assert.Throws(Of ArgumentException)(Function() ThermoCSConverter.GetConversionFactor("bar", "furlong"))
        Assert.Throws(Of ArgumentException)(Function() ThermoCSConverter.ConvertFromSI("furlong", 5.0))
    End Sub

End Class
