' Runs a wizard-like sequence of steps supplied by a FensavoStepper, showing a DevExpress
' StepProgressBar and, in tlpActiveStep, the user control of the active step. Initialize must run
' first: it stores the stepper, builds its steps, fills the bar and advances once. Button clicks
' go through SelectNextStep and SelectStep, which only move the bar's SelectedItemIndex; the bar's
' SelectedItemChanged handler then finds the matching step, sets indicator images and the header,
' and calls ShowControl. Reaching the last bar item sets LastStep, which swaps the Next button for
' Select, whose click validates and saves the step and then runs the stepper's work before closing
' the parent form.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms


Public Class ucFensavoStepper
    Implements IFensavoUserControl


    ''' <summary>
    ''' Supplies the steps, stores their values and runs the final work; it is Nothing until
    ''' Initialize, and Title and ShowControl read it without a null check.
    ''' </summary>
    Dim fensavoStepper As FensavoStepper
    ''' <summary>
    ''' The step whose control is shown and whose value is validated and saved on Next or Select;
    ''' Nothing before the first selection or when the selected bar item matches no step.
    ''' </summary>
    Dim activeStep As FensavoStepperItem

    Dim bolLastStep As Boolean = False

    ''' <summary>
    ''' The setter raises MainButtonChanged on every assignment, so the host re-reads MainButtons
    ''' and shows either Next or Select.
    ''' </summary>
    Private Property LastStep As Boolean
        Set(value As Boolean)
            bolLastStep = value
            RaiseEvent MainButtonChanged()
        End Set
        Get
            Return bolLastStep
        End Get
    End Property

    ' header fields for fensavo_form usage
    Dim strHeader As String

    ' for buttons
    Public Event MainButtonChanged() Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged() Implements IFensavoUserControlButtons.BottomButtonsChanged
    ' for forms
    Public Event CloseForm() Implements IFensavoUserControlFormEvents.CloseForm
    ' for headers
    Public Event HeaderChanged() Implements IFensavoUserControlHeader.HeaderChanged
    Public Event TitleChanged() Implements IFensavoUserControlHeader.TitleChanged

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The order matters: steps must exist before PopulateSteps reads them into the bar, and
    ''' SelectNextStep comes last. At that point activeStep is still Nothing, so it skips validation
    ''' and only moves the bar forward one item.
    ''' </summary>
    Public Sub Initialize(strCompany_id As String, strCompany_key As String, fensavoStepper As FensavoStepper)

        Dim bolTouchEnabled As Boolean = False

        Me.fensavoStepper = fensavoStepper
        ' The header starts as the stepper's own Header and is later replaced by each selected
        ' step's StepHeading.
        strHeader = fensavoStepper.Header

        fensavoStepper.CreateSteps()
        fensavoStepper.touchEnabled = bolTouchEnabled
        fensavoStepper.AssignDataManager()
        PopulateSteps()

        fensavoStepper.SetFensavoStepperSettings()

        SelectNextStep()

    End Sub

#Region "IFensavoUserControl"

    ''' <summary>
    ''' The host embeds this control itself.
    ''' </summary>
    Public ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

#End Region

#Region "IFensavoUserControlHeader"

    ' properties

    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Set(value As String)
            strHeader = value
            RaiseEvent HeaderChanged()
        End Set
        Get
            Return strHeader
        End Get
    End Property

    ''' <summary>
    ''' Assigned titles are ignored; the getter always reads the stepper's Title.
    ''' </summary>
    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Set(value As String)
            ' do nothing. this control uses the title from the fensavo_stepper object
        End Set
        Get
            Return fensavoStepper.Title
        End Get
    End Property

#End Region

#Region "IFensavoUserControlButtons"

    ' properties

    Public ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            ' Reads the backing field rather than LastStep, so building the buttons raises no
            ' event.
            If bolLastStep Then
                Dim fensavoButtonCollection As New FensavoButtonCollection With {.Type = FensavoButtonCollection.ButtonType.CustomButtons}

                Dim Button As FensavoButton = New FensavoButtonSelect()
                Button.Caption = tlFensavo.Tl(1514)
                fensavoButtonCollection.Add(Button)

                Button = New FensavoButtonPrevious()
                Button.Caption = tlFensavo.Tl(823)
                fensavoButtonCollection.Add(Button)

                Return fensavoButtonCollection
            Else
                Dim fensavoButtonCollection As New FensavoButtonCollection With {.Type = FensavoButtonCollection.ButtonType.CustomButtons}

                Dim Button As FensavoButton = New FensavoButtonNext()
                Button.Caption = tlFensavo.Tl(2942)
                fensavoButtonCollection.Add(Button)

                Button = New FensavoButtonPrevious()
                Button.Caption = tlFensavo.Tl(823)
                fensavoButtonCollection.Add(Button)

                Return fensavoButtonCollection
            End If

        End Get
    End Property

    Public ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            ' An empty collection, so no bottom buttons are shown.
            Return New FensavoButtonCollection()
        End Get
    End Property

    'events

    Public Sub ButtonClick(tag As String) Implements IFensavoUserControlButtons.ButtonClick
        Try
            Select Case tag
                Case FensavoButton.Next

                    SelectNextStep()

                Case FensavoButton.Previous

                    ' Going back neither validates nor saves the current step's value.
                    SelectStep(False)

                Case FensavoButton.Select

                    ' Select repeats the validate-then-save sequence of SelectNextStep but runs
                    ' ExecuteWork instead of advancing. If validation fails the user stays on the
                    ' step, and the form closes only when ExecuteWork returns True.
                    Dim validateValue As Boolean = True
                    If activeStep IsNot Nothing Then
                        validateValue = activeStep.ValidateValue()
                    End If

                    If validateValue Then
                        If activeStep IsNot Nothing Then
                            activeStep.UpdateValue()
                            fensavoStepper.UpdateStepperItemValues(activeStep.Tag, activeStep.GetValue())
                        End If
                        If fensavoStepper.ExecuteWork() Then
                            Me.ParentForm.Close()
                        End If
                    End If
            End Select
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - ButtonClick", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Sub ButtonChecked(tag As String) Implements IFensavoUserControlButtons.ButtonChecked

    End Sub

    Public Sub ButtonUnchecked(tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked

    End Sub

#End Region

#Region "IFensavoUserControlLayout"

    ' properties

    Public ReadOnly Property FensavoFormSize() As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            Return New FensavoFormSize()
        End Get
    End Property


    ' properties

    Public ReadOnly Property ButtonMenuLocation() As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            ' The button menu is placed on the right.
            Return IFensavoUserControlLayout.ButtonLocation.Right
        End Get
    End Property


#End Region

    ' events

    Public Sub FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing

    End Sub

    Public Sub FormShown(sender As Object, e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormShown

    End Sub

    Public Sub FormLoad(sender As Object, e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormLoad

    End Sub

    Public Sub Translate() Implements IFensavoUserControlTranslate.Translate

    End Sub

#Region "IFensavoUserControlFont"

    Public Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont

    End Sub

    Public Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont

    End Sub

    Public Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont

    End Sub

#End Region

    Private Sub PopulateSteps()
        Try
            ' Clearing first means a second call replaces the bar items rather than appending
            ' duplicates.
            spbStepper.Items.Clear()

            Dim steps As List(Of FensavoStepperItem) = fensavoStepper.GetSteps

            For Each Step_ As FensavoStepperItem In steps
                ' Nothing entries get no bar item, so bar indices can differ from list indices;
                ' the selection handler keeps its own counter for this.
                If Step_ IsNot Nothing Then
                    spbStepper.Items.Add(Step_.GetStepProgressBarItem)
                End If
            Next

        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - PopulateSteps, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Validates the active step, commits its value, passes it to the stepper under the step's Tag,
    ''' and only then advances. A failed validation leaves the bar where it is.
    ''' </summary>
    Private Sub SelectNextStep()

        Try

            Dim validateValue As Boolean = True
            If (activeStep IsNot Nothing) Then
                validateValue = activeStep.ValidateValue()
            End If

            If validateValue Then
                If activeStep IsNot Nothing Then
                    activeStep.UpdateValue()
                    fensavoStepper.UpdateStepperItemValues(activeStep.Tag, activeStep.GetValue())
                End If

                SelectStep(True)

            End If


        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - SelectNextStep, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub SelectStep(StepForward As Boolean)
        Try
            If StepForward Then

                ' The newly selected step's control is shown by the SelectedItemChanged handler,
                ' not here.
                spbStepper.SelectedItemIndex += 1

                ' Empty entries in the step list get no bar item, so the bar's own count gives its
                ' last index. With 4 bar items, LastStep turns on at index 3.
                If (Me.spbStepper.SelectedItemIndex = (Me.spbStepper.Items.Count - 1)) Then
                    Me.LastStep = True
                End If
            Else

                ' At index 0 Previous does nothing. Moving back from the last item clears LastStep
                ' so the Next button returns; the check avoids raising MainButtonChanged on every
                ' step back.
                If spbStepper.SelectedItemIndex > 0 Then
                    If LastStep Then
                        LastStep = False
                    End If

                    spbStepper.SelectedItemIndex -= 1
                End If
            End If

        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - SelectStep, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the steps in line with the bar: it marks earlier steps valid, the selected one active
    ''' and later ones inactive, then makes the matching step active and shows its control.
    ''' </summary>
    Private Sub spbStepper_SelectedItemChanged(sender As Object, e As DevExpress.XtraEditors.StepProgressBarSelectedItemChangedEventArgs) Handles spbStepper.SelectedItemChanged
        Try

            Dim spbSender As StepProgressBar = TryCast(sender, StepProgressBar)

            Dim SelectedItem As StepProgressBarItem = spbSender.SelectedItem
            If SelectedItem IsNot Nothing Then

                Dim steps As List(Of FensavoStepperItem) = fensavoStepper.GetSteps()

                ' barIndex counts only non-Nothing steps, as PopulateSteps does. With steps [A,
                ' Nothing, B, C] and selected index 1: A gets ValidImage, the Nothing entry is
                ' skipped, B gets ActiveImage and C gets InactiveImage.
                Dim barIndex As Integer = 0
                For index As Integer = 0 To steps.Count - 1
                    If steps(index) Is Nothing Then Continue For
                    If barIndex < spbSender.SelectedItemIndex Then
                        steps(index).GetStepProgressBarItem.Options.Indicator.ActiveStateImageOptions.Image = steps(index).ValidImage

                    ElseIf barIndex = spbSender.SelectedItemIndex Then
                        steps(index).GetStepProgressBarItem.Options.Indicator.ActiveStateImageOptions.Image = steps(index).ActiveImage

                    Else
                        steps(index).GetStepProgressBarItem.Options.Indicator.ActiveStateImageOptions.Image = steps(index).InactiveImage

                    End If
                    barIndex += 1
                Next


                Dim selectedStep As FensavoStepperItem = Nothing

                ' Matching is by bar item Name, so with duplicate names the first step in the list
                ' wins.
                For Each step_ As FensavoStepperItem In steps
                    If step_ IsNot Nothing Then
                        If SelectedItem.Name = step_.GetStepProgressBarItem.Name Then
                            selectedStep = step_
                            Exit For
                        End If
                    End If
                Next

                If selectedStep IsNot Nothing Then
                    ' set the text in the header of the fensavo_form (not kiosk!)
                    Me.Header = selectedStep.StepHeading

                    ' Skipping is never applied on the last bar item, since there is no step after
                    ' it.
                    If spbSender.SelectedItemIndex <> spbSender.Items.Count - 1 Then

                        ' SkipStep to TRUE means we need to immediatly select the next step
                        ' usually happens when we select the desired value already in the previous step
                        If selectedStep.SkipStep AndAlso selectedStep.ValidateValue() Then
                            ' activeStep is set before advancing. SelectStep(True) changes the
                            ' index, which re-enters this handler and makes the following step
                            ' active.
                            activeStep = selectedStep
                            selectedStep.UpdateValue()

                            SelectStep(True)
                            ' Cleared after the advance, so returning to this step with Previous
                            ' shows it instead of skipping past it again.
                            selectedStep.SkipStep = False
                        Else
                            activeStep = selectedStep
                        End If
                    Else
                        activeStep = selectedStep
                    End If
                Else
                    activeStep = Nothing
                End If

                ' After a skip, activeStep is already the later step set by the nested call, so
                ' this shows that step's control again.
                ShowControl()

            Else
                ' With no selected item, the panel is left empty.
                activeStep = Nothing
                ShowControl()
            End If

        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - SelectStep, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Holds the step hidden by UpdateActiveStep(False) so that UpdateActiveStep(True) can bring it
    ''' back.
    ''' </summary>
    Dim LastActiveStep As FensavoStepperItem

    ''' <summary>
    ''' False stores the active step and shows nothing; True restores whatever was stored last,
    ''' which is Nothing if False was never called.
    ''' </summary>
    Private Sub UpdateActiveStep(SelectLastActiveStep As Boolean)
        Try
            If SelectLastActiveStep Then
                activeStep = LastActiveStep
            Else
                LastActiveStep = activeStep
                activeStep = Nothing
            End If

            ShowControl()
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - SelectStep, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub ShowControl()
        Try
            ' Removes the previous step's control so that cell 0,0 only ever holds the active
            ' step's control.
            tlpActiveStep.Controls.Clear()

            If activeStep IsNot Nothing Then
                tlpActiveStep.Controls.Add(activeStep.GetUC(), 0, 0)
            End If

            ' for the stepper to work correctly, we need to give it a handle to the fensavo_form that is loading the stepper steps
            fensavoStepper.ParentForm = Me.ParentForm
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepper - ShowControl, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
