Imports System.ComponentModel
Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One command text is shared by every query on this form. Whatever set it last is what runs,
    ''' so each query must assign it before executing.
    ''' </summary>
    Dim SQL As String
    'Zugang zur DB
    Dim LESEN As MySqlDataReader
    ''' <summary>
    ''' A MySqlConnection allows only one open data reader at a time, so LESEN must be closed before
    ''' LESEN3 or any other command runs on the same connection, or MySql.Data throws.
    ''' </summary>
    Dim LESEN3 As MySqlDataReader

    ''' <summary>
    ''' This has no As clause, so it is Object and compiles only with Option Strict Off. It holds
    ''' whatever value is last assigned, with late binding on each use.
    ''' </summary>
    Dim Response

    'Wird vom Windows Form-Designer benötigt.
    Private components As IContainer

End Class
