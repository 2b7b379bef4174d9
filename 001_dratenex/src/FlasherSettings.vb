''' <summary>
''' Fixed locations of fields in the flasher's data area, used when the ID is patched and read back.
''' Each field gives its 32-byte block, its byte offset within that block, its length and its hex
''' address, and the address equals block plus offset. For example, for Id 4040 + 28 = 405C, and for
''' StrokeLength 4000 + 30 = 401E. DataBlocks lists the four blocks, each 0x20 after the last.
''' </summary>
Public Class FlasherSettings

    Public Shared AddressBlockSize As Integer = 32

	Public Class Id
		Public Shared AddressBlock As String = "4040"
		Public Shared Offset As Integer = 28
		Public Shared NumberOfBytes As Integer = 4
		Public Shared Address As String = "405C"
	End Class
	
	Public Class ProgDate
		Public Shared AddressBlock As String = "4060"
		Public Shared Offset As Integer = 16
		Public Shared NumberOfBytes As Integer = 3
		Public Shared Address As String = "4070"
	End Class
	
	Public Class ControlSignal
		Public Shared AddressBlock As String = "4000"
		Public Shared Offset As Integer = 23
		Public Shared NumberOfBytes As Integer = 1
		Public Shared Address As String = "4017"

    End Class
	
	Public Class StrokeLength
		Public Shared AddressBlock As String = "4000"
		Public Shared Offset As Integer = 30
		Public Shared NumberOfBytes As Integer = 2
		Public Shared Address As String = "401E"
	End Class
	
	Public Class TestBit
		Public Shared AddressBlock As String = "4000"
		Public Shared Offset As Integer = 16
		Public Shared NumberOfBytes As Integer = 1
		Public Shared Address As String = "4010"
	End Class

    Public Shared DataBlocks() As String = {"4000", "4020", "4040", "4060"}
End Class
