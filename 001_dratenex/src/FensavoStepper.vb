''' <summary>
''' Abstract base for a multi-step input sequence. A subclass builds its FensavoStepperItem steps in
''' CreateSteps, and ExecuteWork acts on the values those steps collected. The steps are kept in an
''' ordered list, and a dictionary keyed by step tag carries values between them.
''' UpdateStepperItemValues writes one entry and pushes the whole dictionary to every step, while
''' SetFensavoStepperSettings seeds each step whose tag already has a value and sets SkipStep on it.
''' AddStep must come before touchEnabled, AssignDataManager and SetFensavoStepperSettings, because
''' each of those only reaches the steps already in the list. The file also holds a demo stepper and
''' the employee step with its validation.
''' </summary>
Public MustInherit Class FensavoStepper
    Private lstSteps As New List(Of FensavoStepperItem)
    ''' <summary>
    ''' The constructor replaces this initial dictionary with the caller's own instance, so values
    ''' written by UpdateStepperItemValues are visible to whoever created the stepper.
    ''' </summary>
    Protected dictValues As New Dictionary(Of String, Object)
    Protected dmDataManager As clsDataManager
    Protected HeaderText As String   'Header text that should be displayed above the stepper item
    Protected TitleText As String        'Title for the stepper
    Protected frmParentForm As Form
    Private bolTouchEnabled As Boolean

    Public Sub New(dictValues As Dictionary(Of String, Object), dmDataManager As clsDataManager)
        Me.dictValues = dictValues
        Me.dmDataManager = dmDataManager
    End Sub

    Property touchEnabled As Boolean
        Set(value As Boolean)
            ' The flag is pushed to each step already in the list. Steps added later keep their
            ' own setting.
            bolTouchEnabled = value

            For Each step1 In lstSteps
                step1.touchEnabled = bolTouchEnabled
            Next
        End Set

        Get
            Return bolTouchEnabled
        End Get

    End Property

    Public ReadOnly Property Header As String
        Get
            Return HeaderText
        End Get
    End Property

    Public ReadOnly Property Title As String
        Get
            Return TitleText
        End Get
    End Property

    ''' <summary>
    ''' This function is used to create the steps to use with the stepper
    ''' </summary>
    Public MustOverride Sub CreateSteps()

    ''' <summary>
    ''' This function is used to modify the data that are collected in the stepper
    ''' </summary>
    Public MustOverride Function ExecuteWork() As Boolean

    ''' <summary>
    ''' This function is used to add a step item to the stepper
    ''' </summary>
    ''' <param name="item"></param>
    Public Sub AddStep(item As FensavoStepperItem)
        Try
            ' Steps are appended in call order, and that order is the index that GetStep uses.
            lstSteps.Add(item)
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - AddStep, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a step with a specifik index
    ''' </summary>
    ''' <param name="item"></param>
    ''' <param name="index"></param>
    Public Sub AddStep(item As FensavoStepperItem, index As Integer)
        Try
            ' Insert throws for an index below zero or above Count. The exception is caught and
            ' logged, and the step is not added. An index equal to Count appends.
            lstSteps.Insert(index, item)
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - AddStep, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This function is used to get all the defined steps
    ''' </summary>
    ''' <returns></returns>
    Public Function GetSteps() As List(Of FensavoStepperItem)
        ' This returns the live list, not a copy, so a caller that adds or removes entries changes
        ' the stepper's steps.
        Return lstSteps
    End Function

    ''' <summary>
    ''' This function is used to get a specific step
    ''' </summary>
    ''' <param name="index"></param>
    ''' <returns></returns>
    Public Function GetStep(index As Integer) As FensavoStepperItem
        Try
            ' An out-of-range index returns Nothing rather than throwing. For example, with three
            ' steps GetStep(3) gives Nothing, so callers must check the result before using it.
            If index >= 0 AndAlso index < lstSteps.Count Then
                Return lstSteps.Item(index)
            End If
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - GetStep, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' This function is used to a step with a specified tag
    ''' </summary>
    ''' <param name="tag"></param>
    ''' <returns></returns>
    Public Function GetStepByTag(tag As String) As FensavoStepperItem
        Try
            ' An empty tag returns Nothing without searching. Otherwise the first match in list
            ' order wins, so a duplicate tag hides any later step with the same tag.
            If tag <> "" Then
                For Each step1 As FensavoStepperItem In lstSteps
                    If step1.Tag = tag Then
                        Return step1
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - GetStep, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' This function should be used when any changes have occured in the ucFensavoStepperItem that should be reflected in the steparray
    ''' </summary>
    ''' <param name="tag"></param>
    ''' <param name="value"></param>
    Public Sub UpdateStepperItemValues(tag As String, value As Object)
        Try
            ' The value is added or overwritten under the tag, and the full dictionary is then
            ' handed to every step. This lets a step whose content depends on another step's value
            ' refresh itself.
            If dictValues.ContainsKey(tag) Then
                dictValues(tag) = value
            Else
                dictValues.Add(tag, value)
            End If

            For Each step1 As FensavoStepperItem In lstSteps
                step1.UpdateStepperItemValues(dictValues)
            Next
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - UpdateStepperItemValues, message: " & ex.Message)
        End Try
    End Sub

    Public Sub SetFensavoStepperSettings()
        Try
            For Each step1 As FensavoStepperItem In lstSteps
                ' A step whose tag already has a dictionary entry is given that value and has
                ' SkipStep set.
                If dictValues.ContainsKey(step1.Tag) Then
                    step1.SetValue(dictValues.Item(step1.Tag))
                    step1.SkipStep = True
                End If
                ' Every step, whether seeded or not, then receives the full dictionary before
                ' StartDownload is called on it.
                step1.UpdateStepperItemValues(dictValues)
                step1.StartDownload()
            Next
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - UpdateStepperItemValues, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Assigns the data manager
    ''' </summary>
    Public Sub AssignDataManager()
        Try
            For Each step1 As FensavoStepperItem In lstSteps
                ' The same data manager instance goes to every current step. Steps added
                ' afterwards are not covered.
                step1.SetDataManager = dmDataManager
            Next
        Catch ex As Exception
            logg("Exception occured in FensavoStepper - AssignDataManager, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the total number of steps
    ''' </summary>
    ''' <returns></returns>
    Public Function GetStepCount() As Integer
        Return lstSteps.Count
    End Function

    Property ParentForm() As Form
        Get
            Return Me.frmParentForm
        End Get
        Set(value As Form)
            Me.frmParentForm = value
        End Set
    End Property
End Class

''' <summary>
''' Minimal stepper with three fixed steps (employee, work order, quantity), whose values
''' ExecuteWork shows in a message box.
''' </summary>
Public Class FensavoStepperDemo
    Inherits FensavoStepper

    Public Sub New(dictValues As Dictionary(Of String, Object), dmDataManager As clsDataManager)
        MyBase.New(dictValues, dmDataManager)
    End Sub

    Public Overrides Sub CreateSteps()
        Dim seiEmployee As New FensavoStepperItemEmployee(False)
        AddStep(seiEmployee)
        Dim seiWorkOrder As New FensavoStepperItemWorkOrder
        AddStep(seiWorkOrder)
        Dim seiReportQuantity As New FensavoStepperItemReportQuantity
        AddStep(seiReportQuantity)
    End Sub

    Public Overrides Function ExecuteWork() As Boolean
        ' Steps are read by index, so this relies on the order used in CreateSteps: 0 employee, 1
        ' work order, 2 quantity. CreateSteps must have run first.
        MsgBox("Employee = '" & GetStep(0).ValueText & "'" & vbNewLine & "Work order = '" & GetStep(1).ValueText & "'" & vbNewLine & "Quantity = '" & StringToDouble(GetStep(2).ValueText) & vbNewLine)
        Return True
    End Function
End Class

Public Class FensavoStepperItemEmployee
    Inherits FensavoStepperItem
    ''' <summary>
    ''' This flag is only passed through to the text control built in CreateUC.
    ''' </summary>
    Private bolSF209 As Boolean = False
    Public Sub New(bolSF209 As Boolean)
        MyBase.New()
        Me.bolSF209 = bolSF209
        Caption = tlFensavo.Tl(578)
        StepHeading = tlFensavo.Tl(3738)
        ValueText = " "

        CaptionPosition = TextPosition.Bottom
        ValuePosition = TextPosition.Bottom

        Name = "Employee"
        ' The tag is the key under which this step's value is stored in the stepper dictionary and
        ' found by GetStepByTag.
        Tag = "Employee"

        CreateUC()
    End Sub

    Private Sub CreateUC()
        Try
            Dim ucEmployee As New ucFensavoStepperText(bolSF209)
            ucEmployee.Dock = DockStyle.Fill
            ' If building the control throws, the error is logged and ucStepperItem keeps its
            ' previous value.
            Me.ucStepperItem = ucEmployee
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItemEmployee - CreateUC, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function ValidateValue() As Boolean
        Dim bolReturn As Boolean = False

        Try
            Dim strMachineID As String
            ' The machine id comes from the dictionary entry Machine. It filters both
            ' machine-specific loads and is sent with the employee check.
            If dictValues.ContainsKey("Machine") Then
                strMachineID = dictValues("Machine")
            End If

            Dim dictFilter As New Dictionary(Of String, String)
            dictFilter.Add("machine_id", strMachineID)
            Dim dsdMachineSpecificSpecialFunctions As New clsDataDescriptor(clsData.enmDataType.MachineSpecificSpecialFunctions, False, dictFilter)
            Dim dsdMachineSpecificTouchParameters As New clsDataDescriptor(clsData.enmDataType.MachineSpecificTouchParameters, False, dictFilter)
            Dim dsSpecialFunction As DataSet = dmDataManager.loadSynchronusData(dsdMachineSpecificSpecialFunctions)
            Dim dsTouchParameters As DataSet = dmDataManager.loadSynchronusData(dsdMachineSpecificTouchParameters)

            Dim bolSF239 As Boolean = False
            ' Any special-function row with sf equal to 239 skips the web-service check further
            ' down and accepts the value as entered.
            If dsSpecialFunction IsNot Nothing AndAlso dsSpecialFunction.Tables.Count > 0 Then
                For Each row As DataRow In dsSpecialFunction.Tables(0).Rows
                    If row("sf") = 239 Then
                        bolSF239 = True
                    End If
                Next
            End If

            Dim strConnection_type As String = "0"
            If dsTouchParameters IsNot Nothing AndAlso dsTouchParameters.Tables.Count > 0 AndAlso dsTouchParameters.Tables(0).Rows.Count > 0 Then
                ' The connection type defaults to "0" when there is no touch-parameter row or the
                ' column is DBNull. Only the first row is read.
                strConnection_type = IIf(IsDBNull(dsTouchParameters.Tables(0).Rows(0)("erp_connection_type")), "0", dsTouchParameters.Tables(0).Rows(0)("erp_connection_type"))
            End If

            If bolSF239 = False Then
                ' The entered value is trimmed before it is sent. It is valid only when the first
                ' result row's is_valid_employee is true, and DBNull counts as false.
                Dim ds_valid As DataSet = objws.fensavo_verify_employee_generic(StrCompany_id, StrCompany_key, Trim(ucStepperItem.GetValue.ToString), strMachineID)
                If ds_is_valid(ds_valid) Then
                    If IIf(IsDBNull(ds_valid.Tables(0).Rows(0)("is_valid_employee")), False, ds_valid.Tables(0).Rows(0)("is_valid_employee")) Then
                        bolReturn = True
                    Else
                        bolReturn = False
                    End If
                Else
                    bolReturn = False
                End If
            Else
                bolReturn = True
            End If


            If bolReturn = False Then
                ' On rejection, the message depends on the connection type. "1" adds a second
                ' line, "5" shows nothing, and any other value shows the plain message.
                If strConnection_type = "1" Then
                    MsgBox(tlFensavo.Tl(730) & vbNewLine & "(" & tlFensavo.Tl(1494) & ")", MsgBoxStyle.Information, tlFensavo.Tl(581))
                ElseIf strConnection_type = "5" Then
                    'do nothing
                Else
                    MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Information, tlFensavo.Tl(581))
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - ValidateValue, message: " & ex.Message)
        End Try

        ' An exception leaves bolReturn False, so a failed load or call rejects the value without
        ' showing a message box.
        Return bolReturn
    End Function
End Class
