' Scans a subnet for hosts that answer a ping, lists each responder's address, status and MAC in a
' grid, and records the rows the user selects. The Scan button hands the typed subnet prefix to a
' background worker, which pings every last octet in parallel and marshals each success back to
' the UI thread for the grid. Each grid row's MAC comes from an ARP lookup through native Windows
' calls. Selecting rows later copies their first-column addresses into a shared field.
Imports System.Net
Imports System.Net.NetworkInformation

Public Class IPScanner
    Private IPList1() As String
    Dim PING_TIMEOUT As Integer = 1000

    Private Sub BackgroundWorkerIPScan_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerIPScan.DoWork
        Dim _ip As IPAddress
        ' The subnet typed when Scan was pressed, read on the UI thread.
        Dim subnet As String = e.Argument
        Threading.Thread.Sleep(500)
        ' The upper bound is exclusive, so octets 0 through 254 are tried in parallel and finish
        ' in no fixed order.
        Parallel.For(0, 255, Sub(i, loopstate)
                                 Using ping As Ping = New Ping()
                                 Dim reply As PingReply = ping.Send(subnet + i.ToString)


                                 ' DoWork runs off the UI thread, so the grid is only touched
                                 ' inside BeginInvoke.
                                 Me.BeginInvoke(Sub()

                                                    If reply.Status = IPStatus.Success Then

                                                        _ip = IPAddress.Parse(subnet + i.ToString)
                                                        Me.IpAddressList.Rows.Add(subnet + i.ToString, reply.Status.ToString, Me.GetMac(subnet + i.ToString))
                                                    End If
                                                End Sub)
                                 End Using
                             End Sub)
        ' Parallel.For blocks until every ping has returned before this message shows.
        MessageBox.Show("Scan completed")

    End Sub

    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click

        If Not BackgroundWorkerIPScan.IsBusy Then
            ' Passing the text as the argument keeps the worker from reading the control, and the
            ' IsBusy check avoids the exception RunWorkerAsync throws while a scan is running.
            BackgroundWorkerIPScan.RunWorkerAsync(SubNETval.Text)
        End If

    End Sub

    Private Sub PingTest_Click(sender As Object, e As EventArgs)
        Dim ping As Ping = New Ping()
        Dim reply As PingReply = ping.Send(Me.SubNETval.Text, 1000)
        Dim details As String
        MessageBox.Show(reply.Status.ToString & " " & details)
        MessageBox.Show(reply.Status.ToString)

    End Sub

    Private Sub SelectButton_Click(sender As Object, e As EventArgs) Handles SelectButton.Click

        Dim numRows As Integer = Me.IpAddressList.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If numRows > 0 Then

            Me.IPList1 = New String(numRows) {}
            For i = 0 To numRows - 1
                ' Column 0 holds the address written when the scan added the row.
                Me.IPList1(i) = Me.IpAddressList.SelectedRows.Item(i).Cells.Item(0).Value.ToString()

            Next i

        End If
    End Sub

    Private Sub IPScanner_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim interfaces() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces

        For i = 0 To interfaces.Length - 1

            Dim txt = interfaces(i).Description.ToString

        Next
    End Sub

    Private Declare Function inet_addr Lib "wsock32.dll" (ByVal s As String) As Integer

    Private Declare Function SendARP Lib "iphlpapi.dll" (ByVal DestIP As Integer, ByVal SrcIP As Integer, ByRef pMACAddr As Integer, ByRef PhyAddrLen As Integer) As Integer

    Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" (ByRef dst As Byte, ByRef src As Integer, ByVal bcount As Integer)

    Private Function GetMac(sip As String) As String

        Dim macAdd(6) As Byte
        Dim dwAdd(1) As Integer
        Dim macAdds As String = ""
        Dim lngAddLen As Integer = 6
        ' SendARP writes the MAC into the integer buffer, whose two Integers give eight bytes.
        If SendARP(inet_addr(sip), 0, dwAdd(0), lngAddLen) = 0 Then
            CopyMemory(macAdd(0), dwAdd(0), 6)
            For i As Integer = 0 To 5
                ' Pads each byte to two hex digits, so 0x0A gives "0A" and 0xFF gives "FF". If the
                ' lookup fails, an empty string is returned.
                macAdds += Strings.Right("0" & Hex(macAdd(i)), 2)
                If i < 5 Then
                    macAdds += "-"
                End If
            Next
        End If
        Return macAdds


    End Function


End Class
