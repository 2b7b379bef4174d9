''' <summary>
''' Holds one Boolean visibility flag per menu item of the eTouch menu, each behind a Property with
''' a matching private field. No property checks, derives or raises anything, so the flags are fully
''' independent and any combination is allowed. Every flag is False until something outside this
''' class sets it, so an unset item counts as off. Adding a menu item means adding one field and one
''' property in the same pattern.
''' </summary>
Public Class eTouch_menu
    'Menu item Stop reason
    Private bolStop_reason_menu As Boolean
    Public Property Stop_reason_menu() As Boolean
        Get
            Return bolStop_reason_menu
        End Get
        Set(value As Boolean)
            bolStop_reason_menu = value
        End Set
    End Property
    'Menu item Scrap
    Private bolScrap_menu As Boolean
    Public Property Scrap_menu() As Boolean
        Get
            Return bolScrap_menu
        End Get
        Set(ByVal value As Boolean)
            bolScrap_menu = value
        End Set
    End Property
    'Menu item Consumption_tool
    Private bolConsumption_tool_menu As Boolean
    Public Property Consumption_tool_menu() As Boolean
        Get
            Return bolConsumption_tool_menu
        End Get
        Set(ByVal value As Boolean)
            bolConsumption_tool_menu = value
        End Set
    End Property
    'Menu item Print
    Private bolPrint_menu As Boolean
    Public Property Print_menu() As Boolean
        Get
            Return bolPrint_menu
        End Get
        Set(ByVal value As Boolean)
            bolPrint_menu = value
        End Set
    End Property
    'Menu item Machine_list
    Private bolMachine_list_menu As Boolean
    Public Property Machine_list_menu() As Boolean
        Get
            Return bolMachine_list_menu
        End Get
        Set(ByVal value As Boolean)
            bolMachine_list_menu = value
        End Set
    End Property
    'Menu item Statistics
    Private bolStatistics_menu As Boolean
    Public Property Statistics_menu() As Boolean
        Get
            Return bolStatistics_menu
        End Get
        Set(ByVal value As Boolean)
            bolStatistics_menu = value
        End Set
    End Property
    'Menu item Overview
    Private bolOverview_menu As Boolean
    Public Property Overview_menu() As Boolean
        Get
            Return bolOverview_menu
        End Get
        Set(ByVal value As Boolean)
            bolOverview_menu = value
        End Set
    End Property
    'Menu item Activities
    Private bolActivities_menu As Boolean
    Public Property Activities_menu() As Boolean
        Get
            Return bolActivities_menu
        End Get
        Set(ByVal value As Boolean)
            bolActivities_menu = value
        End Set
    End Property
    'Menu item Notes
    Private bolNotes_menu As Boolean
    Public Property Notes_menu() As Boolean
        Get
            Return bolNotes_menu
        End Get
        Set(ByVal value As Boolean)
            bolNotes_menu = value
        End Set
    End Property
    'Menu item Other
    Private bolOther_menu As Boolean
    Public Property Other_menu() As Boolean
        Get
            Return bolOther_menu
        End Get
        Set(ByVal value As Boolean)
            bolOther_menu = value
        End Set
    End Property
    'Menu item Material
    Private bolMaterial_menu As Boolean
    Public Property Material_menu() As Boolean
        Get
            Return bolMaterial_menu
        End Get
        Set(ByVal value As Boolean)
            bolMaterial_menu = value
        End Set
    End Property
    'Menu item Good qty
    Private bolGood_qty_menu As Boolean
    Public Property Good_qty_menu() As Boolean
        Get
            Return bolGood_qty_menu
        End Get
        Set(ByVal value As Boolean)
            bolGood_qty_menu = value
        End Set
    End Property
    'Menu item Documents
    Private bolDocument_menu As Boolean
    Public Property Document_menu() As Boolean
        Get
            Return bolDocument_menu
        End Get
        Set(ByVal value As Boolean)
            bolDocument_menu = value
        End Set
    End Property
    'Menu item Batch
    Private bolBatch_menu As Boolean
    Public Property Batch_menu() As Boolean
        Get
            Return bolBatch_menu
        End Get
        Set(ByVal value As Boolean)
            bolBatch_menu = value
        End Set
    End Property
    'Menu item function
    Private bolFunctions_menu As Boolean
    Public Property Functions_menu() As Boolean
        Get
            Return bolFunctions_menu
        End Get
        Set(ByVal value As Boolean)
            bolFunctions_menu = value
        End Set
    End Property
    'Menu item label
    Private bolLabel_menu As Boolean
    Public Property Label_menu() As Boolean
        Get
            Return bolLabel_menu
        End Get
        Set(ByVal value As Boolean)
            bolLabel_menu = value
        End Set
    End Property
    'Menu item friend
    Private bolFriend_menu As Boolean
    Public Property Friend_menu() As Boolean
        Get
            Return bolFriend_menu
        End Get
        Set(ByVal value As Boolean)
            bolFriend_menu = value
        End Set
    End Property
    'Menu item Show order
    Private bolShow_order_menu As Boolean
    Public Property Show_order_menu() As Boolean
        Get
            Return bolShow_order_menu
        End Get
        Set(ByVal value As Boolean)
            bolShow_order_menu = value
        End Set
    End Property
    'menu item article_question
    Private bolArticle_question_menu As Boolean
    Public Property Article_question_menu() As Boolean
        Get
            Return bolArticle_question_menu
        End Get
        Set(ByVal value As Boolean)
            bolArticle_question_menu = value
        End Set
    End Property
End Class
