' Carries a parameter DataSet and display flags to a new ucSF302, made on every CreateUserControl
' call. Three constructors set progressively more of the flags, and any flag a constructor does
' not take stays False. The one-argument form therefore gives a control with every option off and
' touch UI not overridden.
Imports DevExpress.Data.Filtering
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.XtraPrintingLinks

Public Class FensavoFactorySF302Creator
    Implements IFensavoUserControlCreator

    Private Property dsParam As DataSet

    Private Property bolFocus_started_row As Boolean
    Private Property bolSF305_active As Boolean


    ''' <summary>
    ''' Plain private fields set only by the six-argument constructor; the other two constructors
    ''' leave both False.
    ''' </summary>
    Dim bolSelect_all As Boolean = False
    Dim bolInclude_bundle_no As Boolean = False

    ''' <summary>
    ''' Optional in both longer constructors, defaulting to False, and passed last to ucSF302.
    ''' </summary>
    Private Property Override_touch_UI As Boolean
    Public Sub New(pds As DataSet)

        Me.dsParam = pds

    End Sub

    Public Sub New(pds As DataSet, ByVal pbolFocus_started_row As Boolean, ByVal pbolSF305_active As Boolean, Optional bolOverride_touch_UI As Boolean = False)

        Me.dsParam = pds
        Me.bolFocus_started_row = pbolFocus_started_row
        Me.bolSF305_active = pbolSF305_active
        Me.Override_touch_UI = bolOverride_touch_UI

    End Sub


    Public Sub New(pds As DataSet, ByVal pbolFocus_started_row As Boolean, ByVal pbolSF305_active As Boolean, ByVal bolSelect_all As Boolean, ByVal bolInclude_bundle_no As Boolean, Optional bolOverride_touch_UI As Boolean = False)

        Me.dsParam = pds
        Me.bolFocus_started_row = pbolFocus_started_row
        Me.bolSF305_active = pbolSF305_active
        Me.Override_touch_UI = bolOverride_touch_UI

        Me.bolSelect_all = bolSelect_all
        Me.bolInclude_bundle_no = bolInclude_bundle_no

    End Sub


    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Dim ucSF302 As New ucSF302(dsParam, bolFocus_started_row, bolSF305_active, bolSelect_all, bolInclude_bundle_no, Override_touch_UI)
        Return ucSF302


    End Function
End Class
