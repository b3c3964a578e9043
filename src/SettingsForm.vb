''' <summary>
''' Settings dialog that loads the broadcast delay and port from My.Settings into text boxes, lists
''' the host addresses from Form1.myHostAddresses and builds a version and path summary. OK copies
''' the boxes back into the settings and Cancel restores them from the settings; both hide the form.
''' Choosing an address passes its list position to Form1.setThisInfo.
''' </summary>
Public Class SettingsForm

    Private Sub frmSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtBcastDelay.Text = My.Settings.usrBroadcastDelay
        txtRemotePort.Text = My.Settings.usrBroadcastPort
        For Each address In Form1.myHostAddresses
            cmbHostAddress.Items.Add(address.ToString)
        Next

        lblSupport.Text = "http://www.supportsite.example"

        txtInfo.Text = "App Version: " + My.Application.Info.Version.Major.ToString _
        + "." + My.Application.Info.Version.Minor.ToString _
        + "." + My.Application.Info.Version.Build.ToString _
        + "." + My.Application.Info.Version.Revision.ToString + vbCrLf _
        + "Windows Version: " + My.Computer.Info.OSVersion + vbCrLf _
        + "Copyright 2006-2010 Sample Author/Sample Company. All rights reserved." + vbCrLf
        ' The temp path is appended after the last line break, so it forms the final line.
        txtInfo.Text = txtInfo.Text + "Tmp Path: " + Form1.myTmpPath

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Hides instead of closing, so the instance is reused and Load does not run again;
        ' the boxes go back to the saved settings, so reopening shows those.
        txtBcastDelay.Text = My.Settings.usrBroadcastDelay
        txtRemotePort.Text = My.Settings.usrBroadcastPort
        Me.Hide()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Both settings are taken from the box text only when OK is clicked.
        My.Settings.usrBroadcastPort = txtRemotePort.Text
        My.Settings.usrBroadcastDelay = txtBcastDelay.Text

        Me.Hide()

    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub cmbHostAddress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHostAddress.SelectedIndexChanged
        ' SelectedIndex is -1 when the selection is cleared: then the figures are emptied instead.
        If cmbHostAddress.SelectedIndex < 0 Then
            ' Only TextBoxes placed directly on TabPage2 are cleared, not those nested inside
            ' other containers.
            For Each box In TabPage2.Controls.OfType(Of System.Windows.Forms.TextBox)()
                box.Text = ""
            Next
        Else
            Form1.setThisInfo(cmbHostAddress.SelectedIndex)
        End If
    End Sub

End Class
