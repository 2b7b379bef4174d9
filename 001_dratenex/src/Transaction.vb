' Holds one record of machine data as a plain set of values: every member declared here is a
' private field paired with a read-write property whose getter returns the field and whose setter
' stores the value unchanged. Nothing in the class computes, validates or links one value to
' another. Values that look related, such as the stop counts, the two remaining-time figures or a
' date and its text form, stay in step only if the caller sets each of them. Because it inherits
' Machine, an instance also carries whatever that base type provides, and callers can fill the
' properties in any order.
Imports System

''' <summary>
''' Adds no constructor and no methods of its own; an instance starts with every field below at its
''' type's default and changes only through the property setters.
''' </summary>
Public Class Transaction

    Inherits Machine

    ' Property variables
    Dim intRun_time As Int32
    Dim intRun_time_order As Int32
    Dim intConcurrent_orders As Int32
    ''' <summary>
    ''' Run times are Int32 while stop and cycle times are Double, so arithmetic mixing them gives a
    ''' Double; assigning that back to an Int32 property where implicit narrowing is allowed rounds
    ''' ties to even, for example 90.5 becomes 90 and 91.5 becomes 92.
    ''' </summary>
    Dim dblStop_time As Double
    Dim dblCycle_time As Double
    Dim strStatus As String
    Dim dblPlan_cycle_time As Double
    Dim strStop_reason As String
    Dim strStop_description As String
    Dim dblRun_percent As Double
    Dim dblCycle As Double
    Dim dblCycle_order As Double
    Dim strAdditional_message As String
    ''' <summary>
    ''' This stop count, intNumber_of_stops and intUncoded_stops_24h are three separate fields;
    ''' setting one never changes the others.
    ''' </summary>
    Dim intTot_stop As Int32
    ''' <summary>
    ''' The date, its text form, the hour text and the time are four independent fields: setting
    ''' Trans_date does not refresh Trans_date_to_string, Trans_hour or Trans_time, so a caller must
    ''' set each one it later reads.
    ''' </summary>
    Dim dteTrans_date As DateTime
    Dim dblTrans_week As Double
    Dim dblAvailable_hours As Double
    Dim strTrans_date_to_string As String
    Dim strTrans_hour As String
    Dim dteTrans_time As DateTime
    Dim dteLast_update As DateTime
    Dim dtePrevious_stop_time As DateTime

    ' IO
    Dim dblio0 As Double
    Dim dblio1 As Double
    Dim dblio2 As Double
    Dim dblio3 As Double
    Dim dblio4 As Double
    Dim dblio5 As Double
    Dim dblio6 As Double
    Dim dblio7 As Double
    Dim dblio8 As Double
    Dim dblio9 As Double

    Dim strKey As String
    Dim dblC2 As Double
    Dim dblORT As Double
    Dim dblStop_nr As Double
    Dim dblScrap_qty As Double
    Dim strRecord_type As String
    Dim intP_order As Int32
    ''' <summary>
    ''' The only Int64 field; a record number beyond the Int32 range fits here, but converting it
    ''' into any of the Int32 fields would raise an OverflowException.
    ''' </summary>
    Dim lngRecord_nr As Int64
    Dim intShift_code As Int32

    ''' <summary>
    ''' The two limits are stored as given; nothing here orders them against each other or compares
    ''' any value to them.
    ''' </summary>
    Dim intGreen_limit As Int32
    Dim intYellow_limit As Int32

    ''' <summary>
    ''' Each factor has its own unit string and the two pairs are independent; the class stores them
    ''' without applying either factor to any cycle value.
    ''' </summary>
    Dim dblCycle_recalc_factor As Double
    Dim strCycle_recalc_unit As String

    Dim dblCycle2_recalc_factor As Double
    Dim strCycle2_recalc_unit As String

    Dim intCavity_reduction As Int32
    Dim strMachine_priority As String

    Dim dblQuality As Double
    Dim dblEE As Double
    Dim bolLogg_book As Boolean

    Dim intNumber_of_stops As Int32
    Dim dblEE_target As Double
    Dim bolParent As Boolean
    Dim dblDivide_cycle_factor As Double
    Dim intNumber_of_logg_book As Int32
    Dim strLast_id_key As String
    ''' <summary>
    ''' Remaining_order_time is an Integer while Order_remaining_time below is a Double; they are
    ''' separate fields and neither is derived from the other.
    ''' </summary>
    Dim intRemaining_order_time As Integer
    Dim bolShow_warning_order_ready As Boolean
    Dim intUncoded_stops_24h As Integer
    Dim strCycle_calculate_method As String
    Dim strFrom_minute As String
    Dim bolChoosen As Boolean

    Dim dblToday_order_cycles As Double
    Dim dblToday_order_runtime As Double
    Dim dblP_today As Double

    Dim dteOrder_finished As DateTime
    Dim dblOrder_remaining_time As Double

    Dim strPart_no As String
    Dim bolSpeed_over_100 As Boolean

    Dim strPart_type_id As String

    Dim intRow_handle As Integer

    Dim strPart_info1 As String

    ' Declare Property here
    Property row_handle As Integer

        Get
            Return (intRow_handle)
        End Get

        Set(ByVal value As Integer)

            intRow_handle = value

        End Set

    End Property


    ''' <summary>
    ''' Part_type_id, Part_no and part_info1 are three separate strings, each Nothing until set.
    ''' </summary>
    Property Part_type_id As String

        Get
            Return (strPart_type_id)
        End Get

        Set(ByVal value As String)

            strPart_type_id = value

        End Set

    End Property


    Property Run_time As Int32

        Get
            Return (intRun_time)
        End Get

        Set(ByVal value As Int32)

            intRun_time = value

        End Set

    End Property

    ''' <summary>
    ''' Run_time and Run_time_order are separate Int32 values; neither is capped by the other.
    ''' </summary>
    Property Run_time_order As Int32

        Get
            Return (intRun_time_order)
        End Get

        Set(ByVal value As Int32)

            intRun_time_order = value

        End Set

    End Property

    ''' <summary>
    ''' Stored unchecked, so zero and negative counts are kept as given.
    ''' </summary>
    Property Concurrent_orders As Int32

        Get
            Return (intConcurrent_orders)
        End Get

        Set(ByVal value As Int32)

            intConcurrent_orders = value

        End Set

    End Property

    Property Stop_time As Double

        Get
            Return (dblStop_time)
        End Get

        Set(ByVal value As Double)

            dblStop_time = value

        End Set

    End Property

    Property Cycle_time As Double

        Get
            Return (dblCycle_time)
        End Get

        Set(ByVal value As Double)

            dblCycle_time = value

        End Set

    End Property

    ''' <summary>
    ''' Status starts as Nothing; a VB = comparison with an empty string treats Nothing as equal to
    ''' it, whereas an Is Nothing test does not.
    ''' </summary>
    Property Status As String

        Get
            Return (strStatus)
        End Get

        Set(ByVal value As String)

            strStatus = value

        End Set

    End Property

    Property Plan_cycle_time As Double

        Get
            Return (dblPlan_cycle_time)
        End Get

        Set(ByVal value As Double)

            dblPlan_cycle_time = value

        End Set

    End Property

    Property Stop_reason As String

        Get
            Return (strStop_reason)
        End Get

        Set(ByVal value As String)

            strStop_reason = value

        End Set

    End Property

    Property Stop_description As String

        Get
            Return (strStop_description)
        End Get

        Set(ByVal value As String)

            strStop_description = value

        End Set

    End Property

    ''' <summary>
    ''' Stored unbounded, so values below 0 or above 100 are kept as given; Speed_over_100 is a
    ''' separate flag and is not set from this value.
    ''' </summary>
    Property Run_percent As Double

        Get
            Return (dblRun_percent)
        End Get

        Set(ByVal value As Double)

            dblRun_percent = value

        End Set

    End Property

    Property Cycle As Double

        Get
            Return (dblCycle)
        End Get

        Set(ByVal value As Double)

            dblCycle = value

        End Set

    End Property

    Property Cycle_order As Double

        Get
            Return (dblCycle_order)
        End Get

        Set(ByVal value As Double)

            dblCycle_order = value

        End Set

    End Property

    Property Additional_message As String

        Get
            Return (strAdditional_message)
        End Get

        Set(ByVal value As String)

            strAdditional_message = value

        End Set

    End Property


    ''' <summary>
    ''' An unset Trans_date reads as DateTime.MinValue, and assigning Nothing to this property also
    ''' stores DateTime.MinValue, so a missing date must be detected by comparing against that
    ''' value.
    ''' </summary>
    Property Trans_date As DateTime

        Get
            Return (dteTrans_date)
        End Get

        Set(ByVal value As DateTime)

            dteTrans_date = value

        End Set

    End Property

    Property Trans_date_to_string As String

        Get
            Return (strTrans_date_to_string)
        End Get

        Set(ByVal value As String)

            strTrans_date_to_string = value

        End Set

    End Property

    Property Trans_hour As String

        Get
            Return (strTrans_hour)
        End Get

        Set(ByVal value As String)

            strTrans_hour = value

        End Set

    End Property


    Property Tot_stop As Int32

        Get
            Return (intTot_stop)
        End Get

        Set(ByVal value As Int32)

            intTot_stop = value

        End Set

    End Property

    Property Available_hours As Double

        Get
            Return (dblAvailable_hours)
        End Get

        Set(ByVal value As Double)

            dblAvailable_hours = value

        End Set

    End Property

    Property Trans_week As Double

        Get
            Return (dblTrans_week)
        End Get

        Set(ByVal value As Double)

            dblTrans_week = value

        End Set

    End Property

    Property Trans_time As DateTime

        Get
            Return (dteTrans_time)
        End Get

        Set(ByVal value As DateTime)

            dteTrans_time = value

        End Set

    End Property

    Property Last_update As DateTime

        Get
            Return (dteLast_update)
        End Get

        Set(ByVal value As DateTime)

            dteLast_update = value

        End Set

    End Property

    ''' <summary>
    ''' Previous_stop_time and Last_update are plain DateTime values like Trans_date and likewise
    ''' read as DateTime.MinValue until assigned.
    ''' </summary>
    Property Previous_stop_time As DateTime

        Get
            Return (dtePrevious_stop_time)
        End Get

        Set(ByVal value As DateTime)

            dtePrevious_stop_time = value

        End Set

    End Property


    ' IO
    Property io0 As Double
        Get
            Return (dblio0)
        End Get

        Set(ByVal value As Double)

            dblio0 = value

        End Set

    End Property

    Property io1 As Double
        Get
            Return (dblio1)
        End Get

        Set(ByVal value As Double)

            dblio1 = value

        End Set

    End Property

    Property io2 As Double
        Get
            Return (dblio2)
        End Get

        Set(ByVal value As Double)

            dblio2 = value

        End Set

    End Property

    Property io3 As Double
        Get
            Return (dblio3)
        End Get

        Set(ByVal value As Double)

            dblio3 = value

        End Set

    End Property

    Property io4 As Double
        Get
            Return (dblio4)
        End Get

        Set(ByVal value As Double)

            dblio4 = value

        End Set

    End Property

    Property io5 As Double
        Get
            Return (dblio5)
        End Get

        Set(ByVal value As Double)

            dblio5 = value

        End Set

    End Property

    Property io6 As Double
        Get
            Return (dblio6)
        End Get

        Set(ByVal value As Double)

            dblio6 = value

        End Set

    End Property

    Property io7 As Double
        Get
            Return (dblio7)
        End Get

        Set(ByVal value As Double)

            dblio7 = value

        End Set

    End Property

    Property io8 As Double
        Get
            Return (dblio8)
        End Get

        Set(ByVal value As Double)

            dblio8 = value

        End Set

    End Property

    Property io9 As Double
        Get
            Return (dblio9)
        End Get

        Set(ByVal value As Double)

            dblio9 = value

        End Set

    End Property

    ''' <summary>
    ''' Key and Last_id_key further down are separate strings; setting one does not touch the other.
    ''' </summary>
    Property Key As String

        Get
            Return (strKey)
        End Get

        Set(ByVal value As String)

            strKey = value

        End Set

    End Property

    Property C2 As Double
        Get
            Return (dblC2)
        End Get

        Set(ByVal value As Double)

            dblC2 = value

        End Set

    End Property

    Property ORT As Double
        Get
            Return (dblORT)
        End Get

        Set(ByVal value As Double)

            dblORT = value

        End Set

    End Property

    ''' <summary>
    ''' Kept as a Double with no lower bound; nothing here relates it to Quality.
    ''' </summary>
    Property Scrap_qty As Double
        Get
            Return (dblScrap_qty)
        End Get

        Set(ByVal value As Double)

            dblScrap_qty = value

        End Set

    End Property

    Property Stop_nr As Double
        Get
            Return (dblStop_nr)
        End Get

        Set(ByVal value As Double)

            dblStop_nr = value

        End Set

    End Property

    Property Record_type As String
        Get
            Return (strRecord_type)
        End Get

        Set(ByVal value As String)

            strRecord_type = value

        End Set

    End Property

    Property P_order As Int32
        Get
            Return (intP_order)
        End Get

        Set(ByVal value As Int32)

            intP_order = value

        End Set

    End Property

    Property Record_nr As Int64
        Get
            Return (lngRecord_nr)
        End Get

        Set(ByVal value As Int64)

            lngRecord_nr = value

        End Set

    End Property

    Property Shift_code As Int32
        Get
            Return (intShift_code)
        End Get

        Set(ByVal value As Int32)

            intShift_code = value

        End Set

    End Property

    Property Green_limit As Int32
        Get
            Return (intGreen_limit)
        End Get

        Set(ByVal value As Int32)

            intGreen_limit = value

        End Set

    End Property


    Property Yellow_limit As Int32

        Get
            Return (intYellow_limit)
        End Get

        Set(ByVal value As Int32)

            intYellow_limit = value

        End Set

    End Property

    Property Cycle_recalc_factor As Double

        Get
            Return (dblCycle_recalc_factor)
        End Get

        Set(ByVal value As Double)

            dblCycle_recalc_factor = value

        End Set

    End Property

    Property Cycle_recalc_unit As String

        Get
            Return (strCycle_recalc_unit)
        End Get

        Set(ByVal value As String)

            strCycle_recalc_unit = value

        End Set

    End Property

    Property Cycle2_recalc_factor As Double

        Get
            Return (dblCycle2_recalc_factor)
        End Get

        Set(ByVal value As Double)

            dblCycle2_recalc_factor = value

        End Set

    End Property


    Property Cycle2_recalc_unit As String

        Get
            Return (strCycle2_recalc_unit)
        End Get

        Set(ByVal value As String)

            strCycle2_recalc_unit = value

        End Set

    End Property

    ''' <summary>
    ''' Stored as given; it is not applied to any cycle value in this class.
    ''' </summary>
    Property Cavity_reduction As Int32

        Get
            Return (intCavity_reduction)
        End Get

        Set(ByVal value As Int32)

            intCavity_reduction = value

        End Set

    End Property

    Property Machine_priority As String

        Get
            Return (strMachine_priority)
        End Get

        Set(ByVal value As String)

            strMachine_priority = value

        End Set

    End Property

    ''' <summary>
    ''' The Logg_book flag and Number_of_logg_book are not linked: a count above zero does not set
    ''' the flag, and clearing the flag does not zero the count.
    ''' </summary>
    Property Logg_book As Boolean
        Get
            Return (bolLogg_book)
        End Get

        Set(ByVal value As Boolean)

            bolLogg_book = value

        End Set

    End Property

    Property Quality As Double
        Get
            Return (dblQuality)
        End Get

        Set(ByVal value As Double)

            dblQuality = value

        End Set

    End Property

    ''' <summary>
    ''' EE and EE_target are stored side by side but never compared in this class.
    ''' </summary>
    Property EE As Double
        Get
            Return (dblEE)
        End Get

        Set(ByVal value As Double)

            dblEE = value

        End Set

    End Property

    Property EE_target As Double
        Get
            Return (dblEE_target)
        End Get

        Set(ByVal value As Double)

            dblEE_target = value

        End Set

    End Property

    Property Number_of_stops As Int32
        Get
            Return (intNumber_of_stops)
        End Get

        Set(ByVal value As Int32)

            intNumber_of_stops = value

        End Set
    End Property

    ''' <summary>
    ''' Parent here is only a Boolean stored on the record; it holds no reference to another object.
    ''' </summary>
    Property Parent As Boolean
        Get
            Return (bolParent)
        End Get

        Set(ByVal value As Boolean)

            bolParent = value

        End Set

    End Property


    ''' <summary>
    ''' Stored without a zero check; if a caller divides by a zero factor, Double division yields
    ''' Infinity or NaN instead of throwing.
    ''' </summary>
    Property Divide_cycle_factor As Double
        Get
            Return (dblDivide_cycle_factor)
        End Get

        Set(ByVal value As Double)

            dblDivide_cycle_factor = value

        End Set

    End Property


    Property Number_of_logg_book As Int32
        Get
            Return (intNumber_of_logg_book)
        End Get

        Set(ByVal value As Int32)

            intNumber_of_logg_book = value

        End Set

    End Property

    Property Last_id_key As String
        Get
            Return (strLast_id_key)
        End Get

        Set(ByVal value As String)

            strLast_id_key = value

        End Set

    End Property

    Property Remaining_order_time As Integer
        Get
            Return (intRemaining_order_time)
        End Get

        Set(ByVal value As Integer)

            intRemaining_order_time = value

        End Set

    End Property


    ''' <summary>
    ''' A flag set from outside; nothing in this class sets it from Order_remaining_time,
    ''' Remaining_order_time or Order_finished.
    ''' </summary>
    Property Show_warning_order_ready As Boolean
        Get
            Return (bolShow_warning_order_ready)
        End Get

        Set(ByVal value As Boolean)

            bolShow_warning_order_ready = value

        End Set

    End Property

    Property Uncoded_stops_24h As Integer
        Get
            Return (intUncoded_stops_24h)
        End Get

        Set(ByVal value As Integer)

            intUncoded_stops_24h = value

        End Set

    End Property

    ''' <summary>
    ''' Held as free text; any value, including Nothing, is accepted.
    ''' </summary>
    Property Cycle_calculate_method As String
        Get
            Return (strCycle_calculate_method)
        End Get

        Set(ByVal value As String)

            strCycle_calculate_method = value

        End Set

    End Property

    ''' <summary>
    ''' Kept as a string, so any numeric use needs a conversion by the caller, and that conversion
    ''' throws on text that is not a number.
    ''' </summary>
    Property From_minute As String
        Get
            Return (strFrom_minute)
        End Get

        Set(ByVal value As String)

            strFrom_minute = value

        End Set

    End Property

    Property Choosen As Boolean
        Get
            Return (bolChoosen)
        End Get

        Set(ByVal value As Boolean)

            bolChoosen = value

        End Set

    End Property

    ''' <summary>
    ''' The three today figures are stored independently; P_today is not computed here from the
    ''' other two.
    ''' </summary>
    Property Today_order_cycles As Double
        Get
            Return (dblToday_order_cycles)
        End Get

        Set(ByVal value As Double)

            dblToday_order_cycles = value

        End Set

    End Property

    Property Today_order_runtime As Double
        Get
            Return (dblToday_order_runtime)
        End Get

        Set(ByVal value As Double)

            dblToday_order_runtime = value

        End Set

    End Property

    Property P_today As Double
        Get
            Return (dblP_today)
        End Get

        Set(ByVal value As Double)

            dblP_today = value

        End Set

    End Property

    Property Order_finished As DateTime
        Get
            Return (dteOrder_finished)
        End Get

        Set(ByVal value As DateTime)

            dteOrder_finished = value

        End Set

    End Property

    ''' <summary>
    ''' A Double, so a fractional remaining time survives here but is rounded if copied into the
    ''' Integer Remaining_order_time.
    ''' </summary>
    Property Order_remaining_time As Double
        Get
            Return (dblOrder_remaining_time)
        End Get

        Set(ByVal value As Double)

            dblOrder_remaining_time = value

        End Set

    End Property

    Property Part_no As String

        Get
            Return (strPart_no)
        End Get

        Set(ByVal value As String)

            strPart_no = value

        End Set

    End Property

    Property Speed_over_100 As Boolean
        Get
            Return (bolSpeed_over_100)
        End Get

        Set(ByVal value As Boolean)

            bolSpeed_over_100 = value

        End Set

    End Property


    ''' <summary>
    ''' VB names are case-insensitive, so code written as Part_info1 binds to this lowercase-named
    ''' property, just as Row_handle binds to row_handle.
    ''' </summary>
    Property part_info1 As String
        Get
            Return (strPart_info1)
        End Get

        Set(ByVal value As String)

            strPart_info1 = value

        End Set

    End Property

End Class
