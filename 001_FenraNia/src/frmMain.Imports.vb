Option Strict Off
Option Explicit On
'------------------------------------------------------------------------
#Region " Imports "

Imports System.Data.Common
Imports FenraNia.LogOn.Security
Imports FenraNia.LogOn.Security.Permissions
Imports FenraNia.configDataSetTableAdapters
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports OPC.Common
Imports OPC.Data
Imports FenraNia.UserAdminToolbox
Imports FenraNia.ProjectKeeper
Imports System.Data.SqlClient
Imports ICSharpCode.SharpZipLib.Zip
#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Forms Designer"

#End Region
    
End Class
