' Adds one text box field to the form through a partial class declaration, with late binding
' allowed.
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

    ''' <summary>
    ''' WithEvents lets Handles clauses on Form1 methods attach to this box's events.
    ''' </summary>
    Public WithEvents Fee_Ebay_Income As System.Windows.Forms.TextBox
#End Region

End Class
