Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Variabler"

#End Region

#Region "Properties"


#End Region

#Region "Event-definition"

#End Region

#Region "Timers"

#End Region

#Region "Metoder"

#End Region

End Class
