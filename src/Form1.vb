' Holds the form's shared state as public flags, byte counters and an integer array that other
' code can read and set, plus a sound player over an embedded audio resource. The constructor
' builds the designer controls, and Dispose releases the designer's component container before
' base cleanup.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public chk2 As Boolean = False
    Public f2 As Boolean = False
    ''' <summary>
    ''' The player reads from a MemoryStream wrapping the resource bytes, so the sound plays from
    ''' memory rather than from a file path.
    ''' </summary>
    Private sndPing1 As System.Media.SoundPlayer = New System.Media.SoundPlayer(New System.IO.MemoryStream(My.Resources.alarm1))

#Region "define stul"
    Public rnd As New Random()
    Public log_outed As Boolean = False


    ''' <summary>
    ''' Byte counters hold 0 to 255, and with VB's default overflow checking, adding past 255 throws
    ''' an OverflowException.
    ''' </summary>
    Public webget_counter As Byte = 0
    Public captcha_requested As Boolean = False
    Public first_login_see As Boolean = False
    Public alt_key As Boolean = False


    Public add_to_sakht As Boolean = False
    Public web1_bussy As Boolean = False
    Public send_username As Boolean = False
    Public webkk_bussy As Boolean = False
    Public web4_counter As Byte = 0
    Public button5_runing As Boolean = False


    Public delay_all As Byte = 1
    Public max_level As Byte = 0
    Public khaneh As Byte = 0

    Public rep_kar As Boolean = False
    ''' <summary>
    ''' Declared with upper bound 42, so indices run 0 through 42, giving 43 elements.
    ''' </summary>
    Public ll(42) As Integer
    Public web5_counter As Byte = 0
    Public web5_bussy As Boolean = False
    Public find_click As Boolean = False
    Public xx_click As Byte = 0
    Public old_command As String = ""

#End Region

    Public majara_running As Boolean = False
    Public working As Boolean = False
    Public runed As Boolean = False

    Public showed_bot As Boolean = False

    Public show_hide_picture As Boolean = False
    Public repeat_all As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form disposes even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
