' Declares shared form-level state: a second MySQL connection, two timers, a byte buffer, and
' public flags and strings, alongside the designer constructor and disposal logic.
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports System
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim dbCon2 As New MySqlConnection
    Dim no_code_records As Boolean = False
    Public downloading_Timer As New Timers.Timer
    Public ip_timer As New Timers.Timer

    ''' <summary>
    ''' VB array bounds are inclusive, so this buffer holds 257 bytes, indices 0 through 256.
    ''' </summary>
    Dim tx_resend_buffer(256) As Byte

    Public com_delay As Integer = 5000000

    Public poll_on As Boolean = False
    Public codes_update_flag As Boolean = False
    Public remoteCode As Boolean = False
    Public remoteChange As Boolean = False
    Public processingRemoteCode As Boolean = False
    ''' <summary>
    ''' The r-prefixed strings start as empty strings rather than Nothing, so they can be compared
    ''' or concatenated before any assignment.
    ''' </summary>
    Public rCode As String = ""
    Public rGate As String = ""
    Public ruser As String = ""
    Public rUnit As String = ""
    Public rStatus As String = ""
    Public rName As String = ""
    Public rVip As String = ""
    Public rExpo As String = ""
    Public rTZ As String = ""
    Public rAZ As String = ""
    Public rOldCode As String = ""
    Public rOldUnit As String = ""

    Public api_sitelink As Boolean = False
    Public ME_active As Boolean = False
    Public reboot As Boolean = False
    Public dont_del_units As Boolean = False
    ''' <summary>
    ''' UInt16 limits this to 0 through 65535; it starts at 1.
    ''' </summary>
    Public Rcv_data_lenght As UInt16 = 1
    Public code_testing As Boolean = False
    Public code_testing_result As Boolean = False
    Public setup_d_state As Boolean = False
    Public in_report_mode_flg As Boolean = False
    Public scan As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base form is disposed even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
