' Converts pressure values between named units using the flowsheet's unit-system tables.
' GetConversionFactor looks up both unit names in the pressure table and asks the selected unit
' system for a factor. It then stores that factor in a shared dictionary keyed by the unit pair.
' ConvertFromSI looks up one unit and converts a value with no caching. Both wrap any lookup
' failure in an ArgumentException.
Imports DWSIM.Interfaces
Imports DWSIM.Thermodynamics.BaseClasses
Imports DWSIM.Interfaces.Enums.GraphicObjects
Imports DWSIM.Interfaces.Enums
Imports DWSIM.GlobalSettings.Settings

Namespace Utility

    Public Class ThermoCSConverter

        ''' <summary>
        ''' Entries are only added, never removed, so a factor stays cached for the life of the
        ''' process once it has been computed.
        ''' </summary>
        Shared ConversionFactors As New Dictionary(Of String, Double)

        Public Shared Function GetConversionFactor(FromUnit As String, ToUnit As String) As Double

            ' For example, converting bar to Pa gives the key "bar||Pa", and the reverse pair is
            ' stored as a separate entry.
            Dim key = FromUnit + "||" + ToUnit

            Dim factor = 1.0#

            If ConversionFactors.ContainsKey(key) Then
                factor = ConversionFactors(key)
            Else
                ' Only the pressure table is searched; a failure is raised and nothing is cached.
                Try
                    Dim fu = Flowsheet.FlowsheetUnitSystems(UnitOfMeasure.pressure)(FromUnit)
                    Dim tu = Flowsheet.FlowsheetUnitSystems(UnitOfMeasure.pressure)(ToUnit)
                    factor = Flowsheet.Options.SelectedUnitSystem.GetConvs(fu, tu)
                Catch ex As Exception
                    Throw New ArgumentException("Cannot convert pressure from " + FromUnit + " to " + ToUnit + ".", ex)
                End Try

                ConversionFactors.Add(key, factor)
            End If

            Return factor

        End Function

        Public Shared Function ConvertFromSI(FromUnit As String, input As Double) As Double

            ' A failure is raised; the input is never returned unconverted.
            Try
                Dim fu = Flowsheet.FlowsheetUnitSystems(UnitOfMeasure.pressure)(FromUnit)
                Return Flowsheet.Options.SelectedUnitSystem.GetValue(fu, input)
            Catch ex As Exception
                Throw New ArgumentException("Cannot convert pressure from SI to " + FromUnit + ".", ex)
            End Try

        End Function


    End Class

End Namespace
