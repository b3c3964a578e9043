' The jobs of WideAwake, through the program's own default instances and My.Settings.
' One class, so that its tests run one after another and never race on the default instances,
' which Dispose drops after each test.
Public Class SettingsFormTests
    Implements IDisposable

    ''' <summary>
    ''' The program's own default form instances; each test reads and resets them through this
    ''' field.
    ''' </summary>
    Private ReadOnly forms As WideAwake.My.MyProject.MyForms = WideAwake.My.MyProject.Forms
    ''' <summary>
    ''' A single settings object shared by every test, so values written by one test stay in memory
    ''' for the next unless it sets them again.
    ''' </summary>
    Private ReadOnly settings As WideAwake.My.MySettings = WideAwake.My.MySettings.Default

    ' Opens the Settings dialog as a user does: the main window's button.
    Private Function OpenSettings() As WideAwake.SettingsForm
        forms.Form1.Show()
        ' The click runs Form1's handler, which calls SettingsForm.Show, so the dialog comes up
        ' exactly as it does for a user.
        forms.Form1.cmdSettings.PerformClick()
        Return forms.SettingsForm
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default instance to Nothing disposes it, so the next access builds a fresh
        ' form and each test starts from a new dialog.
        forms.SettingsForm = Nothing
        forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub MainWindowButtonOpensSettingsWithStoredValues()
        ' Written before opening, so the new dialog finds these values already stored.
        settings.usrBroadcastDelay = "250"
        settings.usrBroadcastPort = "4000"
        Dim dialog = OpenSettings()
        Assert.True(dialog.Visible)
        Assert.Equal("250", dialog.txtBcastDelay.Text)
        Assert.Equal("4000", dialog.txtRemotePort.Text)
    End Sub

    <Fact>
    Public Sub OKStoresWhatTheBoxesHoldAnEmptiedBoxIncluded()
        Dim dialog = OpenSettings()
        dialog.txtBcastDelay.Text = "75"
        dialog.txtRemotePort.Text = ""
        dialog.cmdOK.PerformClick()
        ' Save then Reload makes the asserts read what went to storage, not only what sits in
        ' memory.
        settings.Save()
        settings.Reload()
        Assert.Equal("75", settings.usrBroadcastDelay)
        Assert.Equal("", settings.usrBroadcastPort)
        Assert.False(dialog.Visible)
    End Sub

    <Fact>
    Public Sub CancelStoresNothingAndReopeningShowsTheStoredValues()
        settings.usrBroadcastDelay = "300"
        settings.usrBroadcastPort = "5000"
        Dim dialog = OpenSettings()
        dialog.txtBcastDelay.Text = "9999"
        dialog.txtRemotePort.Text = "1"
        dialog.cmdCancel.PerformClick()
        Assert.Equal("300", settings.usrBroadcastDelay)
        Assert.Equal("5000", settings.usrBroadcastPort)
        ' Cancel hides the dialog without closing it, so the default instance survives and
        ' reopening returns the same form.
        Assert.Same(dialog, OpenSettings())
        Assert.Equal("300", dialog.txtBcastDelay.Text)
        Assert.Equal("5000", dialog.txtRemotePort.Text)
    End Sub

    <Fact>
    Public Sub HelpTabShowsTheAppVersionAndTheTempPath()
        Dim dialog = OpenSettings()
        Assert.Contains("App Version: " & WideAwake.My.MyProject.Application.Info.Version.ToString, dialog.txtInfo.Text)
        Assert.Contains("Tmp Path: " & System.IO.Path.GetTempPath, dialog.txtInfo.Text)
    End Sub

    <Fact>
    Public Sub NetworkTabShowsTheFiguresOfLoopbackAndEmptiesThemWhenTheSelectionIsCleared()
        ' Close disposes the first dialog, so the next call builds a new one; the figures are
        ' checked on a dialog opened a second time.
        OpenSettings().Close()
        Dim dialog = OpenSettings()
        dialog.cmbHostAddress.SelectedItem = "127.0.0.1"
        Assert.Equal(Environment.MachineName, dialog.txtHostName.Text)
        Assert.Equal("255.0.0.0", dialog.txtHostSubnetMask.Text)
        Assert.Equal("01111111.00000000.00000000.00000001", dialog.txtHostAddressBin.Text)
        Assert.Equal("11111111.00000000.00000000.00000000", dialog.txtHostSubnetMaskBin.Text)
        Assert.Equal("00000000.11111111.11111111.11111111", dialog.txtHostSubnetMaskBinInv.Text)
        Assert.Equal("01111111.11111111.11111111.11111111", dialog.txtBroadcastBin.Text)
        Assert.Equal("01111111.00000000.00000000.00000000", dialog.txtSubnetNumberBin.Text)
        Assert.Equal("127.255.255.255", dialog.txtRemoteAddress.Text)
        Assert.Equal("127.0.0.0", dialog.txtSubnetNumberStr.Text)
        ' The mask 11111111.00000000.00000000.00000000 has eight ones, so the CIDR is 8 and the
        ' host count is 2^24 - 2 = 16777214.
        Assert.Equal("8", dialog.txtSubnetMaskCIDR.Text)
        Assert.Equal("16777214", dialog.txtNumberOfHosts.Text)

        dialog.cmbHostAddress.SelectedIndex = -1
        For Each box In dialog.TabPage2.Controls.OfType(Of System.Windows.Forms.TextBox)()
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub NetworkFiguresHoldForAMaskThatDoesNotFallOnADot()
        Dim dialog = OpenSettings()
        ' Address, mask and combo item are appended together, so the new item's index matches the
        ' last entry of both lists, which setThisInfo reads by index.
        forms.Form1.myHostAddresses.Add(System.Net.IPAddress.Parse("10.20.37.5"))
        forms.Form1.myHostMasks.Add(System.Net.IPAddress.Parse("255.255.240.0"))
        dialog.cmbHostAddress.SelectedIndex = dialog.cmbHostAddress.Items.Add("10.20.37.5")
        ' For 240 = 11110000, the inverted byte is 00001111. Then 37 Or 15 = 47 and 37 And 240 =
        ' 32, the CIDR is 8 + 8 + 4 = 20, and the host count is 2^12 - 2 = 4094.
        Assert.Equal("00000000.00000000.00001111.11111111", dialog.txtHostSubnetMaskBinInv.Text)
        Assert.Equal("00001010.00010100.00101111.11111111", dialog.txtBroadcastBin.Text)
        Assert.Equal("10.20.47.255", dialog.txtRemoteAddress.Text)
        Assert.Equal("10.20.32.0", dialog.txtSubnetNumberStr.Text)
        Assert.Equal("20", dialog.txtSubnetMaskCIDR.Text)
        Assert.Equal("4094", dialog.txtNumberOfHosts.Text)
    End Sub

End Class
