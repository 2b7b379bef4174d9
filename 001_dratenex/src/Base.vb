''' <summary>
''' ProcessListItem pairs a name with a checked flag, shows the name through ToString, and takes its
''' disposal from Base. Base's public Dispose calls the overridable Dispose(True) and suppresses
''' finalization. The override checks the shared disposed flag first and then hands on to Base,
''' which sets that flag. Base sets disposed after its check whether or not it was already set, so
''' the flag stays True once any Dispose call has finished.
''' </summary>
<Serializable()> _
Public Class ProcessListItem
   Inherits Base
    Private Name As String
    Private Checked As Boolean

    Public Property strName() As String
        Get
            Return Name
        End Get
        Set(ByVal value As String)
            Name = value
        End Set
    End Property
    Public Property bolChecked() As Boolean
        Get
            Return Checked
        End Get
        Set(ByVal value As Boolean)
            Checked = value
        End Set
    End Property
    Public Sub New(ByVal Name As String, ByVal Checked As Boolean)
        Me.Name = Name
        Me.Checked = Checked
    End Sub
    Public Overrides Function ToString() As String
        Return Name
    End Function
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposed Then
            If disposing Then
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
Public Class Base
    Implements IDisposable
    Protected disposed As Boolean = False
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not disposed Then
            If disposing Then
            End If
        End If
        disposed = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
