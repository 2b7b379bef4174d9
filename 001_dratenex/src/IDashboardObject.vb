' Contracts for dashboard tiles. A tile reloads and refreshes its data from a DataSet, takes
' position and styling from a menu, and chooses which layers it shows on. It also saves its
' settings and raises a click message. Optional interfaces add text scaling and a colour for when
' there is no production.
Imports DevExpress.XtraEditors
Public Interface IDashboardObject
    Event ObjectClicked(message As String)

    Sub UpdateObject()
    Sub LoadData()
    Sub UpdateData(data As DataSet)

    ''' <summary>
    ''' Every layout and header setting arrives in one call, so a menu can apply all its edits at
    ''' once; both location and size are passed as Points.
    ''' </summary>
    Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer)
    Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean)
    Sub SaveSettings()

    Property UseDashboardExternalDataSource As Boolean
    Property UseDashboardStatusViewClient As Boolean
    Property ObjectVisibleInCurrentLayer As Boolean

End Interface

Public Interface IDashboardObjectTextScaling
    Sub UpdateTextScaleFactor(ScaleFactor As Double)

End Interface

Public Interface IDashboardColorWhenNoProduction
    Property ColorWhenNoProduction() As String
End Interface
