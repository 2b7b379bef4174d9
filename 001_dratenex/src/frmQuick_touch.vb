Imports System.ComponentModel
Imports NCalc
Imports Newtonsoft.Json
Imports System.Web
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports System.Threading
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnStop_reason_119 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_120 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_125 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_124 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_123 As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_122 As System.Windows.Forms.Button
    Friend WithEvents btnQuick_touch_settings As System.Windows.Forms.Button
    Friend WithEvents pbQuick_touch_refresh As System.Windows.Forms.PictureBox
    Friend WithEvents pbQuick_touch_refresh_in_progress As System.Windows.Forms.PictureBox
    Friend WithEvents lblQuick_touch_stopreason_machine_header As System.Windows.Forms.Label
    Friend WithEvents pbLast_good_update As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel31 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gpbRefresh_status As System.Windows.Forms.GroupBox

    Private strCompany As String  'Company record to be used
    Private strCompany_id As String
    Private strCollector_IP As String
    Private strMachine_font As String
    ''' <summary>
    ''' Kept as text, so it must be converted to a number before a Font can be built from it; a
    ''' value with a decimal separator parses differently under different cultures.
    ''' </summary>
    Private strMachine_fontsize As String
    Private strStopreason_font As String
    ''' <summary>
    ''' Like strMachine_fontsize, this needs converting to a number before use.
    ''' </summary>
    Private strStopreason_fontsize As String

    Private dsMachines As DataSet  'Dataset for last retrieval from machines pref table


    ''' <summary>
    ''' The name has no directory part, so a path built from it alone resolves against the process's
    ''' current directory, not necessarily the program folder.
    ''' </summary>
    Const FENSAVO_QUICKTOUCH_LOGGFILE_NAME As String = "fensavo_quick_touch"
    ''' <summary>
    ''' Holds Date.MinValue until the first failed retrieval, so before any failure a comparison
    ''' with dtLast_good_data_retrieval ranks this as the oldest.
    ''' </summary>
    Private dtLast_failed_data_retrieval As Date  'Time and date for the last failed data retrieval
    ''' <summary>
    ''' Also Date.MinValue until the first good retrieval, so if neither has happened the two dates
    ''' are equal.
    ''' </summary>
    Private dtLast_good_data_retrieval As Date  'Time and date for the last good data retrieval
    ''' <summary>
    ''' Only meaningful together with ptMouse_up_left_right from the same press; both default to (0,
    ''' 0). The horizontal distance is the difference of the two X values, e.g. down at X 400 and up
    ''' at X 150 gives 250 pixels.
    ''' </summary>
    Private ptMouse_down_left_right As Point ' X and Y coordinates for where the mouse button was pressed down
    Private ptMouse_up_left_right As Point  ' X and Y coordinates for where the mouse button was released
    ''' <summary>
    ''' Being a CheckState, this can also hold Indeterminate besides Checked and Unchecked.
    ''' </summary>
    Private csShow_machine_ID As CheckState  'This indicates whether the machine id and description should be shown, or just the machine description.
End Class
