' Declares public form fields for two labels and the typed-dataset components for the log table,
' each WithEvents so that Handles clauses can attach to their events.
Imports MySql.Data.MySqlClient
Imports Data = MySql.Data
Imports System.IO.Ports
Imports System.Management
Imports System.Threading
Imports System.Net.Mail
Imports System.Transactions
Imports EASendMail
Imports System.Security.Cryptography
Imports System.Web.Services.Protocols
Imports Microsoft.Win32
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Reporting.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents StatusLabel2 As System.Windows.Forms.Label
    Public WithEvents StatusLabel3 As System.Windows.Forms.Label
    Public WithEvents log_DataSet As GarnoNor.kplogdbDataSet
    Public WithEvents KPLog_BS As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed table adapter generated for the log table of kplogdbDataSet, whose rows match the
    ''' table held by log_DataSet.
    ''' </summary>
    Public WithEvents LogTA As GarnoNor.kplogdbDataSetTableAdapters.logTableAdapter
    Public WithEvents TableAdapterManager2 As GarnoNor.kplogdbDataSetTableAdapters.TableAdapterManager

End Class
