''' <summary>
''' Saves a form's size and location, and reads them back, through web-service calls keyed by the
''' company id and key globals. The properties must be set first, either through the four-argument
''' constructor or directly. save reads pSave_size, pSaved_location and pForm_name. Both readers
''' look settings up by pOwner and pForm_name and scan rows of fieldname/value pairs.
''' </summary>
Public Class clsFormSizePersistance
    Public Property pSave_size As Point
    Public Property pForm_name As String
    Public Property pOwner As String
    Public Property pSaved_location As Point

    Public Sub New(save_size As Point, form_name As String, owner As String, saved_location As Point)
        Try
            Me.pSave_size = save_size
            Me.pForm_name = form_name
            Me.pOwner = owner
            Me.pSaved_location = saved_location
        Catch ex As Exception

        End Try
    End Sub

    Public Sub New()
    End Sub

    Public Function save() As Boolean
        Try
            ' Nothing is sent unless the company id, key and machine id globals are filled,
            ' neither size part is -1 and a form name is set. Each miss returns False.
            If StrCompany_id = "" OrElse StrCompany_key = "" OrElse strMachine_id = "" Then
                Return False
            End If
            If Me.pSave_size.X = -1 Then Return False
            If Me.pSave_size.Y = -1 Then Return False
            If Me.pForm_name = "" Then Return False
            ' The size goes over as separate integers, but the location goes as Point.ToString
            ' text. Only a true result from the service counts as saved.
            Dim saving_result = objws.fensavo_write_eTouch_machine_list_form_settings(StrCompany_id, StrCompany_key, strMachine_id, pSave_size.X, pSave_size.Y, Me.pSaved_location.ToString, pForm_name)
            If saving_result Then
                Return True
            End If
            Return False
        Catch ex As Exception
            logg("Exception occurred in clsFormSizePersiztance, save, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    Public Function get_saved_size(Optional default_x As Integer = 600, Optional default_y As Integer = 400) As Point
        Dim resultDS As New DataSet
        Dim resultSize As Point
        resultSize = New Point
        Try
            ' Defaults are set before the service call, so a failed lookup or missing rows still
            ' yield 600 by 400.
            resultSize.X = default_x
            resultSize.Y = default_y
            resultDS = objws.fensavo_get_eTouch_machine_list_form_settings(StrCompany_id, StrCompany_key, Me.pOwner, Me.pForm_name)
            If ds_is_valid(resultDS) Then
                For Each r As DataRow In resultDS.Tables(0).Rows
                    ' Rows with other field names are skipped. If a field name repeats, the last
                    ' row's value wins.
                    Select Case r.Item("fieldname")
                        Case "size_x"
                            resultSize.X = r.Item("value")
                        Case "size_y"
                            resultSize.Y = r.Item("value")
                    End Select
                Next
            End If
        Catch ex As Exception
            logg("clsFormSizePersistance, get_saved_size, exception occurred, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Example: if only size_x=800 is found, the result is 800 by 400. A stored size_y of 0
        ' turns the whole result into an empty Point (0,0).
        If resultSize.X > 0 AndAlso resultSize.Y > 0 Then
            Return resultSize
        End If
        Return New Point
    End Function

    Public Function get_saved_location() As Point
        Dim resultDS As New DataSet
        Dim resultLocation As Point
        resultLocation = New Point
        Try
            ' -1 marks a coordinate that was not found. If either is still -1 at the end, the
            ' caller gets an empty Point, so a stored 0,0 and a missing location look the same.
            resultLocation.X = -1
            resultLocation.Y = -1
            resultDS = objws.fensavo_get_eTouch_machine_list_form_settings(StrCompany_id, StrCompany_key, Me.pOwner, Me.pForm_name)
            If ds_is_valid(resultDS) Then
                For Each r As DataRow In resultDS.Tables(0).Rows
                    Select Case r.Item("fieldname")
                        Case "location_x"
                            resultLocation.X = r.Item("value")
                        Case "location_y"
                            resultLocation.Y = r.Item("value")
                    End Select
                Next
            End If
        Catch ex As Exception
            logg("clsFormSizePersistance, get_saved_location, exception occurred, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        If resultLocation.X <> -1 AndAlso resultLocation.Y <> -1 Then
            Return resultLocation
        End If
        Return New Point
    End Function
End Class
