' Builds two connection strings to the same database from the configured server name, one with an
' OLE DB provider and one in SqlClient form, and turns a server name into an IP address. The name
' may carry an instance after a backslash or a port after a comma. The host part is resolved
' through DNS, and that suffix is appended to the first address found.
Imports Microsoft.VisualBasic

Module Module2
    Public myConnection As String = "Provider=SQLOLEDB;Data Source=" & My.Settings.SqlServer & ";Initial Catalog=OfficeEquipmentRental;User ID=sa;Password=YOUR_PASSWORD"
    Public myConnection1 As String = "server=" & My.Settings.SqlServer & ";Initial Catalog=OfficeEquipmentRental;User ID=sa;Password=YOUR_PASSWORD"
    Public Function SqlServerToIp(ByVal strSqlServer As String) As String
        Dim strIP As String
        Dim hInfo As New System.Net.IPHostEntry
        strSqlServer = Trim(strSqlServer)
        Try
            ' Names without a dot, or starting with 192, are split on a backslash or a comma
            ' before lookup; other dotted names are split only on a comma.
            If strSqlServer.IndexOf(".") < 0 Or Left(strSqlServer, 3) = "192" Then
                If strSqlServer.IndexOf(",") < 0 And strSqlServer.IndexOf("\") < 0 Then
                    hInfo = System.Net.Dns.GetHostEntry(strSqlServer)
                ElseIf (strSqlServer.IndexOf(",") < 0 Or strSqlServer.IndexOf(",") > 0) And strSqlServer.IndexOf("\") > 0 Then
                    ' IndexOf is zero-based while Mid is one-based, so the length equals the
                    ' host's character count: for SRV\SQLEXPRESS, IndexOf gives 3 and Mid(s,1,3)
                    ' yields SRV.
                    hInfo = System.Net.Dns.GetHostEntry(Mid(strSqlServer, 1, strSqlServer.IndexOf("\")))
                ElseIf strSqlServer.IndexOf(",") > 0 And strSqlServer.IndexOf("\") < 0 Then
                    hInfo = System.Net.Dns.GetHostEntry(Mid(strSqlServer, 1, strSqlServer.IndexOf(",")))
                End If
            ElseIf strSqlServer.IndexOf(".") > 0 Then
                If strSqlServer.IndexOf(",") > 0 Then
                    hInfo = System.Net.Dns.GetHostEntry(Mid(strSqlServer, 1, strSqlServer.IndexOf(",")))
                ElseIf strSqlServer.IndexOf(",") < 0 Then
                    hInfo = System.Net.Dns.GetHostEntry(strSqlServer)
                End If
            End If

            Dim ipa As System.Net.IPAddress
            ' The loop returns on its first address, so only the first entry of AddressList is
            ' used; the port 80 endpoint only wraps that address.
            For Each ipa In hInfo.AddressList
                Dim point As New System.Net.IPEndPoint(ipa, 80)
                If strSqlServer.IndexOf(",") < 0 And strSqlServer.IndexOf("\") < 0 Then
                    strIP = point.Address.ToString
                    strIP = Trim(strIP)
                    Return strIP
                ElseIf (strSqlServer.IndexOf(",") < 0 Or strSqlServer.IndexOf(",") > 0) And strSqlServer.IndexOf("\") > 0 Then

                    ' Mid(s, IndexOf + 1) starts at the separator itself, so SRV\SQLEXPRESS
                    ' becomes the resolved address followed by \SQLEXPRESS.
                    strIP = point.Address.ToString & Mid(strSqlServer, strSqlServer.IndexOf("\") + 1)
                    strIP = Trim(strIP)
                    Return strIP
                ElseIf strSqlServer.IndexOf(",") > 0 And strSqlServer.IndexOf("\") < 0 Then
                    strIP = point.Address.ToString & Mid(strSqlServer, strSqlServer.IndexOf(",") + 1)
                    strIP = Trim(strIP)
                    Return strIP
                End If
            Next
        Catch ex As Exception
            ' Any exception during lookup returns the trimmed input, so the caller gets the
            ' original name back instead of an address.
            strIP = Trim(strSqlServer)
            Return strIP
        End Try
        ' Reached only when the loop finds no address or no branch inside it returns.
        strIP = ""
        Return strIP

    End Function
End Module
