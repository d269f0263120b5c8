Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient


Partial Public Class frmStation
    Inherits System.Windows.Forms.Form
#Region "Windows Controls"




#End Region
End Class
