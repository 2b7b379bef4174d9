Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports dorvario

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    'extra declarations
    Private WithEvents ucSmart_grid_1 As ucOverviewTable
    Private WithEvents ucSmart_grid_2 As ucOverviewTable

    ' >>> pocket
    Private WithEvents AlKPI As ArrayList 'pocket reference to the Attention keypoint(s)
    ''' <summary>
    ''' ArrayList holds Object, so every item read back needs a cast to its real type.
    ''' </summary>
    Private WithEvents AlKPI_controls As ArrayList 'pocket for the kpi controls

End Class
