' Designer-marked partial Windows Forms form declaring its controls as fields: a tooltip, the
' UDP_portNum text box, a label, a group box and a button.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmIP_Editor2
    Inherits System.Windows.Forms.Form

	Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents UDP_portNum As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private originalSize As System.Drawing.Size
End Class
