Imports System.Web.Services
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient.SqlCommand
Imports System.Data.SqlClient

Imports System.Data.sql
Imports System.Security.Cryptography
Imports System.Drawing.Color
Imports System.Drawing.Bitmap
Imports System.ComponentModel.BitmapSelector
Imports System.TimeSpan
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Object
Imports System.String
Imports System.Array
Imports System.Security.Principal

Namespace fensavo.ws.Service1

Partial Public Class fensavo_web

End Class
End Namespace
