<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtInfo = New System.Windows.Forms.TextBox
        Me.lblSupport = New System.Windows.Forms.LinkLabel
        Me.lblAppName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.rtbHelp = New System.Windows.Forms.RichTextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtRemoteAddress = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtNumberOfHosts = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSubnetMaskCIDR = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSubnetNumberStr = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSubnetNumberBin = New System.Windows.Forms.TextBox
        Me.txtHostAddressBin = New System.Windows.Forms.TextBox
        Me.uxLabel1 = New System.Windows.Forms.Label
        Me.txtHostSubnetMaskBin = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.uxLabel3 = New System.Windows.Forms.Label
        Me.txtHostSubnetMask = New System.Windows.Forms.TextBox
        Me.uxLabel2 = New System.Windows.Forms.Label
        Me.txtHostSubnetMaskBinInv = New System.Windows.Forms.TextBox
        Me.txtBroadcastBin = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.uxLabel4 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtRemotePort = New System.Windows.Forms.MaskedTextBox
        Me.txtBcastDelay = New System.Windows.Forms.MaskedTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmbHostAddress = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHostName = New System.Windows.Forms.TextBox
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtInfo)
        Me.TabPage3.Controls.Add(Me.lblSupport)
        Me.TabPage3.Controls.Add(Me.lblAppName)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.rtbHelp)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(479, 257)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Help"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtInfo
        '
        Me.txtInfo.BackColor = System.Drawing.Color.White
        Me.txtInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInfo.Location = New System.Drawing.Point(14, 158)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInfo.Size = New System.Drawing.Size(457, 73)
        Me.txtInfo.TabIndex = 8
        '
        'lblSupport
        '
        Me.lblSupport.AutoSize = True
        Me.lblSupport.Location = New System.Drawing.Point(11, 128)
        Me.lblSupport.Name = "lblSupport"
        Me.lblSupport.Size = New System.Drawing.Size(54, 13)
        Me.lblSupport.TabIndex = 7
        Me.lblSupport.TabStop = True
        Me.lblSupport.Text = "lblSupport"
        '
        'lblAppName
        '
        Me.lblAppName.AutoSize = True
        Me.lblAppName.BackColor = System.Drawing.Color.White
        Me.lblAppName.Font = New System.Drawing.Font("Arial Black", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblAppName.Location = New System.Drawing.Point(3, 84)
        Me.lblAppName.Name = "lblAppName"
        Me.lblAppName.Size = New System.Drawing.Size(189, 38)
        Me.lblAppName.TabIndex = 6
        Me.lblAppName.Text = "WideAwake"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Resources2.z_diddy_64
        Me.PictureBox1.Location = New System.Drawing.Point(14, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'rtbHelp
        '
        Me.rtbHelp.BackColor = System.Drawing.Color.White
        Me.rtbHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbHelp.Location = New System.Drawing.Point(0, 0)
        Me.rtbHelp.Name = "rtbHelp"
        Me.rtbHelp.ReadOnly = True
        Me.rtbHelp.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbHelp.Size = New System.Drawing.Size(479, 257)
        Me.rtbHelp.TabIndex = 0
        Me.rtbHelp.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.txtHostName)
        Me.TabPage2.Controls.Add(Me.cmbHostAddress)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.txtRemoteAddress)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtNumberOfHosts)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtSubnetMaskCIDR)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.txtSubnetNumberStr)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtSubnetNumberBin)
        Me.TabPage2.Controls.Add(Me.txtHostAddressBin)
        Me.TabPage2.Controls.Add(Me.uxLabel1)
        Me.TabPage2.Controls.Add(Me.txtHostSubnetMaskBin)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.uxLabel3)
        Me.TabPage2.Controls.Add(Me.txtHostSubnetMask)
        Me.TabPage2.Controls.Add(Me.uxLabel2)
        Me.TabPage2.Controls.Add(Me.txtHostSubnetMaskBinInv)
        Me.TabPage2.Controls.Add(Me.txtBroadcastBin)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.uxLabel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(479, 257)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Network"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(206, 13)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "This Broadcast address:"
        '
        'txtRemoteAddress
        '
        Me.txtRemoteAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRemoteAddress.Enabled = False
        Me.txtRemoteAddress.Location = New System.Drawing.Point(236, 167)
        Me.txtRemoteAddress.Name = "txtRemoteAddress"
        Me.txtRemoteAddress.Size = New System.Drawing.Size(224, 13)
        Me.txtRemoteAddress.TabIndex = 150
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(206, 13)
        Me.Label7.TabIndex = 141
        Me.Label7.Text = "Number of hosts on this subnet:"
        '
        'txtNumberOfHosts
        '
        Me.txtNumberOfHosts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNumberOfHosts.Enabled = False
        Me.txtNumberOfHosts.Location = New System.Drawing.Point(236, 224)
        Me.txtNumberOfHosts.Name = "txtNumberOfHosts"
        Me.txtNumberOfHosts.Size = New System.Drawing.Size(224, 13)
        Me.txtNumberOfHosts.TabIndex = 153
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(206, 13)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "This Subnet mask CIDR number:"
        '
        'txtSubnetMaskCIDR
        '
        Me.txtSubnetMaskCIDR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubnetMaskCIDR.Enabled = False
        Me.txtSubnetMaskCIDR.Location = New System.Drawing.Point(236, 205)
        Me.txtSubnetMaskCIDR.Name = "txtSubnetMaskCIDR"
        Me.txtSubnetMaskCIDR.Size = New System.Drawing.Size(224, 13)
        Me.txtSubnetMaskCIDR.TabIndex = 152
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(206, 13)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "This Subnet Number:"
        '
        'txtSubnetNumberStr
        '
        Me.txtSubnetNumberStr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubnetNumberStr.Enabled = False
        Me.txtSubnetNumberStr.Location = New System.Drawing.Point(236, 186)
        Me.txtSubnetNumberStr.Name = "txtSubnetNumberStr"
        Me.txtSubnetNumberStr.Size = New System.Drawing.Size(224, 13)
        Me.txtSubnetNumberStr.TabIndex = 151
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(206, 13)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "This Subnet Number as binary:"
        '
        'txtSubnetNumberBin
        '
        Me.txtSubnetNumberBin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubnetNumberBin.Enabled = False
        Me.txtSubnetNumberBin.Location = New System.Drawing.Point(236, 148)
        Me.txtSubnetNumberBin.Name = "txtSubnetNumberBin"
        Me.txtSubnetNumberBin.Size = New System.Drawing.Size(224, 13)
        Me.txtSubnetNumberBin.TabIndex = 149
        '
        'txtHostAddressBin
        '
        Me.txtHostAddressBin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHostAddressBin.Enabled = False
        Me.txtHostAddressBin.Location = New System.Drawing.Point(236, 72)
        Me.txtHostAddressBin.Name = "txtHostAddressBin"
        Me.txtHostAddressBin.Size = New System.Drawing.Size(224, 13)
        Me.txtHostAddressBin.TabIndex = 145
        '
        'uxLabel1
        '
        Me.uxLabel1.AutoSize = True
        Me.uxLabel1.Location = New System.Drawing.Point(12, 74)
        Me.uxLabel1.Name = "uxLabel1"
        Me.uxLabel1.Size = New System.Drawing.Size(111, 13)
        Me.uxLabel1.TabIndex = 133
        Me.uxLabel1.Text = "This host IP as binary:"
        '
        'txtHostSubnetMaskBin
        '
        Me.txtHostSubnetMaskBin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHostSubnetMaskBin.Enabled = False
        Me.txtHostSubnetMaskBin.Location = New System.Drawing.Point(236, 91)
        Me.txtHostSubnetMaskBin.Name = "txtHostSubnetMaskBin"
        Me.txtHostSubnetMaskBin.Size = New System.Drawing.Size(224, 13)
        Me.txtHostSubnetMaskBin.TabIndex = 146
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 13)
        Me.Label8.TabIndex = 132
        Me.Label8.Text = "This host Subnet Mask:"
        '
        'uxLabel3
        '
        Me.uxLabel3.AutoSize = True
        Me.uxLabel3.Location = New System.Drawing.Point(12, 112)
        Me.uxLabel3.Name = "uxLabel3"
        Me.uxLabel3.Size = New System.Drawing.Size(206, 13)
        Me.uxLabel3.TabIndex = 135
        Me.uxLabel3.Text = "This host Inverted Subnet Mask as binary:"
        '
        'txtHostSubnetMask
        '
        Me.txtHostSubnetMask.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHostSubnetMask.Enabled = False
        Me.txtHostSubnetMask.Location = New System.Drawing.Point(236, 53)
        Me.txtHostSubnetMask.Name = "txtHostSubnetMask"
        Me.txtHostSubnetMask.Size = New System.Drawing.Size(224, 13)
        Me.txtHostSubnetMask.TabIndex = 144
        '
        'uxLabel2
        '
        Me.uxLabel2.AutoSize = True
        Me.uxLabel2.Location = New System.Drawing.Point(12, 93)
        Me.uxLabel2.Name = "uxLabel2"
        Me.uxLabel2.Size = New System.Drawing.Size(164, 13)
        Me.uxLabel2.TabIndex = 134
        Me.uxLabel2.Text = "This host Subnet Mask as binary:"
        '
        'txtHostSubnetMaskBinInv
        '
        Me.txtHostSubnetMaskBinInv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHostSubnetMaskBinInv.Enabled = False
        Me.txtHostSubnetMaskBinInv.Location = New System.Drawing.Point(236, 110)
        Me.txtHostSubnetMaskBinInv.Name = "txtHostSubnetMaskBinInv"
        Me.txtHostSubnetMaskBinInv.Size = New System.Drawing.Size(224, 13)
        Me.txtHostSubnetMaskBinInv.TabIndex = 147
        '
        'txtBroadcastBin
        '
        Me.txtBroadcastBin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBroadcastBin.Enabled = False
        Me.txtBroadcastBin.Location = New System.Drawing.Point(236, 129)
        Me.txtBroadcastBin.Name = "txtBroadcastBin"
        Me.txtBroadcastBin.Size = New System.Drawing.Size(224, 13)
        Me.txtBroadcastBin.TabIndex = 148
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 13)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "This host IP Address (select):"
        '
        'uxLabel4
        '
        Me.uxLabel4.AutoSize = True
        Me.uxLabel4.Location = New System.Drawing.Point(12, 131)
        Me.uxLabel4.Name = "uxLabel4"
        Me.uxLabel4.Size = New System.Drawing.Size(190, 13)
        Me.uxLabel4.TabIndex = 136
        Me.uxLabel4.Text = "This host Broadcast Address as binary:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 11)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(487, 283)
        Me.TabControl1.TabIndex = 33
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtRemotePort)
        Me.TabPage1.Controls.Add(Me.txtBcastDelay)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(479, 257)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtRemotePort
        '
        Me.txtRemotePort.Location = New System.Drawing.Point(262, 44)
        Me.txtRemotePort.Mask = "00000"
        Me.txtRemotePort.Name = "txtRemotePort"
        Me.txtRemotePort.Size = New System.Drawing.Size(49, 20)
        Me.txtRemotePort.TabIndex = 24
        Me.txtRemotePort.ValidatingType = GetType(Integer)
        '
        'txtBcastDelay
        '
        Me.txtBcastDelay.Location = New System.Drawing.Point(262, 18)
        Me.txtBcastDelay.Mask = "0000"
        Me.txtBcastDelay.Name = "txtBcastDelay"
        Me.txtBcastDelay.Size = New System.Drawing.Size(49, 20)
        Me.txtBcastDelay.TabIndex = 23
        Me.txtBcastDelay.ValidatingType = GetType(Integer)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(205, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Broadcast Delay Per Host (0 - 9999 msec)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Broadcast port"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(8, 298)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 34
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(89, 298)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 35
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmbHostAddress
        '
        Me.cmbHostAddress.FormattingEnabled = True
        Me.cmbHostAddress.Location = New System.Drawing.Point(236, 7)
        Me.cmbHostAddress.Name = "cmbHostAddress"
        Me.cmbHostAddress.Size = New System.Drawing.Size(224, 21)
        Me.cmbHostAddress.TabIndex = 154
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 13)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "This host name:"
        '
        'txtHostName
        '
        Me.txtHostName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHostName.Enabled = False
        Me.txtHostName.Location = New System.Drawing.Point(236, 34)
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.Size = New System.Drawing.Size(224, 13)
        Me.txtHostName.TabIndex = 156
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(503, 326)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSettings"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "WideAwake Settings"
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents rtbHelp As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtRemotePort As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtBcastDelay As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRemoteAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNumberOfHosts As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSubnetMaskCIDR As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSubnetNumberStr As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSubnetNumberBin As System.Windows.Forms.TextBox
    Friend WithEvents txtHostAddressBin As System.Windows.Forms.TextBox
    Friend WithEvents uxLabel1 As System.Windows.Forms.Label
    Friend WithEvents txtHostSubnetMaskBin As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents uxLabel3 As System.Windows.Forms.Label
    Friend WithEvents txtHostSubnetMask As System.Windows.Forms.TextBox
    Friend WithEvents uxLabel2 As System.Windows.Forms.Label
    Friend WithEvents txtHostSubnetMaskBinInv As System.Windows.Forms.TextBox
    Friend WithEvents txtBroadcastBin As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uxLabel4 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents lblSupport As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAppName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbHostAddress As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtHostName As System.Windows.Forms.TextBox
End Class
