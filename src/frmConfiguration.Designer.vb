<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguration))
        Me.tblMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tblScheduleSettings = New System.Windows.Forms.TableLayoutPanel()
        Me.lblScheduleInfo = New System.Windows.Forms.Label()
        Me.rbScheduledRoom = New System.Windows.Forms.RadioButton()
        Me.rbPreferredRoom = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtRoomExtension = New System.Windows.Forms.TextBox()
        Me.lblRoomExtension = New System.Windows.Forms.Label()
        Me.txtRoomPIN = New System.Windows.Forms.TextBox()
        Me.lblRoomPIN = New System.Windows.Forms.Label()
        Me.txtRoomLink = New System.Windows.Forms.TextBox()
        Me.lblRoomLink = New System.Windows.Forms.Label()
        Me.cmdPopulate = New System.Windows.Forms.Button()
        Me.chkAddPIN = New System.Windows.Forms.CheckBox()
        Me.tblAccountSettings = New System.Windows.Forms.TableLayoutPanel()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.lblServerAddress = New System.Windows.Forms.Label()
        Me.lblAccount = New System.Windows.Forms.Label()
        Me.tblHeader = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.tblFooter = New System.Windows.Forms.TableLayoutPanel()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.tblMain.SuspendLayout()
        Me.tblScheduleSettings.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tblAccountSettings.SuspendLayout()
        Me.tblHeader.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblMain
        '
        Me.tblMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblMain.AutoSize = True
        Me.tblMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tblMain.ColumnCount = 1
        Me.tblMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblMain.Controls.Add(Me.tblScheduleSettings, 0, 2)
        Me.tblMain.Controls.Add(Me.tblAccountSettings, 0, 1)
        Me.tblMain.Controls.Add(Me.tblHeader, 0, 0)
        Me.tblMain.Controls.Add(Me.tblFooter, 0, 3)
        Me.tblMain.Location = New System.Drawing.Point(0, 0)
        Me.tblMain.Margin = New System.Windows.Forms.Padding(0)
        Me.tblMain.Name = "tblMain"
        Me.tblMain.RowCount = 4
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblMain.Size = New System.Drawing.Size(426, 517)
        Me.tblMain.TabIndex = 0
        '
        'tblScheduleSettings
        '
        Me.tblScheduleSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblScheduleSettings.ColumnCount = 2
        Me.tblScheduleSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblScheduleSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblScheduleSettings.Controls.Add(Me.lblScheduleInfo, 0, 1)
        Me.tblScheduleSettings.Controls.Add(Me.rbScheduledRoom, 0, 2)
        Me.tblScheduleSettings.Controls.Add(Me.rbPreferredRoom, 0, 4)
        Me.tblScheduleSettings.Controls.Add(Me.TableLayoutPanel2, 0, 5)
        Me.tblScheduleSettings.Controls.Add(Me.chkAddPIN, 0, 3)
        Me.tblScheduleSettings.Location = New System.Drawing.Point(0, 280)
        Me.tblScheduleSettings.Margin = New System.Windows.Forms.Padding(0)
        Me.tblScheduleSettings.Name = "tblScheduleSettings"
        Me.tblScheduleSettings.RowCount = 7
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblScheduleSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblScheduleSettings.Size = New System.Drawing.Size(426, 200)
        Me.tblScheduleSettings.TabIndex = 1
        '
        'lblScheduleInfo
        '
        Me.lblScheduleInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblScheduleInfo.AutoSize = True
        Me.tblScheduleSettings.SetColumnSpan(Me.lblScheduleInfo, 2)
        Me.lblScheduleInfo.Location = New System.Drawing.Point(10, 45)
        Me.lblScheduleInfo.Margin = New System.Windows.Forms.Padding(10, 5, 3, 5)
        Me.lblScheduleInfo.Name = "lblScheduleInfo"
        Me.lblScheduleInfo.Size = New System.Drawing.Size(413, 13)
        Me.lblScheduleInfo.TabIndex = 12
        Me.lblScheduleInfo.Text = "Choose which Lanvinor room to use for each invitation you create"
        '
        'rbScheduledRoom
        '
        Me.rbScheduledRoom.AutoSize = True
        Me.tblScheduleSettings.SetColumnSpan(Me.rbScheduledRoom, 2)
        Me.rbScheduledRoom.Location = New System.Drawing.Point(14, 66)
        Me.rbScheduledRoom.Margin = New System.Windows.Forms.Padding(14, 3, 3, 3)
        Me.rbScheduledRoom.Name = "rbScheduledRoom"
        Me.rbScheduledRoom.Size = New System.Drawing.Size(279, 17)
        Me.rbScheduledRoom.TabIndex = 13
        Me.rbScheduledRoom.TabStop = True
        Me.rbScheduledRoom.Text = "A new room will be created for each meeting invitation"
        Me.rbScheduledRoom.UseVisualStyleBackColor = True
        '
        'rbPreferredRoom
        '
        Me.rbPreferredRoom.AutoSize = True
        Me.tblScheduleSettings.SetColumnSpan(Me.rbPreferredRoom, 2)
        Me.rbPreferredRoom.Location = New System.Drawing.Point(14, 120)
        Me.rbPreferredRoom.Margin = New System.Windows.Forms.Padding(14, 3, 3, 3)
        Me.rbPreferredRoom.Name = "rbPreferredRoom"
        Me.rbPreferredRoom.Size = New System.Drawing.Size(384, 17)
        Me.rbPreferredRoom.TabIndex = 15
        Me.rbPreferredRoom.TabStop = True
        Me.rbPreferredRoom.Text = "Your personal Dalmevel room information will be used for each meeting invitation"
        Me.rbPreferredRoom.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.tblScheduleSettings.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.txtRoomExtension, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRoomExtension, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtRoomPIN, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRoomPIN, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtRoomLink, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRoomLink, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdPopulate, 0, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(20, 145)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(20, 5, 10, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(396, 12)
        Me.TableLayoutPanel2.TabIndex = 17
        Me.TableLayoutPanel2.Visible = False
        '
        'txtRoomExtension
        '
        Me.txtRoomExtension.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoomExtension.Enabled = False
        Me.txtRoomExtension.Location = New System.Drawing.Point(149, 55)
        Me.txtRoomExtension.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.txtRoomExtension.Name = "txtRoomExtension"
        Me.txtRoomExtension.Size = New System.Drawing.Size(244, 20)
        Me.txtRoomExtension.TabIndex = 22
        '
        'lblRoomExtension
        '
        Me.lblRoomExtension.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblRoomExtension.AutoSize = True
        Me.lblRoomExtension.Location = New System.Drawing.Point(3, 58)
        Me.lblRoomExtension.Name = "lblRoomExtension"
        Me.lblRoomExtension.Size = New System.Drawing.Size(133, 13)
        Me.lblRoomExtension.TabIndex = 21
        Me.lblRoomExtension.Text = "Room Extension (optional):"
        Me.lblRoomExtension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRoomPIN
        '
        Me.txtRoomPIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoomPIN.Enabled = False
        Me.txtRoomPIN.Location = New System.Drawing.Point(149, 29)
        Me.txtRoomPIN.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.txtRoomPIN.Name = "txtRoomPIN"
        Me.txtRoomPIN.Size = New System.Drawing.Size(244, 20)
        Me.txtRoomPIN.TabIndex = 20
        '
        'lblRoomPIN
        '
        Me.lblRoomPIN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblRoomPIN.AutoSize = True
        Me.lblRoomPIN.Location = New System.Drawing.Point(3, 32)
        Me.lblRoomPIN.Name = "lblRoomPIN"
        Me.lblRoomPIN.Size = New System.Drawing.Size(105, 13)
        Me.lblRoomPIN.TabIndex = 19
        Me.lblRoomPIN.Text = "Room PIN (optional):"
        Me.lblRoomPIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRoomLink
        '
        Me.txtRoomLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoomLink.Enabled = False
        Me.txtRoomLink.Location = New System.Drawing.Point(149, 3)
        Me.txtRoomLink.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.txtRoomLink.Name = "txtRoomLink"
        Me.txtRoomLink.Size = New System.Drawing.Size(244, 20)
        Me.txtRoomLink.TabIndex = 18
        '
        'lblRoomLink
        '
        Me.lblRoomLink.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblRoomLink.AutoSize = True
        Me.lblRoomLink.Location = New System.Drawing.Point(3, 6)
        Me.lblRoomLink.Name = "lblRoomLink"
        Me.lblRoomLink.Size = New System.Drawing.Size(108, 13)
        Me.lblRoomLink.TabIndex = 17
        Me.lblRoomLink.Text = "Room Link (required):"
        Me.lblRoomLink.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdPopulate
        '
        Me.cmdPopulate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.SetColumnSpan(Me.cmdPopulate, 2)
        Me.cmdPopulate.Enabled = False
        Me.cmdPopulate.Location = New System.Drawing.Point(245, 81)
        Me.cmdPopulate.Name = "cmdPopulate"
        Me.cmdPopulate.Size = New System.Drawing.Size(148, 25)
        Me.cmdPopulate.TabIndex = 23
        Me.cmdPopulate.Text = "Populate with My Room info"
        Me.cmdPopulate.UseVisualStyleBackColor = True
        '
        'chkAddPIN
        '
        Me.chkAddPIN.AutoSize = True
        Me.tblScheduleSettings.SetColumnSpan(Me.chkAddPIN, 2)
        Me.chkAddPIN.Location = New System.Drawing.Point(25, 92)
        Me.chkAddPIN.Margin = New System.Windows.Forms.Padding(25, 6, 3, 8)
        Me.chkAddPIN.Name = "chkAddPIN"
        Me.chkAddPIN.Size = New System.Drawing.Size(174, 17)
        Me.chkAddPIN.TabIndex = 18
        Me.chkAddPIN.Text = "Always add PIN to my meetings"
        Me.chkAddPIN.UseVisualStyleBackColor = True
        '
        'tblAccountSettings
        '
        Me.tblAccountSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblAccountSettings.ColumnCount = 3
        Me.tblAccountSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblAccountSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblAccountSettings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAccountSettings.Controls.Add(Me.txtPassword, 2, 3)
        Me.tblAccountSettings.Controls.Add(Me.lblPassword, 1, 3)
        Me.tblAccountSettings.Controls.Add(Me.txtUserName, 2, 2)
        Me.tblAccountSettings.Controls.Add(Me.lblUserName, 1, 2)
        Me.tblAccountSettings.Controls.Add(Me.txtServer, 2, 1)
        Me.tblAccountSettings.Controls.Add(Me.lblServerAddress, 1, 1)
        Me.tblAccountSettings.Controls.Add(Me.lblAccount, 0, 1)
        Me.tblAccountSettings.Location = New System.Drawing.Point(0, 80)
        Me.tblAccountSettings.Margin = New System.Windows.Forms.Padding(0)
        Me.tblAccountSettings.Name = "tblAccountSettings"
        Me.tblAccountSettings.RowCount = 5
        Me.tblAccountSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAccountSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblAccountSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblAccountSettings.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblAccountSettings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblAccountSettings.Size = New System.Drawing.Size(426, 200)
        Me.tblAccountSettings.TabIndex = 1
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(221, 116)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(30, 3, 20, 3)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(185, 20)
        Me.txtPassword.TabIndex = 6
        '
        'lblPassword
        '
        Me.lblPassword.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(85, 119)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(56, 13)
        Me.lblPassword.TabIndex = 5
        Me.lblPassword.Text = "Password:"
        Me.lblPassword.UseMnemonic = False
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(221, 90)
        Me.txtUserName.Margin = New System.Windows.Forms.Padding(30, 3, 20, 3)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(185, 20)
        Me.txtUserName.TabIndex = 4
        '
        'lblUserName
        '
        Me.lblUserName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(85, 93)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(63, 13)
        Me.lblUserName.TabIndex = 3
        Me.lblUserName.Text = "User Name:"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtServer
        '
        Me.txtServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtServer.Location = New System.Drawing.Point(221, 64)
        Me.txtServer.Margin = New System.Windows.Forms.Padding(30, 3, 20, 3)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(185, 20)
        Me.txtServer.TabIndex = 2
        '
        'lblServerAddress
        '
        Me.lblServerAddress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblServerAddress.AutoSize = True
        Me.lblServerAddress.Location = New System.Drawing.Point(85, 67)
        Me.lblServerAddress.Name = "lblServerAddress"
        Me.lblServerAddress.Size = New System.Drawing.Size(103, 13)
        Me.lblServerAddress.TabIndex = 1
        Me.lblServerAddress.Text = "DalmevelPortal address:"
        Me.lblServerAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccount
        '
        Me.lblAccount.Image = CType(resources.GetObject("lblAccount.Image"), System.Drawing.Image)
        Me.lblAccount.Location = New System.Drawing.Point(30, 61)
        Me.lblAccount.Margin = New System.Windows.Forms.Padding(30, 0, 20, 0)
        Me.lblAccount.Name = "lblAccount"
        Me.tblAccountSettings.SetRowSpan(Me.lblAccount, 2)
        Me.lblAccount.Size = New System.Drawing.Size(32, 32)
        Me.lblAccount.TabIndex = 0
        Me.lblAccount.Tag = ""
        '
        'tblHeader
        '
        Me.tblHeader.BackColor = System.Drawing.Color.White
        Me.tblHeader.ColumnCount = 2
        Me.tblHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblHeader.Controls.Add(Me.PictureBox1, 1, 0)
        Me.tblHeader.Controls.Add(Me.lblTitle, 0, 0)
        Me.tblHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblHeader.Margin = New System.Windows.Forms.Padding(0)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.RowCount = 1
        Me.tblHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblHeader.Size = New System.Drawing.Size(426, 80)
        Me.tblHeader.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(274, 3)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(142, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(15, 0)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(15, 0, 3, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(175, 80)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "User Account Set Up"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tblFooter
        '
        Me.tblFooter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tblFooter.AutoSize = True
        Me.tblFooter.ColumnCount = 3
        Me.tblFooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblFooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblFooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblFooter.Controls.Add(Me.cmdNext, 2, 0)
        Me.tblFooter.Controls.Add(Me.cmdCancel, 0, 0)
        Me.tblFooter.Controls.Add(Me.cmdBack, 1, 0)
        Me.tblFooter.Location = New System.Drawing.Point(180, 483)
        Me.tblFooter.Name = "tblFooter"
        Me.tblFooter.RowCount = 1
        Me.tblFooter.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblFooter.Size = New System.Drawing.Size(243, 31)
        Me.tblFooter.TabIndex = 1
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdNext.Location = New System.Drawing.Point(165, 3)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(75, 25)
        Me.cmdNext.TabIndex = 2
        Me.cmdNext.Text = "Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(3, 3)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdBack.Location = New System.Drawing.Point(84, 3)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(75, 25)
        Me.cmdBack.TabIndex = 1
        Me.cmdBack.Text = "< Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'frmConfiguration
        '
        Me.AcceptButton = Me.cmdNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(433, 527)
        Me.Controls.Add(Me.tblMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfiguration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Installing Dalmevel Extension for Microsoft Outlook"
        Me.tblMain.ResumeLayout(False)
        Me.tblMain.PerformLayout()
        Me.tblScheduleSettings.ResumeLayout(False)
        Me.tblScheduleSettings.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.tblAccountSettings.ResumeLayout(False)
        Me.tblAccountSettings.PerformLayout()
        Me.tblHeader.ResumeLayout(False)
        Me.tblHeader.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblFooter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tblMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents lblServerAddress As System.Windows.Forms.Label
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblScheduleInfo As System.Windows.Forms.Label
    Friend WithEvents rbScheduledRoom As System.Windows.Forms.RadioButton
    Friend WithEvents rbPreferredRoom As System.Windows.Forms.RadioButton
    Friend WithEvents lblRoomLink As System.Windows.Forms.Label
    Friend WithEvents txtRoomLink As System.Windows.Forms.TextBox
    Friend WithEvents lblRoomPIN As System.Windows.Forms.Label
    Friend WithEvents txtRoomPIN As System.Windows.Forms.TextBox
    Friend WithEvents lblRoomExtension As System.Windows.Forms.Label
    Friend WithEvents txtRoomExtension As System.Windows.Forms.TextBox
    Friend WithEvents cmdPopulate As System.Windows.Forms.Button
    Friend WithEvents tblHeader As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tblAccountSettings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tblScheduleSettings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tblFooter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkAddPIN As System.Windows.Forms.CheckBox
End Class
