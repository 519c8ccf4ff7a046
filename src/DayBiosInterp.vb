' Declares a standard module holding the parameterless routine InterpDayBios.
Imports System.Drawing.Printing
Imports System.Math

Module DayBiosInterp
    Public Sub InterpDayBios()

    End Sub
End Module
