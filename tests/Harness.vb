Imports System.Reflection
Imports SWX680.Module1

''' <summary>
''' Drives the program's own default instance of the editor, as Module1 reaches it, and answers the
''' modal windows that a click opens.
''' </summary>
Friend Module Harness
    ''' <summary>
    ''' Forgets the saved settings, then for each pair saves "section/key" = value, and opens the editor.
    ''' </summary>
    Public Function OpenEditor(ParamArray Settings() As String) As frmIP_Editor2
        Try
            DeleteSetting("SWX600")
        Catch ex As ArgumentException
        End Try
        For i = 0 To Settings.Length - 1 Step 2
            Dim Parts() As String = Settings(i).Split("/"c)
            SaveSetting("SWX600", Parts(0), Parts(1), Settings(i + 1))
        Next
        Return ShowEditor()
    End Function

    ''' <summary>
    ''' Opens the editor with whatever settings were saved last.
    ''' </summary>
    Public Function ShowEditor() As frmIP_Editor2
        Dim Editor As frmIP_Editor2 = Global.SWX680.My.MyProject.Forms.frmIP_Editor2
        Editor.Show()
        Application.DoEvents()
        Return Editor
    End Function

    ''' <summary>
    ''' Runs Action; each modal window that opens meanwhile is handed to OnDialog, once.
    ''' </summary>
    Public Sub WithDialogs(ByVal Action As Action, ByVal OnDialog As Action(Of Form))
        Dim Handled As New HashSet(Of Form)
        Using Watcher As New Timer With {.Interval = 100}
            AddHandler Watcher.Tick,
                Sub()
                    For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Dialog.Modal AndAlso Handled.Add(Dialog) Then OnDialog(Dialog)
                    Next
                End Sub
            Watcher.Start()
            Action()
        End Using
    End Sub

    ''' <summary>
    ''' Runs Action and returns the text of each MsgBox it showed, closing them as they appear.
    ''' </summary>
    Public Function Messages(ByVal Action As Action) As List(Of String)
        Dim Seen As New List(Of String)
        WithDialogs(Action,
            Sub(Dialog)
                Seen.Add(Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog))
                Dialog.Close()
            End Sub)
        Return Seen
    End Function

    ''' <summary>
    ''' Moves the focus into Box and out again, which raises its Leave event.
    ''' </summary>
    Public Sub EnterAndLeave(ByVal Box As Control)
        Dim Editor As frmIP_Editor2 = Box.FindForm()
        Editor.ActiveControl = Box
        Editor.ActiveControl = Editor.txtLog
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Types Key into Box through its KeyPress event and returns what reaches the box, "" when the key
    ''' is kept out.
    ''' </summary>
    Public Function Typed(ByVal Box As TextBox, ByVal Key As Char) As String
        Dim Press As New KeyPressEventArgs(Key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {Press})
        If Press.Handled Then Return ""
        Return Press.KeyChar
    End Function

    ''' <summary>
    ''' Ticks slot Index and gives it an IP address.
    ''' </summary>
    Public Sub UseSlot(ByVal Index As Integer, ByVal IPAddress As String)
        ArrCheckBox(Index).Checked = True
        ArrTextBox_IP(Index).Text = IPAddress
    End Sub
End Module
