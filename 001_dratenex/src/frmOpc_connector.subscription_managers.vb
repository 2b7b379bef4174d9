' Holds the form's manager instances in WithEvents fields, so methods of this partial class can
' handle their events through Handles clauses.
Imports System.IO.Compression
Imports System.Net.Mail

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new instance to a WithEvents field moves its Handles-clause handlers to that
    ''' instance and detaches them from the previous one.
    ''' </summary>
    Private WithEvents csvReaderManager As CSVReaderManager
    Private WithEvents cadasSubscriptionManager As CADASSubscriptionManager
    Private WithEvents sqlSubscriptionManager As SQLSubscriptionManager
    Private WithEvents csvSubscriptionManager As CSVSubscriptionManager
    Private WithEvents compareSubscriptionManager As CompareSubscriptionManager
    Private WithEvents fileFetcherManager As FileFetcherManager
    Private WithEvents udpSubscriptionManager As UDPSubscriptionManager

End Class
