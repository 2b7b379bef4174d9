' Describes a request for one kind of clsData: the data type, plus either a force-update flag or a
' maximum data age in seconds, and optionally input parameters such as a machine ID. Each
' constructor sets the type and at most one of the two freshness options, leaving the other at its
' default.
Imports System.Collections.Generic

Public Class clsDataDescriptor

    Public dataType As clsData.enmDataType
    Public forceUpdate As Boolean = False
    ''' <summary>
    ''' -1 when no age limit was given.
    ''' </summary>
    Public oldestAllowedDataInSeconds As Integer = -1
    Public dictInputParameters As Dictionary(Of String, String)

    Sub New(dataType As clsData.enmDataType)
        Me.dataType = dataType
    End Sub
    Sub New(dataType As clsData.enmDataType, forceUpdate As Boolean)
        Me.dataType = dataType
        Me.forceUpdate = forceUpdate
    End Sub
    Sub New(dataType As clsData.enmDataType, oldestAllowedDataInSeconds As Integer)
        Me.dataType = dataType
        Me.oldestAllowedDataInSeconds = oldestAllowedDataInSeconds
    End Sub
    Sub New(dataType As clsData.enmDataType, forceUpdate As Boolean, dictInputParameters As Dictionary(Of String, String))
        Me.dataType = dataType
        Me.forceUpdate = forceUpdate
        Me.dictInputParameters = dictInputParameters
    End Sub
    Sub New(dataType As clsData.enmDataType, oldestAllowedDataInSeconds As Integer, dictInputParameters As Dictionary(Of String, String))
        Me.dataType = dataType
        Me.oldestAllowedDataInSeconds = oldestAllowedDataInSeconds
        Me.dictInputParameters = dictInputParameters
    End Sub


End Class
