<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DalmevelPropertyPage
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblScheduleInfo = New System.Windows.Forms.Label
        Me.rbScheduledRoom = New System.Windows.Forms.RadioButton
        Me.rbPreferredRoom = New System.Windows.Forms.RadioButton
        Me.lblRoomLink = New System.Windows.Forms.Label
        Me.txtRoomLink = New System.Windows.Forms.TextBox
        Me.lblRoomPIN = New System.Windows.Forms.Label
        Me.txtRoomPIN = New System.Windows.Forms.TextBox
        Me.lblRoomExtension = New System.Windows.Forms.Label
        Me.txtRoomExtension = New System.Windows.Forms.TextBox
        Me.cmdPopulate = New System.Windows.Forms.Button
        Me.lblServerAddress = New System.Windows.Forms.Label
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.cmdVerify = New System.Windows.Forms.Button
        Me.lblLine1 = New System.Windows.Forms.Label
        Me.lblUserOptions = New System.Windows.Forms.Label
        Me.lblLine2 = New System.Windows.Forms.Label
        Me.lblSchedulingOptions = New System.Windows.Forms.Label
        Me.pbLogo = New System.Windows.Forms.PictureBox
        Me.lblProductVersion = New System.Windows.Forms.Label
        Me.lblProductName = New System.Windows.Forms.Label
        Me.chkAddPIN = New System.Windows.Forms.CheckBox
        Me.lbl = New System.Windows.Forms.Label
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblScheduleInfo
        '
        Me.lblScheduleInfo.AutoSize = True
        Me.lblScheduleInfo.Location = New System.Drawing.Point(18, 167)
        Me.lblScheduleInfo.Name = "lblScheduleInfo"
        Me.lblScheduleInfo.Size = New System.Drawing.Size(358, 13)
        Me.lblScheduleInfo.TabIndex = 14
        Me.lblScheduleInfo.Text = "Choose which Lanvinor room to use for each invitation you create"
        '
        'rbScheduledRoom
        '
        Me.rbScheduledRoom.AutoSize = True
        Me.rbScheduledRoom.Location = New System.Drawing.Point(20, 186)
        Me.rbScheduledRoom.Name = "rbScheduledRoom"
        Me.rbScheduledRoom.Size = New System.Drawing.Size(279, 17)
        Me.rbScheduledRoom.TabIndex = 15
        Me.rbScheduledRoom.TabStop = True
        Me.rbScheduledRoom.Text = "A new room will be created for each meeting invitation"
        Me.rbScheduledRoom.UseVisualStyleBackColor = True
        '
        'rbPreferredRoom
        '
        Me.rbPreferredRoom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbPreferredRoom.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbPreferredRoom.Location = New System.Drawing.Point(20, 230)
        Me.rbPreferredRoom.Name = "rbPreferredRoom"
        Me.rbPreferredRoom.Size = New System.Drawing.Size(374, 30)
        Me.rbPreferredRoom.TabIndex = 17
        Me.rbPreferredRoom.TabStop = True
        Me.rbPreferredRoom.Text = "Your personal room information will be used for each meeting invitation"
        Me.rbPreferredRoom.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbPreferredRoom.UseVisualStyleBackColor = True
        '
        'lblRoomLink
        '
        Me.lblRoomLink.AutoSize = True
        Me.lblRoomLink.Location = New System.Drawing.Point(37, 266)
        Me.lblRoomLink.Name = "lblRoomLink"
        Me.lblRoomLink.Size = New System.Drawing.Size(61, 13)
        Me.lblRoomLink.TabIndex = 20
        Me.lblRoomLink.Text = "Room Link:"
        Me.lblRoomLink.Visible = False
        '
        'txtRoomLink
        '
        Me.txtRoomLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoomLink.Enabled = False
        Me.txtRoomLink.Location = New System.Drawing.Point(200, 264)
        Me.txtRoomLink.Name = "txtRoomLink"
        Me.txtRoomLink.ReadOnly = True
        Me.txtRoomLink.Size = New System.Drawing.Size(194, 20)
        Me.txtRoomLink.TabIndex = 21
        Me.txtRoomLink.Visible = False
        '
        'lblRoomPIN
        '
        Me.lblRoomPIN.AutoSize = True
        Me.lblRoomPIN.Location = New System.Drawing.Point(37, 288)
        Me.lblRoomPIN.Name = "lblRoomPIN"
        Me.lblRoomPIN.Size = New System.Drawing.Size(105, 13)
        Me.lblRoomPIN.TabIndex = 22
        Me.lblRoomPIN.Text = "Room PIN (optional):"
        Me.lblRoomPIN.Visible = False
        '
        'txtRoomPIN
        '
        Me.txtRoomPIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoomPIN.Enabled = False
        Me.txtRoomPIN.Location = New System.Drawing.Point(200, 286)
        Me.txtRoomPIN.Name = "txtRoomPIN"
        Me.txtRoomPIN.ReadOnly = True
        Me.txtRoomPIN.Size = New System.Drawing.Size(194, 20)
        Me.txtRoomPIN.TabIndex = 23
        Me.txtRoomPIN.Visible = False
        '
        'lblRoomExtension
        '
        Me.lblRoomExtension.AutoSize = True
        Me.lblRoomExtension.Location = New System.Drawing.Point(37, 310)
        Me.lblRoomExtension.Name = "lblRoomExtension"
        Me.lblRoomExtension.Size = New System.Drawing.Size(133, 13)
        Me.lblRoomExtension.TabIndex = 24
        Me.lblRoomExtension.Text = "Room Extension (optional):"
        Me.lblRoomExtension.Visible = False
        '
        'txtRoomExtension
        '
        Me.txtRoomExtension.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoomExtension.Enabled = False
        Me.txtRoomExtension.Location = New System.Drawing.Point(200, 308)
        Me.txtRoomExtension.Name = "txtRoomExtension"
        Me.txtRoomExtension.ReadOnly = True
        Me.txtRoomExtension.Size = New System.Drawing.Size(194, 20)
        Me.txtRoomExtension.TabIndex = 25
        Me.txtRoomExtension.Visible = False
        '
        'cmdPopulate
        '
        Me.cmdPopulate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPopulate.Enabled = False
        Me.cmdPopulate.Location = New System.Drawing.Point(244, 333)
        Me.cmdPopulate.Name = "cmdPopulate"
        Me.cmdPopulate.Size = New System.Drawing.Size(148, 24)
        Me.cmdPopulate.TabIndex = 26
        Me.cmdPopulate.Text = "Populate with My Room info"
        Me.cmdPopulate.UseVisualStyleBackColor = True
        Me.cmdPopulate.Visible = False
        '
        'lblServerAddress
        '
        Me.lblServerAddress.AutoSize = True
        Me.lblServerAddress.Location = New System.Drawing.Point(18, 68)
        Me.lblServerAddress.Name = "lblServerAddress"
        Me.lblServerAddress.Size = New System.Drawing.Size(103, 13)
        Me.lblServerAddress.TabIndex = 4
        Me.lblServerAddress.Text = "DalmevelPortal address:"
        '
        'txtServer
        '
        Me.txtServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtServer.Location = New System.Drawing.Point(123, 65)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(271, 20)
        Me.txtServer.TabIndex = 5
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(18, 90)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(63, 13)
        Me.lblUserName.TabIndex = 6
        Me.lblUserName.Text = "User Name:"
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(123, 87)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(103, 20)
        Me.txtUserName.TabIndex = 7
        '
        'lblPassword
        '
        Me.lblPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(239, 90)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(56, 13)
        Me.lblPassword.TabIndex = 8
        Me.lblPassword.Text = "Password:"
        Me.lblPassword.UseMnemonic = False
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(294, 87)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtPassword.TabIndex = 9
        '
        'cmdVerify
        '
        Me.cmdVerify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVerify.Location = New System.Drawing.Point(294, 114)
        Me.cmdVerify.Name = "cmdVerify"
        Me.cmdVerify.Size = New System.Drawing.Size(98, 24)
        Me.cmdVerify.TabIndex = 11
        Me.cmdVerify.Text = "Validate Account"
        Me.cmdVerify.UseVisualStyleBackColor = True
        '
        'lblLine1
        '
        Me.lblLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLine1.BackColor = System.Drawing.Color.Gray
        Me.lblLine1.Location = New System.Drawing.Point(82, 54)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(316, 1)
        Me.lblLine1.TabIndex = 3
        '
        'lblUserOptions
        '
        Me.lblUserOptions.AutoSize = True
        Me.lblUserOptions.Location = New System.Drawing.Point(12, 48)
        Me.lblUserOptions.Name = "lblUserOptions"
        Me.lblUserOptions.Size = New System.Drawing.Size(72, 13)
        Me.lblUserOptions.TabIndex = 2
        Me.lblUserOptions.Text = "User Account"
        Me.lblUserOptions.UseMnemonic = False
        '
        'lblLine2
        '
        Me.lblLine2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLine2.BackColor = System.Drawing.Color.Gray
        Me.lblLine2.Location = New System.Drawing.Point(111, 154)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(287, 1)
        Me.lblLine2.TabIndex = 13
        '
        'lblSchedulingOptions
        '
        Me.lblSchedulingOptions.AutoSize = True
        Me.lblSchedulingOptions.Location = New System.Drawing.Point(12, 148)
        Me.lblSchedulingOptions.Name = "lblSchedulingOptions"
        Me.lblSchedulingOptions.Size = New System.Drawing.Size(99, 13)
        Me.lblSchedulingOptions.TabIndex = 12
        Me.lblSchedulingOptions.Text = "Scheduling Options"
        Me.lblSchedulingOptions.UseMnemonic = False
        '
        'pbLogo
        '
        Me.pbLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLogo.Image = Global.LanviNor.My.Resources.Resources.dalmevel
        Me.pbLogo.Location = New System.Drawing.Point(20, 10)
        Me.pbLogo.Margin = New System.Windows.Forms.Padding(20, 10, 10, 10)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(32, 32)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLogo.TabIndex = 14
        Me.pbLogo.TabStop = False
        '
        'lblProductVersion
        '
        Me.lblProductVersion.AutoSize = True
        Me.lblProductVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductVersion.Location = New System.Drawing.Point(72, 31)
        Me.lblProductVersion.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.lblProductVersion.Name = "lblProductVersion"
        Me.lblProductVersion.Size = New System.Drawing.Size(129, 13)
        Me.lblProductVersion.TabIndex = 1
        Me.lblProductVersion.Text = "Version: [ProductVersion]"
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(67, 9)
        Me.lblProductName.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(124, 19)
        Me.lblProductName.TabIndex = 0
        Me.lblProductName.Text = "[ProductTitle]"
        '
        'chkAddPIN
        '
        Me.chkAddPIN.AutoSize = True
        Me.chkAddPIN.Location = New System.Drawing.Point(40, 208)
        Me.chkAddPIN.Name = "chkAddPIN"
        Me.chkAddPIN.Size = New System.Drawing.Size(174, 17)
        Me.chkAddPIN.TabIndex = 16
        Me.chkAddPIN.Text = "Always add PIN to my meetings"
        Me.chkAddPIN.UseVisualStyleBackColor = True
        '
        'lbl
        '
        Me.lbl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl.Location = New System.Drawing.Point(21, 112)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(271, 29)
        Me.lbl.TabIndex = 10
        Me.lbl.Text = "Please click Validate Account to confirm the features" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "supported by t" & _
            "he Dalmevel Portal you have selected."
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DalmevelPropertyPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblRoomLink)
        Me.Controls.Add(Me.txtRoomLink)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.pbLogo)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.lblProductVersion)
        Me.Controls.Add(Me.lblUserOptions)
        Me.Controls.Add(Me.lblSchedulingOptions)
        Me.Controls.Add(Me.lblLine1)
        Me.Controls.Add(Me.lblServerAddress)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.cmdVerify)
        Me.Controls.Add(Me.lblLine2)
        Me.Controls.Add(Me.lblScheduleInfo)
        Me.Controls.Add(Me.rbScheduledRoom)
        Me.Controls.Add(Me.chkAddPIN)
        Me.Controls.Add(Me.rbPreferredRoom)
        Me.Controls.Add(Me.lblRoomPIN)
        Me.Controls.Add(Me.txtRoomPIN)
        Me.Controls.Add(Me.lblRoomExtension)
        Me.Controls.Add(Me.txtRoomExtension)
        Me.Controls.Add(Me.cmdPopulate)
        Me.Name = "DalmevelPropertyPage"
        Me.Size = New System.Drawing.Size(411, 521)
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerify As System.Windows.Forms.Button
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents lblServerAddress As System.Windows.Forms.Label
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents rbPreferredRoom As System.Windows.Forms.RadioButton
    Friend WithEvents rbScheduledRoom As System.Windows.Forms.RadioButton
    Friend WithEvents lblScheduleInfo As System.Windows.Forms.Label
    Friend WithEvents cmdPopulate As System.Windows.Forms.Button
    Friend WithEvents txtRoomExtension As System.Windows.Forms.TextBox
    Friend WithEvents txtRoomLink As System.Windows.Forms.TextBox
    Friend WithEvents lblRoomExtension As System.Windows.Forms.Label
    Friend WithEvents lblRoomPIN As System.Windows.Forms.Label
    Friend WithEvents txtRoomPIN As System.Windows.Forms.TextBox
    Friend WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents lblUserOptions As System.Windows.Forms.Label
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents lblSchedulingOptions As System.Windows.Forms.Label
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblProductVersion As System.Windows.Forms.Label
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents chkAddPIN As System.Windows.Forms.CheckBox
    Friend WithEvents lblRoomLink As System.Windows.Forms.Label
    Friend WithEvents lbl As System.Windows.Forms.Label

End Class
