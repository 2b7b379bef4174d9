''' <summary>
''' Wraps one data row as an ISF332Post record. The constructor copies seven named columns into
''' private fields once, and the accessors then return those stored values, so Parse has nothing
''' left to do. TimeStamp joins the row's separate date and time columns into one value.
''' ShouldBeReported decides from the stored quantity and pallet number whether the record is passed
''' on.
''' </summary>
Public Class SF332DatabasePost
    Implements ISF332Post

    Private machine_id As String
    Private part_no As String
    Private pallet_no As String
    Private row_date As Date
    Private row_time As TimeSpan
    Private quantity As Integer
    Private transaction_id As String

    ''' <summary>
    ''' The row must contain every column named below, because Item on a missing column name throws.
    ''' </summary>
    Sub New(ByRef row As DataRow)
        machine_id = row.Item("PaperMakingMachine")
        part_no = row.Item("ArticleNumber")
        pallet_no = row.Item("SSCC_HandlingUnitNumber")
        row_date = row.Item("Date")
        row_time = CType(row.Item("Time"), TimeSpan)
        quantity = row.Item("Quantity")
        transaction_id = row.Item("TransactionId").ToString()
    End Sub

    Public Sub Parse() Implements ISF332Post.Parse
        Return
    End Sub

    Public Function MachineId() As String Implements ISF332Post.MachineId
        Return machine_id
    End Function

    Public Function PartNo() As String Implements ISF332Post.PartNo
        Return part_no
    End Function

    Public Function PalletNo() As String Implements ISF332Post.PalletNo
        Return pallet_no
    End Function

    Public Function TimeStamp() As Date Implements ISF332Post.TimeStamp
        ' Only the date part of row_date is used. Hours, Minutes and Seconds drop whole days and
        ' fractions, so a Time of 13:05:07.5 gives 13:05:07 on that day.
        Return New Date(row_date.Year, row_date.Month, row_date.Day, row_time.Hours, row_time.Minutes, row_time.Seconds)
    End Function

    Public Function ShouldBeReported() As Boolean Implements ISF332Post.ShouldBeReported
        ' Quantity 5 with pallet "0" gives False, and so does quantity 0 with any pallet.
        Return quantity > 0 AndAlso pallet_no <> "0" AndAlso Not String.IsNullOrWhiteSpace(pallet_no)
    End Function

    Public Function Message() As String Implements ISF332Post.Message
        Return transaction_id
    End Function
End Class
