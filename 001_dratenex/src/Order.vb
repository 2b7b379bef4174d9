''' <summary>
''' Holds one flat record as read-write properties only, with no methods, validation or derived
''' values. Each getter returns exactly what its setter last stored, and no member reads another, so
''' totals, percentages and remainders stay whatever the caller assigned and no call order matters.
''' A new instance starts with Nothing in every String, 0 in every number, False in both Booleans
''' and DateTime.MinValue in every DateTime. Data enters only by assignment and leaves only by
''' reading, so all computation lives in whatever code fills or reads an instance.
''' </summary>
Public Class Order
    ' Properties
    Public Property Part_info11 As String
    Public Property Part_info12 As String
    Public Property Part_info13 As String
    Public Property Part_info14 As String
    Public Property Part_info15 As String
    Public Property Part_info16 As String
    Public Property Part_info17 As String
    Public Property Part_info18 As String
    Public Property Part_info19 As String
    Public Property Part_info20 As String
    Public Property Part_info21 As String
    Public Property Part_info22 As String
    Public Property Part_info23 As String
    Public Property Part_info24 As String
    Public Property Part_info25 As String
    Public Property Part_info26 As String
    Public Property Part_info27 As String
    Public Property Part_info28 As String
    Public Property Part_info29 As String
    Public Property Part_info30 As String
    Public Property Part_info31 As String
    Public Property Part_info32 As String
    Public Property Part_info33 As String
    Public Property Part_info34 As String
    Public Property Part_info35 As String
    Public Property Part_info36 As String
    Public Property Part_info37 As String
    Public Property Part_info38 As String
    Public Property Part_info39 As String
    Public Property Part_info40 As String
    Public Property Part_info41 As String
    Public Property Part_info42 As String
    Public Property Part_info43 As String
    Public Property Part_info44 As String
    Public Property Part_info45 As String
    Public Property Part_info46 As String
    Public Property Part_info47 As String
    Public Property Part_info48 As String
    Public Property Part_info49 As String
    Public Property Part_info50 As String
    Public Property Part_info51 As String
    Public Property Part_info52 As String
    Public Property Part_info53 As String
    Public Property Part_info54 As String
    Public Property Part_info55 As String
    Public Property Part_info56 As String
    ''' <summary>
    ''' These are separate named members, not an indexed collection, so code that walks them by
    ''' number must name each one or go through reflection.
    ''' </summary>
    Public Property Part_info57 As String
    Public Property Part_info58 As String
    Public Property Part_info59 As String
    Public Property Part_info60 As String
    Public Property Part_info61 As String
    Public Property Part_info62 As String
    Public Property Part_info63 As String
    Public Property Part_info64 As String
    Public Property Part_info65 As String
    Public Property Part_info66 As String
    Public Property Part_info67 As String
    Public Property Part_info68 As String
    Public Property Part_info69 As String
    Public Property Part_info70 As String
    Public Property Part_info71 As String
    Public Property Part_info72 As String
    Public Property Part_info73 As String
    Public Property Part_info74 As String
    Public Property Part_info75 As String
    Public Property Part_info76 As String
    Public Property Part_info77 As String
    Public Property Part_info78 As String
    Public Property Part_info79 As String
    Public Property Part_info80 As String
    Public Property Part_info81 As String
    Public Property Part_info82 As String
    Public Property Part_info83 As String
    Public Property Part_info84 As String
    Public Property Part_info85 As String
    Public Property Part_info86 As String
    Public Property Part_info87 As String
    Public Property Part_info88 As String
    Public Property Part_info89 As String
    Public Property Part_info90 As String
    Public Property Part_info91 As String
    Public Property Part_info92 As String
    Public Property Part_info93 As String
    Public Property Part_info94 As String
    Public Property Part_info95 As String
    Public Property Part_info96 As String
    Public Property Part_info97 As String
    Public Property Part_info98 As String
    Public Property Part_info99 As String
    ''' <summary>
    ''' Part_info100 ends the auto-implemented run; no member counts or bounds these fields.
    ''' </summary>
    Public Property Part_info100 As String
    ''' <summary>
    ''' Explicit property whose getter returns only the private field declared below it, so a read
    ''' before any assignment gives Nothing.
    ''' </summary>
    Public Property Op_description As String
        Get
            Return strOp_description
        End Get
        Set(value As String)
            strOp_description = value
        End Set
    End Property
    ''' <summary>
    ''' Only the Op_description accessors touch this field within the class.
    ''' </summary>
    Private strOp_description As String

    ''' <summary>
    ''' Starts at 0, and negative, NaN or infinite values are stored unchanged because the setter
    ''' checks nothing.
    ''' </summary>
    Public Property Yearly_quantity As Double
        Get
            Return dblYearly_quantity
        End Get
        Set(value As Double)
            dblYearly_quantity = value
        End Set
    End Property
    Private dblYearly_quantity As Double

    ''' <summary>
    ''' Kept apart from Machine_id; nothing here compares the two or requires them to differ.
    ''' </summary>
    Public Property Next_machine_id As String
        Get
            Return strNext_machine_id
        End Get
        Set(value As String)
            strNext_machine_id = value
        End Set
    End Property
    Private strNext_machine_id As String

    ''' <summary>
    ''' Stored as given, with no link to Card_no on the same instance.
    ''' </summary>
    Public Property Next_op_card_no As String
        Get
            Return strNext_op_card_no
        End Get
        Set(value As String)
            strNext_op_card_no = value
        End Set
    End Property
    Private strNext_op_card_no As String

    ''' <summary>
    ''' Held as a String, so leading zeros and non-digit characters survive, and sorting by number
    ''' needs parsing first.
    ''' </summary>
    Public Property Manufact_order_line_no As String
        Get
            Return strManufact_order_line_no
        End Get
        Set(value As String)
            strManufact_order_line_no = value
        End Set
    End Property
    Private strManufact_order_line_no As String

    ''' <summary>
    ''' Reads 0 until set, so multiplying by it gives 0 and Double division by it gives Infinity or
    ''' NaN, not an exception.
    ''' </summary>
    Public Property alternative_unit_recalc_factor As Double
        Get
            Return dblAlternative_unit_recalc_factor
        End Get
        Set(value As Double)
            dblAlternative_unit_recalc_factor = value
        End Set
    End Property
    Private dblAlternative_unit_recalc_factor As Double

    ''' <summary>
    ''' Separate from alternative_unit_recalc_factor; setting one leaves the other unchanged, and it
    ''' also reads 0 until assigned.
    ''' </summary>
    Public Property alternative_unit2_recalc_factor As Double
        Get
            Return dblAlternative_unit2_recalc_factor
        End Get
        Set(value As Double)
            dblAlternative_unit2_recalc_factor = value
        End Set
    End Property
    Private dblAlternative_unit2_recalc_factor As Double

    ''' <summary>
    ''' Has its own field apart from Insats, so writing either property leaves the other's value as
    ''' it was.
    ''' </summary>
    Public Property InsatsDecimal As Double
        Get
            Return dblInsatsDecimal
        End Get
        Set(value As Double)
            dblInsatsDecimal = value
        End Set
    End Property
    Private dblInsatsDecimal As Double

    ''' <summary>
    ''' One of four production quantities, with Prod_qty, Prod_manual_qty and Erp_prod_qty; no
    ''' member keeps them in step.
    ''' </summary>
    Public Property machine_prod_qty As Double
        Get
            Return dblMachine_prod_qty
        End Get
        Set(value As Double)
            dblMachine_prod_qty = value
        End Set
    End Property
    Private dblMachine_prod_qty As Double

    ''' <summary>
    ''' A 32-bit Integer, so a Long converted into it throws OverflowException once it passes
    ''' 2,147,483,647.
    ''' </summary>
    Public Property record_no As Integer
        Get
            Return intRecord_no
        End Get
        Set(value As Integer)
            intRecord_no = value
        End Set
    End Property
    Private intRecord_no As Integer

    ''' <summary>
    ''' Separate from Plan_time, Tot_time and total_time; none of these four Doubles is computed
    ''' from another.
    ''' </summary>
    Public Property planned_total_time_seconds As Double
        Get
            Return dblPlanned_total_time_seconds
        End Get
        Set(value As Double)
            dblPlanned_total_time_seconds = value
        End Set
    End Property
    Private dblPlanned_total_time_seconds As Double

    ''' <summary>
    ''' is_selected reads False on a new instance through the initializer on its field.
    ''' </summary>
    Public Property is_selected As Boolean
        Get
            Return bolIs_selected
        End Get
        Set(value As Boolean)
            bolIs_selected = value
        End Set
    End Property
    ''' <summary>
    ''' The explicit False initializer matches the Boolean default, so removing it would not change
    ''' behaviour.
    ''' </summary>
    Private bolIs_selected As Boolean = False

    ''' <summary>
    ''' Independent of Tot_time despite the close name; assigning one never updates the other.
    ''' </summary>
    Public Property total_time As Double
        Get
            Return dblTotal_time
        End Get
        Set(value As Double)
            dblTotal_time = value
        End Set
    End Property
    Private dblTotal_time As Double

    ''' <summary>
    ''' t_percent, a_percent and k_percent are stored independently, with no scale, range or product
    ''' relation enforced between them.
    ''' </summary>
    Public Property t_percent As Double
        Get
            Return dblT_percent
        End Get
        Set(value As Double)
            dblT_percent = value
        End Set
    End Property
    Private dblT_percent As Double

    ''' <summary>
    ''' Reads 0 until set, and is not recomputed when t_percent or k_percent change.
    ''' </summary>
    Public Property a_percent As Double
        Get
            Return dblA_percent
        End Get
        Set(value As Double)
            dblA_percent = value
        End Set
    End Property
    Private dblA_percent As Double

    ''' <summary>
    ''' Accepts any Double, including values above 100 or below 0.
    ''' </summary>
    Public Property k_percent As Double
        Get
            Return dblK_percent
        End Get
        Set(value As Double)
            dblK_percent = value
        End Set
    End Property
    Private dblK_percent As Double

    ''' <summary>
    ''' Typed Long, so it holds whole numbers only; a Double such as Stop_time converted in with
    ''' CLng rounds half to even, 2.5 becoming 2 and 3.5 becoming 4.
    ''' </summary>
    Public Property stop_time_during_prod_time As Long
        Get
            Return dblStop_time_during_prod_time
        End Get
        Set(value As Long)
            dblStop_time_during_prod_time = value
        End Set
    End Property
    ''' <summary>
    ''' The field is a Long, like its property, whatever its prefix suggests.
    ''' </summary>
    Private dblStop_time_during_prod_time As Long
    ''' <summary>
    ''' Part_no and Revision are separate strings; no combined key is formed from them here.
    ''' </summary>
    Public Property Part_no As String
        Get
            Return strPart_no
        End Get
        Set(value As String)
            strPart_no = value
        End Set
    End Property
    Private strPart_no As String

    Public Property Revision As String
        Get
            Return strRevision
        End Get
        Set(value As String)
            strRevision = value
        End Set
    End Property
    Private strRevision As String

    ''' <summary>
    ''' Stored as given, with no length limit or trimming.
    ''' </summary>
    Public Property Part_description As String
        Get
            Return strPart_description
        End Get
        Set(value As String)
            strPart_description = value
        End Set
    End Property
    Private strPart_description As String

    ''' <summary>
    ''' Work_order and Work_order_no keep separate fields, so a value written to one is not visible
    ''' through the other.
    ''' </summary>
    Public Property Work_order As String
        Get
            Return strWorkorder
        End Get
        Set(value As String)
            strWorkorder = value
        End Set
    End Property
    Private strWorkorder As String

    ''' <summary>
    ''' A DateTime value type, so it can never be Nothing; an unset instance reports
    ''' DateTime.MinValue and assigning Nothing stores that same value.
    ''' </summary>
    Public Property Starttime As DateTime
        Get
            Return dteStarttime
        End Get
        Set(value As DateTime)
            dteStarttime = value
        End Set
    End Property
    Private dteStarttime As DateTime

    ''' <summary>
    ''' Nothing checks that Endtime is at or after Starttime, and the DateTime Kind is kept exactly
    ''' as assigned.
    ''' </summary>
    Public Property Endtime As DateTime
        Get
            Return dteEndtime
        End Get
        Set(value As DateTime)
            dteEndtime = value
        End Set
    End Property
    Private dteEndtime As DateTime


    ''' <summary>
    ''' Independent of Planned_quantity and Rest_quantity; Rest_quantity is not computed as plan
    ''' minus produced.
    ''' </summary>
    Public Property Plan_qty As Double
        Get
            Return dblPlan_qty
        End Get
        Set(value As Double)
            dblPlan_qty = value
        End Set
    End Property
    Private dblPlan_qty As Double

    ''' <summary>
    ''' Good_qty_order is not derived from Prod_qty minus Scrap_qty; callers must keep such sums
    ''' consistent themselves.
    ''' </summary>
    Public Property Good_qty_order As Double
        Get
            Return dblGood_qty_order
        End Get
        Set(value As Double)
            dblGood_qty_order = value
        End Set
    End Property
    Private dblGood_qty_order As Double

    Public Property Prod_qty As Double
        Get
            Return dblProd_qty
        End Get
        Set(value As Double)
            dblProd_qty = value
        End Set
    End Property
    Private dblProd_qty As Double

    ''' <summary>
    ''' Kept apart from Prod_qty, so a manual count never adds itself into the other total.
    ''' </summary>
    Public Property Prod_manual_qty As Double
        Get
            Return dblProd_manual_qty
        End Get
        Set(value As Double)
            dblProd_manual_qty = value
        End Set
    End Property
    Private dblProd_manual_qty As Double

    ''' <summary>
    ''' Scrap_qty is independent of Full_scrap_qty and Erp_scrap_qty.
    ''' </summary>
    Public Property Scrap_qty As Double
        Get
            Return dblScrap_qty
        End Get
        Set(value As Double)
            dblScrap_qty = value
        End Set
    End Property
    Private dblScrap_qty As Double

    ''' <summary>
    ''' Not recalculated: if a caller stores 5 scrap of 200 as 2.5, the value stays 2.5 after
    ''' Scrap_qty or Prod_qty change.
    ''' </summary>
    Public Property Scrap_procent As Double
        Get
            Return dblScrap_procent
        End Get
        Set(value As Double)
            dblScrap_procent = value
        End Set
    End Property
    Private dblScrap_procent As Double

    ''' <summary>
    ''' Plan_time, Tot_time, Stop_time and Run_time are four free Doubles; Run_time is not Tot_time
    ''' minus Stop_time here.
    ''' </summary>
    Public Property Plan_time As Double
        Get
            Return dblPlan_time
        End Get
        Set(value As Double)
            dblPlan_time = value
        End Set
    End Property
    Private dblPlan_time As Double

    Public Property Tot_time As Double
        Get
            Return dblTot_time
        End Get
        Set(value As Double)
            dblTot_time = value
        End Set
    End Property
    Private dblTot_time As Double

    ''' <summary>
    ''' A Double, unlike stop_time_during_prod_time, so fractions are kept.
    ''' </summary>
    Public Property Stop_time As Double
        Get
            Return dblStop_time
        End Get
        Set(value As Double)
            dblStop_time = value
        End Set
    End Property
    Private dblStop_time As Double

    Public Property Run_time As Double
        Get
            Return dblRun_time
        End Get
        Set(value As Double)
            dblRun_time = value
        End Set
    End Property
    Private dblRun_time As Double

    ''' <summary>
    ''' Machine_eff and TAK_machine_eff are distinct fields and neither is computed from the other.
    ''' </summary>
    Public Property Machine_eff As Double
        Get
            Return dblMachine_eff
        End Get
        Set(value As Double)
            dblMachine_eff = value
        End Set
    End Property
    Private dblMachine_eff As Double

    ''' <summary>
    ''' Plan_cycle_time and Cycle_time are stored separately; no ratio between them is kept.
    ''' </summary>
    Public Property Plan_cycle_time As Double
        Get
            Return dblPlan_cycle_time
        End Get
        Set(value As Double)
            dblPlan_cycle_time = value
        End Set
    End Property
    Private dblPlan_cycle_time As Double

    Public Property Cycle_time As Double
        Get
            Return dblCycle_time
        End Get
        Set(value As Double)
            dblCycle_time = value
        End Set
    End Property
    Private dblCycle_time As Double

    ''' <summary>
    ''' Reads 0 until assigned, like every Double in this class.
    ''' </summary>
    Public Property Cavity_reduction As Double
        Get
            Return dblCavity_reduction
        End Get
        Set(value As Double)
            dblCavity_reduction = value
        End Set
    End Property
    Private dblCavity_reduction As Double

    Public Property Card_no As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property
    Private strCard_no As String

    ''' <summary>
    ''' A 64-bit Long, unlike the Integer fields record_no and Op_number.
    ''' </summary>
    Public Property P_order As Long
        Get
            Return lngP_order
        End Get
        Set(value As Long)
            lngP_order = value
        End Set
    End Property
    Private lngP_order As Long

    ''' <summary>
    ''' The Obsolete attribute makes every use of Insats raise a build warning that points to
    ''' InsatsDecimal, while the property still reads and writes its own Integer field.
    ''' </summary>
    <Obsolete("Insats is deprecated. Use InsatsDecimal instead.")>
    Public Property Insats As Integer
        Get
            Return intInsats
        End Get
        Set(value As Integer)
            intInsats = value
        End Set
    End Property
    Private intInsats As Integer

    ''' <summary>
    ''' Backed by the singular-named intConcurrent_order; no check keeps it at or above zero.
    ''' </summary>
    Public Property Concurrent_orders As Integer
        Get
            Return intConcurrent_order
        End Get
        Set(value As Integer)
            intConcurrent_order = value
        End Set
    End Property
    Private intConcurrent_order As Integer


    ''' <summary>
    ''' Op_number is independent of last_op; nothing marks the highest number as last.
    ''' </summary>
    Public Property Op_number As Integer
        Get
            Return intOp_number
        End Get
        Set(value As Integer)
            intOp_number = value
        End Set
    End Property
    Private intOp_number As Integer

    ''' <summary>
    ''' TAK_machine_eff, TAK_quality, TAK_speed and TAK are four separate fields; TAK is not formed
    ''' from the other three.
    ''' </summary>
    Public Property TAK_machine_eff As Double
        Get
            Return dblTAK_machine_eff
        End Get
        Set(value As Double)
            dblTAK_machine_eff = value
        End Set
    End Property
    Private dblTAK_machine_eff As Double

    Public Property TAK_quality As Double
        Get
            Return dblTAK_quality
        End Get
        Set(value As Double)
            dblTAK_quality = value
        End Set
    End Property
    Private dblTAK_quality As Double

    Public Property TAK_speed As Double
        Get
            Return dblTAK_speed
        End Get
        Set(value As Double)
            dblTAK_speed = value
        End Set
    End Property
    Private dblTAK_speed As Double

    ''' <summary>
    ''' Plan_setup_time and Setup_time are stored apart, so setup overrun must be computed outside
    ''' this class.
    ''' </summary>
    Public Property Plan_setup_time As Double
        Get
            Return dblPlan_setup_time
        End Get
        Set(value As Double)
            dblPlan_setup_time = value
        End Set
    End Property
    Private dblPlan_setup_time As Double

    Public Property Setup_time As Double
        Get
            Return dblSetup_time
        End Get
        Set(value As Double)
            dblSetup_time = value
        End Set
    End Property
    Private dblSetup_time As Double
    ''' <summary>
    ''' Held as a string with no format check.
    ''' </summary>
    Public Property Machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property
    Private strMachine_id As String

    ''' <summary>
    ''' Time is a String, not a DateTime or Double, so any text is accepted and numeric use needs
    ''' parsing.
    ''' </summary>
    Public Property Time As String
        Get
            Return strTime
        End Get
        Set(value As String)
            strTime = value
        End Set
    End Property
    Private strTime As String

    ''' <summary>
    ''' Colors is one String, so any list it carries must be split by the reader.
    ''' </summary>
    Public Property Colors As String
        Get
            Return strColors
        End Get
        Set(value As String)
            strColors = value
        End Set
    End Property
    Private strColors As String

    ''' <summary>
    ''' Planned_quantity is kept separately from Plan_qty, and both start at 0.
    ''' </summary>
    Public Property Planned_quantity As Double
        Get
            Return dblPlanned_quantity
        End Get
        Set(value As Double)
            dblPlanned_quantity = value
        End Set
    End Property
    Private dblPlanned_quantity As Double

    ''' <summary>
    ''' Rest_quantity and Rest_time are stored, not computed, so they go stale when other quantities
    ''' change.
    ''' </summary>
    Public Property Rest_quantity As Double
        Get
            Return dblRest_quantity
        End Get
        Set(value As Double)
            dblRest_quantity = value
        End Set
    End Property
    Private dblRest_quantity As Double

    Public Property Rest_time As Double
        Get
            Return dblRest_time
        End Get
        Set(value As Double)
            dblRest_time = value
        End Set
    End Property
    Private dblRest_time As Double

    Public Property Work_order_no As String
        Get
            Return strWork_order_no
        End Get
        Set(value As String)
            strWork_order_no = value
        End Set
    End Property
    Private strWork_order_no As String

    Public Property Status As String
        Get
            Return strStatus
        End Get
        Set(value As String)
            strStatus = value
        End Set
    End Property
    Private strStatus As String

    ''' <summary>
    ''' Pack_qty reads 0 until set, which matters to any caller that divides by it.
    ''' </summary>
    Public Property Pack_qty As Double
        Get
            Return dblPack_qty
        End Get
        Set(value As Double)
            dblPack_qty = value
        End Set
    End Property
    Private dblPack_qty As Double

    ''' <summary>
    ''' Watch_intervall and Quality_intervall are plain Doubles; 0 is the unset state and nothing
    ''' rejects it.
    ''' </summary>
    Public Property Watch_intervall As Double
        Get
            Return dblWatch_intervall
        End Get
        Set(value As Double)
            dblWatch_intervall = value
        End Set
    End Property
    Private dblWatch_intervall As Double

    Public Property Quality_intervall As Double
        Get
            Return dblQuality_intervall
        End Get
        Set(value As Double)
            dblQuality_intervall = value
        End Set
    End Property
    Private dblQuality_intervall As Double

    ''' <summary>
    ''' Full_scrap_qty has no tie to Scrap_qty.
    ''' </summary>
    Public Property Full_scrap_qty As Double
        Get
            Return dblFull_scrap_qty
        End Get
        Set(value As Double)
            dblFull_scrap_qty = value
        End Set
    End Property
    Private dblFull_scrap_qty As Double

    ''' <summary>
    ''' Tool_id and Mother_tool_id are independent strings, and nothing requires them to differ.
    ''' </summary>
    Public Property Tool_id As String
        Get
            Return strTool_id
        End Get
        Set(value As String)
            strTool_id = value
        End Set
    End Property
    Private strTool_id As String

    ''' <summary>
    ''' Divide_cycle_factor, Time_share and Capacity_factor all read 0 until set, so a product using
    ''' any of them comes out 0.
    ''' </summary>
    Public Property Divide_cycle_factor As Double
        Get
            Return dblDivide_cycle_factor
        End Get
        Set(value As Double)
            dblDivide_cycle_factor = value
        End Set
    End Property
    Private dblDivide_cycle_factor As Double

    Public Property Time_share As Double
        Get
            Return dblTime_share
        End Get
        Set(value As Double)
            dblTime_share = value
        End Set
    End Property
    Private dblTime_share As Double

    Public Property Capacity_factor As Double
        Get
            Return dblCapacity_factor
        End Get
        Set(value As Double)
            dblCapacity_factor = value
        End Set
    End Property
    Private dblCapacity_factor As Double

    ''' <summary>
    ''' Plan_unit_time is separate from Unit_time, and neither is derived from cycle values.
    ''' </summary>
    Public Property Plan_unit_time As Double
        Get
            Return dblPlan_unit_time
        End Get
        Set(value As Double)
            dblPlan_unit_time = value
        End Set
    End Property
    Private dblPlan_unit_time As Double

    ''' <summary>
    ''' Op_name and Op_description are separate fields; setting one leaves the other as Nothing or
    ''' its earlier value.
    ''' </summary>
    Public Property Op_name As String
        Get
            Return strOp_name
        End Get
        Set(value As String)
            strOp_name = value
        End Set
    End Property
    Private strOp_name As String

    Public Property Mother_tool_id As String
        Get
            Return strMother_tool_id
        End Get
        Set(value As String)
            strMother_tool_id = value
        End Set
    End Property
    Private strMother_tool_id As String

    ''' <summary>
    ''' Setup_note and Setup_type are free text with no list of allowed values.
    ''' </summary>
    Public Property Setup_note As String
        Get
            Return strSetup_note
        End Get
        Set(value As String)
            strSetup_note = value
        End Set
    End Property
    Private strSetup_note As String

    Public Property Setup_type As String
        Get
            Return strSetup_type
        End Get
        Set(value As String)
            strSetup_type = value
        End Set
    End Property
    Private strSetup_type As String

    ''' <summary>
    ''' First_piece_time can't be Nothing, so an unset value can only be recognised by comparing
    ''' with DateTime.MinValue.
    ''' </summary>
    Public Property First_piece_time As DateTime
        Get
            Return dteFirst_piece_time
        End Get
        Set(value As DateTime)
            dteFirst_piece_time = value
        End Set
    End Property
    Private dteFirst_piece_time As DateTime

    ''' <summary>
    ''' Emp_start_wo, Emp_end_wo and Emp_first_piece_wo are independent strings, and an empty one
    ''' stays Nothing.
    ''' </summary>
    Public Property Emp_start_wo As String
        Get
            Return strEmp_start_wo
        End Get
        Set(value As String)
            strEmp_start_wo = value
        End Set
    End Property
    Private strEmp_start_wo As String

    Public Property Emp_end_wo As String
        Get
            Return strEmp_end_wo
        End Get
        Set(value As String)
            strEmp_end_wo = value
        End Set
    End Property
    Private strEmp_end_wo As String

    Public Property Emp_first_piece_wo As String
        Get
            Return strEmp_first_piece_wo
        End Get
        Set(value As String)
            strEmp_first_piece_wo = value
        End Set
    End Property
    Private strEmp_first_piece_wo As String

    ''' <summary>
    ''' Cycle_recalc_factor and Cycles are stored apart; Cycles is not scaled by the factor here.
    ''' </summary>
    Public Property Cycle_recalc_factor As Double
        Get
            Return dblCycle_recalc_factor
        End Get
        Set(value As Double)
            dblCycle_recalc_factor = value
        End Set
    End Property
    Private dblCycle_recalc_factor As Double

    Public Property Cycles As Double
        Get
            Return dblCycles
        End Get
        Set(value As Double)
            dblCycles = value
        End Set
    End Property
    Private dblCycles As Double

    Public Property TAK As Double
        Get
            Return dblTAK
        End Get
        Set(value As Double)
            dblTAK = value
        End Set
    End Property
    Private dblTAK As Double

    ''' <summary>
    ''' Erp_prod_qty and Erp_scrap_qty are kept next to the local quantities and are never
    ''' reconciled with them.
    ''' </summary>
    Public Property Erp_prod_qty As Double
        Get
            Return dblErp_prod_qty
        End Get
        Set(value As Double)
            dblErp_prod_qty = value
        End Set
    End Property
    Private dblErp_prod_qty As Double

    Public Property Erp_scrap_qty As Double
        Get
            Return dblErp_scrap_qty
        End Get
        Set(value As Double)
            dblErp_scrap_qty = value
        End Set
    End Property
    Private dblErp_scrap_qty As Double

    ''' <summary>
    ''' Unit_time is stored as given and not computed from Cycle_time.
    ''' </summary>
    Public Property Unit_time As Double
        Get
            Return dblUnit_time
        End Get
        Set(value As Double)
            dblUnit_time = value
        End Set
    End Property
    Private dblUnit_time As Double

    ''' <summary>
    ''' Time_shared_time is not computed from Time_share.
    ''' </summary>
    Public Property Time_shared_time As Double
        Get
            Return dblTime_shared_time
        End Get
        Set(value As Double)
            dblTime_shared_time = value
        End Set
    End Property
    Private dblTime_shared_time As Double

    ''' <summary>
    ''' planned_start_time and planned_end_time are apart from Starttime and Endtime, and both
    ''' default to DateTime.MinValue.
    ''' </summary>
    Public Property planned_start_time As DateTime
        Get
            Return dtePlanned_start_time
        End Get
        Set(value As DateTime)
            dtePlanned_start_time = value
        End Set
    End Property
    Private dtePlanned_start_time As DateTime

    Public Property planned_end_time As DateTime
        Get
            Return dtePlanned_end_time
        End Get
        Set(value As DateTime)
            dtePlanned_end_time = value
        End Set
    End Property
    Private dtePlanned_end_time As DateTime

    ''' <summary>
    ''' man_factor_run and man_factor_setup are two independent Doubles that read 0 until assigned.
    ''' </summary>
    Public Property man_factor_run As Double
        Get
            Return dblMan_factor_run
        End Get
        Set(value As Double)
            dblMan_factor_run = value
        End Set
    End Property
    Private dblMan_factor_run As Double

    Public Property man_factor_setup As Double
        Get
            Return dblMan_factor_setup
        End Get
        Set(value As Double)
            dblMan_factor_setup = value
        End Set
    End Property
    Private dblMan_factor_setup As Double

    ''' <summary>
    ''' part_type_id is held as a String, so comparisons are ordinal or culture string comparisons,
    ''' not numeric ones.
    ''' </summary>
    Public Property part_type_id As String
        Get
            Return strPart_type_id
        End Get
        Set(value As String)
            strPart_type_id = value
        End Set
    End Property
    Private strPart_type_id As String

    ''' <summary>
    ''' Part_info1 to Part_info10 use explicit private fields but act for callers exactly like the
    ''' auto-implemented Part_info11 onward.
    ''' </summary>
    Public Property Part_info1 As String
        Get
            Return strPart_info1
        End Get
        Set(value As String)
            strPart_info1 = value
        End Set
    End Property
    Private strPart_info1 As String

    Public Property Part_info2 As String
        Get
            Return strPart_info2
        End Get
        Set(value As String)
            strPart_info2 = value
        End Set
    End Property
    Private strPart_info2 As String

    Public Property Part_info3 As String
        Get
            Return strPart_info3
        End Get
        Set(value As String)
            strPart_info3 = value
        End Set
    End Property
    Private strPart_info3 As String

    Public Property Part_info4 As String
        Get
            Return strPart_info4
        End Get
        Set(value As String)
            strPart_info4 = value
        End Set
    End Property
    Private strPart_info4 As String

    Public Property Part_info5 As String
        Get
            Return strPart_info5
        End Get
        Set(value As String)
            strPart_info5 = value
        End Set
    End Property
    Private strPart_info5 As String

    Public Property Part_info6 As String
        Get
            Return strPart_info6
        End Get
        Set(value As String)
            strPart_info6 = value
        End Set
    End Property
    Private strPart_info6 As String

    Public Property Part_info7 As String
        Get
            Return strPart_info7
        End Get
        Set(value As String)
            strPart_info7 = value
        End Set
    End Property
    Private strPart_info7 As String

    Public Property Part_info8 As String
        Get
            Return strPart_info8
        End Get
        Set(value As String)
            strPart_info8 = value
        End Set
    End Property
    Private strPart_info8 As String

    Public Property Part_info9 As String
        Get
            Return strPart_info9
        End Get
        Set(value As String)
            strPart_info9 = value
        End Set
    End Property
    Private strPart_info9 As String

    ''' <summary>
    ''' Part_info10 is the last explicit one; Part_info11 follows at the top of the class, not after
    ''' this.
    ''' </summary>
    Public Property Part_info10 As String
        Get
            Return strPart_info10
        End Get
        Set(value As String)
            strPart_info10 = value
        End Set
    End Property
    Private strPart_info10 As String

    ''' <summary>
    ''' last_op has no initializer, unlike is_selected, but still reads False by Boolean default.
    ''' </summary>
    Public Property last_op As Boolean
        Get
            Return bolLast_op
        End Get
        Set(value As Boolean)
            bolLast_op = value
        End Set
    End Property
    Private bolLast_op As Boolean


End Class
