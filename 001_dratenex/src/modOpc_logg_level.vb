''' <summary>
''' Holds one changeable public level number, from 0 to 5, per logging category; several categories
''' share a level.
''' </summary>
Module modOpc_logg_level
    Public LOGG_EXCEPTION As Integer = 0
    Public LOGG_STARTUP As Integer = 0
    Public LOGG_MACHINES As Integer = 1
    Public LOGG_RESUBSCRIBE As Integer = 1
    Public LOGG_COPY_TO_FENSAVO As Integer = 2
    Public LOGG_WRITE_OPC As Integer = 3
    Public LOGG_READ_OPC As Integer = 4
    Public LOGG_LOG_TIMER As Integer = 4
    Public LOGG_SUBSCRIPTION As Integer = 5


End Module
