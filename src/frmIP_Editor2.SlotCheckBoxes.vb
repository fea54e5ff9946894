' Declares part of a Windows Forms form's controls as public WithEvents fields and holds its
' check-box and button event handlers. The only handler with a body finds the changed check box's
' position in the chkSlot_IP control array. It then copies that box's check state into Slot_Check
' at the same position, so Slot_Check holds one entry per box index. Option Strict Off lets the
' CheckState value convert implicitly to whatever element type Slot_Check has.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmIP_Editor2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class subscribe to each control's events, and
    ''' assigning a new control to a field moves those subscriptions to it.
    ''' </summary>
    Public WithEvents _txtIPAddr_GW_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblGateWay_0 As System.Windows.Forms.Label
    Public WithEvents _txtIPAddr_SUB_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_PORT_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblSubnetMask_0 As System.Windows.Forms.Label
    Public WithEvents _lblPort_Sub_0 As System.Windows.Forms.Label
    Public WithEvents _labUnit_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nine buttons numbered 0 to 8 are separate fields rather than an array, so code reaches each
    ''' one by its own name.
    ''' </summary>
    Public WithEvents _cmdCchk_0 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_1 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_2 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_3 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_4 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_5 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_6 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_7 As System.Windows.Forms.Button
    Public WithEvents _cmdCchk_8 As System.Windows.Forms.Button
    Public WithEvents _txtIPAddr_PORT_8 As System.Windows.Forms.TextBox
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents _txtIPAddr_MCAddr_00 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_IP_0 As System.Windows.Forms.TextBox
    Public WithEvents UDP_Addr As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents _txtIPAddr_MCAddr_01 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_11 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_21 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_31 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_41 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_51 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_61 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_71 As System.Windows.Forms.TextBox
    Public WithEvents _txtIPAddr_MCAddr_81 As System.Windows.Forms.TextBox

    Private Sub chkSlot_IP_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' GetIndex looks up the sender within the chkSlot_IP control array, so one handler serves
        ' every box in it and the returned index keys into Slot_Check.
        Dim Index As Short = chkSlot_IP.GetIndex(eventSender)
        ' Example: checking box 3 stores CheckState.Checked (1) in Slot_Check(3), clearing it
        ' stores Unchecked (0), and an indeterminate box stores Indeterminate (2).
        Slot_Check(Index) = chkSlot_IP(Index).CheckState
    End Sub
    Private Sub chkSlot_Port_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub chkSlot_GW_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub chkSlot_Sub_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The Handles clause binds this method to chkSlot_ComCheck's CheckStateChanged event, so the
    ''' event reaches it without any AddHandler call.
    ''' </summary>
    Private Sub chkSlot_ComCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSlot_ComCheck.CheckStateChanged

    End Sub
    Private Sub cmdAllPing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub cmdAllSet_IP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub cmdPing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub cmdSet_IP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
End Class
