Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRlyStatus1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even when disposing the component
        ' list throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalization, and
            ' the null check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Status words are raw 32-bit values that stay 0 until first filled, so before the first
    ''' update every bit reads as clear.
    ''' </summary>
    Dim RlyStatus As UInt32
    Dim RlyStatus2 As UInt32
    Dim RlyLEDStatus As UInt32
    Dim InputStatus As UInt32
    Dim OutputStatus As UInt32
    Dim ActiveGroup As UInt32
    Dim ThermalState As UInt32

    ' Current group measured values
    Dim IL1 As UInt32
    ''' <summary>
    ''' All measured values are unsigned. With Visual Basic's default overflow checks, an expression
    ''' such as IL1 - IL1_Avg throws OverflowException whenever the result would be below zero. For
    ''' example, 5 - 7 throws instead of giving -2.
    ''' </summary>
    Dim IL2 As UInt32
    Dim IL3 As UInt32
    Dim I0 As UInt32

    ' Current group Maximum measured values
    Dim IL1_Max As UInt32
    Dim IL2_Max As UInt32
    Dim IL3_Max As UInt32
    Dim I0_Max As UInt32

    ' Current group Average measured values
    Dim IL1_Avg As UInt32
    Dim IL2_Avg As UInt32
    Dim IL3_Avg As UInt32
    Dim I0_Avg As UInt32
    Dim Line_Freq As UInt32
    Dim I2 As UInt32

    ' CB monitoring values
    Dim CB_Opening_Time As UInt32
    Dim CB_Closing_Time As UInt32
    Dim CB_Operations As UInt32
    ''' <summary>
    ''' These totals are 32-bit unsigned, so they top out at 4,294,967,295. Under the default
    ''' checks, adding past that throws OverflowException rather than wrapping to zero.
    ''' </summary>
    Dim CB_Total_Amps_I1 As UInt32
    Dim CB_Total_Amps_I2 As UInt32
    Dim CB_Total_Amps_I3 As UInt32

    ' RCRD numbers per PAGE
    Public Const TOTAL_RCRD As UInt32 = 30
    ''' <summary>
    ''' TOTAL_RCRD is an upper bound, not a count, so each of these arrays has 31 slots, indices 0
    ''' to 30. All nine arrays share that bound, so one index picks out the same record in every
    ''' array, and changing the constant resizes them all together. A loop from 1 To TOTAL_RCRD
    ''' leaves slot 0 unused, while a loop from 0 To TOTAL_RCRD touches all 31 slots.
    ''' </summary>
    Dim RCRD_Year(TOTAL_RCRD) As Integer
    Dim RCRD_Month(TOTAL_RCRD) As Integer
    Dim RCRD_Day(TOTAL_RCRD) As Integer
    Dim RCRD_Hour(TOTAL_RCRD) As Integer
    Dim RCRD_Minute(TOTAL_RCRD) As Integer
    Dim RCRD_mSecond(TOTAL_RCRD) As Integer
    Dim RCRD_code(TOTAL_RCRD) As UInt32
    Dim RCRD_value(TOTAL_RCRD) As UInt32
    Dim RCRD_f_value(TOTAL_RCRD) As UInt32

    ' LED key operation
    Dim key_pressed As Integer

    Dim alarm_LED As Integer

    ''' <summary>
    ''' This is the only field here that starts at 1. Every other Integer and UInt32 field starts at
    ''' 0 until code assigns it.
    ''' </summary>
    Dim Force_read_rcrd As Integer = 1

    Dim bypass_auto_update As Integer

    ' Auto-Update
    Dim AutoUpdate As Integer
    Dim AutoUpdateInterval As Single

    ' For reset Max/Avg and Thermal Cap Used
    Dim ResetMaxAvgRq As UInt32
    Dim ResetThmlRq As UInt32
    Dim ClearSelectedRq As UInt32
    Dim DeleteAllRcrdRq As UInt32
    Dim ControlTripRq As UInt32

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so any
    ''' code added to this constructor that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
