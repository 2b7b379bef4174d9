''' <summary>
''' Holds process-logging settings. The indexed value list and the fixed ProcessValue1-15 slots are
''' kept separately.
''' </summary>
Public Class Process_logg
    ''' <summary>
    ''' Starts False; besides its property setter, the only other write is the reset to False in
    ''' clear_process_logging_info.
    ''' </summary>
    Private bolProcess_logging_enabled As Boolean = False
    ''' <summary>
    ''' Holds any string the caller sets, including Nothing, with no check; it starts as "" and is
    ''' set back to "" by clear_process_logging_info.
    ''' </summary>
    Private strProcess_data_table As String = ""

    ''' <summary>
    ''' Each of these fifteen fields backs exactly one ProcessValueN property and is never read or
    ''' written by the list members, so slot N and list item N-1 are unrelated.
    ''' </summary>
    Private strProcess_value1 As String = ""
    Private strProcess_value2 As String = ""
    Private strProcess_value3 As String = ""
    Private strProcess_value4 As String = ""
    Private strProcess_value5 As String = ""
    Private strProcess_value6 As String = ""
    Private strProcess_value7 As String = ""
    Private strProcess_value8 As String = ""
    Private strProcess_value9 As String = ""
    Private strProcess_value10 As String = ""
    Private strProcess_value11 As String = ""
    Private strProcess_value12 As String = ""
    Private strProcess_value13 As String = ""
    Private strProcess_value14 As String = ""
    Private strProcess_value15 As String = ""
    ''' <summary>
    ''' The list starts empty and holds Objects, so any type can be stored through the shared
    ''' reference. If the setter is given Nothing, the clear routine, the indexer and
    ''' add_process_value throw, and only Get_processes catches that case.
    ''' </summary>
    Private strProcess_values As ArrayList = New ArrayList

    ''' <summary>
    ''' Concatenates all values with no separator. For example, "a" and "b" give "ab", and an empty
    ''' list gives "". If the list is Nothing, the error is logged and "" is returned.
    ''' </summary>
    Public Function Get_processes() As String
        Dim strResult As String = ""
        Dim i As Int32 = 0
        Try
            ' Count is read on every pass, so the loop uses the list's current length. A Nothing
            ' list throws here, before anything is appended.
            While i < strProcess_values.Count
                ' Items are Objects joined with &, so a non-string item is turned into text and a
                ' Nothing item adds nothing. For example, "x", Nothing and 5 give "x5".
                strResult = strResult & strProcess_values(i)
                i = i + 1
            End While
        Catch ex As Exception
            logg("Errors occurred in Get_processes, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' After a caught exception, whatever was joined before the failure is returned. With a
        ' Nothing list that is "".
        Return strResult
    End Function

    ''' <summary>
    ''' The setter stores the caller's list itself, so later changes through either reference affect
    ''' both.
    ''' </summary>
    Public Property process_values() As ArrayList
        Get
            Return strProcess_values
        End Get
        Set(ByVal value As ArrayList)
            strProcess_values = value
        End Set
    End Property
    ''' <summary>
    ''' Resets the enabled flag, the table name and the list. ProcessValue1-15 keep their values.
    ''' </summary>
    Public Sub clear_process_logging_info()
        bolProcess_logging_enabled = False
        strProcess_data_table = ""
        ' The list is cleared in place, so a caller still holding the reference from
        ' process_values sees it empty too. If the list was set to Nothing, this throws after the
        ' flag and the table name have already been reset.
        strProcess_values.Clear()
    End Sub
    ''' <summary>
    ''' Out-of-range reads return "" and out-of-range writes are ignored, so this never grows the
    ''' list. A negative index throws from the ArrayList.
    ''' </summary>
    Default Property process_value_item(ByVal iIndex As Int32) As String
        Get
            ' With two items, index 1 returns the second item converted to String, and index 2
            ' returns "". Because of the one-sided check, a negative index reaches the ArrayList
            ' and throws there.
            If iIndex < strProcess_values.Count Then
                Return strProcess_values(iIndex)
            Else
                Return ""
            End If

        End Get
        Set(ByVal value As String)
            ' Only existing positions are replaced. With three items, iIndex 3 is dropped without
            ' error, so add_process_value is the only member here that extends the list.
            If iIndex < strProcess_values.Count Then
                strProcess_values(iIndex) = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The new item's index equals the list count before the call.
    ''' </summary>
    Public Sub add_process_value(ByVal strItem As String)
        ' Nothing and duplicate strings are accepted. Duplicates keep their order and appear once
        ' each in Get_processes, so adding "a" twice gives "aa".
        strProcess_values.Add(strItem)
    End Sub

    Public Property Process_logging_enabled() As Boolean
        Get
            Return bolProcess_logging_enabled
        End Get
        Set(ByVal value As Boolean)
            bolProcess_logging_enabled = value
        End Set
    End Property
    Public Property ProcessDataTable() As String
        Get
            Return strProcess_data_table
        End Get
        Set(ByVal value As String)
            strProcess_data_table = value
        End Set
    End Property
    ''' <summary>
    ''' This is a plain field pass-through: setting ProcessValue1 does not change
    ''' process_value_item(0), and clear_process_logging_info leaves it alone.
    ''' </summary>
    Public Property ProcessValue1() As String
        Get
            Return strProcess_value1
        End Get
        Set(ByVal value As String)
            strProcess_value1 = value
        End Set
    End Property
    Public Property ProcessValue2() As String
        Get
            Return strProcess_value2
        End Get
        Set(ByVal value As String)
            strProcess_value2 = value
        End Set
    End Property
    Public Property ProcessValue3() As String
        Get
            Return strProcess_value3
        End Get
        Set(ByVal value As String)
            strProcess_value3 = value
        End Set
    End Property
    Public Property ProcessValue4() As String
        Get
            Return strProcess_value4
        End Get
        Set(ByVal value As String)
            strProcess_value4 = value
        End Set
    End Property
    Public Property ProcessValue5() As String
        Get
            Return strProcess_value5
        End Get
        Set(ByVal value As String)
            strProcess_value5 = value
        End Set
    End Property
    Public Property ProcessValue6() As String
        Get
            Return strProcess_value6
        End Get
        Set(ByVal value As String)
            strProcess_value6 = value
        End Set
    End Property
    Public Property ProcessValue7() As String
        Get
            Return strProcess_value7
        End Get
        Set(ByVal value As String)
            strProcess_value7 = value
        End Set
    End Property
    Public Property ProcessValue8() As String
        Get
            Return strProcess_value8
        End Get
        Set(ByVal value As String)
            strProcess_value8 = value
        End Set
    End Property
    Public Property ProcessValue9() As String
        Get
            Return strProcess_value9
        End Get
        Set(ByVal value As String)
            strProcess_value9 = value
        End Set
    End Property
    Public Property ProcessValue10() As String
        Get
            Return strProcess_value10
        End Get
        Set(ByVal value As String)
            strProcess_value10 = value
        End Set
    End Property
    Public Property ProcessValue11() As String
        Get
            Return strProcess_value11
        End Get
        Set(ByVal value As String)
            strProcess_value11 = value
        End Set
    End Property
    Public Property ProcessValue12() As String
        Get
            Return strProcess_value12
        End Get
        Set(ByVal value As String)
            strProcess_value12 = value
        End Set
    End Property
    Public Property ProcessValue13() As String
        Get
            Return strProcess_value13
        End Get
        Set(ByVal value As String)
            strProcess_value13 = value
        End Set
    End Property
    Public Property ProcessValue14() As String
        Get
            Return strProcess_value14
        End Get
        Set(ByVal value As String)
            strProcess_value14 = value
        End Set
    End Property
    ''' <summary>
    ''' ProcessValue15 is the last fixed slot, while the indexed list has no such limit.
    ''' </summary>
    Public Property ProcessValue15() As String
        Get
            Return strProcess_value15
        End Get
        Set(ByVal value As String)
            strProcess_value15 = value
        End Set
    End Property
End Class
