Partial Friend Class frmIP_Editor2
    Inherits System.Windows.Forms.Form

    Public WithEvents txtIPAddr_SUB As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtMAC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtIPAddr_MCAddr As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtNewPort As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPort_ComCheck As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPort_GW As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPort_Port As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtPort_Sub As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSubnetMask As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
