Imports SWX680.Module1

''' <summary>
''' The editor's window jobs: start and saved fields, the checks on leaving a box, key filtering, the log,
''' resizing and the Version dialog.
''' </summary>
Public Class EditorTests
    <Fact>
    Public Sub Start_FillsTheNineSlotsFromSavedSettings_AndClosingSavesThem()
        Dim Editor = OpenEditor()
        For Slot = 0 To 8
            Assert.Equal("1000", ArrTextBox_PORT(Slot).Text)
            Assert.Equal("255.255.255.0", ArrTextBox_SUB(Slot).Text)
            Assert.Equal("192.168.0.1", ArrTextBox_GW(Slot).Text)
            Assert.False(ArrCheckBox(Slot).Checked)
        Next
        UseSlot(8, "10.0.0.9")
        ArrTextBox_MCAddr(8).Text = "012"
        ArrTextBox_MCAddrL(8).Text = "345"
        ArrTextBox_PORT(8).Text = "1F90"
        ArrTextBox_SUB(8).Text = "255.255.0.0"
        ArrTextBox_GW(8).Text = "10.0.0.1"
        ' Closing must save the fields; ShowEditor, unlike OpenEditor, keeps what was saved, so
        ' the reopened form reads slot 8 back.
        Editor.Close()

        Editor = ShowEditor()
        Assert.True(ArrCheckBox(8).Checked)
        Assert.Equal({"012", "345", "10.0.0.9", "1F90", "255.255.0.0", "10.0.0.1"},
                     {ArrTextBox_MCAddr(8).Text, ArrTextBox_MCAddrL(8).Text, ArrTextBox_IP(8).Text, ArrTextBox_PORT(8).Text, ArrTextBox_SUB(8).Text, ArrTextBox_GW(8).Text})
        ' Slot 7 must stay unticked, so saving slot 8 writes nothing into its neighbour.
        Assert.False(ArrCheckBox(7).Checked)
        Editor.Close()
    End Sub

    <Fact>
    Public Sub LeavingABox_NormalisesAGoodEntry()
        Dim Editor = OpenEditor()
        ' Leaving a box normalises a good entry: each octet loses its leading zeros ("000" gives
        ' "0", "010" gives "10"), and each MAC part is left-padded with zeros to three characters
        ' ("5" gives "005", "b3" gives "0b3") with its case kept.
        ArrTextBox_IP(0).Text = "192.168.000.010"
        ArrTextBox_MCAddr(0).Text = "5"
        ArrTextBox_MCAddrL(0).Text = "b3"
        ' The leaves run inside Messages so that any box a check shows would be caught; none may
        ' appear, and the default PORT, SUB and GW values must pass unchanged.
        Assert.Empty(Messages(Sub()
                                  EnterAndLeave(ArrTextBox_IP(0))
                                  EnterAndLeave(ArrTextBox_MCAddr(0))
                                  EnterAndLeave(ArrTextBox_MCAddrL(0))
                                  EnterAndLeave(ArrTextBox_PORT(0))
                                  EnterAndLeave(ArrTextBox_SUB(0))
                                  EnterAndLeave(ArrTextBox_GW(0))
                              End Sub))
        Assert.Equal("192.168.0.10", ArrTextBox_IP(0).Text)
        ' The gateway default is left in the box, so this checks that an already normal entry
        ' survives leaving untouched.
        Assert.Equal("192.168.0.1", ArrTextBox_GW(0).Text)
        Assert.Equal("005", ArrTextBox_MCAddr(0).Text)
        Assert.Equal("0b3", ArrTextBox_MCAddrL(0).Text)
        Editor.Close()
    End Sub

    ''' <summary>
    ''' Padding comes before the check, so "G1" and "5Z" are reported as "0G1" and "05Z", while
    ''' "1234", too long for three characters, is reported as typed.
    ''' </summary>
    <Theory>
    <InlineData("IP", "192.168.1", "Check The SLOT2:IP input192.168.1")>
    <InlineData("IP", "192.168.1.x", "Check The SLOT2:IP input192.168.1.x")>
    <InlineData("SUB", "255.255.255.256", "SLOT2:Check the SUB-NetMask input255.255.255.256")>
    <InlineData("GW", "10..0.1", "SLOT2:Check the GateWay input10..0.1")>
    <InlineData("MCAddr", "1234", "SLOT2:Check the MAC Address(Identification code) input1234")>
    <InlineData("MCAddr", "G1", "SLOT2:Check the MAC Address(Identification code) input0G1")>
    <InlineData("MCAddrL", "5Z", "SLOT2:Check the MAC-Address(Production order) input05Z")>
    <InlineData("PORT", "12G", "SLOT2:Check the PORT input12G")>
    Public Sub LeavingABox_WithABadEntry_ShowsTheMessage_MarksTheBox_AndUnticksTheSlot(ByVal Field As String, ByVal Entry As String, ByVal Message As String)
        Dim Editor = OpenEditor()
        ' The box is found by reflection as Module1's shared field "ArrTextBox_" & Field; index 1
        ' is the slot that the messages call SLOT2.
        Dim Box As TextBox = CType(GetType(Module1).GetField("ArrTextBox_" & Field).GetValue(Nothing), TextBox())(1)
        ' The slot is ticked first so that the test can see a failed check untick it.
        ArrCheckBox(1).Checked = True
        Box.Text = Entry
        Assert.Equal({Message}, Messages(Sub() EnterAndLeave(Box)))
        ' A rejected entry must leave the box coloured magenta.
        Assert.Equal(Color.Magenta, Box.BackColor)
        Assert.False(ArrCheckBox(1).Checked)
        Editor.Close()
    End Sub

    <Fact>
    Public Sub TypingIntoABox_KeepsOutTheKeysItDoesNotTake()
        Dim Editor = OpenEditor()
        ' Digit boxes must pass digits, '.' and backspace and keep out letters and '-'; Typed
        ' gives "" for a kept-out key, so each concatenation shows exactly which keys got through.
        For Each Box In {ArrTextBox_IP(0), ArrTextBox_PORT(0), ArrTextBox_SUB(0), ArrTextBox_GW(0)}
            Assert.Equal("1.9" & ChrW(8), Typed(Box, "1"c) & Typed(Box, "."c) & Typed(Box, "9"c) & Typed(Box, ChrW(8)))
            Assert.Equal("", Typed(Box, "a"c) & Typed(Box, "-"c))
        Next
        For Each Box In {ArrTextBox_MCAddr(0), ArrTextBox_MCAddrL(0)}
            ' Typing 'a' comes back as 'A', so the MAC handler is expected to upper-case hex
            ' letters rather than refuse them; 'g' and '.' are kept out.
            Assert.Equal("0AF-" & ChrW(8), Typed(Box, "0"c) & Typed(Box, "a"c) & Typed(Box, "F"c) & Typed(Box, "-"c) & Typed(Box, ChrW(8)))
            Assert.Equal("", Typed(Box, "g"c) & Typed(Box, "."c))
        Next
        Editor.Close()
    End Sub

    <Fact>
    Public Sub ClearLogWindow_EmptiesTheLog()
        Dim Editor = OpenEditor()
        Editor.txtLog.Text = "<SLOT 1 : Ping 127.0.0.1>"
        ' Button1 is expected to act as the clear-log button.
        Editor.Button1.PerformClick()
        Assert.Equal("", Editor.txtLog.Text)
        Editor.Close()
    End Sub

    <Fact>
    Public Sub Resizing_ScalesTheControlsAndTheirFonts()
        Dim Editor = OpenEditor()
        Dim Log As TextBox = Editor.txtLog
        Dim Before As New RectangleF(Log.Left, Log.Top, Log.Width, Log.Height)
        Dim FontBefore As Single = Log.Font.Size
        ' Doubling the client size, then DoEvents, lets the resize handling run; the 1.9 to 2.1
        ' range allows for rounding of whole-pixel bounds and font sizes.
        Editor.ClientSize = New Size(Editor.ClientSize.Width * 2, Editor.ClientSize.Height * 2)
        Application.DoEvents()
        Assert.InRange(Log.Width / Before.Width, 1.9, 2.1)
        ' The Top ratio checks that controls move in proportion as well as grow.
        Assert.InRange(Log.Top / Before.Top, 1.9, 2.1)
        Assert.InRange(Log.Font.Size / FontBefore, 1.9, 2.1)
        Editor.Close()
    End Sub

    <Fact>
    Public Sub VersionMenu_OpensTheDialogWithTheVersion_AndOkClosesIt()
        Dim Editor = OpenEditor()
        Dim Shown As String = Nothing
        Dim Dialog As frmVersion = Nothing
        ' The menu opens frmVersion modally, so PerformClick blocks; WithDialogs' timer hands the
        ' dialog over, and clicking OK ends the modal loop so the click can return.
        WithDialogs(Sub() Editor.mnuVersion.PerformClick(),
                    Sub(Opened)
                        Dialog = Opened
                        Shown = Dialog.lblVer.Text
                        Dialog.cmdOK.PerformClick()
                    End Sub)
        Assert.Equal("Version : 1.0.0", Shown)
        ' After OK the dialog must no longer be visible.
        Assert.False(Dialog.Visible)
        Editor.Close()
    End Sub
End Class
