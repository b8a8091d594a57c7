''' <summary>
''' Main window that hands each user action to the func routines: loading calls func.init, the
''' buttons detect the port and set or read the gamepad layout, and the menu shows version info,
''' opens the project homepage or closes the form.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        func.init()
    End Sub

    Private Sub btn_detect_port_Click(sender As System.Object, e As System.EventArgs) Handles btn_detect_port.Click
        func.detectPort()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' The two vbCr characters leave a blank line between the version and the description in
        ' the message box.
        Dim info As String
        Dim version As String = Application.ProductVersion
        info = "Version: " & version & vbCr & vbCr & "This program is used to set the gamepadLayout on Arduinos with ATmega32U4 chipset, which have the Sketch 'GamepadUsbControlPanel' loaded."
        MsgBox(info, vbOKOnly + vbInformation, "Info")
    End Sub

    Private Sub HomepageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HomepageToolStripMenuItem.Click
        Dim url As String = "https://projects.example/gamepad-library"
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub btn_set_gp_Click(sender As System.Object, e As System.EventArgs) Handles btn_set_gp.Click
        ' No selected node counts as a category. Category nodes carry Tag "0", and only layout leaves carry
        ' their own number. The Tag string is passed on unchanged.
        Dim gp As String = If(tv_gamepads.SelectedNode Is Nothing, "0", CStr(tv_gamepads.SelectedNode.Tag))
        func.setGamepadLayout(gp)
        ' Focus goes back to the tree view after the button click.
        tv_gamepads.[Select]()

    End Sub

    Private Sub btn_get_gp_Click(sender As System.Object, e As System.EventArgs) Handles btn_get_gp.Click
        ' The label is cleared first because success is judged only by whether
        ' func.getGamepadLayout leaves text in it, so a message left over from an earlier read
        ' would hide a failure.
        ToolStripStatusLabel1.Text = ""
        func.getGamepadLayout()
        If (ToolStripStatusLabel1.Text = "") Then
            MsgBox("No supported GamepadLayout found.", MsgBoxStyle.Critical, "Error...")
        End If

    End Sub
End Class
