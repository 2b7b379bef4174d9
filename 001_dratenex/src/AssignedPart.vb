''' <summary>
''' Represents a part assigned to a machine; the constructor's values are exposed read-only, with Id
''' returning the record number. ToString gives "part number: description". Equals compares Id,
''' Description and Machine_id but ignores Part_no. A non-AssignedPart argument (TryCast gives
''' Nothing) or an argument whose Description is Nothing throws, and the empty Catch turns that into
''' False.
''' </summary>
Public Class AssignedPart
    Private _machine_id As String
    Private part_desc As String
    Private record_no As Integer
    Private _part_no As String

    Public ReadOnly Property Part_no As String
        Get
            Return _part_no
        End Get
    End Property

    Public ReadOnly Property Description As String
        Get
            Return part_desc
        End Get
    End Property

    Public ReadOnly Property Machine_id As String
        Get
            Return _machine_id
        End Get
    End Property

    Public ReadOnly Property Id As Integer
        Get
            Return record_no
        End Get
    End Property

    Public Sub New(machine_id As String, part_desc As String, record_no As Integer, part_no As String)
        _machine_id = machine_id
        Me.part_desc = part_desc
        Me.record_no = record_no
        _part_no = part_no
    End Sub

    Public Overrides Function ToString() As String
        Return Part_no & ": " & part_desc
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
        Try
            Dim compare As AssignedPart = TryCast(obj, AssignedPart)
            Return compare.Id = Id AndAlso compare.Description.Equals(Description) AndAlso Machine_id = compare.Machine_id
        Catch
        End Try
        Return False
    End Function
End Class
