' Stand-in for DevExpress XtraScheduler (not served by any registry): scheduler control,
' storage and appointments. The storage keeps the appointments the code adds and hands them
' back; views and options are plain properties that keep their value; drawing is not rebuilt.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevExpress.XtraScheduler

    Public Enum AppointmentType
        Normal
        Pattern
        Occurrence
    End Enum

    Public Enum UsedAppointmentType
        None
        Recurring
        All
        [Custom]
    End Enum

    Public Enum FirstDayOfWeek
        Sunday
        Monday
        Tuesday
        Wednesday
        Thursday
        Friday
        Saturday
    End Enum

    Public Enum ToolTipVisibility
        [Default]
        Always
        Standard
        Never
    End Enum

    Public Enum SchedulerViewType
        Day
        Week
        Month
        Timeline
        FullWeek
        Year
        Gantt
    End Enum

    Public Class Appointment
        Public Sub New(type As AppointmentType)
            Me.Type = type
        End Sub
        Public ReadOnly Property Type As AppointmentType
        Public Property Start As Date
        Public Property [End] As Date
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property Location As String = ""
        Public Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
            Set(value As TimeSpan)
                [End] = Start + value
            End Set
        End Property
    End Class

    Public Class AppointmentCollection
        Inherits Collection(Of Appointment)
    End Class


    Public Class SchedulerDataStorage
        Inherits Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Appointments As New AppointmentCollection
        Public Property TimeZoneId As String
        Public Property EnableTimeZones As Boolean = True

        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return New Appointment(type)
        End Function
    End Class

    Public Class SchedulerStorage
        Inherits SchedulerDataStorage
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TimeRuler
        Public Property TimeZoneId As String
        Public Property UseClientTimeZone As Boolean = True
        Public Property Caption As String
        Public Property Visible As Boolean = True
    End Class

    Public Class SchedulerViewBase
        Public Property Enabled As Boolean = True
    End Class

    Public Class DayView
        Inherits SchedulerViewBase
        Public ReadOnly Property TimeRulers As New Collection(Of TimeRuler)
        Public Property TimeScale As TimeSpan = TimeSpan.FromMinutes(30)
    End Class

    Public Class WorkWeekView
        Inherits DayView
    End Class

    Public Class FullWeekView
        Inherits DayView
    End Class

    Public Class YearView
        Inherits SchedulerViewBase
        Public Property UseOptimizedScrolling As Boolean = True
    End Class

    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New DayView
        Public ReadOnly Property WorkWeekView As New WorkWeekView
        Public ReadOnly Property FullWeekView As New FullWeekView
        Public ReadOnly Property YearView As New YearView
    End Class

    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentCopy As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDrag As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentEdit As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentResize As UsedAppointmentType = UsedAppointmentType.All
    End Class

    Public Class SchedulerOptionsView
        Public Property FirstDayOfWeek As FirstDayOfWeek
        Public Property ToolTipVisibility As ToolTipVisibility
    End Class

    Public Class SchedulerOptionsBehavior
        Public Property ClientTimeZoneId As String
    End Class

    Public Class SchedulerControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Property DataStorage As SchedulerDataStorage
        Public ReadOnly Property Views As New SchedulerViewRepository
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization
        Public ReadOnly Property OptionsView As New SchedulerOptionsView
        Public ReadOnly Property OptionsBehavior As New SchedulerOptionsBehavior
        Public Property ActiveViewType As SchedulerViewType
        Public Property Start As Date

        ' The storage the control shows; a control without one gets its own.
        Public Property Storage As SchedulerDataStorage
            Get
                If DataStorage Is Nothing Then DataStorage = New SchedulerDataStorage
                Return DataStorage
            End Get
            Set(value As SchedulerDataStorage)
                DataStorage = value
            End Set
        End Property

    End Class

    Public Class AppointmentViewInfoCustomizingEventArgs
        Inherits EventArgs
        Public Sub New(viewInfo As Drawing.AppointmentViewInfo)
            Me.ViewInfo = viewInfo
        End Sub
        Public ReadOnly Property ViewInfo As Drawing.AppointmentViewInfo
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Drawing
    Public Class SelectableIntervalViewInfo
        Public Property ToolTipText As String
    End Class

    Public Class AppointmentViewInfo
        Inherits SelectableIntervalViewInfo
        Public Sub New(appointment As Appointment)
            Me.Appointment = appointment
        End Sub
        Public ReadOnly Property Appointment As Appointment
    End Class
End Namespace
