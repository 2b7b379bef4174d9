''' <summary>
''' Holds a single record as a plain mutable object: every member is a public auto-implemented
''' property with no validation, computation or events, so any code may read or assign any of them
''' in any order. No constructor is declared, so a new instance comes from the implicit
''' parameterless one, and each property starts at its type's default: Nothing for strings, 0 for
''' numbers, False for booleans and DateTime.MinValue for KPI_date. The brackets around Group only
''' escape the identifier, so the property is still named Group. Related values such as Min_y and
''' Max_y are never checked against each other.
''' </summary>
Public Class KPI

    Public Property Record_no As Integer
    Public Property Code As String
    Public Property Description As String
    Public Property Unit As String
    Public Property Target As Double
    Public Property Owner As String
    Public Property Owner2 As String
    Public Property [Group] As String
    Public Property Group_description As String
    Public Property Notes As String
    Public Property Symbol As String
    Public Property KPI_date As DateTime
    Public Property Value As Double
    Public Property Type_id As String
    Public Property Transactions_target As Double
    Public Property Trend_symbol As String
    Public Property B_level As String
    Public Property C_level As String
    Public Property Stakeholder_level As String
    Public Property Process_level As String
    Public Property Show_value As Integer
    Public Property Target_color As String
    Public Property Trend_color As String
    Public Property Value_color As String
    Public Property Min_y As Double
    Public Property Max_y As Double
    Public Property Value_should_be As Boolean
    Public Property Value_heading_w As String
    Public Property Value_heading_x As String
    Public Property Value_heading_y As String
    Public Property Value_heading_z As String
    Public Property Value_w As Double
    Public Property Value_x As Double
    Public Property Value_y As Double
    Public Property Value_z As Double
    Public Property Decimals_in_formula As Integer
    Public Property Formula As String
    Public Property Formula_type As Integer
    Public Property Instruction_documents As String
    Public Property Symbol_type As String
    Public Property Comment As String
    Public Property Has_target As Boolean
    Public Property Target_type As String
    Public Property Target_limit As Double
    Public Property Trend As Double
    Public Property Aggregate_from_daughter As Boolean
    Public Property Get_average_from_mother As Boolean

End Class
