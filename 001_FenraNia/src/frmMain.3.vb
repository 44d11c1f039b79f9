Option Strict Off
Option Explicit On
'------------------------------------------------------------------------
#Region " Imports "

Imports System.Data.Common
#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

End Class
