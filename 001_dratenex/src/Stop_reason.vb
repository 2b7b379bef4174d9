''' <summary>
''' Data record for one machine stop, adding to what it inherits from Machine. It holds the stop's
''' time, reason, description, note, start and end dates, a number, a flag for whether a note
''' exists, and a record type. Every property is a plain getter and setter over its own private
''' field, with no checks tying the values together.
''' </summary>
Public Class Stop_reason
    Inherits Machine

    Private dblStop_time As Double
    Private strStop_reason As String
    Private strStop_description As String
    Private strStop_note As String
    Private dteStop_from As Date
    Private dteStop_to As Date
    Private dblStop_nr As Double
    Private bolStop_note_exist As Boolean
    Private strRecord_type As String

    Public Property Record_type As String
        Get
            Return Me.strRecord_type
        End Get
        Set(ByVal value As String)
            Me.strRecord_type = value
        End Set
    End Property
    Public Property Stop_time As Double
        Get
            Return Me.dblStop_time
        End Get
        Set(ByVal value As Double)
            Me.dblStop_time = value
        End Set
    End Property
    ''' <summary>
    ''' The property named tz reads and writes the field strStop_reason. No property here is named
    ''' Stop_reason.
    ''' </summary>
    Public Property tz As String
        Get
            Return Me.strStop_reason
        End Get
        Set(ByVal value As String)
            Me.strStop_reason = value
        End Set
    End Property

    Public Property Stop_description As String
        Get
            Return Me.strStop_description
        End Get
        Set(ByVal value As String)
            Me.strStop_description = value
        End Set
    End Property

    Public Property Stop_note As String
        Get
            Return Me.strStop_note
        End Get
        Set(ByVal value As String)
            Me.strStop_note = value
        End Set
    End Property
    Public Property Stop_from As Date
        Get
            Return Me.dteStop_from
        End Get
        Set(ByVal value As Date)
            Me.dteStop_from = value
        End Set
    End Property

    Public Property Stop_to As Date
        Get
            Return Me.dteStop_to
        End Get
        Set(ByVal value As Date)
            Me.dteStop_to = value
        End Set
    End Property

    Public Property Stop_nr As Double
        Get
            Return Me.dblStop_nr
        End Get
        Set(ByVal value As Double)
            Me.dblStop_nr = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is stored separately and is not derived from Stop_note, so code that sets a note
    ''' must also set this flag to keep the two in step.
    ''' </summary>
    Public Property Stop_note_exist As Boolean
        Get
            Return Me.bolStop_note_exist
        End Get
        Set(ByVal value As Boolean)
            Me.bolStop_note_exist = value
        End Set
    End Property

End Class
