''' <summary>
''' Reports a good quantity against the latest order on a machine through objws. For one company id
''' and three machine ids, it also prepares an OPC write that tells the line whether the report
''' worked. Execute checks the machine and order number, makes the report call, and places an
''' OPC_Write_Value in ReturnValue for the caller to carry out. Success starts True and becomes
''' False only when the report call returns False or something throws; an empty machine or order
''' number is only logged.
''' </summary>
Public Class Opc_connector_report_good_qty
    Inherits Webservice_Write
    Dim Order_no As String
    Dim Quantity As Double
    Dim Company_id As String
    Dim Company_key As String
    Dim Machine_id As String
    Dim Employee As String
    Dim Note As String
    Dim Good_cycle As Boolean
    Public Sub New(Company_id As String, Company_key As String, Order_no As String, Quantity As Double, Machine_id As String,
                   Employee As String, Note As String, Good_cycle As Boolean)
        Me.Company_id = Company_id
        Me.Company_key = Company_key
        Me.Order_no = Order_no
        Me.Quantity = Quantity
        Me.Machine_id = Machine_id
        Me.Note = Note
        Me.Employee = Employee
        ' Blank note and employee values get defaults, so the report call never receives null or
        ' empty text for them.
        If String.IsNullOrEmpty(Me.Note) Then
            Me.Note = "Automatic report"
        End If
        If String.IsNullOrEmpty(Me.Employee) Then
            Me.Employee = "OPC"
        End If

        Me.Good_cycle = Good_cycle
        ' TTL is fixed at 5 here, while the card history write takes its TTL as an argument.
        TTL = 5
    End Sub
    Public Overrides Sub Execute()
        Try
            ' Set before the checks, so an empty machine id or order number still ends with
            ' Success True after only a log entry.
            Success = True
            If Not String.IsNullOrEmpty(Machine_id) Then ' Kolla att maskin är angiven
                If Not String.IsNullOrEmpty(Order_no) Then ' Kolla att ordernummer är angivet
                    If objws.fensavo_report_on_latest_order(Company_id, Company_key, Machine_id, Order_no, Quantity, Employee, Note) Then ' Kompletterar eget det sista work orderns operation

                        ' Kolla vilka maskiner som använder "NOCS" i serie, rapportera in serienummret till component_serial_tagger i så fall
                        If Company_id = "5011" Then

                            Select Case Machine_id
                                Case "1506"
                                    ' Value "1" marks a successful report. Each listed machine id
                                    ' maps to its own OPC item, and any other machine id leaves
                                    ' ReturnValue unchanged.
                                    ReturnValue = New OPC_Write_Value(New OPC_Address("", "1507_ARAline.D1_line.info_to_fensavo", "Kepware.KEPServerEX.V6"), "1", 0)
                                Case "1405"
                                    ReturnValue = New OPC_Write_Value(New OPC_Address("", "1405_1406.1405-Linje1.info_to_fensavo", "Kepware.KEPServerEX.V6"), "1", 0)
                                Case "1404"
                                    ReturnValue = New OPC_Write_Value(New OPC_Address("", "1405_1406.1404-Linje2.info_to_fensavo", "Kepware.KEPServerEX.V6"), "1", 0)
                            End Select

                        End If
                    Else
                        ' Apart from an exception, a False reply from the report call is the only
                        ' thing that clears Success.
                        Success = False

                        ' Kolla vilka maskiner som använder "NOCS" i serie, rapportera in serienummret till component_serial_tagger som misslyckat i så fall
                        If Company_id = "5011" Then

                            Select Case Machine_id
                                Case "1506"
                                    ' Value "2" marks a failed report and goes to the same item
                                    ' used for success.
                                    ReturnValue = New OPC_Write_Value(New OPC_Address("", "1507_ARAline.D1_line.info_to_fensavo", "Kepware.KEPServerEX.V6"), "2", 0)
                                Case "1405"
                                    ReturnValue = New OPC_Write_Value(New OPC_Address("", "1405_1406.1405-Linje1.info_to_fensavo", "Kepware.KEPServerEX.V6"), "2", 0)
                                Case "1404"
                                    ReturnValue = New OPC_Write_Value(New OPC_Address("", "1405_1406.1404-Linje2.info_to_fensavo", "Kepware.KEPServerEX.V6"), "2", 0)
                            End Select
                            ' This entry is written only for the listed company id, so a failed
                            ' report for other companies leaves no log entry here.
                            logg("Opc_connector_report_good_qty - Execute, failed to report " & Quantity.ToString & " on Machine: " & Machine_id & " and order: " & Order_no, Machine_id, "yyyy-MM-dd HH:mm:ss", "")
                        End If

                    End If
                Else
                    logg("Opc_connector_report_good_qty - Execute, failed to report " & Quantity.ToString & " on Machine: " & Machine_id & " and order: " & Order_no & ". Order no is empty.", Machine_id, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Else
                logg("Opc_connector_report_good_qty - Execute, failed to report " & Quantity.ToString & " on Machine: " & Machine_id & " and order: " & Order_no & ". Machine is empty.", Machine_id, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            ' Any exception, including one from building the OPC value, is logged with its message
            ' and clears Success.
            logg("Opc_connector_report_good_qty - Execute, failed to report " & Quantity.ToString & " on Machine: " & Machine_id & " and order: " & Order_no & ". Machine is empty. Message: " & ex.Message, Machine_id, "yyyy-MM-dd HH:mm:ss", "")
            Success = False
        End Try
    End Sub
End Class
