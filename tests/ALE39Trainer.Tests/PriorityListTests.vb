''' <summary>
''' Checks PriorityList as a time-ordered queue of EventItem values. pop removes the earliest time
''' first and hands out equal times in the order they were added. The peek methods read the first
''' and last entries while Count stays unchanged. On an empty list peekLast gives Nothing but pop
''' throws ArgumentOutOfRangeException.
''' </summary>
Public Class PriorityListTests

    <Fact>
    Public Sub PopGivesEarliestFirstAndTiesWithTheLastInArrivalOrder()
        Dim list As New PriorityList
        For Each t In {10.0, 20.0, 30.0, 40.0, 25.0, 5.0, 35.0, 15.0, 1.0, 45.0, 22.0}
            list.PriorityAdd(New EventItem(t, "e" & t))
        Next
        ' This second 45.0 arrives when a 45.0 is already the last entry, so it must pop after
        ' that one.
        list.PriorityAdd(New EventItem(45.0, "tie"))
        For Each t In {1.0, 5.0, 10.0, 15.0, 20.0, 22.0, 25.0, 30.0, 35.0, 40.0, 45.0, 45.0}
            Assert.Equal(t, list.pop().time)
        Next
        Assert.Empty(list)

        list.PriorityAdd(New EventItem(3.0, "first"))
        list.PriorityAdd(New EventItem(3.0, "second"))
        Assert.Equal("first", list.pop().type)
        Assert.Equal("second", list.pop().type)
    End Sub

    <Fact>
    Public Sub PeeksReadTheEarliestAndLatestWithoutRemoving()
        Dim list As New PriorityList
        list.PriorityAdd(New EventItem(7.5, "late"))
        list.PriorityAdd(New EventItem(2.5, "early"))
        list.PriorityAdd(New EventItem(5.0, "middle"))
        Assert.Equal("early", list.peek().type)
        Assert.Equal(2.5, list.peekTime())
        Assert.Equal("early", list.peekType())
        Assert.Equal("late", list.peekLast().type)
        Assert.Equal(7.5, list.peekLastTime())
        Assert.Equal("late", list.peekLastType())
        Assert.Equal(3, list.Count)
    End Sub

    <Fact>
    Public Sub EmptyListGivesNothingFromPeekLastButPopThrows()
        Dim list As New PriorityList
        Assert.Null(list.peekLast())
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() list.pop())
    End Sub
End Class
