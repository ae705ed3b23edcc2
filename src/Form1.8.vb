Option Strict Off
Option Explicit On 
Imports System
Imports System.Security
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
