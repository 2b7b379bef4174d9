' Carries out an order change: when the order-change flag is raised in auto mode with the
' interface connected, the running work orders are stopped and the first planned order whose
' inserts are found is started, unless that check is turned off. The planned-order list on the
' machine is then refreshed. ReloadSettings maps settings to parameter keys for the control flags
' and for eighteen OrderPlanningData slots. DoWork drives the change with SQL on the planning and
' tool tables, JSON stop, start and log calls, and writes through the shared process parameter
' dictionary. LoadOrderPlan fills and reorders the slots, which WriteOrderPlan and
' StartOrderInFensavo then read.
Imports System.Threading
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports dratenex.modShared
Imports NCalc

Public Class OrderPlanningModule
    Inherits CommunicationModule
    ''' <summary>
    ''' One slot of the planned order list. A slot holds two orders that each have up to two
    ''' cavities. Each *_link is the key of the process parameter the value is written to, and -1
    ''' means not configured.
    ''' </summary>
    Private Class OrderPlanningData
        ''' <summary>
        ''' Filled from bundle_no. StartOrder sends it as bundle_no, and SetBundleStatus, LockBundle
        ''' and GetGoodQtyFromBundle use it as the bundle key, so after a slot move it travels with
        ''' the order rather than the slot. Clear sets it to 0, so WriteOrderPlan asks
        ''' GetGoodQtyFromBundle for bundle 0 when it writes a cleared slot.
        ''' </summary>
        Public Order_run_id As Integer
        ''' <summary>
        ''' StartOrder sends this as work_order_no for orderIndex 1. Order_number2 is sent only when
        ''' StartOrderInFensavo starts two separate orders. It stays empty after Clear when Load
        ''' reads a layout other than 2 or 4 cavities.
        ''' </summary>
        Public Order_number1 As String
        Public Order_number2 As String
        ''' <summary>
        ''' Sent as part_no by StartOrder and written to the Part_no links by WriteOrderPlan.
        ''' Part_no2 is written there only with exactly 4 cavities.
        ''' </summary>
        Public Part_no1 As String
        Public Part_no2 As String
        ''' <summary>
        ''' StartOrder sends these as part_description. A slot that receives no rows in a later
        ''' LoadOrderPlan keeps the descriptions from its previous load.
        ''' </summary>
        Public Part_description1 As String
        Public Part_description2 As String
        ''' <summary>
        ''' Read only from the slot's first row. WriteOrderPlan writes Prod_qty times the cavity
        ''' count, less the good quantity already made. StartOrder sends it as work_order_qty and
        ''' doubles it when Planning_is_divided_by_inserts is set.
        ''' </summary>
        Public Prod_qty As Integer
        ''' <summary>
        ''' The slot's four tool_id values. StartOrder sends Order1_cavity1 as tool_id for order 1
        ''' and Order2_cavity1 for order 2, and only when the value is not empty. The other two are
        ''' only written to parameters.
        ''' </summary>
        Public Order1_cavity1 As String
        Public Order1_cavity2 As String
        Public Order2_cavity1 As String
        Public Order2_cavity2 As String
        ''' <summary>
        ''' RFIDs from tool_id_rfid. OrderHasCavities puts all four into its IN list and compares
        ''' the distinct count found on the machine with Number_of_cavities, so these values decide
        ''' which slot the tool check picks.
        ''' </summary>
        Public Order1_cavity1_rfid As String
        Public Order1_cavity2_rfid As String
        Public Order2_cavity1_rfid As String
        Public Order2_cavity2_rfid As String
        ''' <summary>
        ''' Part weights are only written to parameters by WriteOrderPlan. Part_no2_weight is
        ''' written only with exactly 4 cavities.
        ''' </summary>
        Public Part_no1_weight As Double
        Public Part_no2_weight As Double
        ''' <summary>
        ''' Holds a yyyy-MM-dd string, or Nothing after Clear. Slot 0's value is the reference date
        ''' in LoadOrderPlan's tool check, and IsNewDeliveryDateOk compares each other slot's value
        ''' with it.
        ''' </summary>
        Public Delivery_date As String
        ''' <summary>
        ''' StartOrderInFensavo compares the two card numbers. Equal numbers start one work order
        ''' with all cavities, and different ones start order 1 and order 2 separately.
        ''' </summary>
        Public Order1_card_no As String
        Public Order2_card_no As String
        ''' <summary>
        ''' Sent as op_number by StartOrder for the matching order.
        ''' </summary>
        Public Order1_op_no As Integer
        Public Order2_op_no As Integer
        ''' <summary>
        ''' LoadOrderPlan sets this to the signalling machine just before Load, and StartOrder sends
        ''' it as machine_id. Load(OrderPlanningData) does not copy it, so a moved order uses the
        ''' value already held by slot 0, which LoadOrderPlan set to the same machine.
        ''' </summary>
        Public Order_machine_id As String

        ''' <summary>
        ''' A DBNull in the view becomes 0 here. StartOrder sends the order-1 or order-2 value as
        ''' plan_cycle_time.
        ''' </summary>
        Public Order1_plan_cycle_time As Double
        Public Order2_plan_cycle_time As Double
        ''' <summary>
        ''' Handled like the cycle times: DBNull becomes 0. StartOrder sends these as
        ''' planned_setup_time.
        ''' </summary>
        Public Order1_planned_setup_time As Double
        Public Order2_planned_setup_time As Double
        ''' <summary>
        ''' These start at MaxValue and MinValue so that the Min and Max in the merged getters
        ''' ignore a side that was never loaded. Clear sets both sides to 0, however, and after that
        ''' the getters return 0.
        ''' </summary>
        Private Quantity_per_package_1 As Double = Double.MaxValue
        Private Quantity_per_package_2 As Double = Double.MaxValue
        Private Setup_scrap_1 As Double = Double.MinValue
        Private Setup_scrap_2 As Double = Double.MinValue
        ''' <summary>
        ''' Keys into dictProcess_parameters. ReloadSettings assigns each of these links on every
        ''' reload, either to the configured key or to -1. WriteValue returns False without writing
        ''' for -1 or for a key that is not in the dictionary.
        ''' </summary>
        Public Order_run_id_link As Integer
        Public Order_number1_link As Integer
        Public Order_number2_link As Integer
        Public Part_no1_link As Integer
        Public Part_no2_link As Integer
        Public Prod_qty_link As Integer
        Public Order1_cavity1_link As Integer
        Public Order1_cavity2_link As Integer
        Public Order2_cavity1_link As Integer
        Public Order2_cavity2_link As Integer
        Public Order1_cavity1_rfid_link As Integer
        Public Order1_cavity2_rfid_link As Integer
        Public Order2_cavity1_rfid_link As Integer
        Public Order2_cavity2_rfid_link As Integer
        Public Part_no1_weight_link As Integer
        Public Part_no2_weight_link As Integer
        Public Delivery_date_link As Integer
        ''' <summary>
        ''' Starts at -1, so WriteOrderPlan skips these optional writes for a slot whose settings
        ''' never supplied a key.
        ''' </summary>
        Public Quantity_per_package_link As Integer = -1
        Public Setup_scrap_link As Integer = -1

        ''' <summary>
        ''' Order 1 and order 2 read the same column from different rows of the planning view.
        ''' </summary>
        Private Order_run_id_column_name As String = "bundle_no"
        Private Order_number1_column_name As String = "work_order_no"
        Private Order_number2_column_name As String = "work_order_no"
        Private Part_no1_column_name As String = "part_no"
        Private Part_no2_column_name As String = "part_no"
        Private Part_description1_column_name As String = "part_description"
        Private Part_description2_column_name As String = "part_description"
        Private Prod_qty_column_name As String = "planned_qty"
        Private Order1_cavity1_column_name As String = "tool_id"
        Private Order1_cavity2_column_name As String = "tool_id"
        Private Order2_cavity1_column_name As String = "tool_id"
        Private Order2_cavity2_column_name As String = "tool_id"
        Private Order1_cavity1_rfid_column_name As String = "tool_id_rfid"
        Private Order1_cavity2_rfid_column_name As String = "tool_id_rfid"
        Private Order2_cavity1_rfid_column_name As String = "tool_id_rfid"
        Private Order2_cavity2_rfid_column_name As String = "tool_id_rfid"
        Private Part_no1_weight_column_name As String = "part_weight"
        Private Part_no2_weight_column_name As String = "part_weight"
        Private Delivery_date_column_name As String = "delivery_date"
        Private Order1_card_no_column_name As String = "card_no"
        Private Order2_card_no_column_name As String = "card_no"
        Private Order1_op_no_column_name As String = "op_no"
        Private Order2_op_no_column_name As String = "op_no"
        Private Order1_plan_cycle_time_column_name As String = "plan_cycle_time"
        Private Order2_plan_cycle_time_column_name As String = "plan_cycle_time"
        Private Order1_planned_setup_time_column_name As String = "planned_setup_time"
        Private Order2_planned_setup_time_column_name As String = "planned_setup_time"
        ''' <summary>
        ''' Read into separate order-1 and order-2 fields. The merged Quantity_per_package and
        ''' Setup_scrap properties combine them, and both reads are guarded against DBNull.
        ''' </summary>
        Private Quantity_per_package_column_name As String = "quantity_per_package"
        Private Setup_scrap_column_name As String = "setup_scrap"

        ''' <summary>
        ''' Offsets are relative to startPos in the four-cavity layout. Rows 0 and 1 are order 1,
        ''' cavities 1 and 2. Rows 2 and 3 are order 2. With startPos 8, Order_number2 comes from
        ''' row 10 and Order2_cavity2 from row 11.
        ''' </summary>
        Private Order_run_id_row_offset As Integer = 0
        Private Order_number1_row_offset As Integer = 0
        Private Order_number2_row_offset As Integer = 2
        Private Part_no1_row_offset As Integer = 0
        Private Part_no2_row_offset As Integer = 2
        Private Part_description1_row_offset As Integer = 0
        Private Part_description2_row_offset As Integer = 2
        Private Prod_qty_row_offset As Integer = 0
        Private Order1_cavity1_row_offset As Integer = 0
        Private Order1_cavity2_row_offset As Integer = 1
        Private Order2_cavity1_row_offset As Integer = 2
        Private Order2_cavity2_row_offset As Integer = 3
        Private Order1_cavity1_rfid_row_offset As Integer = 0
        Private Order1_cavity2_rfid_row_offset As Integer = 1
        Private Order2_cavity1_rfid_row_offset As Integer = 2
        Private Order2_cavity2_rfid_row_offset As Integer = 3
        Private Part_no1_weight_row_offset As Integer = 0
        Private Part_no2_weight_row_offset As Integer = 2
        Private Delivery_date_row_offset As Integer = 0
        Private Order1_card_no_row_offset As Integer = 0
        Private Order2_card_no_row_offset As Integer = 2
        Private Order1_op_no_row_offset As Integer = 0
        Private Order2_op_no_row_offset As Integer = 2
        Private Order1_plan_cycle_time_row_offset As Integer = 0
        Private Order2_plan_cycle_time_row_offset As Integer = 2
        Private Order1_planned_setup_time_row_offset As Integer = 0
        Private Order2_planned_setup_time_row_offset As Integer = 2
        ''' <summary>
        ''' The _1 offsets feed the order-1 side and the _2 offsets feed the order-2 side in the
        ''' four-cavity layout. The two-cavity layout reads side 2 from startPos + 1 instead.
        ''' </summary>
        Private Quantity_per_package_row_offset_1 As Integer = 0
        Private Setup_scrap_row_offset_1 As Integer = 0
        Private Quantity_per_package_row_offset_2 As Integer = 2
        Private Setup_scrap_row_offset_2 As Integer = 2
        ''' <summary>
        ''' Initialized becomes False when any required link setting is missing, and such a slot is
        ''' never written or tool-checked. Loaded is True only after a Load has completed.
        ''' </summary>
        Public Initialized As Boolean
        Public Loaded As Boolean


        ''' <summary>
        ''' A 0 on one side means that side had no value (DBNull is loaded as 0), so the other side
        ''' is returned. Otherwise the smaller value wins. Examples: 12 and 8 give 8, 0 and 8 give
        ''' 8, and both 0 give 0.
        ''' </summary>
        Public Property Quantity_per_package As Double
            Get
                If Quantity_per_package_1 = 0 Then
                    Return Quantity_per_package_2
                ElseIf Quantity_per_package_2 = 0 Then
                    Return Quantity_per_package_1
                Else
                    ' On a fresh slot that was never cleared, both sides are Double.MaxValue and
                    ' this returns MaxValue. LoadOrderPlan clears every slot before loading, so
                    ' after a load the result is a loaded value or 0.
                    Return Math.Min(Quantity_per_package_1, Quantity_per_package_2)
                End If
            End Get
            Set(ByVal value As Double)
                ' Both sides get the same value, so the getter returns it unchanged. For example,
                ' 8 stored on both sides reads back as 8.
                Quantity_per_package_1 = value
                Quantity_per_package_2 = value
            End Set
        End Property


        ''' <summary>
        ''' The larger setup scrap of the two orders wins. Example: 3 and 5 give 5. A side that was
        ''' never loaded stays at MinValue and never wins.
        ''' </summary>
        Public Property Setup_scrap As Double
            Get
                ' After Clear both sides are 0, so a layout that fills only side 1 returns the
                ' larger of that value and 0. A loaded 3 gives 3.
                Return Math.Max(Setup_scrap_1, Setup_scrap_2)
            End Get
            Set(ByVal value As Double)
                Setup_scrap_1 = value
                Setup_scrap_2 = value
            End Set
        End Property

        Public Sub New()
            Initialized = True
            Loaded = False
        End Sub

        ''' <summary>
        ''' Fills this slot from dtTable starting at row startPos. The caller passes slot index *
        ''' Number_of_cavities. A missing row throws. So does a DBNull in a column that is not
        ''' wrapped in IsDBNull, because the conversion to String or Integer fails. Loaded then
        ''' stays False.
        ''' </summary>
        Public Sub Load(ByVal startPos As Integer, ByRef dtTable As DataTable, ByVal Number_of_cavities As Integer)
            ' Reset first, so an exception from a missing row or an unguarded DBNull below leaves
            ' the slot marked as not loaded. Fields read before the failure keep their new values.
            Loaded = False
            ' The row index is startPos plus the field's offset. In the four-cavity layout slot 2
            ' starts at row 8, so this reads bundle_no from row 8. The Object from the row is
            ' converted to Integer implicitly.
            Order_run_id = dtTable.Rows(startPos + Order_run_id_row_offset)(Order_run_id_column_name)
            Order_number1 = dtTable.Rows(startPos + Order_number1_row_offset)(Order_number1_column_name)
            Part_no1 = dtTable.Rows(startPos + Part_no1_row_offset)(Part_no1_column_name)
            Part_description1 = dtTable.Rows(startPos + Part_description1_row_offset)(Part_description1_column_name)
            ' Only the first row's planned_qty is used for the whole slot. The order-2 rows'
            ' quantity is never read.
            Prod_qty = dtTable.Rows(startPos + Prod_qty_row_offset)(Prod_qty_column_name)
            Part_no1_weight = dtTable.Rows(startPos + Part_no1_weight_row_offset)(Part_no1_weight_column_name)
            ' Stored as yyyy-MM-dd because IsNewDeliveryDateOk parses exactly that format.
            Delivery_date = CDate(dtTable.Rows(startPos + Delivery_date_row_offset)(Delivery_date_column_name)).ToString("yyyy-MM-dd")
            Order1_card_no = dtTable.Rows(startPos + Order1_card_no_row_offset)(Order1_card_no_column_name)
            Order1_op_no = dtTable.Rows(startPos + Order1_op_no_row_offset)(Order1_op_no_column_name)
            ' IIf evaluates both branches, so the column is read twice. A null becomes 0.
            Order1_plan_cycle_time = IIf(IsDBNull(dtTable.Rows(startPos + Order1_plan_cycle_time_row_offset)(Order1_plan_cycle_time_column_name)), 0, dtTable.Rows(startPos + Order1_plan_cycle_time_row_offset)(Order1_plan_cycle_time_column_name))
            Order1_planned_setup_time = IIf(IsDBNull(dtTable.Rows(startPos + Order1_planned_setup_time_row_offset)(Order1_planned_setup_time_column_name)), 0, dtTable.Rows(startPos + Order1_planned_setup_time_row_offset)(Order1_planned_setup_time_column_name))
            ' A DBNull becomes 0 here, which the Quantity_per_package getter treats as no value
            ' for this side.
            Quantity_per_package_1 = IIf(IsDBNull(dtTable.Rows(startPos + Quantity_per_package_row_offset_1)(Quantity_per_package_column_name)), 0, dtTable.Rows(startPos + Quantity_per_package_row_offset_1)(Quantity_per_package_column_name))
            Setup_scrap_1 = IIf(IsDBNull(dtTable.Rows(startPos + Setup_scrap_row_offset_1)(Setup_scrap_column_name)), 0, dtTable.Rows(startPos + Setup_scrap_row_offset_1)(Setup_scrap_column_name))

            ' With any count other than 4 or 2, only the order-1 fields are read. Cavity and
            ' order-2 fields keep the values Clear gave them in LoadOrderPlan.
            If Number_of_cavities = 4 Then
                ' Order-2 values come from the third of the four rows (offset 2). With startPos 4
                ' that is row 6.
                Order_number2 = dtTable.Rows(startPos + Order_number2_row_offset)(Order_number2_column_name)
                Part_no2 = dtTable.Rows(startPos + Part_no2_row_offset)(Part_no2_column_name)
                Part_description2 = dtTable.Rows(startPos + Part_description2_row_offset)(Part_description2_column_name)
                ' Each cavity takes tool_id from its own row. With startPos 4, rows 4, 5, 6 and 7
                ' give Order1_cavity1, Order1_cavity2, Order2_cavity1 and Order2_cavity2.
                Order1_cavity1 = dtTable.Rows(startPos + Order1_cavity1_row_offset)(Order1_cavity1_column_name)
                Order1_cavity2 = dtTable.Rows(startPos + Order1_cavity2_row_offset)(Order1_cavity2_column_name)
                Order2_cavity1 = dtTable.Rows(startPos + Order2_cavity1_row_offset)(Order2_cavity1_column_name)
                Order2_cavity2 = dtTable.Rows(startPos + Order2_cavity2_row_offset)(Order2_cavity2_column_name)
                Order1_cavity1_rfid = dtTable.Rows(startPos + Order1_cavity1_rfid_row_offset)(Order1_cavity1_rfid_column_name)
                Order1_cavity2_rfid = dtTable.Rows(startPos + Order1_cavity2_rfid_row_offset)(Order1_cavity2_rfid_column_name)
                Order2_cavity1_rfid = dtTable.Rows(startPos + Order2_cavity1_rfid_row_offset)(Order2_cavity1_rfid_column_name)
                Order2_cavity2_rfid = dtTable.Rows(startPos + Order2_cavity2_rfid_row_offset)(Order2_cavity2_rfid_column_name)
                Part_no2_weight = dtTable.Rows(startPos + Part_no2_weight_row_offset)(Part_no2_weight_column_name)
                Order2_card_no = dtTable.Rows(startPos + Order2_card_no_row_offset)(Order2_card_no_column_name)
                Order2_op_no = dtTable.Rows(startPos + Order2_op_no_row_offset)(Order2_op_no_column_name)
                Order2_plan_cycle_time = IIf(IsDBNull(dtTable.Rows(startPos + Order2_plan_cycle_time_row_offset)(Order2_plan_cycle_time_column_name)), 0, dtTable.Rows(startPos + Order2_plan_cycle_time_row_offset)(Order2_plan_cycle_time_column_name))
                Order2_planned_setup_time = IIf(IsDBNull(dtTable.Rows(startPos + Order2_planned_setup_time_row_offset)(Order2_planned_setup_time_column_name)), 0, dtTable.Rows(startPos + Order2_planned_setup_time_row_offset)(Order2_planned_setup_time_column_name))
                ' Side 2 comes from offset 2. With 12 on side 1 and 8 here, the merged getter
                ' later returns 8.
                Quantity_per_package_2 = IIf(IsDBNull(dtTable.Rows(startPos + Quantity_per_package_row_offset_2)(Quantity_per_package_column_name)), 0, dtTable.Rows(startPos + Quantity_per_package_row_offset_2)(Quantity_per_package_column_name))
                Setup_scrap_2 = IIf(IsDBNull(dtTable.Rows(startPos + Setup_scrap_row_offset_2)(Setup_scrap_column_name)), 0, dtTable.Rows(startPos + Setup_scrap_row_offset_2)(Setup_scrap_column_name))
            ElseIf Number_of_cavities = 2 Then
                ' In the two-cavity layout, row startPos is order 1 and row startPos + 1 is order
                ' 2, and the four-cavity row offsets are not used. Order1_cavity2 and its RFID
                ' copy the second row so that the Order1_cavity2 links, which WriteOrderPlan
                ' always writes, hold the second tool. Order2_cavity2 stays as Clear left it.
                Order_number2 = dtTable.Rows(startPos + 1)(Order_number2_column_name)
                Part_no2 = dtTable.Rows(startPos + 1)(Part_no2_column_name)
                Part_description2 = dtTable.Rows(startPos + 1)(Part_description2_column_name)
                Order1_cavity1 = dtTable.Rows(startPos + Order1_cavity1_row_offset)(Order1_cavity1_column_name)
                ' Order2_cavity1 comes from the second row, and the next line copies it into
                ' Order1_cavity2. With tools A and B this gives Order1_cavity1 A, Order1_cavity2 B
                ' and Order2_cavity1 B.
                Order2_cavity1 = dtTable.Rows(startPos + 1)(Order2_cavity1_column_name)
                Order1_cavity2 = Order2_cavity1
                Order1_cavity1_rfid = dtTable.Rows(startPos + Order1_cavity1_rfid_row_offset)(Order1_cavity1_rfid_column_name)
                Order2_cavity1_rfid = dtTable.Rows(startPos + 1)(Order2_cavity1_rfid_column_name)
                Order1_cavity2_rfid = Order2_cavity1_rfid
                Part_no2_weight = dtTable.Rows(startPos + 1)(Part_no2_weight_column_name)
                Order2_card_no = dtTable.Rows(startPos + 1)(Order2_card_no_column_name)
                Order2_op_no = dtTable.Rows(startPos + 1)(Order2_op_no_column_name)
                Order2_plan_cycle_time = IIf(IsDBNull(dtTable.Rows(startPos + 1)(Order2_plan_cycle_time_column_name)), 0, dtTable.Rows(startPos + 1)(Order2_plan_cycle_time_column_name))
                Order2_planned_setup_time = IIf(IsDBNull(dtTable.Rows(startPos + 1)(Order2_planned_setup_time_column_name)), 0, dtTable.Rows(startPos + 1)(Order2_planned_setup_time_column_name))
                ' Side 2 again comes from the second row, so the merged getters combine the two
                ' orders of the pair.
                Quantity_per_package_2 = IIf(IsDBNull(dtTable.Rows(startPos + 1)(Quantity_per_package_column_name)), 0, dtTable.Rows(startPos + 1)(Quantity_per_package_column_name))
                Setup_scrap_2 = IIf(IsDBNull(dtTable.Rows(startPos + 1)(Setup_scrap_column_name)), 0, dtTable.Rows(startPos + 1)(Setup_scrap_column_name))
            End If
            ' Reached only when no read above threw.
            Loaded = True
        End Sub

        ''' <summary>
        ''' Copies only order data. Links, Initialized and Order_machine_id stay with the slot. The
        ''' property setters store the merged Quantity_per_package and Setup_scrap on both sides.
        ''' When Nothing is passed, the slot is left cleared with Loaded False.
        ''' </summary>
        Public Sub Load(ByVal orderPlanning As OrderPlanningData)
            Clear()
            If Not orderPlanning Is Nothing Then
                Order_run_id = orderPlanning.Order_run_id
                Order_number1 = orderPlanning.Order_number1
                Order_number2 = orderPlanning.Order_number2
                Part_no1 = orderPlanning.Part_no1
                Part_no2 = orderPlanning.Part_no2
                Part_description1 = orderPlanning.Part_description1
                Part_description2 = orderPlanning.Part_description2
                Prod_qty = orderPlanning.Prod_qty
                Order1_cavity1 = orderPlanning.Order1_cavity1
                Order1_cavity2 = orderPlanning.Order1_cavity2
                Order2_cavity1 = orderPlanning.Order2_cavity1
                Order2_cavity2 = orderPlanning.Order2_cavity2
                Order1_cavity1_rfid = orderPlanning.Order1_cavity1_rfid
                Order1_cavity2_rfid = orderPlanning.Order1_cavity2_rfid
                Order2_cavity1_rfid = orderPlanning.Order2_cavity1_rfid
                Order2_cavity2_rfid = orderPlanning.Order2_cavity2_rfid
                Part_no1_weight = orderPlanning.Part_no1_weight
                Part_no2_weight = orderPlanning.Part_no2_weight
                Delivery_date = orderPlanning.Delivery_date
                Order1_card_no = orderPlanning.Order1_card_no
                Order2_card_no = orderPlanning.Order2_card_no
                Order1_op_no = orderPlanning.Order1_op_no
                Order2_op_no = orderPlanning.Order2_op_no
                Order1_plan_cycle_time = orderPlanning.Order1_plan_cycle_time
                Order2_plan_cycle_time = orderPlanning.Order2_plan_cycle_time
                Order1_planned_setup_time = orderPlanning.Order1_planned_setup_time
                Order2_planned_setup_time = orderPlanning.Order2_planned_setup_time
                ' The setter writes the source's merged value to both sides, so the separate
                ' per-order values are lost after a move. Sides 12 and 8 on the source become 8
                ' and 8 here.
                Quantity_per_package = orderPlanning.Quantity_per_package
                ' In the same way, setup scrap sides 3 and 5 on the source become 5 and 5 here.
                Setup_scrap = orderPlanning.Setup_scrap
                Loaded = True
            End If
        End Sub

        ''' <summary>
        ''' Part descriptions, card numbers, op numbers and Order_machine_id are not reset here.
        ''' </summary>
        Public Sub Clear()
            ' Loaded is set back to False below. A cleared slot is therefore logged as not loaded
            ' by LoadOrderPlan, and StartOrderInFensavo treats it as success without starting
            ' anything.
            Order_run_id = 0
            Order_number1 = ""
            Order_number2 = ""
            Part_no1 = ""
            Part_no2 = ""
            Prod_qty = 0
            Order1_cavity1 = ""
            Order1_cavity2 = ""
            Order2_cavity1 = ""
            Order2_cavity2 = ""
            Order1_cavity1_rfid = ""
            Order1_cavity2_rfid = ""
            Order2_cavity1_rfid = ""
            Order2_cavity2_rfid = ""
            Part_no1_weight = 0
            Part_no2_weight = 0
            ' Set to Nothing rather than an empty string. IsNewDeliveryDateOk cannot parse it and
            ' returns False for this slot.
            Delivery_date = Nothing
            Loaded = False
            Order1_plan_cycle_time = 0
            Order2_plan_cycle_time = 0
            Order1_planned_setup_time = 0
            Order2_planned_setup_time = 0
            Quantity_per_package = 0
            Setup_scrap = 0
        End Sub

        ''' <summary>
        ''' LoadOrderPlan uses this to log each loaded slot. return_string starts as Nothing, which
        ''' the &amp; operator treats as an empty string. The raw order sides are listed beside the
        ''' merged values, so a MaxValue or MinValue side shows that the side was never set.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim return_string As String
            return_string &= "Order_run_id: " & Order_run_id & vbCrLf
            return_string &= "Order_number1: " & Order_number1 & vbCrLf
            return_string &= "Order_number2: " & Order_number2 & vbCrLf
            return_string &= "Part_no1: " & Part_no1 & vbCrLf
            return_string &= "Part_no2: " & Part_no2 & vbCrLf
            return_string &= "Prod_qty: " & Prod_qty & vbCrLf
            return_string &= "Order1_cavity1: " & Order1_cavity1 & vbCrLf
            return_string &= "Order1_cavity2: " & Order1_cavity2 & vbCrLf
            return_string &= "Order2_cavity1: " & Order2_cavity1 & vbCrLf
            return_string &= "Order2_cavity2: " & Order2_cavity2 & vbCrLf
            return_string &= "Order1_cavity1_rfid: " & Order1_cavity1_rfid & vbCrLf
            return_string &= "Order1_cavity2_rfid: " & Order1_cavity2_rfid & vbCrLf
            return_string &= "Order2_cavity1_rfid: " & Order2_cavity1_rfid & vbCrLf
            return_string &= "Order2_cavity2_rfid: " & Order2_cavity2_rfid & vbCrLf
            return_string &= "Part_no1_weight: " & Part_no1_weight & vbCrLf
            return_string &= "Part_no2_weight: " & Part_no2_weight & vbCrLf
            return_string &= "Order1_plan_cycle_time: " & DoubleToString(Order1_plan_cycle_time) & vbCrLf
            return_string &= "Order2_plan_cycle_time: " & DoubleToString(Order2_plan_cycle_time) & vbCrLf
            return_string &= "Order1_planned_setup_time: " & DoubleToString(Order1_planned_setup_time) & vbCrLf
            return_string &= "Order2_planned_setup_time: " & DoubleToString(Order2_planned_setup_time) & vbCrLf
            return_string &= "Delivery_date: " & Delivery_date & vbCrLf
            return_string &= "Quantity_per_package: " & Quantity_per_package & vbCrLf
            return_string &= "Quantity_per_package_1: " & Quantity_per_package_1 & vbCrLf
            return_string &= "Quantity_per_package_2: " & Quantity_per_package_2 & vbCrLf
            return_string &= "Setup_scrap: " & Setup_scrap & vbCrLf
            return_string &= "Setup_scrap_1: " & Setup_scrap_1 & vbCrLf
            return_string &= "Setup_scrap_2: " & Setup_scrap_2 & vbCrLf
            return_string &= "Initialized: " & Initialized & vbCrLf
            return_string &= "Loaded: " & Loaded
            Return return_string
        End Function
    End Class
    ''' <summary>
    ''' The values of object_detail_planning.status. Planned orders are selected with status = 1.
    ''' </summary>
    Private Shared ORDER_STATUS_PLANNED = 0
    Private Shared ORDER_STATUS_IN_BUNDLE = 1
    Private Shared ORDER_STATUS_RUNNING = 2
    Private Shared ORDER_STATUS_FINISHED = 3
    Private Shared OPERATING_MODE_AUTO As Integer = 0
    Private Shared INTERFACE_STATE_CONNECTED As Integer = 1
    ''' <summary>
    ''' The caller passes in this dictionary, and the class reads and writes it by key throughout.
    ''' The flag, mode and interface keys come from the constructor and ReloadSettings, and the
    ''' per-slot links come from each OrderPlanningData. DoWork also writes the cached vtqItem.Value
    ''' of the flag entry directly.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Passed to ExecuteSqlQuery for every query in this class.
    ''' </summary>
    Private connection_string As String
    ''' <summary>
    ''' This module's own machine. It filters the planning view when booking is active and the tool
    ''' list in OrderHasCavities, and UpdateIntegrationLog sends it with each entry. The machine
    ''' that signals the change comes separately, from GetOrderMachine.
    ''' </summary>
    Private machine_id As String
    ''' <summary>
    ''' Holds the record_link key of the order-change flag parameter, not the flag value. The flag
    ''' value 1 starts an order change, 2 marks it completed and 4 means no order could be loaded.
    ''' </summary>
    Private _order_change_flag As Integer
    Private Order_change_flag_trigger_value As Integer = 1
    Private Order_change_flag_completed_value As Integer = 2
    Private Order_change_flag_no_order As Integer = 4
    Private queueProcess_parameter_changes As SingleQueue(Of ProcessParameter) = New SingleQueue(Of ProcessParameter)
    ''' <summary>
    ''' Setting names. ReloadSettings looks each one up lowercased in ModuleSettings.
    ''' </summary>
    Private Machine_order_change_module_setting As String = "Machine_order_change"
    Private Order_to_run_module_setting As String = "Order_to_run"
    Private Order_list_updating_module_setting As String = "Order_list_updating"
    Private Operationg_mode_module_setting As String = "Operating_mode"
    Private Interface_state_module_setting As String = "Interface_state"
    Private Number_of_cavities_setting As String = "Number_of_cavities"
    ''' <summary>
    ''' Stays 4 until ReloadSettings reads the setting. It sets the row stride per slot in
    ''' LoadOrderPlan and the layout branch in Load. It also decides which order-2 values
    ''' WriteOrderPlan writes, the quantity and rounding there, and the insert count
    ''' OrderHasCavities must find.
    ''' </summary>
    Private Number_of_cavities As Integer = 4
    ''' <summary>
    ''' Order list updating is True while the plan is being replaced and False when done.
    ''' </summary>
    Private Order_list_updating_started_value As Boolean = True
    Private Order_list_updating_finished_value As Boolean = False
    ''' <summary>
    ''' Set to -1 by ReloadSettings when the setting is missing or cannot be read.
    ''' </summary>
    Private Machine_order_change_link As Integer
    Private Order_to_run_link As Integer
    Private Order_list_updating_link As Integer
    ''' <summary>
    ''' 18 slots, 0 to 17. Slot 0 is the order to start, and slots 1–4 are written for display.
    ''' </summary>
    Private orderPlanning(17) As OrderPlanningData
    ''' <summary>
    ''' Base names for the per-slot settings. ReloadSettings appends the slot number plus one and
    ''' lowercases the result.
    ''' </summary>
    Private Order_run_id_module_setting As String = "Order_run_id"
    Private Order_number1_module_setting As String = "Order_number1"
    Private Order_number2_module_setting As String = "Order_number2"
    Private Part_no1_module_setting As String = "Part_no1"
    Private Part_no2_module_setting As String = "Part_no2"
    Private Prod_qty_module_setting As String = "Prod_qty"
    Private Order1_cavity1_module_setting As String = "Order1_cavity1"
    Private Order1_cavity2_module_setting As String = "Order1_cavity2"
    Private Order2_cavity1_module_setting As String = "Order2_cavity1"
    Private Order2_cavity2_module_setting As String = "Order2_cavity2"
    Private Order1_cavity1_rfid_module_setting As String = "Order1_cavity1_rfid"
    Private Order1_cavity2_rfid_module_setting As String = "Order1_cavity2_rfid"
    Private Order2_cavity1_rfid_module_setting As String = "Order2_cavity1_rfid"
    Private Order2_cavity2_rfid_module_setting As String = "Order2_cavity2_rfid"
    Private Part_no1_weight_module_setting As String = "Part_no1_weight"
    Private Part_no2_weight_module_setting As String = "Part_no2_weight"
    Private Delivery_date_module_setting As String = "Delivery_date"
    Private Quantity_per_package_module_setting As String = "Quantity_per_package"
    Private Setup_scrap_module_setting As String = "Setup_scrap"
    Private Operating_mode_link As Integer
    Private Interface_state_link As Integer
    ''' <summary>
    ''' A later order may move ahead of slot 0 only if it is due within this many days after slot
    ''' 0's delivery date.
    ''' </summary>
    Private Maximum_future_days_order_planning As Integer = 3
    Private Maximum_future_days_order_planning_module_setting As String = "Maximum_future_days_order_planning"
    Private Machine_booking_active_module_setting As String = "Machine_booking_active"
    Private Machine_booking_active As Boolean = False
    Private Sister_machine_module_setting As String = "Sister_machine"
    ''' <summary>
    ''' Empty means no sister machine. When one is set, display loads also accept bookings to it,
    ''' and OrderHasCavities also counts inserts on it.
    ''' </summary>
    Private Sister_machine As String = ""
    ''' <summary>
    ''' When True, LoadOrderPlan skips OrderHasCavities and keeps slot 0 as the order to start.
    ''' </summary>
    Private Skip_tool_verification_at_order_start As Boolean = False
    Private Skip_tool_verification_at_order_start_module_setting As String = "Skip_tool_verification_at_order_start"
    ''' <summary>
    ''' Only ReloadSettings sets this, and only to True. Once set, it stays True for the life of the
    ''' object.
    ''' </summary>
    Private Planning_is_divided_by_inserts As Boolean = False
    ''' <summary>
    ''' Always True, and written to the plan-written parameter after the display step.
    ''' </summary>
    Private Planned_order_view_written_flag As Boolean = True
    ''' <summary>
    ''' Key of the parameter that receives Planned_order_view_written_flag at the end of an order
    ''' change, or -1 when not configured.
    ''' </summary>
    Private Planned_order_view_written_record_link As Integer
    Private Planned_order_view_written_record_link_module_setting As String = "planned_order_view_written_record_link"
    Public ReadOnly Property Order_change_flag As Integer
        Get
            Return _order_change_flag
        End Get
    End Property

    ''' <summary>
    ''' record_link is the key of the order-change flag parameter. Its Machine_id becomes
    ''' machine_id, which is used in the planning queries and the log file name. When the key is
    ''' missing, machine_id stays Nothing.
    ''' </summary>
    Public Sub New(ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByVal connection_string As String)
        MyBase.New(5000)
        Me.connection_string = connection_string
        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "OrderPlanningModule"
        ' The log file name is the module name, followed by the flag parameter's machine id when
        ' that key is known.
        Me.loggFile = Me.moduleName
        If dictProcess_parameters.ContainsKey(record_link) Then
            Me.machine_id = dictProcess_parameters(record_link).Machine_id
            Me.loggFile &= machine_id
        End If
        ' Stored even when the key is not in the dictionary. IsFlagSet then returns False at its
        ' ContainsKey check, so DoWork starts no change while the key is missing.
        _order_change_flag = record_link
        Me.queueProcess_parameter_changes.MaxSize = 1000
        Me.VerifyOpcWrite = False
    End Sub

    ''' <summary>
    ''' Only reports whether a value arrived. The order change itself is detected in DoWork through
    ''' IsFlagSet.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        ' The base settings are reloaded first. Nothing below runs if ModuleSettings is Nothing
        ' afterwards.
        MyBase.ReloadSettings()
        If Not ModuleSettings Is Nothing Then
            OnLoggValue("-----------------Begin Flag settings---------------")

            Try
                ' Keys are looked up in lower case. A missing key and a value that throws on
                ' conversion both end with -1. IsFlagSet checks for -1 explicitly, and the other
                ' users look the key up with ContainsKey.
                If ModuleSettings.ContainsKey(Machine_order_change_module_setting.ToLower) Then
                    Machine_order_change_link = ModuleSettings(Machine_order_change_module_setting.ToLower)
                Else
                    Machine_order_change_link = -1
                    OnLoggValue("Settings for Machine_order_change is missing.")
                End If
            Catch ex As Exception
                Machine_order_change_link = -1
                OnLoggValue("Settings for Machine_order_change is missing.")
            End Try

            Try
                If ModuleSettings.ContainsKey(Order_to_run_module_setting.ToLower) Then
                    Order_to_run_link = ModuleSettings(Order_to_run_module_setting.ToLower)
                Else
                    Order_to_run_link = -1
                    OnLoggValue("Settings for Order_to_run is missing.")
                End If
            Catch ex As Exception
                Order_to_run_link = -1
                OnLoggValue("Settings for Order_to_run is missing.")
            End Try

            Try
                If ModuleSettings.ContainsKey(Order_list_updating_module_setting.ToLower) Then
                    Order_list_updating_link = ModuleSettings(Order_list_updating_module_setting.ToLower)
                Else
                    Order_list_updating_link = -1
                    OnLoggValue("Settings for Order_list_updating is missing.")
                End If
            Catch ex As Exception
                Order_list_updating_link = -1
                OnLoggValue("Settings for Order_list_updating is missing.")
            End Try

            Try
                If ModuleSettings.ContainsKey(Operationg_mode_module_setting.ToLower) Then
                    Operating_mode_link = ModuleSettings(Operationg_mode_module_setting.ToLower)
                Else
                    Operating_mode_link = -1
                    OnLoggValue("Settings for Operating_Mode is missing.")
                End If
            Catch ex As Exception
                Operating_mode_link = -1
                OnLoggValue("Settings for Operating_Mode is missing.")
            End Try

            Try
                If ModuleSettings.ContainsKey(Interface_state_module_setting.ToLower) Then
                    Interface_state_link = ModuleSettings(Interface_state_module_setting.ToLower)
                Else
                    Interface_state_link = -1
                    OnLoggValue("Settings for Interface_state is missing.")
                End If
            Catch ex As Exception
                Interface_state_link = -1
                OnLoggValue("Settings for Interface_state is missing.")
            End Try

            OnLoggValue("-----------------End Flag settings---------------")

            OnLoggValue("-----------------Begin misc. settings---------------")
            Try
                If ModuleSettings.ContainsKey(Maximum_future_days_order_planning_module_setting.ToLower) Then
                    ' A value that cannot be converted to Integer ends in the Catch, which uses 1
                    ' just as for a missing key.
                    Maximum_future_days_order_planning = ModuleSettings(Maximum_future_days_order_planning_module_setting.ToLower)
                    ' 0 allows only orders due on or before slot 0's delivery date to move ahead.
                    If Maximum_future_days_order_planning <= 0 Then
                        Maximum_future_days_order_planning = 0
                    End If
                Else
                    ' A missing setting gives 1 day, not the field's initial 3.
                    Maximum_future_days_order_planning = 1
                    OnLoggValue("Settings for Maximum_future_days_order_planning is missing. Use 1 as default.")
                End If
            Catch ex As Exception
                Maximum_future_days_order_planning = 1
                OnLoggValue("Settings for Maximum_future_days_order_planning is missing. Use 1 as default.")
            End Try

            Try
                If ModuleSettings.ContainsKey(Machine_booking_active_module_setting.ToLower) Then
                    ' The setting is converted to Boolean implicitly. A value that fails
                    ' conversion also ends with booking turned on.
                    Machine_booking_active = ModuleSettings(Machine_booking_active_module_setting.ToLower)
                Else
                    ' A missing setting turns booking on, unlike the field's initial False.
                    Machine_booking_active = True
                    OnLoggValue("Settings for Machine_booking_active is missing. Machine booking is active.")
                End If
            Catch ex As Exception
                Machine_booking_active = True
                OnLoggValue("Settings for Machine_order_change is missing. Machine booking is active.")
            End Try

            Try
                If ModuleSettings.ContainsKey(Sister_machine_module_setting.ToLower) Then
                    Sister_machine = ModuleSettings(Sister_machine_module_setting.ToLower)
                Else
                    Sister_machine = ""
                    OnLoggValue("Settings for Sister_machine is missing. No sister machine will be used")
                End If
            Catch ex As Exception
                Sister_machine = ""
                OnLoggValue("Settings for Sister_machine is missing. No sister machine will be used")
            End Try

            Try
                If ModuleSettings.ContainsKey(Number_of_cavities_setting.ToLower) Then
                    ' Converted implicitly to Integer. A failed conversion falls back to 4, as a
                    ' missing key does.
                    Number_of_cavities = ModuleSettings(Number_of_cavities_setting.ToLower)
                Else
                    Number_of_cavities = 4
                    OnLoggValue("Settings for Number_of_cavities is missing. 4 will be used as default value.")
                End If
            Catch ex As Exception
                Number_of_cavities = 4
                OnLoggValue("Settings for Number_of_cavities is missing. 4 will be used as default value.")
            End Try

            ' Zero or a negative value falls back to 4, so
            ' RoundUpToLowestNumberDivisibleByNumberOfCavities never divides by zero.
            If Number_of_cavities < 1 Then
                Number_of_cavities = 4
            End If

            Try
                If ModuleSettings.ContainsKey(Skip_tool_verification_at_order_start_module_setting.ToLower) Then
                    Skip_tool_verification_at_order_start = ModuleSettings(Skip_tool_verification_at_order_start_module_setting.ToLower)
                Else
                    Skip_tool_verification_at_order_start = False
                    OnLoggValue("Settings for Skip_tool_verification_at_order_start is missing. Order will verify tools at start.")
                End If
            Catch ex As Exception
                Skip_tool_verification_at_order_start = False
                OnLoggValue("Settings for Skip_tool_verification_at_order_start is missing. Order will verify tools at start.")
            End Try
            OnLoggValue("-----------------End misc. settings---------------")

            OnLoggValue("-----------------Begin OrderPlanningData settings---------------")
            ' Each reload creates new slot objects, so any plan loaded before is discarded. Slot i
            ' uses settings with the suffix i + 1: slot 0 reads "order_run_id_1".
            For i = 0 To orderPlanning.Length - 1

                ' Each reload builds a fresh slot. Initialized starts True, and each required link
                ' found missing below turns it False.
                Dim orderData As New OrderPlanningData()
                OnLoggValue("-----------------OrderPlanningData " & i & "---------------")
                ' & binds more loosely than +, so i + 1 is computed first. For i = 2 the name is
                ' Order_run_id_3, lowercased to order_run_id_3.
                Dim settingName As String = Order_run_id_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order_run_id_link = ModuleSettings(settingName)
                    Else
                        orderData.Order_run_id_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Order_run_id_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Order_number1_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order_number1_link = ModuleSettings(settingName)
                    Else
                        orderData.Order_number1_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Order_number1_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Order_number2_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order_number2_link = ModuleSettings(settingName)
                    Else
                        orderData.Order_number2_link = -1
                        ' The order-2 settings are required only with four or more cavities.
                        ' Number_of_cavities is read earlier in this method, and that order has to
                        ' be kept.
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Order_number2_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                ' Part_no1 and the other order-1 links are required for any cavity count. A
                ' missing one makes the slot uninitialized. WriteOrderPlan then skips the slot
                ' without returning False, and OrderHasCavities rejects it.
                settingName = Part_no1_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Part_no1_link = ModuleSettings(settingName)
                    Else
                        orderData.Part_no1_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Part_no1_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Part_no2_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Part_no2_link = ModuleSettings(settingName)
                    Else
                        orderData.Part_no2_link = -1
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Part_no2_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                settingName = Prod_qty_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Prod_qty_link = ModuleSettings(settingName)
                    Else
                        orderData.Prod_qty_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Prod_qty_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Order1_cavity1_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order1_cavity1_link = ModuleSettings(settingName)
                    Else
                        orderData.Order1_cavity1_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Order1_cavity1_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                ' Required even with two cavities, because in that layout Load copies the second
                ' row's tool into Order1_cavity2, and WriteOrderPlan writes it for any count.
                settingName = Order1_cavity2_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order1_cavity2_link = ModuleSettings(settingName)
                    Else
                        orderData.Order1_cavity2_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Order1_cavity2_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Order2_cavity1_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order2_cavity1_link = ModuleSettings(settingName)
                    Else
                        orderData.Order2_cavity1_link = -1
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Order2_cavity1_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                settingName = Order2_cavity2_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order2_cavity2_link = ModuleSettings(settingName)
                    Else
                        orderData.Order2_cavity2_link = -1
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Order2_cavity2_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                settingName = Order1_cavity1_rfid_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order1_cavity1_rfid_link = ModuleSettings(settingName)
                    Else
                        orderData.Order1_cavity1_rfid_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Order1_cavity1_rfid_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Order1_cavity2_rfid_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order1_cavity2_rfid_link = ModuleSettings(settingName)
                    Else
                        orderData.Order1_cavity2_rfid_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Order1_cavity2_rfid_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Order2_cavity1_rfid_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order2_cavity1_rfid_link = ModuleSettings(settingName)
                    Else
                        orderData.Order2_cavity1_rfid_link = -1
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Order2_cavity1_rfid_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                settingName = Order2_cavity2_rfid_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Order2_cavity2_rfid_link = ModuleSettings(settingName)
                    Else
                        orderData.Order2_cavity2_rfid_link = -1
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Order2_cavity2_rfid_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                settingName = Part_no1_weight_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Part_no1_weight_link = ModuleSettings(settingName)
                    Else
                        orderData.Part_no1_weight_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Part_no1_weight_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Part_no2_weight_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Part_no2_weight_link = ModuleSettings(settingName)
                    Else
                        orderData.Part_no2_weight_link = -1
                        If Number_of_cavities >= 4 Then
                            orderData.Initialized = False
                            OnLoggValue("Settings for " & settingName & " is missing.")
                        End If
                    End If
                Catch ex As Exception
                    orderData.Part_no2_weight_link = -1
                    If Number_of_cavities >= 4 Then
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                End Try

                ' Delivery_date is required like the order-1 links. A slot without it is left out
                ' of the writes and the tool check.
                settingName = Delivery_date_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Delivery_date_link = ModuleSettings(settingName)
                    Else
                        orderData.Delivery_date_link = -1
                        orderData.Initialized = False
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Delivery_date_link = -1
                    orderData.Initialized = False
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try
                ' Quantity_per_package and Setup_scrap are optional. A missing link stays -1 and
                ' does not clear Initialized, and WriteOrderPlan skips it.
                settingName = Quantity_per_package_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Quantity_per_package_link = ModuleSettings(settingName)
                    Else
                        orderData.Quantity_per_package_link = -1
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Quantity_per_package_link = -1
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try

                settingName = Setup_scrap_module_setting & "_" & i + 1
                settingName = settingName.ToLower
                OnLoggValue("Searching for setting " & settingName)
                Try
                    If ModuleSettings.ContainsKey(settingName) Then
                        orderData.Setup_scrap_link = ModuleSettings(settingName)
                    Else
                        orderData.Setup_scrap_link = -1
                        OnLoggValue("Settings for " & settingName & " is missing.")
                    End If
                Catch ex As Exception
                    orderData.Setup_scrap_link = -1
                    OnLoggValue("Settings for " & settingName & " is missing.")
                End Try
                ' The new slot replaces the old one with empty order data and Loaded False. Any
                ' plan in memory is gone until the next LoadOrderPlan.
                orderPlanning(i) = orderData
            Next
            Try
                ' This key is looked up as written rather than lowercased. It is already all lower
                ' case, so it matches the same way as the other keys.
                If ModuleSettings.ContainsKey(Planned_order_view_written_record_link_module_setting) Then
                    ' Converted to Integer implicitly. The Catch below sets -1 when that fails.
                    Planned_order_view_written_record_link = ModuleSettings(Planned_order_view_written_record_link_module_setting)
                    OnLoggValue("Settings for " & Planned_order_view_written_record_link_module_setting & " set to " & Planned_order_view_written_record_link)
                Else
                    Planned_order_view_written_record_link = -1
                    OnLoggValue("Settings for " & Planned_order_view_written_record_link_module_setting & " is missing.")
                End If
            Catch ex As Exception
                OnLoggValue("Setting for " & Planned_order_view_written_record_link_module_setting & " is invalid. Must be an integer")
                Planned_order_view_written_record_link = -1
            End Try
            ' For this company id, StartOrder doubles the work order quantity.
            If StrCompany_id = "5119" Then
                Planning_is_divided_by_inserts = True
            End If
            OnLoggValue("Planning_is_divided_by_inserts: " & Planning_is_divided_by_inserts)
            OnLoggValue("-----------------End OrderPlanningData settings---------------")
        End If
    End Sub

    ''' <summary>
    ''' Runs the order change only when the flag is 1, operating mode is auto (0) and the interface
    ''' is connected (1). A missing link, an unknown key or an uninitialized value returns False.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        ' The checks run in order, and each guards the next. A missing key or an uninitialized
        ' vtqItem returns False before any Value is read.
        If _order_change_flag = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(_order_change_flag) Then
            Return False
        ElseIf dictProcess_parameters(_order_change_flag).vtqItem Is Nothing Then 'Check if process value is intialized
            Return False
        ElseIf dictProcess_parameters(_order_change_flag).vtqItem.Value <> Order_change_flag_trigger_value Then
            Return False
        ElseIf Operating_mode_link = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(Operating_mode_link) Then
            Return False
        ElseIf dictProcess_parameters(Operating_mode_link).vtqItem Is Nothing Then 'Check if process value is intialized
            Return False
        ElseIf dictProcess_parameters(Operating_mode_link).vtqItem.Value <> OPERATING_MODE_AUTO Then
            Return False
        ElseIf Interface_state_link = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(Interface_state_link) Then
            Return False
        ElseIf dictProcess_parameters(Interface_state_link).vtqItem Is Nothing Then 'Check if process value is intialized
            Return False
        ElseIf dictProcess_parameters(Interface_state_link).vtqItem.Value <> INTERFACE_STATE_CONNECTED Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Retries every 500 ms with no time limit and returns only after a successful write. The
    ''' worker blocks until then.
    ''' </summary>
    Private Function WriteOrderUpdateFlag(ByVal value As Integer) As Boolean
        ' Called with Order_change_flag_completed_value and with Order_change_flag_no_order.
        ' DoWork then copies the value into the cached vtqItem.
        Dim success As Boolean = False
        While success = False
            Try
                success = WriteOpcValue(dictProcess_parameters(_order_change_flag), value)
                If Not success Then
                    Thread.Sleep(500)
                End If
            Catch ex As Exception
                OnLoggValue("Exception in OrderPlanningModule - bgwWorker_DoWork, when setting " & _order_change_flag & " to " & Order_change_flag_completed_value & ", " & ex.Message)
                Thread.Sleep(500)
            End Try
        End While
        Return success
    End Function

    ''' <summary>
    ''' The steps run strictly in order, and each one runs only if the previous one succeeded: stop
    ''' running orders, set order list updating, load the plan with the tool check, write slots 0–1,
    ''' start the slot 0 orders, set order to run, mark the flag completed, clear order list
    ''' updating, then load and write slots 1–4 for display.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' After the flag is seen, the worker waits five seconds and then reads the machine id.
            ' The flag is not checked again after the wait.
            If IsFlagSet() Then
                Thread.Sleep(5000)
                Dim machine As String = GetOrderMachine()
                ' The returned record number is used to close this log entry later. If the insert
                ' failed, it is -1, and each later UpdateIntegrationLog call inserts a new entry
                ' instead of updating this one.
                Dim integrationLogResult As Integer = UpdateIntegrationLog("new", "Order changed started on machine " & machine, "", -1)
                ' Empty or Nothing ends this run with only a log line. The cached flag still holds
                ' 1, so the next IsFlagSet call fires again.
                If Not String.IsNullOrEmpty(machine) Then
                    OnLoggValue("Order_machine_id found: " & machine)
                    ' The signalling machine is passed here, not this module's machine_id. Its
                    ' work orders are stopped and its running bundle is set to finished before the
                    ' plan is loaded.
                    If StopRunningOrders(machine) Then
                        OnLoggValue("Running orders stopped for machine: " & machine)
                        ' Order list updating goes to True here and is set back only at the two
                        ' later writes of Order_list_updating_finished_value. A failure in the
                        ' steps between leaves it True.
                        If WriteOrderListUpdatingFlag(Order_list_updating_started_value) Then
                            OnLoggValue("OrderUpdatingFlag set to " & Order_list_updating_started_value.ToString)
                            ' Start load: the booking filter for starting is used, the tool check
                            ' is on, and slots are filled from slot 0.
                            If LoadOrderPlan(machine, True, True, 0) Then
                                OnLoggValue("Order plan loaded")
                                ' At this point only slot 0, the order about to start, and slot 1
                                ' are written.
                                If WriteOrderPlan(0, 1) Then
                                    OnLoggValue("Order plan written to cell")
                                    ' Slot 0 is the order chosen by the tool check in
                                    ' LoadOrderPlan.
                                    If StartOrderInFensavo(orderPlanning(0)) Then
                                        OnLoggValue("Order started in fensavo")
                                        ' The order-to-run parameter gets 1 only after the start
                                        ' calls and the bundle status and lock updates have
                                        ' succeeded.
                                        If WriteOrderToRunFlag(1) Then
                                            OnLoggValue("Order to run is now 1")
                                            If WriteOrderUpdateFlag(Order_change_flag_completed_value) Then
                                                OnLoggValue("Order_change_flag set to " & Order_change_flag_completed_value.ToString)
                                                ' Sets the cached value as well, so the next
                                                ' IsFlagSet call sees the flag as no longer 1 and
                                                ' does not start a second order change before the
                                                ' read-back arrives.
                                                dictProcess_parameters(_order_change_flag).vtqItem.Value = Order_change_flag_completed_value
                                            Else
                                                OnLoggValue("Unable to set Order_change_flag to " & Order_change_flag_completed_value.ToString)
                                            End If
                                            ' Runs whether or not the completed-flag write above
                                            ' reported success.
                                            If WriteOrderListUpdatingFlag(Order_list_updating_finished_value) Then
                                                OnLoggValue("OrderUpdatingFlag set to " & Order_list_updating_finished_value.ToString)
                                                OnLoggValue("Loading order to display on machine.")
                                                ' Clears every slot again and reloads the rows from
                                                ' slot 1 onward, leaving slot 0 empty. The order
                                                ' just started now has status 2 (running), so this
                                                ' status = 1 query no longer returns it, and slot 1
                                                ' receives the next planned order.
                                                If LoadOrderPlan(machine, False, False, 1) Then
                                                    OnLoggValue("Order plan loaded for display")
                                                    ' Slot 0 is outside this range, so the machine's
                                                    ' slot 0 values from the first write stay as they
                                                    ' were. Slots 1 to 4 now hold the next planned
                                                    ' orders.
                                                    If WriteOrderPlan(1, 4) Then
                                                        OnLoggValue("Order plan written for display purpose.")
                                                        ' The closing "ok" log update in this branch happens
                                                        ' only inside this check. Without the plan-written
                                                        ' link, the log entry opened above is not updated
                                                        ' here.
                                                        If Planned_order_view_written_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(Planned_order_view_written_record_link) Then
                                                            OnLoggValue("Writing plan written flag.")
                                                            ' The write result is not checked. The log entry
                                                            ' opened at the start is closed with ok afterwards.
                                                            WriteOpcValue(dictProcess_parameters(Planned_order_view_written_record_link), Planned_order_view_written_flag)
                                                            UpdateIntegrationLog("ok", "Order plan written to machine" & machine, "", integrationLogResult)
                                                        End If
                                                    Else
                                                        OnLoggValue("Unable to write order plan for view")
                                                        UpdateIntegrationLog("ok", "No orders available on " & machine, "", integrationLogResult)
                                                        If Planned_order_view_written_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(Planned_order_view_written_record_link) Then
                                                            WriteOpcValue(dictProcess_parameters(Planned_order_view_written_record_link), Planned_order_view_written_flag)
                                                        End If
                                                    End If
                                                Else
                                                    If Planned_order_view_written_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(Planned_order_view_written_record_link) Then
                                                        WriteOpcValue(dictProcess_parameters(Planned_order_view_written_record_link), Planned_order_view_written_flag)
                                                    End If
                                                    UpdateIntegrationLog("ok", "No orders to display on " & machine, "", integrationLogResult)
                                                    OnLoggValue("Unable to load orders to display. LoadOrderPlan returned false.")
                                                End If
                                            Else
                                                OnLoggValue("Unable to write order list updating flag to " & Order_list_updating_finished_value & ". Unable to load planning.")
                                            End If
                                        Else
                                            OnLoggValue("Unable to write order to run flag. Unable to load planning.")
                                        End If
                                    Else
                                        OnLoggValue("Unable to start orders in fensavo. Unable to load planning")
                                    End If
                                Else
                                    OnLoggValue("Unable to write order plan. Unable to load planning.")
                                End If
                            Else
                                ' Reached when no rows were found or no order had its inserts
                                ' loaded. The flag gets the no-order value, and order list
                                ' updating is still reset.
                                If WriteOrderUpdateFlag(Order_change_flag_no_order) Then
                                    OnLoggValue("OrderUpdateFlag set to " & Order_change_flag_no_order)
                                    dictProcess_parameters(_order_change_flag).vtqItem.Value = Order_change_flag_no_order
                                Else
                                    OnLoggValue("No order plan found. Unable to write order update flag to " & Order_change_flag_no_order)
                                End If
                                If WriteOrderListUpdatingFlag(Order_list_updating_finished_value) Then
                                    OnLoggValue("OrderUpdatingFlag set to " & Order_list_updating_finished_value.ToString)
                                Else
                                    OnLoggValue("Unable to write order list updating flag to " & Order_list_updating_finished_value & ". Unable to load planning.")
                                End If
                                OnLoggValue("Unable to load order plan. Unable to load planning.")
                                UpdateIntegrationLog("error", "Unable to load order plan on machine " & machine, "", integrationLogResult)
                            End If
                        Else
                            OnLoggValue("Unable to write order list updating flag to " & Order_list_updating_started_value & ". Unable to load planning.")
                        End If
                    Else
                        OnLoggValue("Unable to stop all running orders on machine " & machine & ". Unable to load planning.")
                    End If
                Else
                    OnLoggValue("No Machine_order_change was found. Unable to load planning.")
                End If
            End If
        Catch ex As Exception
            ' An exception in any step ends this run. Flags and bundle statuses written before it
            ' keep their values.
            OnLoggValue("Exception in OrderPlanningModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' SQL literal: it's becomes it''s.
    ''' Nothing becomes an empty string. Integers are concatenated without this.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    Private Function StopRunningOrders(ByVal machine_id As String) As Boolean
        Try
            ' The bundle is looked up before the stop call. When there is no running bundle, a
            ' successful stop alone returns True.
            Dim bundle As Integer = GetRunningBundle(machine_id)
            ' Stops all work orders of the given machine in one call. The machine_id parameter
            ' here hides the module field of the same name.
            Dim stop_work_order As New FensavoJsonSendData(FensavoJsonFunctions.Functions.stop_work_order)
            stop_work_order.AddValue("machine_id", machine_id)
            stop_work_order.AddValue("all", True)
            Dim stop_work_order_return As FensavoReturnData = stop_work_order.Execute
            ' call_code 0 means success, as in StartOrder. A non-zero code returns False without
            ' touching the bundle.
            If stop_work_order_return.call_code = 0 Then
                If bundle <> -1 Then
                    ' Status 3 takes the bundle's planning rows out of the status = 1 query used
                    ' by LoadOrderPlan.
                    If SetBundleStatus(bundle, ORDER_STATUS_FINISHED) Then
                        Return True
                    Else
                        OnLoggValue("Unable to set bundle status to " & ORDER_STATUS_FINISHED & " on bundle " & bundle)
                    End If
                Else
                    Return True
                End If
            Else
                OnLoggValue("Unable to Stop Running Orders on machine: " & machine_id & ". Unable to load planning.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - StopRunningOrders, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Marks every planning row of the bundle as locked, and LoadOrderPlan sorts locked rows first.
    ''' SQL Server converts the string 'True' to bit 1, which is what the isnull(locked, 0) = 1 sort
    ''' test matches.
    ''' </summary>
    Private Function LockBundle(ByVal bundle_no As Integer) As Boolean
        Try
            Dim strSql As String = "UPDATE object_detail_planning set locked = 'True' " &
            "where company_id = '" & SqlText(StrCompany_id) & "' and bundle_no = " & bundle_no
            Dim ds As DataSet = ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)
            Return IsDatasetValid(ds)
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - SetBundleStatus, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function SetBundleStatus(ByVal bundle_no As Integer, ByVal status As Integer) As Boolean
        Try
            ' Every planning row with this bundle_no for this company gets the status. status and
            ' bundle_no are Integers and are concatenated without quotes; only the company id goes
            ' through SqlText.
            Dim strSql As String = "UPDATE object_detail_planning set status = " & status & " " &
            "where company_id = '" & SqlText(StrCompany_id) & "' and bundle_no = " & bundle_no
            Dim ds As DataSet = ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)
            Return IsDatasetValid(ds)
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - SetBundleStatus, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns -1 when there is no open work order or its bundle_no is null. With several open work
    ''' orders, top 1 without an order by may return any of them.
    ''' </summary>
    Private Function GetRunningBundle(ByVal machine_id As String) As Integer
        Try
            ' machine_id here is the parameter, which DoWork sets to the signalling machine.
            ' end_time is null selects open work orders.
            Dim strSql As String = "select top 1 isnull(bundle_no, -1) as bundle_no from object_work_order where " &
            "company_id = '" & SqlText(StrCompany_id) & "' and machine_id = '" & SqlText(machine_id) & "' and end_time is null"
            Dim ds As DataSet = ExecuteSqlQuery(strSql, connection_string, "", "bundle_no", 15)
            ' Needs both a valid dataset and at least one row. Otherwise the method falls through
            ' to -1.
            If IsDatasetValid(ds) AndAlso ds.Tables("bundle_no").Rows.Count > 0 Then
                ' Converted to Integer implicitly. A null bundle_no has already come back as -1
                ' from isnull.
                Return ds.Tables("bundle_no").Rows(0)("bundle_no")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - GetRunningBundle, message: " & ex.Message)
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Sums card_good_qty for the newest p_order of the bundle only. Rows arrive newest first, so
    ''' p_order 7, 7, 6 with quantities 10, 5 and 20 gives 15. A p_order of 0 counts as not chosen
    ''' yet, so the group is fixed by the first non-zero p_order.
    ''' </summary>
    Private Function GetGoodQtyFromBundle(ByVal bundle_no As Integer) As Double
        Try
            OnLoggValue("GetGoodQtyFromBundle, bundle_no: " & bundle_no)
            ' isnull(bundle_no, -1) makes a query for bundle -1 match work orders without a
            ' bundle. Rows arrive newest first by record_no.
            Dim sql As String = "select card_good_qty, p_order from object_work_order where " &
            "company_id = '" & SqlText(StrCompany_id) & "' and isnull(bundle_no, -1) = " & bundle_no & " " &
            "order by record_no desc"
            Dim ds As DataSet = ExecuteSqlQuery(sql, connection_string, "", "NewDataTable", 15)
            Dim return_value As Double = 0
            Dim record As DataRow
            Dim current_p_order As Integer = 0
            ' ds_is_valid decides whether the bundle counts as started before. Otherwise 0 is
            ' returned, and WriteOrderPlan writes the full quantity.
            If ds_is_valid(ds) Then
                OnLoggValue("Bundle_no was previously started")
                For Each record In ds.Tables(0).Rows
                    ' Rows with p_order 0 that come before the first non-zero one are added too,
                    ' because 0 equals current_p_order at that point. For example, p_order 0, 7, 7
                    ' with 2, 10 and 5 gives 17. A DBNull p_order on the first row throws, and the
                    ' method returns 0.
                    If current_p_order = 0 Then
                        current_p_order = record("p_order")
                        OnLoggValue("Current_p_order  = " & current_p_order)
                    End If
                    If current_p_order = record("p_order") Then
                        OnLoggValue("Adding " & IIf(IsDBNull(record("card_good_qty")), 0, record("card_good_qty")) & " to card_good_qty from p_order " & record("p_order"))
                        return_value += IIf(IsDBNull(record("card_good_qty")), 0, record("card_good_qty"))
                    Else
                        OnLoggValue("Do not add card_good_qty, p_order has changed to " & record("p_order"))
                    End If
                Next
                Return return_value
            Else
                OnLoggValue("Bundle_no was not previously started")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetGoodQtyFromBundle, when getting bundle " & bundle_no & ", message: " & ex.Message)
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' The range is inclusive and clamped to the slot array, so WriteOrderPlan(1, 4) writes slots
    ''' 1, 2, 3 and 4.
    ''' </summary>
    Private Function WriteOrderPlan(ByVal start_pos As Integer, ByVal end_pos As Integer) As Boolean
        Try
            ' val stays True unless a WriteValue call fails. Slots skipped as uninitialized do not
            ' change it.
            Dim val As Boolean = True
            For i = Math.Max(0, start_pos) To Math.Min(end_pos, orderPlanning.Length - 1)
                ' Every initialized slot is written even when it has not been loaded. A cleared
                ' slot writes empty strings and zeros, which blanks the machine's entries for
                ' orders that no longer exist. The method returns False if any single write fails,
                ' but it still attempts all the others.
                If Not orderPlanning(i) Is Nothing AndAlso orderPlanning(i).Initialized Then
                    ' Read before the writes because the quantity below subtracts it.
                    Dim card_good_qty As Double = GetGoodQtyFromBundle(orderPlanning(i).Order_run_id)
                    OnLoggValue("Card_good_qty: " & card_good_qty)
                    ' WriteValue returns an Object holding a Boolean, and Not is applied to it
                    ' through late binding.
                    If Not WriteValue(orderPlanning(i).Order_run_id_link, orderPlanning(i).Order_run_id) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Order_run_id_link: " & orderPlanning(i).Order_run_id_link & " value: " & orderPlanning(i).Order_run_id)
                    End If

                    If Not WriteValue(orderPlanning(i).Order_number1_link, orderPlanning(i).Order_number1) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Order_number1_link: " & orderPlanning(i).Order_number1_link & " value: " & orderPlanning(i).Order_number1)
                    End If

                    ' Order-2 fields are written only with exactly 4 cavities. Order1_cavity2 is
                    ' always written because the two-cavity layout fills it.
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Order_number2_link, orderPlanning(i).Order_number2) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Order_number2_link: " & orderPlanning(i).Order_number2_link & " value: " & orderPlanning(i).Order_number2)
                        End If
                    Else
                        OnLoggValue("Number of cavities not 4. Skip Order_number2")
                    End If


                    If Not WriteValue(orderPlanning(i).Part_no1_link, orderPlanning(i).Part_no1) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Part_no1_link: " & orderPlanning(i).Part_no1_link & " value: " & orderPlanning(i).Part_no1)
                    End If
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Part_no2_link, orderPlanning(i).Part_no2) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Part_no2_link: " & orderPlanning(i).Part_no2_link & " value: " & orderPlanning(i).Part_no2)
                        End If
                    Else
                        OnLoggValue("Number of cavities not 4. Skip Part_no2")
                    End If

                    ' Writes the remaining quantity, never less than one of each cavity. Example:
                    ' Prod_qty 500 with 4 cavities and 1200 already good gives max(2000 - 1200, 4)
                    ' = 800. With 2100 good it gives 4.
                    If Not WriteValue(orderPlanning(i).Prod_qty_link, Math.Max(orderPlanning(i).Prod_qty * Number_of_cavities - card_good_qty, Number_of_cavities)) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Prod_qty_link: " & orderPlanning(i).Prod_qty_link & " value: " & orderPlanning(i).Prod_qty)
                    End If

                    If Not WriteValue(orderPlanning(i).Order1_cavity1_link, orderPlanning(i).Order1_cavity1) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Order1_cavity1_link: " & orderPlanning(i).Order1_cavity1_link & " value: " & orderPlanning(i).Order1_cavity1)
                    End If

                    ' Written for any cavity count. In the four-cavity layout it is order 1's
                    ' second tool; in the two-cavity layout it is order 2's tool.
                    If Not WriteValue(orderPlanning(i).Order1_cavity2_link, orderPlanning(i).Order1_cavity2) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Order1_cavity1_link: " & orderPlanning(i).Order1_cavity2_link & " value: " & orderPlanning(i).Order1_cavity2)
                    End If
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Order2_cavity1_link, orderPlanning(i).Order2_cavity1) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Order2_cavity1_link: " & orderPlanning(i).Order2_cavity1_link & " value: " & orderPlanning(i).Order2_cavity1)
                        End If
                    Else
                        OnLoggValue("Number of cavities not 4. Skip Order2_cavity1")
                    End If
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Order2_cavity2_link, orderPlanning(i).Order2_cavity2) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Order2_cavity2_link: " & orderPlanning(i).Order2_cavity2_link & " value: " & orderPlanning(i).Order2_cavity2)
                        End If
                    End If

                    If Not WriteValue(orderPlanning(i).Order1_cavity1_rfid_link, orderPlanning(i).Order1_cavity1_rfid) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Order1_cavity1_rfid_link: " & orderPlanning(i).Order1_cavity1_rfid_link & " value: " & orderPlanning(i).Order1_cavity1_rfid)
                    End If

                    If Not WriteValue(orderPlanning(i).Order1_cavity2_rfid_link, orderPlanning(i).Order1_cavity2_rfid) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Order1_cavity1_rfid_link: " & orderPlanning(i).Order1_cavity2_rfid_link & " value: " & orderPlanning(i).Order1_cavity2_rfid)
                    End If
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Order2_cavity1_rfid_link, orderPlanning(i).Order2_cavity1_rfid) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Order2_cavity1_rfid_link: " & orderPlanning(i).Order2_cavity1_rfid_link & " value: " & orderPlanning(i).Order2_cavity1_rfid)
                        End If
                    Else
                        OnLoggValue("Number of cavities not 4. Skipping Order2_cavity1_rfid")
                    End If
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Order2_cavity2_rfid_link, orderPlanning(i).Order2_cavity2_rfid) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Order2_cavity2_rfid_link: " & orderPlanning(i).Order2_cavity2_rfid_link & " value: " & orderPlanning(i).Order2_cavity2_rfid)
                        End If
                    End If

                    If Not WriteValue(orderPlanning(i).Part_no1_weight_link, orderPlanning(i).Part_no1_weight) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Part_no1_weight_link: " & orderPlanning(i).Part_no1_weight_link & " value: " & orderPlanning(i).Part_no1_weight)
                    End If
                    If Number_of_cavities = 4 Then
                        If Not WriteValue(orderPlanning(i).Part_no2_weight_link, orderPlanning(i).Part_no2_weight) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Part_no2_weight_link: " & orderPlanning(i).Part_no2_weight_link & " value: " & orderPlanning(i).Part_no2_weight)
                        End If
                    Else
                        OnLoggValue("Number of cavities not 4. Skipping Part_no2_weight.")
                    End If


                    ' A cleared slot passes Nothing as the date.
                    If Not WriteValue(orderPlanning(i).Delivery_date_link, orderPlanning(i).Delivery_date) Then
                        val = False
                        OnLoggValue("Failed to write order plan with index " & i & ", Delivery_date_link: " & orderPlanning(i).Delivery_date_link & " value: " & orderPlanning(i).Delivery_date)
                    End If
                    ' Links of -1 mean the optional value is not configured and is not written.
                    If orderPlanning(i).Quantity_per_package_link <> -1 Then
                        ' The merged getter value is written. Sides 12 and 8 give 8, and 12 with
                        ' side 2 at 0 gives 12.
                        If Not WriteValue(orderPlanning(i).Quantity_per_package_link, orderPlanning(i).Quantity_per_package) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Quantity_per_package_link: " & orderPlanning(i).Quantity_per_package_link & " value: " & orderPlanning(i).Quantity_per_package)
                        End If
                    End If
                    OnLoggValue("Setup scrap link: " & orderPlanning(i).Setup_scrap_link)
                    If orderPlanning(i).Setup_scrap_link <> -1 Then
                        OnLoggValue("Writing setup scrap " & orderPlanning(i).Setup_scrap & " rounded to " &
                                    RoundUpToLowestNumberDivisibleByNumberOfCavities(orderPlanning(i).Setup_scrap) & " to " & orderPlanning(i).Setup_scrap_link)
                        ' Example: setup scrap 5 gives 8 with 4 cavities and 6 with 2. A cleared
                        ' slot gives 0.
                        If Not WriteValue(orderPlanning(i).Setup_scrap_link, RoundUpToLowestNumberDivisibleByNumberOfCavities(orderPlanning(i).Setup_scrap)) Then
                            val = False
                            OnLoggValue("Failed to write order plan with index " & i & ", Quantity_per_package_link: " & orderPlanning(i).Setup_scrap_link & " value: " & orderPlanning(i).Setup_scrap)
                        End If
                    End If

                Else
                    OnLoggValue("Failed to write order plan with index " & i & ", order is nothing or not initialized.")
                End If
            Next
            Return val
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - WriteOrderPlan, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Rounds up to a multiple of the cavity count: 5 with 4 cavities gives 8, and 8 stays 8.
    ''' </summary>
    Private Function RoundUpToLowestNumberDivisibleByNumberOfCavities(ByVal number As Double) As Double
        ' Ceiling rounds toward positive infinity, so 7 with 2 cavities gives 8 and 6 stays 6.
        ' ReloadSettings keeps Number_of_cavities at 1 or more.
        Return Math.Ceiling(number / Number_of_cavities) * Number_of_cavities
    End Function

    ''' <summary>
    ''' Returns False without writing when the link is -1 or is not in the dictionary. Otherwise it
    ''' retries until a write succeeds or the timeout in seconds has passed, and it returns the last
    ''' result. The return value is always a Boolean.
    ''' </summary>
    Private Function WriteValue(ByVal processParameterLink As Integer, ByVal Value As Object, Optional ByVal timeout As Integer = 5) As Object
        If processParameterLink = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(processParameterLink) Then
            Return False
        End If
        Dim processParameter As ProcessParameter = dictProcess_parameters(processParameterLink)
        If processParameter Is Nothing Then
            Return False
        End If
        ' The deadline is set once. Attempts follow one another without a pause until one succeeds
        ' or the deadline passes.
        Dim timeout_time As DateTime = Now.AddSeconds(timeout)
        Dim success As Boolean = False
        While success = False
            Try
                success = WriteOpcValue(processParameter, Value)
            Catch ex As Exception
                OnLoggValue("Exception in OrderPlanningModule - WriteValue when writing value " & Value.ToString & " to " & processParameter.Opc_item & ", message: " & ex.Message)
            End Try
            ' Checked after each attempt, so a success on the last try still returns True.
            If Now > timeout_time Then
                Return success
            End If
        End While
        ' Reached when an attempt succeeds before the deadline.
        Return True
    End Function

    ''' <summary>
    ''' A record_no above -1 updates that entry with an end time. Otherwise a new entry is inserted
    ''' with a start time. Returns the record number from call_message, or -1 on any failure.
    ''' </summary>
    Private Function UpdateIntegrationLog(ByVal status As String, ByVal message As String, ByVal note As String, Optional ByVal record_no As Integer = -1) As Integer
        Try
            Dim bds As New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)
            ' record_no 0 counts as an existing entry, so only -1 and below insert a new one.
            If record_no > -1 Then
                bds.AddValue("feature", "update")
                bds.AddValue("record_no", record_no)
                bds.AddValue("end_time", Now)
            Else
                bds.AddValue("feature", "insert")
                bds.AddValue("start_time", Now)
            End If
            bds.AddValue("message", message)
            bds.AddValue("note", note)
            bds.AddValue("type", moduleName)
            bds.AddValue("status", status)
            ' The module's own machine_id is sent here, not the signalling machine.
            bds.AddValue("machine_id", machine_id)
            bds.AddValue("max_time_minutes", 2)
            Dim response As FensavoReturnData = bds.Execute
            If response.ValidReturnData Then
                ' call_message is converted to Integer implicitly. A failed conversion ends in the
                ' Catch and returns -1.
                Return response.call_message
            End If
        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " & ex.Message)
        End Try
        Return -1
    End Function

    Private Function LoadOrderPlan(ByVal Order_machine As String, ByVal load_order_to_machine As Boolean, ByVal check_available_tools As Boolean, ByVal display_order_offset As Integer) As Boolean
        Try
            ' Selects this company's planned rows that belong to a bundle. The lines added below
            ' narrow them by machine.
            Dim strSql As String = "select * from object_detail_planning_view where company_id = '" & SqlText(StrCompany_id) & "' and status = 1 and bundle_no is not null " & vbCrLf
            If load_order_to_machine Then
                If Machine_booking_active Then
                    ' Starting an order: planned rows of this module's machine that are unbooked
                    ' or booked to the machine that signalled the change.
                    strSql &= "and machine_id = '" & SqlText(machine_id) & "' and isnull(booked_machine_id, '') in ('', '" & SqlText(Order_machine) & "')" & vbCrLf
                Else
                    ' Without booking, rows are taken by the signalling machine's own machine_id.
                    ' This module's machine_id is not used.
                    strSql &= "and machine_id in ( '" & SqlText(Order_machine) & "')" & vbCrLf
                End If
            Else
                If Machine_booking_active Then
                    If String.IsNullOrEmpty(Sister_machine) Then
                        ' Display: a null booking counts as the signalling machine. Bookings to
                        ' the sister machine are included when one is set.
                        strSql &= "and machine_id = '" & SqlText(machine_id) & "' and isnull(booked_machine_id, '" & SqlText(Order_machine) & "') in ('" & SqlText(Order_machine) & "')" & vbCrLf
                    Else
                        strSql &= "and machine_id = '" & SqlText(machine_id) & "' and isnull(booked_machine_id, '" & SqlText(Order_machine) & "') in ('" & SqlText(Order_machine) & "', '" & SqlText(Sister_machine) & "')" & vbCrLf
                    End If
                Else
                    strSql &= "and machine_id in ('" & SqlText(Order_machine) & "')" & vbCrLf
                End If
            End If

            ' Locked bundles come first, then the earliest delivery date and the highest
            ' run_order. Because each slot takes Number_of_cavities consecutive rows, the rows of
            ' one bundle have to come out next to each other and in cavity order under this sort.
            strSql &= " order by (case when isnull(locked, 0) = 1 then 0 else 1 end), delivery_date asc, run_order desc, bundle_no, work_order_no, record_no"

            ' The table name order_planning is the one the code below reads back.
            Dim ds As DataSet = ExecuteSqlQuery(strSql, connection_string, "loadorderplan", "order_planning", 15)
            If IsDatasetValid(ds) Then
                OnLoggValue("Found " & ds.Tables(0).Rows.Count & " orders with sql: " & strSql)

                ' All slots are cleared before loading, so slots that get no rows hold empty
                ' values rather than an earlier plan.
                For i = 0 To orderPlanning.Length - 1
                    If Not orderPlanning(i) Is Nothing Then
                        orderPlanning(i).Clear()
                    End If
                Next

                Dim order_planning_data As DataTable = ds.Tables("order_planning")
                If Not order_planning_data Is Nothing Then
                    For i = 0 To orderPlanning.Length - 1
                        ' display_order_offset shifts the slot that receives rows. With offset 1
                        ' in the four-cavity layout, slot 1 gets rows 0 to 3 and slot 2 gets rows
                        ' 4 to 7. i = 17 gives 18, which is past the array and is only logged.
                        Dim offset As Integer = i + display_order_offset
                        If orderPlanning.Length > offset Then
                            ' Each slot uses Number_of_cavities consecutive rows. For example, 10
                            ' rows with 4 cavities give slots 0, 1 and 2 (start rows 0, 4 and 8).
                            ' Slot 2 then needs rows 10 and 11, so Load throws, the exception is
                            ' caught here and that slot keeps Loaded = False with only part of its
                            ' fields filled.
                            If (Not orderPlanning(offset) Is Nothing) AndAlso i * Number_of_cavities < order_planning_data.Rows.Count Then
                                Try
                                    ' Set before Load, so the slot carries the machine even when
                                    ' Load throws partway.
                                    orderPlanning(offset).Order_machine_id = Order_machine
                                    orderPlanning(offset).Load(i * Number_of_cavities, order_planning_data, Number_of_cavities)
                                Catch ex As Exception
                                    OnLoggValue("Exception in OrderPlanningModule - LoadOrderPlan, message: " & ex.Message)
                                End Try
                            End If
                        Else
                            OnLoggValue("Order planning is shorter than offset.")
                        End If
                    Next
                Else
                    OnLoggValue("OrderPlanningModule - LoadOrderPlan failed. Unable to find the order planning table.")
                End If

                ' The delivery date of slot 0 is the reference date. If slot 0 did not load, the
                ' date is Nothing, parsing fails and no order qualifies.
                Dim delivery_date As String = orderPlanning(0).Delivery_date
                Dim order_with_cavities_found_flag As Boolean = False
                Dim order_with_cavities_index As Integer = -1
                ' Not binds tighter than And, so the check runs when tools are to be checked and
                ' the skip setting is False.
                If check_available_tools And Not Skip_tool_verification_at_order_start Then
                    For index = 0 To orderPlanning.Length - 1
                        ' And, unlike AndAlso, evaluates all three operands, so OrderHasCavities
                        ' queries the tool list for every slot even after a match. Only the first
                        ' slot that has its inserts and a delivery date within the window is kept.
                        If OrderHasCavities(orderPlanning(index)) And IsNewDeliveryDateOk(delivery_date, orderPlanning(index).Delivery_date) And Not order_with_cavities_found_flag Then
                            order_with_cavities_found_flag = True
                            order_with_cavities_index = index
                            OnLoggValue("OrderPlanningModule - LoadOrderPlan, order with cavities found.")
                        End If
                    Next
                Else
                    OnLoggValue("Skipping tool check, check_available_tools: " & check_available_tools & ", Skip_tool_verification_at_order_start: " & Skip_tool_verification_at_order_start)
                    ' Slot 0 is kept as it is, even when it did not load, and no order is moved.
                    order_with_cavities_index = 0
                    order_with_cavities_found_flag = True
                End If

                ' The tool-ready order is moved to slot 0 and the slots before it shift down by
                ' one. With a match at index 3, the new order is 3, 0, 1, 2, 4, 5 and so on. Load
                ' copies only order data, so each slot keeps its own process parameter links and
                ' Initialized state.
                If order_with_cavities_index > 0 Then
                    OnLoggValue("OrderPlanningModule - LoadOrderPlan, order with cavities is not currently first.")
                    ' A fresh object holds the chosen order so it survives while the slots above
                    ' it are overwritten.
                    Dim tempOrder As New OrderPlanningData
                    tempOrder.Load(orderPlanning(order_with_cavities_index))
                    ' Runs from high index to low, so each slot is copied before it is
                    ' overwritten. With a match at 3, slot 3 takes slot 2, slot 2 takes slot 1,
                    ' and slot 1 takes slot 0.
                    For i = order_with_cavities_index - 1 To 0 Step -1
                        orderPlanning(i + 1).Load(orderPlanning(i))
                    Next
                    ' tempOrder is not Nothing, so Load sets Loaded True on slot 0.
                    orderPlanning(0).Load(tempOrder)
                    OnLoggValue("Moved order with id " & tempOrder.Order_run_id & " to the top.")
                End If

                ' Logs each slot that exists. The ToString output includes the merged and raw
                ' package and scrap values.
                For I = 0 To orderPlanning.Length - 1
                    If Not orderPlanning(I) Is Nothing Then
                        If Not orderPlanning(I).Loaded Then
                            OnLoggValue("Order " & I & " is not loaded.")
                        Else
                            OnLoggValue("Order " & I & "" & vbCrLf & orderPlanning(I).ToString)
                        End If

                    End If
                Next

                ' The return value below uses the same row count that is logged here.
                OnLoggValue("Orders found: " & ds.Tables("order_planning").Rows.Count & ", cavities found: " & order_with_cavities_found_flag)
                ' Returns True only when rows were found and a tool-ready order was found, or when
                ' the tool check was skipped. If the check finds no order, this returns False even
                ' though slots are loaded, and DoWork then writes the no-order flag value.
                Return ds.Tables("order_planning").Rows.Count > 0 And order_with_cavities_found_flag
            Else
                OnLoggValue("OrderPlanningModule - LoadOrderPlan failed. Dataset is not valid using query: " & strSql)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - LoadOrderPlan, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Both dates must be in yyyy-MM-dd format, as Load produces. A date that cannot be parsed
    ''' stays Nothing and gives False. With a 3-day window, an order due 3 days after the reference
    ''' date qualifies and one due 4 days after does not. Earlier dates always qualify.
    ''' </summary>
    Private Function IsNewDeliveryDateOk(ByVal old_delivery_date As String, ByVal new_delivery_date As String) As Boolean
        Try
            Dim d1 As DateTime
            ' On failure the out value keeps DateTime's default, which the checks below compare
            ' with Nothing.
            If Not DateTime.TryParseExact(old_delivery_date, "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, d1) Then
                OnLoggValue("Error in OrderPlanningModule - IsNewDeliveryDateOk, unable to parse old delivery date [" & old_delivery_date & "]")
            End If
            Dim d2 As DateTime
            If Not DateTime.TryParseExact(new_delivery_date, "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, d2) Then
                OnLoggValue("Error in OrderPlanningModule - IsNewDeliveryDateOk, unable to parse new delivery date [" & new_delivery_date & "]")
            End If
            ' d2 is checked first. Either date left unparsed returns False.
            If d2 = Nothing Then
                Return False
            End If

            If d1 = Nothing Then
                Return False
            End If

            ' Example with a window of 1: an order due one day after slot 0's date passes, and one
            ' due two days after fails. Slot 0 compared with itself passes.
            If d2 <= d1.AddDays(Maximum_future_days_order_planning) Then
                Return True
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - IsNewDeliveryDateOk, unable to switch order. Message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function OrderHasCavities(ByRef orderPlanning As OrderPlanningData) As Boolean
        Try
            If orderPlanning Is Nothing Then
                Return False
            End If
            If Not orderPlanning.Initialized Then
                Return False
            End If
            ' Counts distinct, non-empty insert RFIDs of this order that are in positions 1–72 or
            ' 81–84 on this machine or its sister machine. The count must equal
            ' Number_of_cavities. With two cavities the list holds A, B, B and an empty string,
            ' which gives 2 distinct non-empty values and so matches 2.
            Dim strSql As String = "select count(distinct insert_rfid) as count from object_placell_tool_list where ((insert_pos between 1 and 72) or (insert_pos between 81 and 84))" & vbCrLf
            ' The four RFIDs are quoted through SqlText. Empty ones, such as those from a
            ' two-cavity layout, are dropped by the next condition.
            strSql &= "and insert_rfid in ('" & SqlText(orderPlanning.Order1_cavity1_rfid) & "', '" & SqlText(orderPlanning.Order1_cavity2_rfid) & "', '" & SqlText(orderPlanning.Order2_cavity1_rfid) & "', '" & SqlText(orderPlanning.Order2_cavity2_rfid) & "')" & vbCrLf
            strSql &= "and insert_rfid <> ''" & vbCrLf
            If Not String.IsNullOrEmpty(Sister_machine) Then
                strSql &= "and machine_id in ('" & SqlText(machine_id) & "', '" & SqlText(Sister_machine) & "')"
            Else
                strSql &= "and machine_id = '" & SqlText(machine_id) & "'"
            End If

            Dim ds As DataSet = ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)
            OnLoggValue("Checking available inserts with sql: " & strSql)
            If ds_is_valid(ds) Then
                OnLoggValue("Found " & ds.Tables(0).Rows(0)("count"))
                ' The count is compared with Number_of_cavities. With 4 cavities and only three of
                ' the four inserts present, the count is 3 and the result is False.
                Return ds.Tables(0).Rows(0)("count") = Number_of_cavities
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - IsOrderRunnable, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The machine comes from the value of the Machine_order_change parameter and can differ from
    ''' this module's machine_id. Returns Nothing when the link is not in the dictionary.
    ''' </summary>
    Private Function GetOrderMachine() As String
        Try
            If dictProcess_parameters.ContainsKey(Machine_order_change_link) Then
                ' vtqItem.Value is returned as the machine id through implicit conversion. A
                ' Nothing vtqItem throws, and the Catch returns Nothing.
                Return dictProcess_parameters(Machine_order_change_link).vtqItem.Value
            Else
                OnLoggValue("Machine_order_change_link: " & Machine_order_change_link & " was not found.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - GetOrderMachine, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    Private Function StartOrderInFensavo(ByRef orderPlanningData As OrderPlanningData) As Boolean
        Try
            If orderPlanningData Is Nothing Then
                Return False
            End If
            If Not orderPlanningData.Loaded Then
                OnLoggValue("Unable to start order in fensavo. Order is not loaded.")
                ' A slot with no loaded order counts as success, so DoWork goes on to set the
                ' flags.
                Return True
            End If
            Dim started As Boolean = False
            'Ifelse added to check if two different cards is running on the machine.
            If orderPlanningData.Order1_card_no = orderPlanningData.Order2_card_no Or Number_of_cavities = 1 Then
                OnLoggValue("Starting one order Order1_card_no: " & orderPlanningData.Order1_card_no & ", Order2_card_no: " & orderPlanningData.Order2_card_no & ", Number_of_cavities: " & Number_of_cavities)
                started = StartOrder(orderPlanningData, 1, Number_of_cavities)
                If Not started Then
                    OnLoggValue("Failed to start order")
                End If
            Else
                OnLoggValue("Starting two orders Order1_card_no: " & orderPlanningData.Order1_card_no & ", Order2_card_no: " & orderPlanningData.Order2_card_no & ", Number_of_cavities: " & Number_of_cavities)
                ' The second order starts only if the first one started.
                started = StartOrder(orderPlanningData, 1, CInt(Number_of_cavities / 2))
                If Not started Then
                    OnLoggValue("Failed to start order 1 ")
                End If
                If started Then
                    started = StartOrder(orderPlanningData, 2, CInt(Number_of_cavities / 2))
                    If Not started Then
                        OnLoggValue("Failed to start order 2")
                    End If
                End If
            End If
            If started Then
                ' And evaluates both calls, so the bundle is locked even when setting the running
                ' status fails. Either failure returns False.
                Return (SetBundleStatus(orderPlanningData.Order_run_id, ORDER_STATUS_RUNNING) And LockBundle(orderPlanningData.Order_run_id))
            End If

        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - StartOrderInFensavo, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function WriteOrderToRunFlag(ByVal value As Object) As Boolean
        Dim startTime As DateTime = Now
        Dim success As Boolean = False
        Try
            ' A missing key or an empty Opc_item returns False without any write attempt.
            If dictProcess_parameters.ContainsKey(Order_to_run_link) Then
                If Not String.IsNullOrEmpty(dictProcess_parameters(Order_to_run_link).Opc_item) Then
                    ' Retries for up to five minutes and waits 500 ms after every attempt,
                    ' including the one that succeeds.
                    While success = False And startTime.AddMinutes(5) > Now
                        Try
                            success = WriteOpcValue(dictProcess_parameters(Order_to_run_link), value)
                            Threading.Thread.Sleep(500)
                        Catch ex As Exception
                            ' An exception counts as a failed attempt, and the loop tries again
                            ' while time remains.
                            success = False
                        End Try
                    End While
                    ' False when no write succeeded within five minutes.
                    Return success
                Else
                    OnLoggValue("Order_to_run_link opc_item is empty. Unable to write order to run flag.")
                End If
            Else
                OnLoggValue("Order_to_run_link not found. Unable to write order to run flag.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - WriteOrderToRunFlag, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function WriteOrderListUpdatingFlag(ByVal value As Object) As Boolean
        Dim startTime As DateTime = Now
        Dim success As Boolean = False
        Try
            If dictProcess_parameters.ContainsKey(Order_list_updating_link) Then
                If Not String.IsNullOrEmpty(dictProcess_parameters(Order_list_updating_link).Opc_item) Then
                    ' Retries for up to five minutes and waits 500 ms after every attempt,
                    ' including the one that succeeds.
                    While success = False And startTime.AddMinutes(5) > Now
                        Try
                            success = WriteOpcValue(dictProcess_parameters(Order_list_updating_link), value)
                            Threading.Thread.Sleep(500)
                        Catch ex As Exception
                            success = False
                        End Try
                    End While
                    Return success
                Else
                    OnLoggValue("Order_list_updating opc_item is empty. Unable to write order list updating flag.")
                End If
            Else
                OnLoggValue("Order_list_updating not found. Unable to write order list updating flag.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - WriteOrderListUpdatingFlag, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' orderIndex 1 or 2 picks that order's fields, and any other value returns False. Success
    ''' means call_code 0.
    ''' </summary>
    Private Function StartOrder(ByVal OrderPlanningData As OrderPlanningData, ByVal orderIndex As Integer, ByVal Cavities As Integer) As Boolean
        If orderIndex < 1 Or orderIndex > 2 Then
            Return False
        End If
        Dim start_work_order As New FensavoJsonSendData(FensavoJsonFunctions.Functions.start_work_order)
        ' Sends the slot's Order_machine_id, the signalling machine set by LoadOrderPlan, not this
        ' module's machine_id.
        start_work_order.AddValue("machine_id", OrderPlanningData.Order_machine_id)
        If orderIndex = 1 Then
            start_work_order.AddValue("card_no", OrderPlanningData.Order1_card_no)
        Else
            start_work_order.AddValue("card_no", OrderPlanningData.Order2_card_no)
        End If
        If orderIndex = 1 Then
            start_work_order.AddValue("work_order_no", OrderPlanningData.Order_number1)
        Else
            start_work_order.AddValue("work_order_no", OrderPlanningData.Order_number2)
        End If
        If orderIndex = 1 Then
            start_work_order.AddValue("part_no", OrderPlanningData.Part_no1)
        Else
            start_work_order.AddValue("part_no", OrderPlanningData.Part_no2)
        End If
        If orderIndex = 1 Then
            start_work_order.AddValue("part_description", OrderPlanningData.Part_description1)
        Else
            start_work_order.AddValue("part_description", OrderPlanningData.Part_description2)
        End If
        ' The cavity count chosen by StartOrderInFensavo: the full count for one order, or half
        ' for each of two.
        start_work_order.AddValue("insatser", Cavities)
        ' For the company id checked in ReloadSettings, the planned quantity is doubled.
        If Planning_is_divided_by_inserts Then
            start_work_order.AddValue("work_order_qty", OrderPlanningData.Prod_qty * 2)
        Else
            start_work_order.AddValue("work_order_qty", OrderPlanningData.Prod_qty)
        End If
        If orderIndex = 1 Then
            ' These times are 0 when the view held DBNull.
            start_work_order.AddValue("plan_cycle_time", OrderPlanningData.Order1_plan_cycle_time)
        Else
            start_work_order.AddValue("plan_cycle_time", OrderPlanningData.Order2_plan_cycle_time)
        End If
        If orderIndex = 1 Then
            start_work_order.AddValue("planned_setup_time", OrderPlanningData.Order1_planned_setup_time)
        Else
            start_work_order.AddValue("planned_setup_time", OrderPlanningData.Order2_planned_setup_time)
        End If
        If orderIndex = 1 Then
            start_work_order.AddValue("op_number", OrderPlanningData.Order1_op_no)
        Else
            start_work_order.AddValue("op_number", OrderPlanningData.Order2_op_no)
        End If
        If orderIndex = 1 Then
            ' tool_id is sent only when a tool is known.
            If Not String.IsNullOrEmpty(OrderPlanningData.Order1_cavity1) Then
                start_work_order.AddValue("tool_id", OrderPlanningData.Order1_cavity1)
            End If
        Else
            If Not String.IsNullOrEmpty(OrderPlanningData.Order2_cavity1) Then
                start_work_order.AddValue("tool_id", OrderPlanningData.Order2_cavity1)
            End If
        End If
        ' Both orders of a pair send the same bundle number, because Order_run_id is shared by the
        ' slot.
        start_work_order.AddValue("bundle_no", OrderPlanningData.Order_run_id)

        Dim response As FensavoReturnData = start_work_order.Execute
        OnLoggValue("Response: " & response.call_message)
        ' Only call_code 0 counts as started. The call message is logged either way.
        Return response.call_code = 0
    End Function
End Class
