' Shows one stored image on a dashboard, picked by a record number. initialize sets that number,
' LoadData or load_data fetches a DataSet for it into ds, and UpdateObject decodes the first row's
' "data" bytes into an Image and shows it in peImage. The parent form's visibility is the AND of
' two flags, each recomputed when either is set. Clicks and mouse events are passed on to the host
' as events, while most layout and settings members do nothing or return fixed values.
Imports System.IO
Public Class ucDashboard_image_viewer
    Implements IDashboardObject
    ''' <summary>
    ''' imgImage and msImage hold the shown image and the stream it was decoded from; UpdateObject
    ''' replaces and disposes them as a pair.
    ''' </summary>
    Private imgImage As Image
    Private intImage_link As Integer 'record no of image
    Private byteImage() As Byte
    Private msImage As MemoryStream
    Private ds As DataSet

    Public Event open_settings()
    Public Event object_mouse_down(sender As Object, e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As System.Windows.Forms.MouseEventArgs)
    Public Event ObjectClicked As IDashboardObject.ObjectClickedEventHandler Implements IDashboardObject.ObjectClicked

    Private lngTimestamp As Long

    Private bolUseDashboardDataSource As Boolean = False
    Private bolShowObject As Boolean = True
    Private bolObjectVisibleInCurrentLayer As Boolean = True
    Public bolUseDashboardStatusViewClient As Boolean = False

    ''' <summary>
    ''' Both this setter and ObjectVisibleInCurrentLayer set ParentForm.Visible to the AND of the
    ''' two flags, so layer True with showObject False hides the form; ParentForm must be set before
    ''' either is assigned.
    ''' </summary>
    Private Property showObject As Boolean
        Get
            Return bolShowObject
        End Get
        Set(value As Boolean)
            bolShowObject = value
            ParentForm.Visible = ObjectVisibleInCurrentLayer And showObject
        End Set
    End Property
    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ParentForm.Visible = ObjectVisibleInCurrentLayer And showObject
        End Set
    End Property

    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property
    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property
    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings
    End Sub
    ''' <summary>
    ''' load_data fetches only when this record number is zero or more, so a negative value leaves
    ''' ds unset and UpdateObject shows nothing.
    ''' </summary>
    Public Sub initialize(intImage As Integer)
        intImage_link = intImage

        Me.BackColor = Color.Transparent
    End Sub
    Public Sub apply_layout()
        'Nothing
    End Sub
    Public Sub apply_forced_layout()
        'Nothing
    End Sub
    Public Function save_user_specific_settings() As String
        Return ""
    End Function

    Public Function get_xmlLayout1() As Object
        Return ""
    End Function
    Public Function get_xmlLayout2() As Object
        Return ""
    End Function

    Public Function load_settings(settings() As String) As Integer

        Dim len As Integer = 7
        Dim cnt As Integer = settings.Length

        Return len
    End Function

    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub

    ''' <summary>
    ''' A fetch happens only with no argument, so the DataSet passed in by UpdateData skips it and
    ''' ds keeps its previous contents; nothing is drawn here until UpdateObject runs.
    ''' </summary>
    Public Sub load_data(Optional obj As Object = Nothing)
        If obj Is Nothing AndAlso intImage_link >= 0 Then
            ds = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, intImage_link)

        End If
    End Sub

    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject
        ' Only the first row of the first table is read, and its "data" column must hold a Byte
        ' array, otherwise the cast throws and the message is logged.
        If ds_is_valid(ds) Then

            Try
                Dim dr As DataRow
                dr = ds.Tables(0).Rows(0)

                byteImage = CType(dr("data"), Byte())

                ' Length is used as a Boolean, so zero is False and an empty blob leaves the
                ' current image on screen.
                If byteImage.Length Then
                    Dim ms As New MemoryStream(byteImage)
                    ' Decoding happens before the old objects are disposed, so if FromStream
                    ' throws, the previous image and stream stay intact.
                    Dim newImage As Image = Image.FromStream(ms)
                    If imgImage IsNot Nothing Then
                        imgImage.Dispose()
                    End If
                    If msImage IsNot Nothing Then
                        msImage.Dispose()
                    End If
                    imgImage = newImage
                    ' The stream stays open because an image from Image.FromStream needs its
                    ' stream for as long as the image is used; it is disposed only when the next
                    ' image replaces it.
                    msImage = ms

                    If Not imgImage Is Nothing Then
                        peImage.Image = imgImage
                        showObject = True
                    End If

                End If

            Catch ex As Exception
                logg("Failed to load image in ucDashboard_image_viewer - update_control, message: " & ex.Message)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' A click on the picture raises open_settings and then ObjectClicked with an empty string.
    ''' </summary>
    Private Sub peImage_EditValueChanged(sender As Object, e As EventArgs) Handles peImage.Click
        RaiseEvent open_settings()
        RaiseEvent ObjectClicked("")
    End Sub

    ''' <summary>
    ''' Mouse events from both the control and peImage pass on with their original sender and
    ''' arguments, so the host gets the same events whichever surface is under the pointer.
    ''' </summary>
    Private Sub lblValue_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown, peImage.MouseDown
        RaiseEvent object_mouse_down(sender, e)
    End Sub
    Private Sub lblValue_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove, peImage.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub
    Private Sub lblValue_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp, peImage.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub

    ''' <summary>
    ''' This menu update has an empty body, so calling it changes nothing in this control.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu

    End Sub
    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu

    End Sub

End Class
