Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports dorvario

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form


End Class
