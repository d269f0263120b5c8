Imports System.Net
Imports System.Net.Sockets

' Modbus RTU master over UDP. Each request is one RTU frame (station, function, data, CRC-16)
' sent on g_UdpSendClient; the answer is read on g_UdpReceClient. Every call sets
' g_strErrMessage to "OK" or to what went wrong.
Module modCOMM

    ''' <summary>
    ''' The Modbus CRC-16 (polynomial A001h, start FFFFh) of the first iCount bytes.
    ''' </summary>
    Private Function CRC16(ByVal arrData() As Byte, ByVal iCount As Integer) As Integer
        Dim iCRC As Integer = &HFFFF
        For i As Integer = 0 To iCount - 1
            iCRC = iCRC Xor arrData(i)
            For iBit As Integer = 1 To 8
                If (iCRC And 1) = 1 Then
                    iCRC = (iCRC >> 1) Xor &HA001
                Else
                    iCRC = iCRC >> 1
                End If
            Next
        Next
        Return iCRC
    End Function

    ''' <summary>
    ''' Reads iQuantity coils from iAddress: 2 hex characters a data byte, "" on failure. With
    ''' flgMsg True a failure is also shown in a message box.
    ''' </summary>
    Public Function Modbus01H_RTU(ByVal iStation As Integer, ByVal iAddress As Integer, ByVal iQuantity As Integer, ByVal flgMsg As Boolean) As String
        Return ReadData(iStation, &H1, iAddress, iQuantity, flgMsg)
    End Function

    ''' <summary>
    ''' Reads iQuantity holding registers from iAddress: 4 hex characters a register, "" on
    ''' failure. With flgMsg True a failure is also shown in a message box.
    ''' </summary>
    Public Function Modbus03H_RTU(ByVal iStation As Integer, ByVal iAddress As Integer, ByVal iQuantity As Integer, ByVal flgMsg As Boolean) As String
        Return ReadData(iStation, &H3, iAddress, iQuantity, flgMsg)
    End Function

    ''' <summary>
    ''' Writes one coil: sValue "FF" turns it on, "00" off.
    ''' </summary>
    Public Function Modbus05H_RTU(ByVal iStation As Integer, ByVal iAddress As Integer, ByVal sValue As String) As String
        Transact(iStation, &H5, Words(iAddress, Convert.ToInt32(sValue, 16) << 8))
        Return g_strErrMessage
    End Function

    ''' <summary>
    ''' Writes one register with the number in sValue, given as decimal text.
    ''' </summary>
    Public Function Modbus06H_RTU(ByVal iStation As Integer, ByVal iAddress As Integer, ByVal sValue As String) As String
        Transact(iStation, &H6, Words(iAddress, CInt(sValue)))
        Return g_strErrMessage
    End Function

    ''' <summary>
    ''' Writes iQuantity registers from iAddress (function 10H); sData holds 4 hex characters a
    ''' register.
    ''' </summary>
    Public Function ModbusDCH5188_RTU(ByVal iStation As Integer, ByVal iAddress As Integer, ByVal iQuantity As Integer, ByVal sData As String) As String
        Dim arrBody As New List(Of Byte)(Words(iAddress, iQuantity))
        arrBody.Add(CByte(sData.Length \ 2))
        For i As Integer = 0 To sData.Length - 2 Step 2
            arrBody.Add(Convert.ToByte(sData.Substring(i, 2), 16))
        Next
        Transact(iStation, &H10, arrBody.ToArray)
        Return g_strErrMessage
    End Function

    Private Function ReadData(ByVal iStation As Integer, ByVal iFunction As Integer, ByVal iAddress As Integer, ByVal iQuantity As Integer, ByVal flgMsg As Boolean) As String
        Dim arrReply() As Byte = Transact(iStation, iFunction, Words(iAddress, iQuantity))
        If g_strErrMessage = "OK" AndAlso arrReply(2) <> arrReply.Length - 3 Then
            g_strErrMessage = "Wrong byte count in the answer of station " & iStation
        End If
        If g_strErrMessage <> "OK" Then
            If flgMsg Then MsgBox(g_strErrMessage & Space(8), MsgBoxStyle.Exclamation, "WStation-Pro")
            Return ""
        End If
        Return BitConverter.ToString(arrReply, 3, arrReply(2)).Replace("-", "")
    End Function

    ' Each value as 2 bytes, high byte first.
    Private Function Words(ByVal ParamArray iValues() As Integer) As Byte()
        Dim arrBytes(iValues.Length * 2 - 1) As Byte
        For i As Integer = 0 To iValues.Length - 1
            arrBytes(i * 2) = (iValues(i) >> 8) And &HFF
            arrBytes(i * 2 + 1) = iValues(i) And &HFF
        Next
        Return arrBytes
    End Function

    ''' <summary>
    ''' Sends the frame up to g_iLimitPolling times, waiting g_iTimeout ms for each answer.
    ''' Returns the answer without its CRC, or Nothing.
    ''' </summary>
    Private Function Transact(ByVal iStation As Integer, ByVal iFunction As Integer, ByVal arrBody() As Byte) As Byte()
        Dim arrFrame(arrBody.Length + 3) As Byte
        arrFrame(0) = iStation
        arrFrame(1) = iFunction
        arrBody.CopyTo(arrFrame, 2)
        Dim iCRC As Integer = CRC16(arrFrame, arrFrame.Length - 2)
        arrFrame(arrFrame.Length - 2) = iCRC And &HFF
        arrFrame(arrFrame.Length - 1) = iCRC >> 8

        Dim epFrom As IPEndPoint = g_ReceEndPoint
        g_strErrMessage = "No answer from station " & iStation
        For iTry As Integer = 1 To g_iLimitPolling
            Try
                ' A late answer to an earlier request is dropped before asking again.
                While g_UdpReceClient.Available > 0
                    g_UdpReceClient.Receive(epFrom)
                End While
                g_UdpSendClient.Send(arrFrame, arrFrame.Length)
                If g_UdpReceClient.Client.Poll(g_iTimeout * 1000, SelectMode.SelectRead) Then
                    Dim arrReply() As Byte = g_UdpReceClient.Receive(epFrom)
                    g_strErrMessage = CheckReply(arrReply, iStation, iFunction)
                    If g_strErrMessage = "OK" Then
                        ReDim Preserve arrReply(arrReply.Length - 3)
                        Return arrReply
                    End If
                End If
            Catch ex As SocketException
                g_strErrMessage = ex.Message
            End Try
        Next
        Return Nothing
    End Function

    Private Function CheckReply(ByVal arrReply() As Byte, ByVal iStation As Integer, ByVal iFunction As Integer) As String
        If arrReply.Length < 5 Then Return "Answer too short from station " & iStation
        Dim iCRC As Integer = CRC16(arrReply, arrReply.Length - 2)
        If arrReply(arrReply.Length - 2) <> (iCRC And &HFF) OrElse arrReply(arrReply.Length - 1) <> (iCRC >> 8) Then
            Return "Bad CRC in the answer of station " & iStation
        End If
        If arrReply(0) <> iStation Then Return "Answer from station " & arrReply(0) & " instead of " & iStation
        If arrReply(1) = (iFunction Or &H80) Then Return "Station " & iStation & " exception code " & arrReply(2)
        If arrReply(1) <> iFunction Then Return "Answer to function " & Hex(arrReply(1)) & " instead of " & Hex(iFunction)
        Return "OK"
    End Function

End Module
