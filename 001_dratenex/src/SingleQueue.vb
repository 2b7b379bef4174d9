''' <summary>
''' Singly linked first-in-first-out queue with a size cap. addValue appends at Last, Pop removes
''' from First, and once Count passes MaxSize the oldest entry is dropped. addValue and Pop share
''' one lock, while Contains, Peak, PrintQueue and ToArray walk the nodes without taking it.
''' </summary>
Public Class SingleQueue(Of t)
    Private Class Node(Of n)
        Public Value As n
        Public NextNode As Node(Of n)

        Public Overrides Function ToString() As String
            Return Value.ToString()
        End Function
    End Class

    Dim First As Node(Of t)
    Dim Last As Node(Of t)

    Private Lock As New Object()

    Private intCount As Integer = 0
    Private intMaxSize As Integer = 1000
    Public Property MaxSize As Integer
        Get
            Return intMaxSize
        End Get
        Set(value As Integer)
            If value <= 0 Then
                Throw New ArgumentException("MaxSize must be greater than 0.")
            Else
                ' Lowering the cap discards the oldest entries first: with 5 items and a new
                ' MaxSize of 3, the two oldest are popped.
                Do While Count > value
                    Pop()
                Loop
                intMaxSize = value
            End If
        End Set
    End Property
    Public ReadOnly Property Count As Integer
        Get
            Return intCount
        End Get
    End Property

    Public Function Contains(value As t) As Boolean
        Dim CurrentNode = First

        Do While CurrentNode IsNot Nothing
            ' Equals is called on the argument, so passing Nothing for a reference type throws
            ' instead of returning False.
            If value.Equals(CurrentNode.Value) Then
                Return True
            End If
            CurrentNode = CurrentNode.NextNode
        Loop

        Return False
    End Function

    Public Sub addValue(value As t)
        'threadsafe
        SyncLock Lock
            Try
                If First Is Nothing Then
                    First = New Node(Of t)
                    First.Value = value
                    Last = First
                    intCount = 1
                Else
                    Last.NextNode = New Node(Of t)
                    Last.NextNode.Value = value
                    Last = Last.NextNode
                    intCount += 1
                    ' Overflow drops the head: with MaxSize 1000, the 1001st add discards the
                    ' oldest item and Count stays 1000.
                    If Count > MaxSize Then
                        First = First.NextNode
                        intCount -= 1
                    End If
                End If
            Catch ex As Exception
                logg("Exception in SingleQueue - addValue, message: " & ex.Message)
            End Try
        End SyncLock
    End Sub

    Public Function Peak() As t
        If First IsNot Nothing Then
            Return First.Value
        Else
            ' An empty queue yields Nothing, which is the default of t (0 for numeric types).
            Return Nothing
        End If
    End Function

    Public Function Pop() As t
        'threadsafe
        SyncLock Lock
            If First IsNot Nothing Then
                Dim Value = First.Value

                First = First.NextNode
                intCount -= 1

                Return Value
            End If
        End SyncLock
        ' Reached only when the queue is empty, giving t's default value.
        Return Nothing
    End Function

    Public Sub clear()
        ' Pops one item at a time until Count is zero. Last still points at the old tail, but
        ' addValue rebuilds from scratch whenever First is Nothing.
        Do While (Count > 0)
            Pop()
        Loop
    End Sub

    Public Function PrintQueue() As String
        Dim strOut As String = ""

        Dim CurrentNode = First
        Do While CurrentNode IsNot Nothing
            strOut &= CurrentNode.ToString()
            If CurrentNode.NextNode IsNot Nothing Then
                strOut &= " - "
            End If
            CurrentNode = CurrentNode.NextNode
        Loop

        Return strOut
    End Function

    Public Function ToArray() As t()
        ' The array is sized from Count, so an empty queue gives an empty array (upper bound -1).
        ' The index check stops the copy if there are more nodes than slots.
        Dim ret(Count() - 1) As t
        Dim CurrentNode = First

        Dim intIndex As Integer = 0
        While CurrentNode IsNot Nothing AndAlso intIndex <= ret.Length - 1
            ret(intIndex) = CurrentNode.Value
            CurrentNode = CurrentNode.NextNode
            intIndex += 1
        End While

        Return ret
    End Function
End Class
