Option Strict Off
Option Explicit On 

Imports System.Web.Services
Imports System.Data.SqlClient
Imports System.Exception
Imports STATE_CDE


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
