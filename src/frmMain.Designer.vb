<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1 Button Joystick")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Keyboard Controller")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2600", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1 Button Joystick")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2 Button Joystick")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("7800", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Atari", New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard Gamepad")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NES", New System.Windows.Forms.TreeNode() {TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard Gamepad / Mouse")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SNES", New System.Windows.Forms.TreeNode() {TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nintendo", New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode11})
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard Gamepad")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Master System", New System.Windows.Forms.TreeNode() {TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard 3 Button Gamepad")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard 6 Button Gamepad")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Genesis / Mega Drive", New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard Gamepad")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Saturn", New System.Windows.Forms.TreeNode() {TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sega", New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode17, TreeNode19})
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.tl_status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tv_gamepads = New System.Windows.Forms.TreeView()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_gp_list = New System.Windows.Forms.Label()
        Me.cb_arduino_port = New System.Windows.Forms.ComboBox()
        Me.lbl_arduino_port = New System.Windows.Forms.Label()
        Me.btn_detect_port = New System.Windows.Forms.Button()
        Me.btn_set_gp = New System.Windows.Forms.Button()
        Me.btn_get_gp = New System.Windows.Forms.Button()
        Me.StatusStrip.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tl_status, Me.ToolStripStatusLabel1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 353)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(314, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'tl_status
        '
        Me.tl_status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tl_status.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tl_status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tl_status.Name = "tl_status"
        Me.tl_status.Size = New System.Drawing.Size(50, 17)
        Me.tl_status.Text = "Status:"
        Me.tl_status.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'tv_gamepads
        '
        Me.tv_gamepads.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tv_gamepads.Location = New System.Drawing.Point(15, 55)
        Me.tv_gamepads.Name = "tv_gamepads"
        TreeNode1.Name = "Node9"
        TreeNode1.Tag = "6"
        TreeNode1.Text = "1 Button Joystick"
        TreeNode2.Name = "Node0"
        TreeNode2.Tag = "9"
        TreeNode2.Text = "Keyboard Controller"
        TreeNode3.Name = "Node8"
        TreeNode3.Tag = "0"
        TreeNode3.Text = "2600"
        TreeNode4.Name = "Node20"
        TreeNode4.Tag = "7"
        TreeNode4.Text = "1 Button Joystick"
        TreeNode5.Name = "Node21"
        TreeNode5.Tag = "8"
        TreeNode5.Text = "2 Button Joystick"
        TreeNode6.Name = "Node19"
        TreeNode6.Tag = "0"
        TreeNode6.Text = "7800"
        TreeNode7.Name = "Node0"
        TreeNode7.Tag = "0"
        TreeNode7.Text = "Atari"
        TreeNode8.Name = "Node10"
        TreeNode8.Tag = "10"
        TreeNode8.Text = "Standard Gamepad"
        TreeNode9.Name = "Node3"
        TreeNode9.Tag = "0"
        TreeNode9.Text = "NES"
        TreeNode10.Name = "Node11"
        TreeNode10.Tag = "11"
        TreeNode10.Text = "Standard Gamepad / Mouse"
        TreeNode11.Name = "Node5"
        TreeNode11.Tag = "0"
        TreeNode11.Text = "SNES"
        TreeNode12.Name = "Node1"
        TreeNode12.Tag = "0"
        TreeNode12.Text = "Nintendo"
        TreeNode13.Name = "Node16"
        TreeNode13.Tag = "2"
        TreeNode13.Text = "Standard Gamepad"
        TreeNode14.Name = "Node15"
        TreeNode14.Tag = "0"
        TreeNode14.Text = "Master System"
        TreeNode15.Name = "Node13"
        TreeNode15.Tag = "3"
        TreeNode15.Text = "Standard 3 Button Gamepad"
        TreeNode16.Name = "Node14"
        TreeNode16.Tag = "4"
        TreeNode16.Text = "Standard 6 Button Gamepad"
        TreeNode17.Name = "Node12"
        TreeNode17.Tag = "0"
        TreeNode17.Text = "Genesis / Mega Drive"
        TreeNode18.Name = "Node18"
        TreeNode18.Tag = "5"
        TreeNode18.Text = "Standard Gamepad"
        TreeNode19.Name = "Node17"
        TreeNode19.Tag = "0"
        TreeNode19.Text = "Saturn"
        TreeNode20.Name = "Node2"
        TreeNode20.Tag = "0"
        TreeNode20.Text = "Sega"
        Me.tv_gamepads.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode12, TreeNode20})
        Me.tv_gamepads.Size = New System.Drawing.Size(285, 197)
        Me.tv_gamepads.TabIndex = 8
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(314, 24)
        Me.MenuStrip.TabIndex = 9
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.HomepageToolStripMenuItem, Me.ToolStripMenuItem1, Me.CloseToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'HomepageToolStripMenuItem
        '
        Me.HomepageToolStripMenuItem.Name = "HomepageToolStripMenuItem"
        Me.HomepageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HomepageToolStripMenuItem.Text = "Homepage"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'lbl_gp_list
        '
        Me.lbl_gp_list.AutoSize = True
        Me.lbl_gp_list.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gp_list.Location = New System.Drawing.Point(12, 36)
        Me.lbl_gp_list.Name = "lbl_gp_list"
        Me.lbl_gp_list.Size = New System.Drawing.Size(109, 16)
        Me.lbl_gp_list.TabIndex = 10
        Me.lbl_gp_list.Text = "Select Gamepad:"
        '
        'cb_arduino_port
        '
        Me.cb_arduino_port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_arduino_port.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_arduino_port.FormattingEnabled = True
        Me.cb_arduino_port.Location = New System.Drawing.Point(102, 258)
        Me.cb_arduino_port.Name = "cb_arduino_port"
        Me.cb_arduino_port.Size = New System.Drawing.Size(76, 24)
        Me.cb_arduino_port.Sorted = True
        Me.cb_arduino_port.TabIndex = 11
        '
        'lbl_arduino_port
        '
        Me.lbl_arduino_port.AutoSize = True
        Me.lbl_arduino_port.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_arduino_port.Location = New System.Drawing.Point(12, 261)
        Me.lbl_arduino_port.Name = "lbl_arduino_port"
        Me.lbl_arduino_port.Size = New System.Drawing.Size(84, 16)
        Me.lbl_arduino_port.TabIndex = 10
        Me.lbl_arduino_port.Text = "Arduino Port:"
        '
        'btn_detect_port
        '
        Me.btn_detect_port.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_detect_port.Location = New System.Drawing.Point(185, 258)
        Me.btn_detect_port.Name = "btn_detect_port"
        Me.btn_detect_port.Size = New System.Drawing.Size(115, 23)
        Me.btn_detect_port.TabIndex = 12
        Me.btn_detect_port.Text = "Auto Detect"
        Me.btn_detect_port.UseVisualStyleBackColor = True
        '
        'btn_set_gp
        '
        Me.btn_set_gp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_set_gp.Location = New System.Drawing.Point(15, 317)
        Me.btn_set_gp.Name = "btn_set_gp"
        Me.btn_set_gp.Size = New System.Drawing.Size(285, 23)
        Me.btn_set_gp.TabIndex = 13
        Me.btn_set_gp.Text = "Set active GamepadLayout"
        Me.btn_set_gp.UseVisualStyleBackColor = True
        '
        'btn_get_gp
        '
        Me.btn_get_gp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_get_gp.Location = New System.Drawing.Point(15, 288)
        Me.btn_get_gp.Name = "btn_get_gp"
        Me.btn_get_gp.Size = New System.Drawing.Size(285, 23)
        Me.btn_get_gp.TabIndex = 13
        Me.btn_get_gp.Text = "Get active GamepadLayout"
        Me.btn_get_gp.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 375)
        Me.Controls.Add(Me.btn_get_gp)
        Me.Controls.Add(Me.btn_set_gp)
        Me.Controls.Add(Me.btn_detect_port)
        Me.Controls.Add(Me.cb_arduino_port)
        Me.Controls.Add(Me.lbl_arduino_port)
        Me.Controls.Add(Me.lbl_gp_list)
        Me.Controls.Add(Me.tv_gamepads)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GamepadControlPanel"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents tl_status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tv_gamepads As System.Windows.Forms.TreeView
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_gp_list As System.Windows.Forms.Label
    Friend WithEvents cb_arduino_port As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_arduino_port As System.Windows.Forms.Label
    Friend WithEvents btn_detect_port As System.Windows.Forms.Button
    Friend WithEvents btn_set_gp As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_get_gp As System.Windows.Forms.Button


End Class
