''' <summary>
''' The codes of a checklist row that frmInternal_activities_new reads from its grid: input_type
''' (which input pad the row shows, see focused-row handling: 0 keypad, 1/2 yes-no, 3/4 text,
''' 5/6 timestamp, 7 file upload, 8 complete button, 9 display text, 10 list, 11 no input,
''' 12 measurement), checklist_status (0 not done, 1 OK, 3 needs attention, 4 invalid row) and
''' verify_with (0 part number, 1 work order).
''' </summary>
Public Class Activities

    Public Enum en_InputTypes
        prec_jel = 0
        action_valinta = 1
        ok_nok = 2
        verify = 3
        free_text = 4
        select_text = 5
        select_number = 6
        attachment = 7
        Hyvaksytty = 8
        Lataa_tiedosto = 9
        Datamatrix_attached = 10
        machining = 11
        measurement_room = 12
    End Enum

    Public Enum en_LineStataus
        ei_suoritettu = 0
        Kaikki_ok = 1
        In_teoksessa = 3
    End Enum

    Public Enum en_verifyTypes
        part_no = 0
        work_order = 1
    End Enum

End Class

Public Enum VerifyWith
    Enum_part_number = 0
    Enum_work_order = 1
End Enum

''' <summary>
''' The checklist_status a row gets when its value was filled in from an SQL default or an SQL
''' dropdown: the same as an answered row.
''' </summary>
Public Enum enumInternal_activity_checklist_status
    _default_saved_value = 1
End Enum

Namespace ApplicationCore.Common

    ''' <summary>
    ''' The input_type codes of checklist rows whose value comes from an SQL query.
    ''' </summary>
    Public Enum enumInput_type
        _SqlDropdown = 10
        _SqlDefaultValue = 11
    End Enum

End Namespace
