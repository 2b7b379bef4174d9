''' <summary>
''' Base class for all custom items on the stepper screen.
''' </summary>
Public MustInherit Class FensavoStepperItem
    'Identification
    Public Enum TextPosition
        Top
        Bottom
    End Enum
    Public Name As String
    Private strCaption, strValue As String
    'Icons
    Public InactiveImage As Image = Nothing
    Public ActiveImage As Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/actions/cancel_32x32.png")
    Public ValidImage As Image = DevExpress.Images.ImageResourceCache.Default.GetImage("grayscaleimages/actions/apply_32x32.png")
    'Text position
    Public CaptionPosition, ValuePosition As TextPosition
    Private strTag As Object
    Private bolSkipStep As Boolean
    'DataManager
    Protected dmDataManager As clsDataManager

    'ProgressBar
    Protected spbiItem As DevExpress.XtraEditors.StepProgressBarItem
    ''' <summary>
    ''' WithEvents connects ReloadData to ReloadDataCalled. Subclasses must assign this in their
    ''' constructor, because SkipStep, UpdateValue and UpdateStepperItemValues use it without a
    ''' Nothing check.
    ''' </summary>
    Protected WithEvents ucStepperItem As IFensavoStepperItem
    ''' <summary>
    ''' UpdateStepperItemValues replaces this whole dictionary. Subclasses read earlier steps'
    ''' values from it by key, such as "Machine".
    ''' </summary>
    Protected dictValues As New Dictionary(Of String, Object) ' contains all past values
    'DataDownload
    Friend WithEvents bgwDataDownloader As New System.ComponentModel.BackgroundWorker
    Private exDownloadError As Exception

    ''' <summary>
    ''' Heading in step screen which will be shown as soon as boxer enters the step.
    ''' e.g.: The QC station in vision mold extraction is shown in case of QC in the step heading
    ''' </summary>
    Public Property StepHeading As String
    ''' <summary>
    ''' A flag to disable/enable all control within the step
    ''' </summary>
    Public Property touchEnabled As Boolean
        Get
            Return bolTouchEnabled
        End Get
        Set(value As Boolean)
            bolTouchEnabled = value
            SetTouchEnabled()
        End Set
    End Property
    Private bolTouchEnabled As Boolean

    Private Sub SetTouchEnabled()
        Try
            If ucStepperItem IsNot Nothing Then
                If bolTouchEnabled Then
                    Dim ucStepper As DevExpress.XtraEditors.XtraUserControl = ucStepperItem
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItem - SetTouchEnabled, message: " & ex.Message)
        End Try
    End Sub

    Public WriteOnly Property SetDataManager As clsDataManager
        Set(value As clsDataManager)
            dmDataManager = value
        End Set
    End Property
    Public Property Caption As String
        Get
            Return strCaption
        End Get
        Set(value As String)
            strCaption = value
            If spbiItem IsNot Nothing Then
                ' Top (0) writes to ContentBlock1 and any other position writes to ContentBlock2.
                ' Before the bar item exists, only the text is stored and
                ' CreateStepProgressBarItem applies it later.
                If CaptionPosition = 0 Then
                    spbiItem.ContentBlock1.Caption = Caption
                Else
                    spbiItem.ContentBlock2.Caption = Caption
                End If
            End If
        End Set
    End Property
    Public Property ValueText As String
        Get
            Return strValue
        End Get
        Set(value As String)
            strValue = value
            If spbiItem IsNot Nothing Then
                If ValuePosition = 0 Then
                    spbiItem.ContentBlock1.Description = value
                Else
                    spbiItem.ContentBlock2.Description = value
                End If
            End If
        End Set
    End Property
    Public Property Tag As String
        Get
            Return strTag
        End Get
        Set(value As String)
            strTag = value
            If spbiItem IsNot Nothing Then spbiItem.Tag = strTag
        End Set
    End Property
    Public Property SkipStep As Boolean
        Get
            ' The stored skip request counts only while the control allows skipping. Otherwise
            ' this always returns False.
            If ucStepperItem.allowSkipStep Then
                Return bolSkipStep
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            bolSkipStep = value
        End Set
    End Property
    ''' <summary>
    ''' The bar item is built once. Later calls return the same instance, so position changes made
    ''' afterwards are not applied to it.
    ''' </summary>
    Public Function GetStepProgressBarItem() As DevExpress.XtraEditors.StepProgressBarItem
        CreateStepProgressBarItem()
        Return spbiItem
    End Function
    Private Sub CreateStepProgressBarItem()

        If spbiItem Is Nothing Then
            spbiItem = New DevExpress.XtraEditors.StepProgressBarItem
            If CaptionPosition = 0 Then
                spbiItem.ContentBlock1.Caption = Caption
            Else
                spbiItem.ContentBlock2.Caption = Caption
            End If
            If ValuePosition = 0 Then
                spbiItem.ContentBlock1.Description = ValueText
            Else
                spbiItem.ContentBlock2.Description = ValueText
            End If

            ' Active and inactive indicators use the same color, so the color does not show which
            ' state a step is in.
            spbiItem.Appearance.ActiveIndicatorColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(163, Byte), Integer))
            spbiItem.Appearance.InactiveIndicatorColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(163, Byte), Integer))
            spbiItem.Name = Me.Name
            spbiItem.Tag = Me.Tag
        End If
    End Sub
    ''' <summary>
    ''' Validation of the input
    ''' </summary>
    ''' <returns>true, if validation succeeded</returns>
    Public Overridable Function ValidateValue() As Boolean
        ' Returns False when there is no control or when its validation throws, so such a step
        ' never passes validation.
        Try
            If ucStepperItem IsNot Nothing Then
                Return ucStepperItem.ValidateValue()
            End If
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItem - ValidateValue, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Updates the internal shown value of the item.
    ''' </summary>
    Public Sub UpdateValue()
        Try
            ValueText = ucStepperItem.ValueToString
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItem - UpdateValue, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the corresponding usercontrol.
    ''' </summary>
    Public Function GetUC() As IFensavoStepperItem
        Return ucStepperItem
    End Function
    ''' <summary>
    ''' Sets the value which can be used by the usercontrol to fill the inputs
    ''' </summary>
    Public Sub SetValue(value As Object)
        Try
            ' Does nothing until GetStepProgressBarItem has created the bar item, even if the
            ' control already exists.
            If Me.spbiItem IsNot Nothing Then
                Me.ucStepperItem.SetValue(value)
                UpdateValue()
            End If
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItem - SetValue, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Retrieves the current value(s) of the usercontrol which has to be shown.
    ''' </summary>
    ''' <returns>The Values in the input usercontrol</returns>
    Public Function GetValue() As Object
        Try
            ' Before the bar item exists, this returns Nothing.
            If Me.spbiItem IsNot Nothing Then
                Return Me.ucStepperItem.GetValue()
            End If
        Catch ex As Exception
            logg("Exception occured in FensavoStepperItem - GetValue, message: " & ex.Message)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Can be used to give all current values to the UC.
    ''' The UC never should call this. It is planned to give an update in process
    ''' if something was inputed in a previous UC.
    ''' </summary>
    Public Sub UpdateStepperItemValues(ByVal dict As Dictionary(Of String, Object))
        ' Keeps the caller's dictionary instance rather than a copy, so later changes made through
        ' that instance are visible here.
        dictValues = dict
        ucStepperItem.StepperItemValuesChanged(dict)
    End Sub

    Private Sub ReloadDataCalled() Handles ucStepperItem.ReloadData
        Me.StartDownload()
    End Sub

    Public Sub StartDownload()
        ' A request made while a download is running is dropped, not queued. ReloadData raised
        ' during a download has no effect.
        If Not bgwDataDownloader.IsBusy Then
            bgwDataDownloader.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, so the control's DownloadData must not touch UI controls. If
    ''' it throws, the error is kept for DataDownloaded, which logs it and skips the control.
    ''' </summary>
    Private Sub DownloadData() Handles bgwDataDownloader.DoWork
        exDownloadError = Nothing
        Try
            ucStepperItem.DownloadData()
        Catch ex As Exception
            exDownloadError = ex
        End Try
    End Sub

    ''' <summary>
    ''' The BackgroundWorker raises this on the context that started it, normally the UI thread,
    ''' where the control can update its display.
    ''' </summary>
    Private Sub DataDownloaded() Handles bgwDataDownloader.RunWorkerCompleted
        If exDownloadError IsNot Nothing Then
            logg("Exception occured in FensavoStepperItem - DownloadData, message: " & exDownloadError.Message)
            Return
        End If
        ucStepperItem.DataDownloaded()
    End Sub
End Class
