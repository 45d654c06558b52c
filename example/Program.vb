''' <summary>
''' Loads both step lists and prints each list's count and its records.
''' </summary>
Module Program
    Sub Main()
        PdesignClockCnt = 0
        LoadPDesignClock()
        Console.WriteLine("Part design records: " & PdesignClockCnt)
        For i As Integer = 0 To PdesignClockCnt - 1
            Console.WriteLine(PDesignClock(i))
        Next

        SketchClockCnt = 0
        LoadSketchClock()
        Console.WriteLine("Sketch records: " & SketchClockCnt)
        For i As Integer = 0 To SketchClockCnt - 1
            Console.WriteLine(SketchClock(i))
        Next
    End Sub
End Module
