''' <summary>
''' Shares two program-wide values that any code can read or overwrite; Cl starts as Nothing and
''' TooltipHeight starts at 200.
''' </summary>
Module Globals
    Public Cl As String
    Public TooltipHeight As Double = 200
End Module
