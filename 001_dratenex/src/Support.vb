''' <summary>
''' Plain data holder for a support ticket. Setters store values unchecked, so strings start as
''' Nothing, booleans as False and dates as the default Date until assigned.
''' </summary>
Public Class Support
    ''' <summary>
    ''' Backing field for Support_date; until assigned it holds Date.MinValue, which callers cannot
    ''' tell apart from a value deliberately set to that date.
    ''' </summary>
    Private dteSupport_date As Date

    Public Property Support_date() As Date
        Get
            Return dteSupport_date
        End Get
        Set(ByVal value As Date)
            ' The value is stored without any comparison to Last_updated, so a support date later
            ' than the last update is kept as given.
            dteSupport_date = value
        End Set
    End Property

    ''' <summary>
    ''' Heading, Support_text and Answer are independent strings; assigning one leaves the others
    ''' untouched, and an empty string is stored as is rather than turned into Nothing.
    ''' </summary>
    Private strHeading As String

    Public Property Heading() As String
        Get
            Return strHeading
        End Get
        Set(ByVal value As String)
            strHeading = value
        End Set
    End Property

    ''' <summary>
    ''' This Email is a separate field from Support_user.Email, and nothing in either class copies
    ''' one to the other.
    ''' </summary>
    Private strEmail As String

    Public Property Email() As String
        Get
            Return strEmail
        End Get
        Set(ByVal value As String)
            strEmail = value
        End Set
    End Property

    Private strSupport_text As String

    Public Property Support_text() As String
        Get
            Return strSupport_text
        End Get
        Set(ByVal value As String)
            strSupport_text = value
        End Set
    End Property

    ''' <summary>
    ''' Status is free text; the getter returns exactly what was last assigned, with no trimming or
    ''' case change.
    ''' </summary>
    Private strStatus As String

    Public Property Status() As String
        Get
            Return strStatus
        End Get
        Set(ByVal value As String)
            strStatus = value
        End Set
    End Property

    Private bolCharge As Boolean

    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Public Property Charge() As Boolean
        Get
            Return bolCharge
        End Get
        Set(ByVal value As Boolean)
            bolCharge = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no range check, so zero or negative values are kept.
    ''' </summary>
    Private intPeriod_30_min As Integer

    Public Property Period_30_min() As Integer
        Get
            Return intPeriod_30_min
        End Get
        Set(ByVal value As Integer)
            ' Charge and Period_30_min are not linked, so a ticket may hold a nonzero period with
            ' Charge False, or Charge True with a period of zero.
            intPeriod_30_min = value
        End Set
    End Property

    Private strAnswer As String

    Public Property Answer() As String
        Get
            Return strAnswer
        End Get
        Set(ByVal value As String)
            strAnswer = value
        End Set
    End Property

    Private strSupport_application As String

    Public Property Support_application() As String
        Get
            Return strSupport_application
        End Get
        Set(ByVal value As String)
            strSupport_application = value
        End Set
    End Property

    Private strRequest_type As String

    Public Property Request_type() As String
        Get
            Return strRequest_type
        End Get
        Set(ByVal value As String)
            strRequest_type = value
        End Set
    End Property

    ''' <summary>
    ''' Support_priority and Support_priority_text are stored separately; setting one does not
    ''' derive or refresh the other, so the two can disagree.
    ''' </summary>
    Private strSupport_priority As String

    Public Property Support_priority() As String
        Get
            Return strSupport_priority
        End Get
        Set(ByVal value As String)
            strSupport_priority = value
        End Set
    End Property

    ''' <summary>
    ''' Company and Owner are plain strings; the class holds no reference to a Support_user object,
    ''' so nothing ties a ticket to a user record.
    ''' </summary>
    Private strCompany As String

    Public Property Company() As String
        Get
            Return strCompany
        End Get
        Set(ByVal value As String)
            strCompany = value
        End Set
    End Property

    ''' <summary>
    ''' Not updated by any other setter. It changes only when assigned directly.
    ''' </summary>
    Private dteLast_updated As Date

    Public Property Last_updated() As Date
        Get
            Return dteLast_updated
        End Get
        Set(ByVal value As Date)
            ' Assigning Last_updated does not change Support_date, and no check keeps it at or
            ' after Support_date.
            dteLast_updated = value
        End Set
    End Property

    ''' <summary>
    ''' Not set by the Status setter. It changes only when assigned directly.
    ''' </summary>
    Private bolStatus_change As Boolean

    Public Property Status_change() As Boolean
        Get
            Return bolStatus_change
        End Get
        Set(ByVal value As Boolean)
            bolStatus_change = value
        End Set
    End Property

    ''' <summary>
    ''' Mobile_phone and Direct_phone are kept as raw strings with no format check, so a number with
    ''' spaces or a leading plus is stored unchanged.
    ''' </summary>
    Private strMobile_phone As String

    Public Property Mobile_phone() As String
        Get
            Return strMobile_phone
        End Get
        Set(ByVal value As String)
            strMobile_phone = value
        End Set
    End Property

    Private strDirect_phone As String

    Public Property Direct_phone() As String
        Get
            Return strDirect_phone
        End Get
        Set(ByVal value As String)
            strDirect_phone = value
        End Set
    End Property

    Private strSupport_priority_text As String

    Public Property Support_priority_text() As String
        Get
            Return strSupport_priority_text
        End Get
        Set(ByVal value As String)
            strSupport_priority_text = value
        End Set
    End Property

    ''' <summary>
    ''' Internal_notes is a separate field from Answer; writing one never alters the other.
    ''' </summary>
    Private strInternal_notes As String

    Public Property Internal_notes() As String
        Get
            Return strInternal_notes
        End Get
        Set(ByVal value As String)
            strInternal_notes = value
        End Set
    End Property

    Private strOwner As String

    Public Property Owner() As String
        Get
            Return strOwner
        End Get
        Set(ByVal value As String)
            ' Owner is stored as given, so Nothing and the empty string stay distinct values for
            ' callers to check.
            strOwner = value
        End Set
    End Property
End Class
