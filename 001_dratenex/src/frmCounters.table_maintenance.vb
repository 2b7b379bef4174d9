' Adds a machine identifier property, database schema upkeep and close-time cleanup to the
' frmCounters form. The machine_id property reads and writes the class field strMachine_id.
' table_maintenance sends guarded SQL batches through Fensavo_ExecSql_NoReturn using the
' class-level connection_string. It first creates the object_coils table if it is absent, and only
' then adds any missing columns, because each ALTER needs the table to exist. If a checked step
' fails, the form shows a message and closes. Closing the form runs frmCounters_FormClosing, which
' clears frmetouch.bolSF67_form_is_showing and calls frmetouch.counter_form_showing_state(False).
Option Explicit On

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Threading
Imports System.Web.UI
Imports System.Web.Script.Serialization
Imports FensavoDataLayer.FensavoData

Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The value is stored in strMachine_id without any check, so an empty string or Nothing is
    ''' kept exactly as given, and the getter returns the stored value unchanged.
    ''' </summary>
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
        End Set
    End Property

    ''' <summary>
    ''' Each step builds one T-SQL batch that first tests the system catalog, so running the method
    ''' again on a complete schema changes nothing. Only the create-table step and the company_id
    ''' and machine_id steps check the result; any exception from those, or from the data call
    ''' itself, goes to the Catch block.
    ''' </summary>
    Private Sub table_maintenance()
        ' One buffer is reused for every batch. Each batch starts with a plain assignment rather
        ' than &=, which drops the previous batch's text before the next one is built.
        Dim strtSQL As String = ""

        Try

            ' The test looks only for a name in sysobjects. Any existing object called
            ' object_coils, of any type, stops the CREATE TABLE from running.
            strtSQL = "if not exists(select 1 from sysobjects where name = 'object_coils')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= "CREATE TABLE dbo.object_coils(" & vbNewLine
            ' IDENTITY(1,1) numbers rows from 1 upward in steps of 1, so inserts must not supply
            ' record_no.
            strtSQL &= "record_no int IDENTITY(1,1) NOT NULL," & vbNewLine
            strtSQL &= "company_id varchar(20) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            ' Positions 1 to 5 each get the same six columns with the suffix _1 to _5. Position 1
            ' declares coil_wo before coil_state, which affects only the physical column order.
            strtSQL &= "counter_1 bigint NULL," & vbNewLine
            strtSQL &= "last_known_counter_1 bigint NULL," & vbNewLine
            strtSQL &= "wo_counter_value_1 nvarchar(100) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "wo_text_1 nvarchar(200) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "coil_wo_1 smallint NULL," & vbNewLine
            strtSQL &= "coil_state_1 bit NULL," & vbNewLine

            strtSQL &= "counter_2 bigint NULL," & vbNewLine
            strtSQL &= "last_known_counter_2 bigint NULL," & vbNewLine
            strtSQL &= "wo_counter_value_2 nvarchar(100) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "wo_text_2 nvarchar(200) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "coil_state_2 bit NULL," & vbNewLine
            strtSQL &= "coil_wo_2 smallint NULL," & vbNewLine

            strtSQL &= "counter_3 bigint NULL," & vbNewLine
            strtSQL &= "last_known_counter_3 bigint NULL," & vbNewLine
            strtSQL &= "wo_counter_value_3 nvarchar(100) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "wo_text_3 nvarchar(200) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "coil_state_3 bit NULL," & vbNewLine
            strtSQL &= "coil_wo_3 smallint NULL," & vbNewLine

            strtSQL &= "counter_4 bigint NULL," & vbNewLine
            strtSQL &= "last_known_counter_4 bigint NULL," & vbNewLine
            strtSQL &= "wo_counter_value_4 nvarchar(100) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "wo_text_4 nvarchar(200) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "coil_state_4 bit NULL," & vbNewLine
            strtSQL &= "coil_wo_4 smallint NULL," & vbNewLine

            strtSQL &= "counter_5 bigint NULL," & vbNewLine
            strtSQL &= "last_known_counter_5 bigint NULL," & vbNewLine
            strtSQL &= "wo_counter_value_5 nvarchar(100) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "wo_text_5 nvarchar(200) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "coil_state_5 bit NULL," & vbNewLine
            strtSQL &= "coil_wo_5 smallint NULL," & vbNewLine

            ' There is one quantity column per position. These are added again below for tables
            ' that already exist without them.
            strtSQL &= "coil_wo1_qty int NULL," & vbNewLine
            strtSQL &= "coil_wo2_qty int NULL," & vbNewLine
            strtSQL &= "coil_wo3_qty int NULL," & vbNewLine
            strtSQL &= "coil_wo4_qty int NULL," & vbNewLine
            strtSQL &= "coil_wo5_qty int NULL," & vbNewLine

            strtSQL &= "machine_id varchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "part_no_pos_1 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "part_no_pos_2 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "part_no_pos_3 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "part_no_pos_4 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "part_no_pos_5 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            ' A newly created table gets work_order_no_pos_* as nvarchar(20). The later ALTER
            ' steps add varchar(20), but they only run when the column is missing, so a table made
            ' here keeps nvarchar.
            strtSQL &= "work_order_no_pos_1 nvarchar(20) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "work_order_no_pos_2 nvarchar(20) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "work_order_no_pos_3 nvarchar(20) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "work_order_no_pos_4 nvarchar(20) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "work_order_no_pos_5 nvarchar(20) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "card_no_pos1 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL, " & vbNewLine
            strtSQL &= "card_no_pos2 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "card_no_pos3 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            strtSQL &= "card_no_pos4 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL," & vbNewLine
            ' The last column has no trailing comma because the closing parenthesis comes next; a
            ' column added after this one would need a comma here.
            strtSQL &= "card_no_pos5 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= ") " & vbNewLine
            strtSQL &= "End"

            ' UCase$ makes the check case-insensitive, so "ok" and "Ok" also pass. Any other reply
            ' throws, which skips every later step and goes to the Catch block.
            If UCase$((Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15))) <> "OK" Then
                Throw New Exception("Could not add table object_coils.")
            End If

            ' The join on id finds the column named company_id in the table object_coils. This
            ' adds the column to an existing table that lacks it. With no COLLATE clause, it takes
            ' the database default collation rather than Finnish_Swedish_CI_AS.
            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'company_id')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add company_id varchar(20)" & vbNewLine
            strtSQL &= "End"
            If UCase$((Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15))) <> "OK" Then
                Throw New Exception("Could not add column company_id to table object_coils.")
            End If

            ' This follows the same pattern as company_id, and a failure here also aborts the rest
            ' of the method through the exception.
            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'machine_id')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add machine_id varchar(50)" & vbNewLine
            strtSQL &= "End"
            If UCase$((Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15))) <> "OK" Then
                Throw New Exception("Could not add column machine_id to table object_coils.")
            End If

            ' From here on, the return value is discarded. If one of these batches fails, no
            ' message is shown, the method carries on with the next column, and the form stays
            ' open.
            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'part_no_pos_1')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add part_no_pos_1 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'part_no_pos_2')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add part_no_pos_2 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'part_no_pos_3')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add part_no_pos_3 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'part_no_pos_4')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add part_no_pos_4 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'part_no_pos_5')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add part_no_pos_5 nvarchar(50) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            ' This adds varchar(20) rather than the nvarchar(20) used in CREATE TABLE, so the
            ' column type depends on whether the table was created here or extended here.
            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'work_order_no_pos_1')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add work_order_no_pos_1 varchar(20) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'work_order_no_pos_2')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add work_order_no_pos_2 varchar(20) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'work_order_no_pos_3')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add work_order_no_pos_3 varchar(20) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'work_order_no_pos_4')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add work_order_no_pos_4 varchar(20) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'work_order_no_pos_5')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add work_order_no_pos_5 varchar(20) COLLATE Finnish_Swedish_CI_AS NULL" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            ' The quantity columns are added without a NOT NULL clause, so existing rows are not
            ' given a value by these statements.
            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'coil_wo1_qty')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add coil_wo1_qty int" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'coil_wo2_qty')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add coil_wo2_qty int" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'coil_wo3_qty')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add coil_wo3_qty int" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'coil_wo4_qty')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add coil_wo4_qty int" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

            strtSQL = "if not exists(select 1 from sysobjects so, syscolumns sc where so.id = sc.id and so.name = 'object_coils' and sc.name = 'coil_wo5_qty')" & vbNewLine
            strtSQL &= "begin " & vbNewLine
            strtSQL &= " alter table object_coils add coil_wo5_qty int" & vbNewLine
            strtSQL &= "End"
            Fensavo_ExecSql_NoReturn(strtSQL, connection_string, "", 15)

        Catch ex As Exception
            ' The message is in Swedish and says an error occurred while the program checked the
            ' database structure, followed by the server's text from ex.Message. MsgBox is modal,
            ' so closing waits until the user dismisses it.
            MsgBox("Fel inträffade då programmet kontrollerade databasstrukturen, servern sa : " & ex.Message, MsgBoxStyle.Critical, "Fensavo - eTouch")
            ' Close raises FormClosing, so frmCounters_FormClosing runs here as well and resets
            ' the showing state in frmetouch before the base Dispose call.
            Me.Close()
            MyBase.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every close path, including the one from the table_maintenance Catch block. The
    ''' flag is cleared before counter_form_showing_state is called with False.
    ''' </summary>
    Private Sub frmCounters_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        frmetouch.bolSF67_form_is_showing = False
        frmetouch.counter_form_showing_state(False)
    End Sub
End Class
