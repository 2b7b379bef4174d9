' Stand-in for DevExpress XtraReports end-user designer (XtraReports.UI.ReportDesignTool and
' XtraReports.UserDesigner, not served by any registry): the design tool keeps the report it was
' given and its design form's MDI controller; no designer window is shown, so no design panel
' is ever loaded.
Namespace Global.DevExpress.XtraReports.UserDesigner

    Public Enum ReportCommand
        None = 0
        NewReport = 1
        OpenFile = 2
        SaveFile = 3
        SaveFileAs = 4
        Closing = 5
    End Enum

    Public Enum ReportState
        None = 0
        Opening = 1
        Opened = 2
        Changed = 3
        Saved = 4
        Closing = 5
    End Enum

    Public Interface ICommandHandler
        Sub HandleCommand(command As ReportCommand, args As Object())
        Function CanHandleCommand(command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean
    End Interface

    ''' <summary>A design surface for one report; keeps the command handlers it is given.</summary>
    Public Class XRDesignPanel
        Inherits Panel

        Public Property Report As DevExpress.XtraReports.UI.XtraReport
        Public Property ReportState As ReportState
        Public ReadOnly Property CommandHandlers As New List(Of ICommandHandler)()

        Public Sub AddCommandHandler(handler As ICommandHandler)
            CommandHandlers.Add(handler)
        End Sub

    End Class

    Public Class DesignerLoadedEventArgs
        Inherits EventArgs

        Public Sub New(designerHost As System.ComponentModel.Design.IDesignerHost)
            Me.DesignerHost = designerHost
        End Sub

        Public ReadOnly Property DesignerHost As System.ComponentModel.Design.IDesignerHost
    End Class

    Public Delegate Sub DesignerLoadedEventHandler(sender As Object, e As DesignerLoadedEventArgs)

    Public Class XRDesignMdiController
        Inherits Component

        Public Event DesignPanelLoaded As DesignerLoadedEventHandler
    End Class

    Public Class XRDesignForm
        Inherits Form

        Public ReadOnly Property DesignMdiController As New XRDesignMdiController()
    End Class

End Namespace

Namespace Global.DevExpress.XtraReports.UI

    ''' <summary>Opens a report in the end-user designer; here nothing is shown.</summary>
    Public Class ReportDesignTool
        Implements IDisposable

        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport
        Public ReadOnly Property DesignForm As New DevExpress.XtraReports.UserDesigner.XRDesignForm()

        Public Sub ShowDesigner()
        End Sub

        Public Sub ShowRibbonDesigner()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            DesignForm.Dispose()
        End Sub
    End Class

End Namespace
