Public Class EventItem
    Public time As Double = 0
    Public type As String = ""

    Public Sub New()

    End Sub

    Public Sub New(ByVal time As Double, ByVal type As String)
        Me.time = time
        Me.type = type
    End Sub

End Class

'Use as MsgPriorityQueue
Public Class PriorityList
    Inherits ArrayList

    Public Sub New()
        MyBase.New()
    End Sub

    'Basically, does an insertion sort based on the time
    Public Sub PriorityAdd(ByVal EvtItem As EventItem)
        ' Keeps the list in ascending time order, so index 0 holds the earliest event, as long as
        ' items go in only through this method.
        Dim index As Integer
        Dim lastEvt As EventItem

        'there is no element, just add
        If Count = 0 Then
            Me.Add(EvtItem)
            Exit Sub
        End If

        'Existing elements, check last element, who has highest time
        lastEvt = CType(Me.Item(Count - 1), EventItem)
        ' An event whose time equals the last one's is appended, so such ties keep arrival order,
        ' and the common in-order case skips the search.
        If EvtItem.time >= lastEvt.time Then
            'add at end of list if greater or equal to last element
            Me.Add(EvtItem)
        Else
            'Insert using binary search
            index = Me.binSearch(EvtItem.time)
            Me.Insert(index, EvtItem)
        End If
    End Sub

    'implement it here so we have direct access to the underlying
    'array object
    Private Function binSearch(ByVal key As Double) As Integer
        Dim Evt As EventItem
        Dim i, lo, hi As Integer

        'binary search, internal implementation
        lo = 0
        ' Requires a non-empty list. PriorityAdd calls this only when Count > 0, and Item(0)
        ' throws on an empty one.
        hi = Count - 1
        i = CInt((lo + hi) / 2)
        Evt = CType(Me.Item(i), EventItem)

        While lo <= hi
            ' CInt rounds halves to even, so 1.5 and 2.5 would both give 2. The 0.0001 pushes
            ' every half upward, giving 2 for lo 0, hi 3 and 3 for lo 2, hi 3.
            i = CInt((lo + hi) / 2 + 0.0001)

            Evt = CType(Me.Item(i), EventItem)

            'key = search value
            If key = Evt.time Then
                Return i
            Else
                If key < Evt.time Then
                    hi = i - 1
                Else
                    lo = i + 1
                End If
            End If
        End While
        ' After a miss, i is the last probed slot, and inserting at it or just after it keeps the
        ' order. For times 1, 3, 5 and key 4, the last probe is the 5 at index 2, so 4 goes in at
        ' index 2.
        Evt = CType(Me.Item(i), EventItem)
        If key < Evt.time Then
            Return i
        Else
            Return i + 1
        End If
    End Function

    ''' <summary>
    ''' pop, peek, peekType and peekTime all read index 0 and throw on an empty list, so check Count
    ''' first.
    ''' </summary>
    Public Function pop() As EventItem
        Dim Evt As EventItem

        Evt = CType(Me.Item(0), EventItem)
        Me.RemoveAt(0)
        Return Evt
    End Function

    Public Function peek() As EventItem
        Dim Evt As EventItem

        Evt = CType(Me.Item(0), EventItem)

        Return Evt
    End Function

    ''' <summary>
    ''' No return type is declared, so this returns Object.
    ''' </summary>
    Public Function peekType()
        Dim Evt As EventItem

        Evt = CType(Me.Item(0), EventItem)

        Return Evt.type
    End Function


    Public Function peekTime() As Double
        Dim Evt As EventItem

        Evt = CType(Me.Item(0), EventItem)

        Return Evt.time
    End Function


    Public Function peekLast() As EventItem
        Dim Evt As EventItem

        ' Returns Nothing on an empty list, unlike peekLastTime and peekLastType, which throw.
        If Me.Count > 0 Then
            Evt = CType(Me.Item(Count - 1), EventItem)
            Return Evt
        End If
    End Function

    Public Function peekLastTime() As Double
        Dim Evt As EventItem

        Evt = CType(Me.Item(Count - 1), EventItem)

        Return Evt.time
    End Function

    Public Function peekLastType()
        Dim Evt As EventItem

        Evt = CType(Me.Item(Count - 1), EventItem)

        Return Evt.type
    End Function

End Class
