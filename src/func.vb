Imports System.IO.Ports

' The serial talk with the Arduino that runs the sketch 'GamepadUsbControlPanel':
' one command line out, one answer line back, on the port chosen in frmMain.
Module func

    Private Const sketchName As String = "GamepadUsbControlPanel"

    Public Sub init()
        frmMain.cb_arduino_port.Items.Clear()
        frmMain.cb_arduino_port.Items.AddRange(SerialPort.GetPortNames())
        If frmMain.cb_arduino_port.Items.Count > 0 Then frmMain.cb_arduino_port.SelectedIndex = 0
    End Sub

    Public Sub detectPort()
        init()
        For Each port As String In frmMain.cb_arduino_port.Items
            If ask(port, "ID") = sketchName Then
                frmMain.cb_arduino_port.SelectedItem = port
                frmMain.ToolStripStatusLabel1.Text = "Arduino found on " & port
                Exit Sub
            End If
        Next
        MsgBox("No Arduino with the Sketch '" & sketchName & "' found.", MsgBoxStyle.Critical, "Error...")
    End Sub

    Public Sub setGamepadLayout(gp As String)
        If gp = "0" Then
            MsgBox("Please select a GamepadLayout.", MsgBoxStyle.Exclamation, "Error...")
            Exit Sub
        End If
        Dim port As String = CStr(frmMain.cb_arduino_port.SelectedItem)
        If port = "" Then
            MsgBox("No Arduino Port selected.", MsgBoxStyle.Exclamation, "Error...")
            Exit Sub
        End If
        If ask(port, "SET " & gp) = gp Then
            frmMain.ToolStripStatusLabel1.Text = layoutName(gp, frmMain.tv_gamepads.Nodes)
        Else
            MsgBox("Setting the GamepadLayout failed.", MsgBoxStyle.Critical, "Error...")
        End If
    End Sub

    Public Sub getGamepadLayout()
        Dim gp As String = ask(CStr(frmMain.cb_arduino_port.SelectedItem), "GET")
        frmMain.ToolStripStatusLabel1.Text = layoutName(gp, frmMain.tv_gamepads.Nodes)
    End Sub

    ' Sends one line and returns the answer line, or "" when the port can't be opened or stays silent.
    Private Function ask(portName As String, command As String) As String
        Using port As New SerialPort()
            Try
                port.PortName = portName
                port.BaudRate = 9600
                port.DtrEnable = True
                port.NewLine = vbLf
                port.ReadTimeout = 1000
                port.WriteTimeout = 1000
                port.Open()
                port.WriteLine(command)
                Return port.ReadLine().Trim()
            Catch ex As Exception
                Return ""
            End Try
        End Using
    End Function

    ' The name of the leaf whose Tag is gp, with its console, or "" when no leaf carries gp.
    Private Function layoutName(gp As String, nodes As TreeNodeCollection) As String
        For Each node As TreeNode In nodes
            If node.Nodes.Count = 0 Then
                If CStr(node.Tag) = gp Then Return node.Parent.Text & " - " & node.Text
            Else
                Dim name As String = layoutName(gp, node.Nodes)
                If name <> "" Then Return name
            End If
        Next
        Return ""
    End Function
End Module
