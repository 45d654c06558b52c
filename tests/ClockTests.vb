Imports Xunit

''' <summary>
''' Loads each step list from a reset counter, twice, and checks the count, that every step number
''' equals its slot, and that the closing record stands last.
''' </summary>
Public Class ClockTests

    Private Shared Sub CheckList(ByVal Clock() As String, ByVal Count As Integer, ByVal Expected As Integer)
        Assert.Equal(Expected, Count)
        For i As Integer = 0 To Count - 1
            Assert.Equal(i.ToString(), Clock(i).Split(","c)(0))
        Next
        Assert.StartsWith(CStr(Expected - 1) & ",Pic,End Simulation.jpg,", Clock(Expected - 1))
    End Sub

    <Fact>
    Public Sub LoadPDesignClockFillsOneSlotPerStep()
        For pass As Integer = 1 To 2
            PdesignClockCnt = 0
            LoadPDesignClock()
            CheckList(PDesignClock, PdesignClockCnt, 120)
        Next
    End Sub

    <Fact>
    Public Sub LoadSketchClockFillsOneSlotPerStep()
        For pass As Integer = 1 To 2
            SketchClockCnt = 0
            LoadSketchClock()
            CheckList(SketchClock, SketchClockCnt, 66)
        Next
    End Sub

End Class
