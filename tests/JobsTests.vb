Imports System.Reflection
Imports gamepadControlPanel
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The jobs of frmMain, clicked on the program's own form with the board's stand-in on /dev/ttyACM0:
' the tests run under stubs/with-board (README).
Public Class JobsTests

    ''' <summary>
    ''' Drives frmMain the way a user would, clicking its buttons and menu items and then reading
    ''' its port list, status label and any message box. Each test starts from a freshly created
    ''' default form, and messageBoxTextOf catches and closes the boxes that MsgBox would otherwise
    ''' leave blocking the click. Parallel runs are disabled for the assembly because every test
    ''' shares the one default form and the single board port, and the board keeps its active layout
    ''' between commands.
    ''' </summary>
    Private Const boardPort As String = "/dev/ttyACM0"

    ' A new default instance of the main form, shown, so that its Load has run.
    Private Function startedForm() As frmMain
        ' Clearing the default instance makes the next read create a new form, so no state carries
        ' over from an earlier test.
        Global.gamepadControlPanel.My.MyProject.Forms.frmMain = Nothing
        Dim form As frmMain = Global.gamepadControlPanel.My.MyProject.Forms.frmMain
        form.Show()
        Return form
    End Function

    ' Runs click; a timer closes the message box that it shows. Returns that box's text, or Nothing.
    Private Function messageBoxTextOf(click As Action) As String
        Dim text As String = Nothing
        ' The tick fires on the UI thread while MsgBox's modal loop runs inside click, checking
        ' every 100 ms until a box is open.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" Then
                        ' The box keeps its text in a non-public field, so it is read by
                        ' reflection before the box is closed.
                        text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        timer.Stop()
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        click()
        ' If click showed no box the timer is still running; disposing it stops it, and text stays
        ' Nothing.
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub StartListsTheBoardsPort()
        Dim form As frmMain = startedForm()
        Assert.Contains(boardPort, form.cb_arduino_port.Items.Cast(Of String)())
        ' init selects the first listed port whenever any port exists.
        Assert.Equal(0, form.cb_arduino_port.SelectedIndex)
    End Sub

    <Fact>
    Public Sub AutoDetectSelectsTheBoardsPort()
        Dim form As frmMain = startedForm()
        Assert.Null(messageBoxTextOf(Sub() form.btn_detect_port.PerformClick()))
        Assert.Equal(boardPort, form.cb_arduino_port.SelectedItem)
        Assert.Equal("Arduino found on " & boardPort, form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub SetThenGetShowsTheLayoutOnTheBoard()
        Dim form As frmMain = startedForm()
        ' Picks the first leaf under the third child of the third top-level node; its Tag is the
        ' number sent with SET, and the board echoes that number back.
        form.tv_gamepads.SelectedNode = form.tv_gamepads.Nodes(2).Nodes(2).Nodes(0)
        Assert.Null(messageBoxTextOf(Sub() form.btn_set_gp.PerformClick()))
        Assert.Equal("Saturn - Standard Gamepad", form.ToolStripStatusLabel1.Text)
        Assert.Null(messageBoxTextOf(Sub() form.btn_get_gp.PerformClick()))
        Assert.Equal("Saturn - Standard Gamepad", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        Dim form As frmMain = startedForm()
        form.CloseToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub InfoShowsTheVersion()
        Dim form As frmMain = startedForm()
        Dim text As String = messageBoxTextOf(Sub() form.InfoToolStripMenuItem.PerformClick())
        Dim version As String = GetType(frmMain).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion
        Assert.Contains("Version: " & version, text)
    End Sub

    <Fact>
    Public Sub SetRefusesACategoryNoNodeOrNoPortAndLeavesTheBoard()
        Dim form As frmMain = startedForm()
        ' This first click puts that layout on the board; the final check reads it back as 2600 -
        ' Keyboard Controller, which shows that the refused clicks in between sent nothing.
        form.tv_gamepads.SelectedNode = form.tv_gamepads.Nodes(0).Nodes(0).Nodes(1)
        form.btn_set_gp.PerformClick()
        form.tv_gamepads.SelectedNode = form.tv_gamepads.Nodes(2)
        Assert.Equal("Please select a GamepadLayout.", messageBoxTextOf(Sub() form.btn_set_gp.PerformClick()))
        form.tv_gamepads.SelectedNode = Nothing
        Assert.Equal("Please select a GamepadLayout.", messageBoxTextOf(Sub() form.btn_set_gp.PerformClick()))
        form.tv_gamepads.SelectedNode = form.tv_gamepads.Nodes(1).Nodes(0).Nodes(0)
        form.cb_arduino_port.SelectedIndex = -1
        Assert.Equal("No Arduino Port selected.", messageBoxTextOf(Sub() form.btn_set_gp.PerformClick()))
        Assert.Equal("No supported GamepadLayout found.", messageBoxTextOf(Sub() form.btn_get_gp.PerformClick()))
        form.cb_arduino_port.SelectedItem = boardPort
        form.btn_get_gp.PerformClick()
        Assert.Equal("2600 - Keyboard Controller", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub GetOfANumberNoLeafCarriesLeavesTheStatusEmpty()
        Dim form As frmMain = startedForm()
        ' Sends SET 1 directly; the board echoes 1, but no leaf carries that Tag, so layoutName
        ' leaves the status empty.
        func.setGamepadLayout("1")
        Assert.Equal("No supported GamepadLayout found.", messageBoxTextOf(Sub() form.btn_get_gp.PerformClick()))
        Assert.Equal("", form.ToolStripStatusLabel1.Text)
    End Sub
End Class
