Partial Friend Class frmIP_Editor2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.STAThread()>
    Public Shared Sub Main()
        Application.Run(My.Forms.frmIP_Editor2)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Friend WinSock1(1) As WinSock
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents mnuVersion As ToolStripMenuItem
    Public WithEvents mnuVer As ToolStripMenuItem
    Public WithEvents MainMenu1 As MenuStrip
    Public WithEvents Timer3 As Timer
    Public WithEvents Timer2 As Timer
    Public WithEvents Timer1 As Timer
    Public WithEvents _frmIP_1 As GroupBox
    Public WithEvents _txtIPAddr_GW_1 As TextBox
    Public WithEvents Label1 As Label
    Public WithEvents _txtIPAddr_SUB_1 As TextBox
    Public WithEvents _txtIPAddr_PORT_1 As TextBox
    Public WithEvents Label6 As Label
    Public WithEvents Label7 As Label
    Public WithEvents _txtMAC_1 As TextBox
    Public WithEvents _cmdPing_1 As Button
    Public WithEvents _cmdSet_IP_1 As Button
    Public WithEvents _txtIPAddr_IP_1 As TextBox
    Public WithEvents _txtIPAddr_MCAddr_10 As TextBox
    Public WithEvents _chkSlot_IP_1 As CheckBox
    Public WithEvents Label9 As Label
    Public WithEvents Label10 As Label
    Public WithEvents txtLog As TextBox
    Public WithEvents _frmIP_2 As GroupBox
    Public WithEvents _txtIPAddr_GW_2 As TextBox
    Public WithEvents Label17 As Label
    Public WithEvents _txtIPAddr_SUB_2 As TextBox
    Public WithEvents _txtIPAddr_PORT_2 As TextBox
    Public WithEvents Label18 As Label
    Public WithEvents Label19 As Label
    Public WithEvents _txtMAC_2 As TextBox
    Public WithEvents _cmdPing_2 As Button
    Public WithEvents _cmdSet_IP_2 As Button
    Public WithEvents _txtIPAddr_IP_2 As TextBox
    Public WithEvents _txtIPAddr_MCAddr_20 As TextBox
    Public WithEvents _chkSlot_IP_2 As CheckBox
    Public WithEvents Label21 As Label
    Public WithEvents Label22 As Label
    Public WithEvents _frmIP_3 As GroupBox
    Public WithEvents _txtIPAddr_GW_3 As TextBox
    Public WithEvents Label29 As Label
    Public WithEvents _txtIPAddr_SUB_3 As TextBox
    Public WithEvents _txtIPAddr_PORT_3 As TextBox
    Public WithEvents Label30 As Label
    Public WithEvents Label31 As Label
    Public WithEvents _txtMAC_3 As TextBox
    Public WithEvents _cmdPing_3 As Button
    Public WithEvents _cmdSet_IP_3 As Button
    Public WithEvents _txtIPAddr_IP_3 As TextBox
    Public WithEvents _txtIPAddr_MCAddr_30 As TextBox
    Public WithEvents _chkSlot_IP_3 As CheckBox
    Public WithEvents Label33 As Label
    Public WithEvents Label34 As Label
    Public WithEvents _frmIP_4 As GroupBox
    Public WithEvents _txtIPAddr_GW_4 As TextBox
    Public WithEvents Label35 As Label
    Public WithEvents _txtIPAddr_SUB_4 As TextBox
#End Region
End Class
