Imports DWSIM.Interfaces.Enums

Namespace Global.DWSIM.Interfaces.Enums

    Public Enum UnitOfMeasure
        pressure
    End Enum

End Namespace

Partial Public Class Flowsheet

    ''' <summary>
    ''' For each kind of quantity, the units by name, each given by its size in SI (pressure: Pa).
    ''' </summary>
    Public Shared ReadOnly FlowsheetUnitSystems As New Dictionary(Of UnitOfMeasure, Dictionary(Of String, Double)) From {
        {UnitOfMeasure.pressure, New Dictionary(Of String, Double) From {
            {"Pa", 1}, {"kPa", 1000}, {"MPa", 1000000.0}, {"bar", 100000.0}, {"atm", 101325},
            {"psi", 6894.757293168}, {"mmHg", 133.322387415}, {"kgf/cm2", 98066.5}}}}

    Public Shared ReadOnly Options As New FlowsheetOptions

End Class

Public Class FlowsheetOptions

    Public ReadOnly SelectedUnitSystem As New UnitSystem

End Class

Public Class UnitSystem

    ''' <summary>
    ''' The factor that turns a value in the first unit into the second.
    ''' </summary>
    Public Function GetConvs(fromUnit As Double, toUnit As Double) As Double
        Return fromUnit / toUnit
    End Function

    ''' <summary>
    ''' A value in SI expressed in the given unit.
    ''' </summary>
    Public Function GetValue(unit As Double, value As Double) As Double
        Return value / unit
    End Function

End Class
