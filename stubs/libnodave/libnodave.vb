' Stand-in for libnodave.dll (the libnodave C library can't be had here) and, through it, a plain
' stand-in for the PLC, with no network or serial traffic at all. The functions carry libnodave's own
' C names and parameters, so that a module of Declare statements for the real DLL can take its place.
' The PLC at address A is the folder plc/A under the working directory: each memory area is a binary
' file there (DB<n> for data block n, M for the merkers) whose length is the area's size, and the
' file "mode" keeps the CPU in RUN or STOP. No serial PLC is attached, so setPort always fails.
Public Module libnodave

    '= libnodave's result codes used here
    Private Const daveResOK As Integer = 0
    Private Const daveAddressOutOfRange As Integer = 5
    Private Const daveResItemNotAvailable As Integer = 10
    Private Const daveResTimeout As Integer = -1025

    '= S7 area codes
    Private Const daveFlags As Integer = &H83
    Private Const daveDB As Integer = &H84

    '= socket, interface and connection handles: the PLC folder each one leads to
    Private ReadOnly plcFolders As New Dictionary(Of Integer, String)
    Private lastHandle As Integer

    Private Function NewHandle(ByVal folder As String) As Integer
        lastHandle += 1
        plcFolders(lastHandle) = folder
        Return lastHandle
    End Function

    Private Function Folder(ByVal handle As Integer) As String
        If plcFolders.ContainsKey(handle) AndAlso Directory.Exists(plcFolders(handle)) Then Return plcFolders(handle)
        Return Nothing
    End Function

    Public Function openSocket(ByVal port As Integer, ByVal peer As String) As Integer
        If String.IsNullOrEmpty(peer) Then Return 0
        Dim plc As String = Path.Combine("plc", peer)
        If Not Directory.Exists(plc) Then Return 0
        Return NewHandle(plc)
    End Function

    Public Function setPort(ByVal name As String, ByVal baud As String, ByVal parity As Integer) As Integer
        Return 0
    End Function

    Public Function closeSocket(ByVal handle As Integer) As Integer
        plcFolders.Remove(handle)
        Return 0
    End Function

    Public Function closePort(ByVal handle As Integer) As Integer
        plcFolders.Remove(handle)
        Return 0
    End Function

    Public Function daveNewInterface(ByVal fdRead As Integer, ByVal fdWrite As Integer, ByVal name As String, ByVal localMPI As Integer, ByVal protocol As Integer, ByVal speed As Integer) As Integer
        If Folder(fdRead) Is Nothing Then Return 0
        Return NewHandle(Folder(fdRead))
    End Function

    Public Function daveInitAdapter(ByVal di As Integer) As Integer
        Return If(Folder(di) Is Nothing, daveResTimeout, daveResOK)
    End Function

    Public Function daveDisconnectAdapter(ByVal di As Integer) As Integer
        plcFolders.Remove(di)
        Return 0
    End Function

    Public Function daveNewConnection(ByVal di As Integer, ByVal mpi As Integer, ByVal rack As Integer, ByVal slot As Integer) As Integer
        If Folder(di) Is Nothing Then Return 0
        Return NewHandle(Folder(di))
    End Function

    Public Function daveConnectPLC(ByVal dc As Integer) As Integer
        Return If(Folder(dc) Is Nothing, daveResTimeout, daveResOK)
    End Function

    Public Function daveDisconnectPLC(ByVal dc As Integer) As Integer
        plcFolders.Remove(dc)
        Return 0
    End Function

    '= the file that holds an area, Nothing for an area the PLC does not have
    Private Function AreaFile(ByVal dc As Integer, ByVal area As Integer, ByVal dbNum As Integer) As String
        Dim name As String
        Select Case area
            Case daveDB
                name = "DB" & dbNum
            Case daveFlags
                name = "M"
            Case Else
                Return Nothing
        End Select
        If Folder(dc) Is Nothing OrElse Not File.Exists(Path.Combine(Folder(dc), name)) Then Return Nothing
        Return Path.Combine(Folder(dc), name)
    End Function

    Public Function daveReadBytes(ByVal dc As Integer, ByVal area As Integer, ByVal dbNum As Integer, ByVal start As Integer, ByVal len As Integer, ByVal buffer As Byte()) As Integer
        Dim areaPath As String = AreaFile(dc, area, dbNum)
        If areaPath Is Nothing Then Return daveResItemNotAvailable
        Using f As New FileStream(areaPath, FileMode.Open, FileAccess.Read)
            If start < 0 OrElse start + len > f.Length Then Return daveAddressOutOfRange
            f.Position = start
            f.Read(buffer, 0, len)
        End Using
        Return daveResOK
    End Function

    Public Function daveWriteBytes(ByVal dc As Integer, ByVal area As Integer, ByVal dbNum As Integer, ByVal start As Integer, ByVal len As Integer, ByVal buffer As Byte()) As Integer
        Dim areaPath As String = AreaFile(dc, area, dbNum)
        If areaPath Is Nothing Then Return daveResItemNotAvailable
        Using f As New FileStream(areaPath, FileMode.Open, FileAccess.Write)
            If start < 0 OrElse start + len > f.Length Then Return daveAddressOutOfRange
            f.Position = start
            f.Write(buffer, 0, len)
        End Using
        Return daveResOK
    End Function

    Private Function SetMode(ByVal dc As Integer, ByVal mode As String) As Integer
        If Folder(dc) Is Nothing Then Return daveResTimeout
        File.WriteAllText(Path.Combine(Folder(dc), "mode"), mode)
        Return daveResOK
    End Function

    Public Function daveStart(ByVal dc As Integer) As Integer
        Return SetMode(dc, "RUN")
    End Function

    Public Function daveStop(ByVal dc As Integer) As Integer
        Return SetMode(dc, "STOP")
    End Function

    '= SZL 0x0424 (CPU state): header (SZL-ID, index, record length 20, one record), then the record,
    '= whose fourth byte holds the mode: 8 RUN, 4 STOP. A CPU with no mode file is in RUN.
    Public Function daveReadSZL(ByVal dc As Integer, ByVal id As Integer, ByVal index As Integer, ByVal buffer As Byte(), ByVal buflen As Integer) As Integer
        If Folder(dc) Is Nothing Then Return daveResTimeout
        If id <> &H424 Then Return daveResItemNotAvailable
        Dim modeFile As String = Path.Combine(Folder(dc), "mode")
        Dim running As Boolean = Not File.Exists(modeFile) OrElse File.ReadAllText(modeFile) = "RUN"
        Dim answer(27) As Byte
        answer(0) = CByte(id >> 8)
        answer(1) = CByte(id And &HFF)
        answer(2) = CByte((index >> 8) And &HFF)
        answer(3) = CByte(index And &HFF)
        answer(5) = 20
        answer(7) = 1
        answer(11) = CByte(If(running, 8, 4))
        Array.Copy(answer, buffer, Math.Min(buflen, answer.Length))
        Return daveResOK
    End Function

    Public Function daveStrerror(ByVal code As Integer) As String
        Select Case code
            Case daveResOK
                Return "ok"
            Case daveAddressOutOfRange
                Return "the desired address is beyond limit for this PLC"
            Case daveResItemNotAvailable
                Return "the desired item is not available in the PLC"
            Case daveResTimeout
                Return "Timeout when waiting for PLC response"
            Case Else
                Return "no message defined!"
        End Select
    End Function

End Module
