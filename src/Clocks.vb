''' <summary>
''' Holds the two step lists and their counters. Each array has exactly one slot per record of its
''' list. A caller sets a counter to zero before loading that list again.
''' </summary>
Module Clocks
    Public PDesignClock(119) As String
    Public PdesignClockCnt As Integer
    Public SketchClock(65) As String
    Public SketchClockCnt As Integer
End Module
