''' <summary>
''' Holds the settings of five dashboard layers plus an image location, and decides whether each
''' layer should be shown. evaluateLayerActiveSqlQuery returns False for an inactive layer and True
''' when sqlQuery is negative. Otherwise it runs the stored query with that number at most once
''' every five minutes and reuses the cached result in between.
''' </summary>
Public Class DashboardLayerSettingUpdateEventArgs
    Public layerSetting1 As New DashboardLayerSettings
    Public layerSetting2 As New DashboardLayerSettings
    Public layerSetting3 As New DashboardLayerSettings
    Public layerSetting4 As New DashboardLayerSettings
    Public layerSetting5 As New DashboardLayerSettings
    Public imageLocation As String
End Class
Public Class DashboardLayerSettings
    Public layerActive As Boolean
    Public timer As Integer
    Public saveImage As Boolean
    Public sqlQuery As Integer
    ''' <summary>
    ''' Starts far in the past, so the first evaluation always runs the query.
    ''' </summary>
    Private dtPrevoiusCheck As Date = New Date(2018, 1, 1)
    Private bolPreviousResult As Boolean

    Public Function evaluateLayerActiveSqlQuery() As Boolean
        Dim bolNewResult As Boolean = False
        Try
            If layerActive Then
                If sqlQuery < 0 Then
                    bolNewResult = True
                ElseIf dtPrevoiusCheck < Now.AddMinutes(-5) Then
                    Dim ds As DataSet
                    ds = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, sqlQuery, Nothing)
                    If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                        ' A non-zero first cell of the first row shows the layer; a result with no
                        ' tables gives False.
                        If ds.Tables(0).Rows(0).Item(0) <> 0 Then
                            bolNewResult = True
                        Else
                            bolNewResult = False
                        End If
                    Else
                        bolNewResult = False
                    End If
                    bolPreviousResult = bolNewResult
                    dtPrevoiusCheck = Now
                Else
                    bolNewResult = bolPreviousResult
                End If
            Else
                Return layerActive
            End If
        Catch ex As Exception

        End Try
        ' After an exception the result is False and the check time is left unchanged, so the
        ' query runs again on the next call.
        Return bolNewResult
    End Function
End Class
