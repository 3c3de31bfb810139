Option Strict Off
Option Explicit On
''' <summary>
''' Wraps the libnodave calls the program uses to reach an S7 PLC: opening a socket or serial port
''' and its interface, connecting, reading and writing data blocks and merkers, reading a system
''' state list, and switching the CPU between RUN and STOP. All connection state lives in a
''' PLC_AdrType passed ByRef, which keeps the handles and the outcome of the last call in retval,
''' sMessaggio and lUsedTime. The calls go in the order initHardware, initPlcConn, then reads and
''' writes, then cleanUp. Each data call first checks dConn through Connesso, so before a connection
''' it only sets retval to -1. Callers read retval after each call.
''' </summary>
Module modLibNoDave

	'===========================================
	'= Accesso al PLC tramite libnodave
	'=

	'= aree di memoria S7
	Const daveFlags As Integer = &H83
	''' <summary>
	''' Area code for data blocks; ReadDB_PLC and WriteDB_PLC pass it with the DB number, while
	''' merker calls pass daveFlags with DB 0.
	''' </summary>
	Const daveDB As Integer = &H84
	''' <summary>
	''' Only speed value handed to daveNewInterface.
	''' </summary>
	Const daveSpeed187k As Integer = 2

	'= nodo PLC: parametri di collegamento, handle aperti ed esito dell'ultima chiamata
	Public Structure PLC_AdrType
		Dim sPLC_IP As String
		Dim sConnessione As String
		Dim sPortaSeriale As String
		Dim sBaudRate As String
		Dim iMpiPpi As Short
		Dim iRack As Short
		Dim iSlot As Short
		Dim iConnessione As Short 'protocollo libnodave, come in frmMain.cmbConnessione
		''' <summary>
		''' Zero means no port is open; initHardware stores 0 on failure so that cleanUp does not
		''' close a bad handle.
		''' </summary>
		Dim hPorta As Integer 'socket o porta seriale
		Dim bSocket As Boolean
		''' <summary>
		''' Handle from daveNewInterface; initPlcConn builds the connection on it, and cleanUp
		''' disconnects it when above zero.
		''' </summary>
		Dim dInterface As Integer
		Dim dConn As Integer '> 0 se connesso
		Dim retval As Integer '0 = OK, altrimenti codice libnodave
		Dim sMessaggio As String
		''' <summary>
		''' Covers only the last call, so a caller timing several reads must add them up, as
		''' mybtnReadDB_Byte does over its three turni.
		''' </summary>
		Dim lUsedTime As Integer 'msec
	End Structure

	'= impostazioni (libnodave.ini)
	Public userIP_Adr As String
	''' <summary>
	''' mybtnReadDB_Byte reads 172-byte blocks from this DB, 30 per machine.
	''' </summary>
	Public userDB_Read As Integer
	Public userDB_Write As Integer
	Public userPassword As String
	Public userWidth As Integer = 1386
	Public userHeight As Integer = 788
	Public StopPassword As String
	Public userTimePlsStop As Double 'secondi

	'= stato di fMain
	Public Index_M As Integer 'macchina 1-7
	''' <summary>
	''' Block offset is ((Index_M - 1) * 30 + Index_T + turno) * 172; machine 2 on page 3 starts at
	''' (30 + 3) * 172 = 5676.
	''' </summary>
	Public Index_T As Integer 'pagina turni 0, 3 ... 27
	Public CommStop(7) As Short
	Public CommandStop(6) As Short
	Public CommStop_int As Short
	Public ackError As Short

	''' <summary>
	''' Callers start the stopwatch before the library call, so lUsedTime includes that call.
	''' </summary>
	Private Sub Esito(ByRef Node As PLC_AdrType, ByVal iRes As Integer, ByVal tempo As Stopwatch)
		Node.retval = iRes
		Node.sMessaggio = daveStrerror(iRes)
		Node.lUsedTime = tempo.ElapsedMilliseconds
	End Sub

	''' <summary>
	''' Uses its own code -1 and message instead of a libnodave result, and reports no elapsed time.
	''' </summary>
	Private Function Connesso(ByRef Node As PLC_AdrType) As Boolean
		If Node.dConn > 0 Then Return True
		Node.retval = -1
		Node.sMessaggio = "PLC non connesso"
		Node.lUsedTime = 0
		Return False
	End Function

	'= Apre socket (porta 102) o porta seriale e l'interfaccia; < 0 se non riesce
	Public Function initHardware(ByRef Node As PLC_AdrType) As Short
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		Select Case Node.iConnessione
			' These protocol numbers go over a socket to port 102; any other value is treated as
			' serial, opened with parity "O".
			Case 122, 123, 223, 224
				Node.bSocket = True
				Node.hPorta = openSocket(102, Node.sPLC_IP)
			Case Else
				Node.bSocket = False
				Node.hPorta = setPort(Node.sPortaSeriale, Node.sBaudRate, Asc("O"))
		End Select
		' A handle of zero or below counts as failure.
		If Node.hPorta <= 0 Then
			Node.hPorta = 0
			Node.retval = -1
			Node.sMessaggio = "apertura " & IIf(Node.bSocket, Node.sPLC_IP, Node.sPortaSeriale) & " non riuscita"
			Node.lUsedTime = tempo.ElapsedMilliseconds
			Return -1
		End If
		' The same handle serves for reading and writing.
		Node.dInterface = daveNewInterface(Node.hPorta, Node.hPorta, "IF1", 0, Node.iConnessione, daveSpeed187k)
		' dInterface stays set even if the adapter fails, and cleanUp will still disconnect it.
		Esito(Node, daveInitAdapter(Node.dInterface), tempo)
		If Node.retval <> 0 Then Return -1
		Return 0
	End Function

	'= Apre la connessione al PLC; dConn > 0 se riesce
	Public Sub initPlcConn(ByRef Node As PLC_AdrType)
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		' dc becomes dConn only when daveConnectPLC returns 0; on failure dConn keeps its previous
		' value.
		Dim dc As Integer = daveNewConnection(Node.dInterface, Node.iMpiPpi, Node.iRack, Node.iSlot)
		Esito(Node, daveConnectPLC(dc), tempo)
		If Node.retval = 0 Then Node.dConn = dc
	End Sub

	'= Chiude connessione, interfaccia e porta che sono aperte
	Public Sub cleanUp(ByRef Node As PLC_AdrType)
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		' Closes in the reverse order of opening, each part only when its handle is above zero,
		' and always ends with retval 0.
		If Node.dConn > 0 Then daveDisconnectPLC(Node.dConn)
		If Node.dInterface > 0 Then daveDisconnectAdapter(Node.dInterface)
		If Node.hPorta > 0 Then
			If Node.bSocket Then closeSocket(Node.hPorta) Else closePort(Node.hPorta)
		End If
		Node.dConn = 0
		Node.dInterface = 0
		Node.hPorta = 0
		Esito(Node, 0, tempo)
	End Sub

	'= Legge iNum elementi (iTipo 1 = byte, 2 = INT) in Buffer, Byte() o Short()
	Private Sub LeggiArea(ByRef Node As PLC_AdrType, ByVal iArea As Integer, ByVal iNumDB As Integer, ByVal iStart As Integer, ByVal iNum As Integer, ByVal iTipo As Short, ByVal Buffer As Array)
		Dim i As Integer
		Dim iValore As Integer
		If Not Connesso(Node) Then Exit Sub
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		' iTipo 2 means two bytes per element; any other value reads single bytes.
		Dim iByte As Integer = IIf(iTipo = 2, 2, 1)
		' Byte count is iNum times the element size: ReadDB_PLC with 172 and iTipo 1 reads 172
		' bytes.
		Dim dati(iNum * iByte - 1) As Byte
		Esito(Node, daveReadBytes(Node.dConn, iArea, iNumDB, iStart, dati.Length, dati), tempo)
		' On a failed read Buffer is left unchanged.
		If Node.retval <> 0 Then Exit Sub
		For i = 0 To iNum - 1
			If iByte = 2 Then
				' The PLC sends the high byte first; swapping the bytes gives BitConverter the
				' low-first order, so 0x01 0x2C becomes 300.
				iValore = BitConverter.ToInt16(New Byte() {dati(2 * i + 1), dati(2 * i)}, 0)
			Else
				iValore = dati(i)
			End If
			' Buffer needs at least iNum elements; a Byte() keeps only the low byte of each value.
			If TypeOf Buffer Is Byte() Then Buffer(i) = CByte(iValore And &HFF) Else Buffer(i) = iValore
		Next
	End Sub

	'= Scrive Buffer (Byte() o Short()), un elemento per voce, come byte (iTipo 1) o INT (iTipo 2)
	Private Sub ScriviArea(ByRef Node As PLC_AdrType, ByVal iArea As Integer, ByVal iNumDB As Integer, ByVal iStart As Integer, ByVal iTipo As Short, ByVal Buffer As Array)
		Dim i As Integer
		Dim iValore As Integer
		If Not Connesso(Node) Then Exit Sub
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		Dim iByte As Integer = IIf(iTipo = 2, 2, 1)
		' Length comes from Buffer itself, with no count parameter, so the whole array is always
		' written.
		Dim dati(Buffer.Length * iByte - 1) As Byte
		For i = 0 To Buffer.Length - 1
			iValore = Buffer(i)
			If iByte = 2 Then
				' High byte first: 300 gives 0x01 0x2C, and -1 gives 0xFF 0xFF because the mask
				' keeps the two's complement bytes.
				dati(2 * i) = (iValore >> 8) And &HFF
				dati(2 * i + 1) = iValore And &HFF
			Else
				dati(i) = iValore And &HFF
			End If
		Next
		Esito(Node, daveWriteBytes(Node.dConn, iArea, iNumDB, iStart, dati.Length, dati), tempo)
	End Sub

	Public Sub ReadDB_PLC(ByRef Node As PLC_AdrType, ByVal iNumDB As Integer, ByVal iStart As Integer, ByVal iNum As Integer, ByVal iTipo As Short, ByVal Buffer As Array)
		LeggiArea(Node, daveDB, iNumDB, iStart, iNum, iTipo, Buffer)
	End Sub

	Public Sub WriteDB_PLC(ByRef Node As PLC_AdrType, ByVal iNumDB As Integer, ByVal iStart As Integer, ByVal iTipo As Short, ByVal Buffer As Array)
		ScriviArea(Node, daveDB, iNumDB, iStart, iTipo, Buffer)
	End Sub

	Public Sub ReadMERKER_PLC(ByRef Node As PLC_AdrType, ByVal iStart As Integer, ByVal iNum As Integer, ByVal iTipo As Short, ByVal Buffer As Array)
		LeggiArea(Node, daveFlags, 0, iStart, iNum, iTipo, Buffer)
	End Sub

	Public Sub WriteMerker_PLC(ByRef Node As PLC_AdrType, ByVal iStart As Integer, ByVal iTipo As Short, ByVal Buffer As Array)
		ScriviArea(Node, daveFlags, 0, iStart, iTipo, Buffer)
	End Sub

	'= Legge la lista di stato di sistema (SZL) e la restituisce in esadecimale
	Public Function readDiagnostic(ByRef Node As PLC_AdrType, ByVal iSZLID As Integer, ByVal iSZLidx As Integer) As String
		If Not Connesso(Node) Then Return ""
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		Dim dati(1023) As Byte
		Esito(Node, daveReadSZL(Node.dConn, iSZLID, iSZLidx, dati, dati.Length), tempo)
		If Node.retval <> 0 Then Return ""
		'= intestazione: SZL-ID, indice, lunghezza di un record, numero di record
		Dim iLen As Integer = 8 + (dati(4) * 256 + dati(5)) * (dati(6) * 256 + dati(7))
		' Bytes are shown as hex pairs separated by spaces.
		Return "SZL " & Hex(iSZLID) & "/" & Hex(iSZLidx) & ": " & BitConverter.ToString(dati, 0, iLen).Replace("-", " ")
	End Function

	'= CPU in RUN
	Public Sub startPLC(ByRef Node As PLC_AdrType)
		If Not Connesso(Node) Then Exit Sub
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		Esito(Node, daveStart(Node.dConn), tempo)
	End Sub

	'= CPU in STOP
	Public Sub stopPLC(ByRef Node As PLC_AdrType)
		If Not Connesso(Node) Then Exit Sub
		Dim tempo As Stopwatch = Stopwatch.StartNew()
		Esito(Node, daveStop(Node.dConn), tempo)
	End Sub

End Module
