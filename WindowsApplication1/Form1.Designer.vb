<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ASPSMSPassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ASPSMSUserKey = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SendMessage = New System.Windows.Forms.Button
        Me.MessageText = New System.Windows.Forms.TextBox
        Me.Originator = New System.Windows.Forms.TextBox
        Me.Subscriber = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckAcctCredits = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RemoveSubscriber = New System.Windows.Forms.Button
        Me.AddSubscriber = New System.Windows.Forms.Button
        Me.lsvRecipients = New System.Windows.Forms.ListView
        Me.RCPT = New System.Windows.Forms.ColumnHeader
        Me.TRN = New System.Windows.Forms.ColumnHeader
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.XSer = New System.Windows.Forms.TextBox
        Me.MNC = New System.Windows.Forms.TextBox
        Me.MMC = New System.Windows.Forms.TextBox
        Me.MessageData = New System.Windows.Forms.TextBox
        Me.Label12321 = New System.Windows.Forms.Label
        Me.DeferredDeliveryTime = New System.Windows.Forms.TextBox
        Me.ExtendedOriginator = New System.Windows.Forms.TextBox
        Me.FlashingSMS = New System.Windows.Forms.CheckBox
        Me.BlinkingSMS = New System.Windows.Forms.CheckBox
        Me.ExecuteOP = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbOperation = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lsbTRNs = New System.Windows.Forms.ListBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnCopyTRNs = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Recipients = New System.Windows.Forms.Label
        Me.txtUnlockCode = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtTimeZone = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(614, 526)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(606, 500)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Account"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ASPSMSPassword)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ASPSMSUserKey)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(594, 140)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ASPSMS.COM Account Information"
        '
        'ASPSMSPassword
        '
        Me.ASPSMSPassword.Location = New System.Drawing.Point(108, 86)
        Me.ASPSMSPassword.Name = "ASPSMSPassword"
        Me.ASPSMSPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ASPSMSPassword.Size = New System.Drawing.Size(167, 20)
        Me.ASPSMSPassword.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Password :"
        '
        'ASPSMSUserKey
        '
        Me.ASPSMSUserKey.Location = New System.Drawing.Point(108, 44)
        Me.ASPSMSUserKey.Name = "ASPSMSUserKey"
        Me.ASPSMSUserKey.Size = New System.Drawing.Size(167, 20)
        Me.ASPSMSUserKey.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Key :"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(606, 500)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Basic"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SendMessage)
        Me.GroupBox3.Controls.Add(Me.MessageText)
        Me.GroupBox3.Controls.Add(Me.Originator)
        Me.GroupBox3.Controls.Add(Me.Subscriber)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 84)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(585, 187)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Send Simple Text SMS"
        '
        'SendMessage
        '
        Me.SendMessage.Location = New System.Drawing.Point(439, 36)
        Me.SendMessage.Name = "SendMessage"
        Me.SendMessage.Size = New System.Drawing.Size(129, 32)
        Me.SendMessage.TabIndex = 6
        Me.SendMessage.Text = "Send SMS"
        Me.SendMessage.UseVisualStyleBackColor = True
        '
        'MessageText
        '
        Me.MessageText.Location = New System.Drawing.Point(167, 87)
        Me.MessageText.Multiline = True
        Me.MessageText.Name = "MessageText"
        Me.MessageText.Size = New System.Drawing.Size(401, 82)
        Me.MessageText.TabIndex = 5
        '
        'Originator
        '
        Me.Originator.Location = New System.Drawing.Point(167, 56)
        Me.Originator.Name = "Originator"
        Me.Originator.Size = New System.Drawing.Size(249, 20)
        Me.Originator.TabIndex = 4
        '
        'Subscriber
        '
        Me.Subscriber.Location = New System.Drawing.Point(167, 26)
        Me.Subscriber.Name = "Subscriber"
        Me.Subscriber.Size = New System.Drawing.Size(249, 20)
        Me.Subscriber.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Message Text :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(99, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Originator :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Target Subscriber Number :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckAcctCredits)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(585, 66)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Credits Check"
        '
        'CheckAcctCredits
        '
        Me.CheckAcctCredits.Location = New System.Drawing.Point(17, 19)
        Me.CheckAcctCredits.Name = "CheckAcctCredits"
        Me.CheckAcctCredits.Size = New System.Drawing.Size(128, 31)
        Me.CheckAcctCredits.TabIndex = 1
        Me.CheckAcctCredits.Text = "Check Credits"
        Me.CheckAcctCredits.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtTimeZone)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.txtUnlockCode)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Recipients)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.btnCopyTRNs)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.lsbTRNs)
        Me.TabPage3.Controls.Add(Me.RemoveSubscriber)
        Me.TabPage3.Controls.Add(Me.AddSubscriber)
        Me.TabPage3.Controls.Add(Me.lsvRecipients)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.XSer)
        Me.TabPage3.Controls.Add(Me.MNC)
        Me.TabPage3.Controls.Add(Me.MMC)
        Me.TabPage3.Controls.Add(Me.MessageData)
        Me.TabPage3.Controls.Add(Me.Label12321)
        Me.TabPage3.Controls.Add(Me.DeferredDeliveryTime)
        Me.TabPage3.Controls.Add(Me.ExtendedOriginator)
        Me.TabPage3.Controls.Add(Me.FlashingSMS)
        Me.TabPage3.Controls.Add(Me.BlinkingSMS)
        Me.TabPage3.Controls.Add(Me.ExecuteOP)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.cmbOperation)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(606, 500)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Extended"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RemoveSubscriber
        '
        Me.RemoveSubscriber.Location = New System.Drawing.Point(294, 175)
        Me.RemoveSubscriber.Name = "RemoveSubscriber"
        Me.RemoveSubscriber.Size = New System.Drawing.Size(85, 20)
        Me.RemoveSubscriber.TabIndex = 30
        Me.RemoveSubscriber.Text = "Remove"
        Me.RemoveSubscriber.UseVisualStyleBackColor = True
        '
        'AddSubscriber
        '
        Me.AddSubscriber.Location = New System.Drawing.Point(294, 149)
        Me.AddSubscriber.Name = "AddSubscriber"
        Me.AddSubscriber.Size = New System.Drawing.Size(85, 20)
        Me.AddSubscriber.TabIndex = 29
        Me.AddSubscriber.Text = "Add..."
        Me.AddSubscriber.UseVisualStyleBackColor = True
        '
        'lsvRecipients
        '
        Me.lsvRecipients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.RCPT, Me.TRN})
        Me.lsvRecipients.Location = New System.Drawing.Point(92, 149)
        Me.lsvRecipients.Name = "lsvRecipients"
        Me.lsvRecipients.Size = New System.Drawing.Size(196, 82)
        Me.lsvRecipients.TabIndex = 28
        Me.lsvRecipients.UseCompatibleStateImageBehavior = False
        Me.lsvRecipients.View = System.Windows.Forms.View.Details
        '
        'RCPT
        '
        Me.RCPT.Text = "Subscriber #"
        Me.RCPT.Width = 122
        '
        'TRN
        '
        Me.TRN.Text = "TRN"
        Me.TRN.Width = 70
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(367, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "XSer :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(365, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "MMC :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(366, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "MNC :"
        '
        'XSer
        '
        Me.XSer.Location = New System.Drawing.Point(409, 85)
        Me.XSer.Name = "XSer"
        Me.XSer.Size = New System.Drawing.Size(155, 20)
        Me.XSer.TabIndex = 24
        '
        'MNC
        '
        Me.MNC.Location = New System.Drawing.Point(409, 34)
        Me.MNC.Name = "MNC"
        Me.MNC.Size = New System.Drawing.Size(155, 20)
        Me.MNC.TabIndex = 23
        '
        'MMC
        '
        Me.MMC.Location = New System.Drawing.Point(409, 59)
        Me.MMC.Name = "MMC"
        Me.MMC.Size = New System.Drawing.Size(155, 20)
        Me.MMC.TabIndex = 22
        '
        'MessageData
        '
        Me.MessageData.Location = New System.Drawing.Point(92, 252)
        Me.MessageData.Multiline = True
        Me.MessageData.Name = "MessageData"
        Me.MessageData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MessageData.Size = New System.Drawing.Size(494, 59)
        Me.MessageData.TabIndex = 21
        '
        'Label12321
        '
        Me.Label12321.AutoSize = True
        Me.Label12321.Location = New System.Drawing.Point(7, 255)
        Me.Label12321.Name = "Label12321"
        Me.Label12321.Size = New System.Drawing.Size(79, 13)
        Me.Label12321.TabIndex = 20
        Me.Label12321.Text = "MessageData :"
        '
        'DeferredDeliveryTime
        '
        Me.DeferredDeliveryTime.Location = New System.Drawing.Point(128, 78)
        Me.DeferredDeliveryTime.Name = "DeferredDeliveryTime"
        Me.DeferredDeliveryTime.Size = New System.Drawing.Size(140, 20)
        Me.DeferredDeliveryTime.TabIndex = 19
        '
        'ExtendedOriginator
        '
        Me.ExtendedOriginator.Location = New System.Drawing.Point(78, 48)
        Me.ExtendedOriginator.Name = "ExtendedOriginator"
        Me.ExtendedOriginator.Size = New System.Drawing.Size(190, 20)
        Me.ExtendedOriginator.TabIndex = 18
        '
        'FlashingSMS
        '
        Me.FlashingSMS.AutoSize = True
        Me.FlashingSMS.Location = New System.Drawing.Point(476, 11)
        Me.FlashingSMS.Name = "FlashingSMS"
        Me.FlashingSMS.Size = New System.Drawing.Size(88, 17)
        Me.FlashingSMS.TabIndex = 17
        Me.FlashingSMS.Text = "FlashingSMS"
        Me.FlashingSMS.UseVisualStyleBackColor = True
        '
        'BlinkingSMS
        '
        Me.BlinkingSMS.AutoSize = True
        Me.BlinkingSMS.Location = New System.Drawing.Point(373, 11)
        Me.BlinkingSMS.Name = "BlinkingSMS"
        Me.BlinkingSMS.Size = New System.Drawing.Size(86, 17)
        Me.BlinkingSMS.TabIndex = 16
        Me.BlinkingSMS.Text = "BlinkingSMS"
        Me.BlinkingSMS.UseVisualStyleBackColor = True
        '
        'ExecuteOP
        '
        Me.ExecuteOP.Location = New System.Drawing.Point(230, 8)
        Me.ExecuteOP.Name = "ExecuteOP"
        Me.ExecuteOP.Size = New System.Drawing.Size(114, 21)
        Me.ExecuteOP.TabIndex = 15
        Me.ExecuteOP.Text = "Execute"
        Me.ExecuteOP.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "DeferredDeliveryTime :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Originator :"
        '
        'cmbOperation
        '
        Me.cmbOperation.FormattingEnabled = True
        Me.cmbOperation.Items.AddRange(New Object() {"OP_TextSMS", "OP_PictureMessage", "OP_Logo", "OP_GroupLogo", "OP_Ringtone", "OP_VCard", "OP_BinaryData", "OP_MessageWaitingIndication", "OP_RandomLogo", "OP_InquireDeliveryNotifications", "OP_CheckOriginatorAuthorization", "OP_SendOriginatorUnlockCode", "OP_UnlockOriginator"})
        Me.cmbOperation.Location = New System.Drawing.Point(64, 9)
        Me.cmbOperation.Name = "cmbOperation"
        Me.cmbOperation.Size = New System.Drawing.Size(160, 21)
        Me.cmbOperation.TabIndex = 12
        Me.cmbOperation.Text = "OP_SimpleTextSMS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Operation :"
        '
        'lsbTRNs
        '
        Me.lsbTRNs.FormattingEnabled = True
        Me.lsbTRNs.Location = New System.Drawing.Point(409, 175)
        Me.lsbTRNs.Name = "lsbTRNs"
        Me.lsbTRNs.Size = New System.Drawing.Size(113, 56)
        Me.lsbTRNs.TabIndex = 31
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(406, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "TRNs for Status Inquiry:"
        '
        'btnCopyTRNs
        '
        Me.btnCopyTRNs.Location = New System.Drawing.Point(295, 201)
        Me.btnCopyTRNs.Name = "btnCopyTRNs"
        Me.btnCopyTRNs.Size = New System.Drawing.Size(84, 20)
        Me.btnCopyTRNs.TabIndex = 33
        Me.btnCopyTRNs.Text = "Copy >>"
        Me.btnCopyTRNs.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(532, 206)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(54, 25)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "CLR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Recipients
        '
        Me.Recipients.AutoSize = True
        Me.Recipients.Location = New System.Drawing.Point(17, 151)
        Me.Recipients.Name = "Recipients"
        Me.Recipients.Size = New System.Drawing.Size(63, 13)
        Me.Recipients.TabIndex = 35
        Me.Recipients.Text = "Recipients :"
        '
        'txtUnlockCode
        '
        Me.txtUnlockCode.Location = New System.Drawing.Point(92, 346)
        Me.txtUnlockCode.Name = "txtUnlockCode"
        Me.txtUnlockCode.Size = New System.Drawing.Size(190, 20)
        Me.txtUnlockCode.TabIndex = 37
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 349)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Unlock Code :"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(532, 175)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(54, 20)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Add"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(61, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Timezone :"
        '
        'txtTimeZone
        '
        Me.txtTimeZone.Location = New System.Drawing.Point(128, 109)
        Me.txtTimeZone.Name = "txtTimeZone"
        Me.txtTimeZone.Size = New System.Drawing.Size(54, 20)
        Me.txtTimeZone.TabIndex = 40
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 518)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ASPSMSPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ASPSMSUserKey As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckAcctCredits As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SendMessage As System.Windows.Forms.Button
    Friend WithEvents MessageText As System.Windows.Forms.TextBox
    Friend WithEvents Originator As System.Windows.Forms.TextBox
    Friend WithEvents Subscriber As System.Windows.Forms.TextBox
    Friend WithEvents cmbOperation As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ExecuteOP As System.Windows.Forms.Button
    Friend WithEvents DeferredDeliveryTime As System.Windows.Forms.TextBox
    Friend WithEvents ExtendedOriginator As System.Windows.Forms.TextBox
    Friend WithEvents FlashingSMS As System.Windows.Forms.CheckBox
    Friend WithEvents BlinkingSMS As System.Windows.Forms.CheckBox
    Friend WithEvents MessageData As System.Windows.Forms.TextBox
    Friend WithEvents Label12321 As System.Windows.Forms.Label
    Friend WithEvents MNC As System.Windows.Forms.TextBox
    Friend WithEvents MMC As System.Windows.Forms.TextBox
    Friend WithEvents XSer As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lsvRecipients As System.Windows.Forms.ListView
    Friend WithEvents RCPT As System.Windows.Forms.ColumnHeader
    Friend WithEvents TRN As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RemoveSubscriber As System.Windows.Forms.Button
    Friend WithEvents AddSubscriber As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lsbTRNs As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnCopyTRNs As System.Windows.Forms.Button
    Friend WithEvents Recipients As System.Windows.Forms.Label
    Friend WithEvents txtUnlockCode As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtTimeZone As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
