' Declares the flowsheet's events for solver job state, solve progress and solver exceptions,
' together with an empty progress argument type and a set of flash-calculation message codes.
Imports DWSIM.Interfaces
Imports DWSIM.Interfaces.Enums.GraphicObjects
Imports DWSIM.Interfaces.Enums.GraphicObjects.ConnectorPosition
Imports DWSIM.DrawingTools.GraphicObjects
Imports DWSIM.MathOps.MathEx.Common

Partial Public Class MaterialStream


End Class

Partial Public Class Flowsheet


    Public Event UpdatesJobStatus(ByVal is_running As Boolean)
    Public Event SolveFlowsheetProgress(ByVal sender As Object, ByVal e As SolveFlowsheetProgressEventArgs)
    Public Event AppendSolverException(ByVal ex As Exception)

End Class

''' <summary>
''' Adds no members, so progress handlers receive nothing beyond the base EventArgs.
''' </summary>
Public Class SolveFlowsheetProgressEventArgs
    Inherits EventArgs

End Class

Namespace Utility
    Public Enum FlashMessages

        TemperatureError
        TemperatureAboveCricondenbar
        TemperatureBelowCricondentherm
        PressureError
        PressureAboveCricondenbar
        PressureBelowCricondentherm
        WaterAdded
        SaltAdded

    End Enum
End Namespace
