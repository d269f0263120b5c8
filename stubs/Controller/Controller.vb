' Stand-in for the controller, a device that cannot be had here. It answers Modbus RTU frames that
' come on UDP port 502 for the station IDs on its command line (default 1), sending each answer to
' the sender's address on port 2000. Coils and registers are kept in memory and served by
' functions 01, 03, 05, 06 and 10H. Registers 210, 212 and 214-219 hold the type, version and
' serial number; registers 300-306 read its clock (weekday, year, month, day, hour, minute,
' second), and a 10H write of 7 registers at 301 sets the clock.
' Run: mono Controller.exe [station ID ...]
Imports System.Net
Imports System.Net.Sockets

Module Controller

    Private ReadOnly m_arrCoils(65535) As Boolean
    Private ReadOnly m_arrRegisters(65535) As Integer
    ' The controller's clock runs this far from the machine's.
    Private m_tsClockOffset As TimeSpan = TimeSpan.Zero

    Sub Main(ByVal args() As String)
        Dim lstStations As New List(Of Integer)
        For Each sArg As String In args
            lstStations.Add(CInt(sArg))
        Next
        If lstStations.Count = 0 Then lstStations.Add(1)

        m_arrRegisters(210) = &H5188
        m_arrRegisters(212) = &H105
        Dim arrSerial() As Integer = {&H2026, &H1215, &H0, &H0, &H0, &H1}
        arrSerial.CopyTo(m_arrRegisters, 214)

        Dim udp As New UdpClient(502)
        Console.WriteLine("Controller: stations " & String.Join(", ", lstStations) & " on UDP port 502")
        Do
            Dim epFrom As New IPEndPoint(IPAddress.Any, 0)
            Dim arrRequest() As Byte = udp.Receive(epFrom)
            If arrRequest.Length < 4 OrElse Not lstStations.Contains(arrRequest(0)) Then Continue Do
            If CRC16(arrRequest, arrRequest.Length - 2) <> Word({arrRequest(arrRequest.Length - 1), arrRequest(arrRequest.Length - 2)}, 0) Then Continue Do

            Dim lstAnswer As List(Of Byte) = Answer(arrRequest)
            Dim iCRC As Integer = CRC16(lstAnswer.ToArray, lstAnswer.Count)
            lstAnswer.Add(iCRC And &HFF)
            lstAnswer.Add(iCRC >> 8)
            udp.Send(lstAnswer.ToArray, lstAnswer.Count, New IPEndPoint(epFrom.Address, 2000))
        Loop
    End Sub

    ' The answer to one request, without its CRC: the data asked for, the echo of a write, or an
    ' exception (function + 80h and its code).
    Private Function Answer(ByVal arrRequest() As Byte) As List(Of Byte)
        Dim iFunction As Integer = arrRequest(1)
        Dim iAddress As Integer = Word(arrRequest, 2)
        Dim iValue As Integer = Word(arrRequest, 4)
        Dim lstAnswer As New List(Of Byte) From {arrRequest(0), iFunction}

        Select Case iFunction
            Case &H1
                If iValue < 1 OrElse iAddress + iValue > 65536 Then Return Exception(lstAnswer, 2)
                Dim arrData((iValue + 7) \ 8 - 1) As Byte
                For i As Integer = 0 To iValue - 1
                    If m_arrCoils(iAddress + i) Then arrData(i \ 8) = arrData(i \ 8) Or (1 << (i Mod 8))
                Next
                lstAnswer.Add(arrData.Length)
                lstAnswer.AddRange(arrData)
            Case &H3
                If iValue < 1 OrElse iAddress + iValue > 65536 Then Return Exception(lstAnswer, 2)
                lstAnswer.Add(iValue * 2)
                For i As Integer = iAddress To iAddress + iValue - 1
                    Dim iRegister As Integer = ReadRegister(i)
                    lstAnswer.Add(iRegister >> 8)
                    lstAnswer.Add(iRegister And &HFF)
                Next
            Case &H5
                If iValue <> &HFF00 AndAlso iValue <> 0 Then Return Exception(lstAnswer, 3)
                m_arrCoils(iAddress) = (iValue = &HFF00)
                lstAnswer.AddRange(arrRequest.Take(6).Skip(2))
            Case &H6
                m_arrRegisters(iAddress) = iValue
                lstAnswer.AddRange(arrRequest.Take(6).Skip(2))
            Case &H10
                If iValue < 1 OrElse iAddress + iValue > 65536 OrElse arrRequest.Length < 9 + iValue * 2 Then Return Exception(lstAnswer, 2)
                Dim arrValues(iValue - 1) As Integer
                For i As Integer = 0 To iValue - 1
                    arrValues(i) = Word(arrRequest, 7 + i * 2)
                Next
                If iAddress = 301 AndAlso iValue = 7 Then
                    Try
                        Dim dtClock As New Date(arrValues(1), arrValues(2), arrValues(3), arrValues(4), arrValues(5), arrValues(6))
                        m_tsClockOffset = dtClock - Now
                    Catch ex As ArgumentOutOfRangeException
                        Return Exception(lstAnswer, 3)
                    End Try
                Else
                    arrValues.CopyTo(m_arrRegisters, iAddress)
                End If
                lstAnswer.AddRange(arrRequest.Take(6).Skip(2))
            Case Else
                Return Exception(lstAnswer, 1)
        End Select
        Return lstAnswer
    End Function

    ' Registers 300-306 are the clock; the others are memory.
    Private Function ReadRegister(ByVal iAddress As Integer) As Integer
        If iAddress < 300 OrElse iAddress > 306 Then Return m_arrRegisters(iAddress)
        Dim dtClock As Date = Now + m_tsClockOffset
        Dim arrClock() As Integer = {dtClock.DayOfWeek, dtClock.Year, dtClock.Month, dtClock.Day, dtClock.Hour, dtClock.Minute, dtClock.Second}
        Return arrClock(iAddress - 300)
    End Function

    Private Function Exception(ByVal lstAnswer As List(Of Byte), ByVal iCode As Integer) As List(Of Byte)
        lstAnswer(1) = lstAnswer(1) Or &H80
        lstAnswer.Add(iCode)
        Return lstAnswer
    End Function

    Private Function Word(ByVal arrData() As Byte, ByVal iIndex As Integer) As Integer
        Return (CInt(arrData(iIndex)) << 8) + arrData(iIndex + 1)
    End Function

    ' The Modbus CRC-16 (polynomial A001h, start FFFFh) of the first iCount bytes.
    Private Function CRC16(ByVal arrData() As Byte, ByVal iCount As Integer) As Integer
        Dim iCRC As Integer = &HFFFF
        For i As Integer = 0 To iCount - 1
            iCRC = iCRC Xor arrData(i)
            For iBit As Integer = 1 To 8
                iCRC = If((iCRC And 1) = 1, (iCRC >> 1) Xor &HA001, iCRC >> 1)
            Next
        Next
        Return iCRC
    End Function

End Module
