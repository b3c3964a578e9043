Public Class Form1

    ' This machine's temp folder, shown on the Settings dialog's Help tab.
    Public myTmpPath As String = System.IO.Path.GetTempPath

    ' This machine's IPv4 addresses and their subnet masks; SettingsForm lists them in this order.
    Public myHostAddresses As New List(Of System.Net.IPAddress)
    Public myHostMasks As New List(Of System.Net.IPAddress)

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each adapter In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
            For Each unicast In adapter.GetIPProperties.UnicastAddresses
                If unicast.Address.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                    myHostAddresses.Add(unicast.Address)
                    myHostMasks.Add(unicast.IPv4Mask)
                End If
            Next
        Next
    End Sub

    Private Sub cmdSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSettings.Click
        ' Show, not ShowDialog: the dialog hides itself on OK and Cancel, which ends no ShowDialog under Mono.
        SettingsForm.Show()
    End Sub

    ' Fills the Network tab with the figures of the address at index in myHostAddresses.
    Public Sub setThisInfo(ByVal index As Integer)
        Dim address() As Byte = myHostAddresses(index).GetAddressBytes
        Dim mask() As Byte = myHostMasks(index).GetAddressBytes
        Dim inverted(3), broadcast(3), subnet(3) As Byte
        For i As Integer = 0 To 3
            inverted(i) = Not mask(i)
            broadcast(i) = address(i) Or inverted(i)
            subnet(i) = address(i) And mask(i)
        Next
        Dim cidr As Integer = toBinary(mask).Replace("0", "").Replace(".", "").Length

        With SettingsForm
            .txtHostName.Text = My.Computer.Name
            .txtHostSubnetMask.Text = myHostMasks(index).ToString
            .txtHostAddressBin.Text = toBinary(address)
            .txtHostSubnetMaskBin.Text = toBinary(mask)
            .txtHostSubnetMaskBinInv.Text = toBinary(inverted)
            .txtBroadcastBin.Text = toBinary(broadcast)
            .txtSubnetNumberBin.Text = toBinary(subnet)
            .txtRemoteAddress.Text = New System.Net.IPAddress(broadcast).ToString
            .txtSubnetNumberStr.Text = New System.Net.IPAddress(subnet).ToString
            .txtSubnetMaskCIDR.Text = cidr
            .txtNumberOfHosts.Text = 2 ^ (32 - cidr) - 2
        End With
    End Sub

    ' 32 bits as four dotted groups of eight.
    Private Function toBinary(ByVal bytes() As Byte) As String
        Return String.Join(".", Array.ConvertAll(bytes, Function(b) Convert.ToString(b, 2).PadLeft(8, "0"c)))
    End Function

End Class
