' Connects the main form to a PLC through the shared PLC_Node record and reports each result in
' the status bar. A menu item asks for a password, opens frmMain and switches the connection on or
' off. Each PLC read or write first calls CheckIdent_PLC, which resets the connection fields and
' returns the configured IP. The read timer is turned off while a tick or the password prompt
' runs, and turned back on afterwards. A byte read from a DB lands in CommStop_int, and the merker
' write sends that value back.
Option Strict Off
Option Explicit On

Partial Friend Class fMain
	Inherits System.Windows.Forms.Form

	'===========================================
	'= Flag Utilizzati
	'=
    'Ulteriori
    '

    '==============================

    '================================
    Public Sub mnueSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnueSearch.Click

    End Sub

    '================================
    Public Sub mnufExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufExit.Click
		'
		'= Chiude il Form ed esce
		'=
		'=======================
		'=
		Me.Close()
        '
	End Sub

    '=======================================
    Public Sub mnuPlcConn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPlcConn.Click
        '
        tmrReadPlc.Enabled = False

        Dim promptTxt As String = "inserisci password"
        Dim retTxt As String = ""  'default text
        Dim titleTxt As String = "password"
        Dim value As String
        ' With no password set the window stays closed and reading goes on.
        If modLibNoDave.userPassword Is Nothing Or modLibNoDave.userPassword Is "" Then tmrReadPlc.Enabled = True : Exit Sub
        ' InputBox returns an empty string when the user cancels.
        value = InputBox(promptTxt, titleTxt, retTxt)

        If value Is "" Then value = retTxt 'input was canceled
        'controllo correttezza;
        If Not (LTrim(RTrim(value)) = LTrim(RTrim(modLibNoDave.userPassword))) Then
            ' A wrong password puts the timer back and returns without opening frmMain or touching
            ' the connection.
            tmrReadPlc.Enabled = True
            Exit Sub
        End If

        ' The window opens before the connection is toggled, and the timer restarts whatever the
        ' toggle's outcome.
        frmMain.Show()
        '
        mybtnConnessionePLC()
        tmrReadPlc.Enabled = True

        '
    End Sub

    '=================================
    Public Sub mybtnConnessionePLC()
        '
        Dim iRetValue As Short
        '
        PLC_Node.sPLC_IP = CheckIdent_PLC()
        '
        If PLC_Node.dConn > 0 Then
            '
            cleanUp(PLC_Node)
            ' A positive dConn counts as an open link, so calling this routine again closes the
            ' connection instead of opening it.
            ToolStripStatusLabel1.Text = "Disconnessione eseguita " & PLC_Node.retval & " - " & PLC_Node.sMessaggio & " in " & PLC_Node.lUsedTime & " msec"
            '
        Else
            '
            iRetValue = initHardware(PLC_Node)
            ' A negative result from initHardware skips initPlcConn, so no connection is tried on
            ' failed hardware.
            If iRetValue < 0 Then
                ToolStripStatusLabel1.Text = "Errore Init hardware " & PLC_Node.retval & " - " & PLC_Node.sMessaggio & " in " & PLC_Node.lUsedTime & " msec"
            Else
                initPlcConn(PLC_Node)
                ' The status text always shows retval, sMessaggio and lUsedTime from PLC_Node,
                ' whether or not the operation worked.
                ToolStripStatusLabel1.Text = "Operazione eseguita " & PLC_Node.retval & " - " & PLC_Node.sMessaggio & " in " & PLC_Node.lUsedTime & " msec"
            End If
        End If
        '
    End Sub


    '
    '=============================
    Private Sub mybtnWriteMerkerBYTE()
        '
        Dim sMessage As String
        Dim sDatoAppo() As Byte
        Dim iStartAdr As Short
        Dim iCommand As Short
        '
10:     On Error GoTo errWriteMerker_PLC
        '
20:     PLC_Node.sPLC_IP = CheckIdent_PLC()
        '
        iStartAdr = 61 'Mw_Comm_Way
        ' CommStop_int holds the byte last stored by mybtnReadDBByte, so the read must run first
        ' or this writes whatever value the field already holds.
        iCommand = CommStop_int  'Caricato in precendete funzione
        '
30:     If iStartAdr < 0 Then Exit Sub '= Esce senza errore
        ' Negative address or command values return without a message and without writing.
        If iCommand < 0 Then Exit Sub '= Esce senza errore
        '
40:     ReDim sDatoAppo(0)
        ' Converting Short to Byte throws for values outside 0 to 255, and the On Error handler
        ' below turns that into a message box.
        sDatoAppo(0) = iCommand
        '
50:     WriteMerker_PLC(PLC_Node, iStartAdr, 1, sDatoAppo)

        '
        If PLC_Node.retval = 0 Then '= Operazione Eseguita correttamente
60:         ToolStripStatusLabel1.Text = "Scrittura MERKER - Eseguita OK  in " & PLC_Node.lUsedTime & " msec"
        Else
            ' A failed write reports only the elapsed time, not retval.
            ToolStripStatusLabel1.Text = "Scrittura MERKER - Errore num  in " & PLC_Node.lUsedTime & " msec"
        End If
        '
fineWriteMerker:
        ' Ends the normal path so it does not fall into the error handler.
        Exit Sub
        '
errWriteMerker_PLC:
        '
        sMessage = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        '
        MsgBox(sMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.ApplicationModal, "Scrittura Merker Byte")
        '
        Resume fineWriteMerker
        '
    End Sub

    '
    '=============================
    Private Function CheckIdent_PLC() As String
        '
        '= Funzione che restituisce IP PLC scelto
        '= Legge il radio sulle interfacce Profibus
        '= e inizializza varibili di connessione
        '
        PLC_Node.iRack = 0
        ' Rack, slot and connection values are set again on every call, so a change made to them
        ' elsewhere lasts only until the next PLC operation.
        PLC_Node.iSlot = 2 'CPU Slot
        PLC_Node.iConnessione = 122
        PLC_Node.sConnessione = "/S7OLINE"
        '
        CheckIdent_PLC = modLibNoDave.userIP_Adr
        '
    End Function

    '=================================================
    Private Function CheckTextValue(ByRef Source As System.Windows.Forms.TextBox, ByRef min As Short, ByRef sDesc As String, ByRef iValue As Object) As Boolean
        '
        '= A un textbox, verifica che il valore inserito sia
        '= >= del minimo passato con il parametro 'min'
        '= se inferiore da messaggio e ritorna 'false'
        '
        CheckTextValue = True 'Assume che sia OK
        '
        iValue = Val(Trim(Source.Text))
        ' Val gives 0 for text that is not a number, so "abc" against min = 1 fails the check.
        ' iValue is an Object and is compared late-bound because Option Strict is Off.
        If iValue < min Then
            MsgBox("Numero " & sDesc & " non corretto")
            CheckTextValue = False
            ' The result stays True unless this branch runs; iValue keeps the parsed number in
            ' both cases.
            Exit Function
        End If
        '
    End Function

    '=====================================================
    Private Sub mybtnReadDBByte(ByRef lNumDB As Integer, ByRef iStartAdr As Short, ByRef iElemType As Short, ByRef iNumElem As Short)
        '
        Dim sMessage As String
        '
        On Error GoTo errReadDB_PLC
        '
        PLC_Node.sPLC_IP = CheckIdent_PLC()
        '
        Dim tBuffer(0) As Byte
        ' Reads one element into a one-byte buffer, so only the first byte of the result is used.
        ReadDB_PLC(PLC_Node, lNumDB, iStartAdr, 1, iElemType, tBuffer)
        If PLC_Node.retval = 0 Then
            ' Only a successful read updates CommStop_int; on failure the previous value stays for
            ' the next merker write.
            CommStop_int = tBuffer(0)
            '
            ToolStripStatusLabel1.Text = "Lettura DB - Eseguita OK  in " & PLC_Node.lUsedTime & " msec"
            '

        Else
            ToolStripStatusLabel1.Text = "Lettura DB - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If
        '
fineReadDB:
        Exit Sub
        '
errReadDB_PLC:
        '
        sMessage = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        MsgBox(sMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.ApplicationModal, "Scrittura DB Byte")
        ' Resume clears the error and leaves through the normal exit.
        Resume fineReadDB
        '
    End Sub

    '=============================
    Public Sub mybtnWriteDBBYTE(ByRef iStartAdr As Short, ByRef iElemType As Short, ByRef iValue As Short)
        '
        Dim sMessage As String
        Dim sDatoAppo() As Byte
        Dim iNumDB As Short

        '
10:     On Error GoTo errWriteDB_PLC
        '
20:     PLC_Node.sPLC_IP = CheckIdent_PLC()
        '
30:
        '
40:     ReDim sDatoAppo(0)
        ' The same Byte conversion applies here: values above 255 or below 0 reach the error
        ' handler.
        sDatoAppo(0) = iValue
        ' The target DB always comes from userDB_Write, not from a parameter.
        iNumDB = userDB_Write
        '
50:     WriteDB_PLC(PLC_Node, iNumDB, iStartAdr, iElemType, sDatoAppo)


        ' A retval of 0 means success, and any other value is shown in the status text with its
        ' message.
        If PLC_Node.retval = 0 Then '= Operazione Eseguita correttamente
60:         ToolStripStatusLabel1.Text = "Scrittura DB - Eseguita OK  in " & PLC_Node.lUsedTime & " msec"

        Else
            ToolStripStatusLabel1.Text = "Scrittura DB - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If
        '
fineWriteDB:
        Exit Sub
        '
errWriteDB_PLC:
        '
        sMessage = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        MsgBox(sMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.ApplicationModal, "Scrittura DB Byte")
        Resume fineWriteDB
        '
    End Sub

    '
    Private Sub fMain_FormClosing(eventSender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form releases the PLC connection held in PLC_Node.
        Call cleanUp(PLC_Node)
    End Sub

    '
    '=============================
    Private Sub tmrReadPlc_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrReadPlc.Tick

        ' Turning the timer off and on again restarts its interval after each read, so a slow read
        ' does not cause ticks to pile up.
        tmrReadPlc.Enabled = False

        mybtnReadDB_Byte()

        tmrReadPlc.Enabled = True

    End Sub

    ''' <summary>
    ''' Shows the selected machine, time slot and run state by button colours.
    ''' </summary>
    Private Sub ImpostaColore()
        ' Only an Index_M of 1 to 7 turns one machine button lime; any other value leaves all
        ' seven white.
        cmdMacchina1.BackColor = If(Index_M = 1, Color.Lime, Color.White)
        cmdMacchina2.BackColor = If(Index_M = 2, Color.Lime, Color.White)
        cmdMacchina3.BackColor = If(Index_M = 3, Color.Lime, Color.White)
        cmdMacchina4.BackColor = If(Index_M = 4, Color.Lime, Color.White)
        cmdMacchina5.BackColor = If(Index_M = 5, Color.Lime, Color.White)
        cmdMacchina6.BackColor = If(Index_M = 6, Color.Lime, Color.White)
        cmdMacchina7.BackColor = If(Index_M = 7, Color.Lime, Color.White)

        ' Index_T moves in steps of 3 from 0 to 27. For example, Index_T = 9 lights Button4, and a
        ' value that is not a multiple of 3 lights none.
        Button1.BackColor = If(Index_T = 0, Color.Lime, Color.White)
        Button2.BackColor = If(Index_T = 3, Color.Lime, Color.White)
        Button3.BackColor = If(Index_T = 6, Color.Lime, Color.White)
        Button4.BackColor = If(Index_T = 9, Color.Lime, Color.White)
        Button5.BackColor = If(Index_T = 12, Color.Lime, Color.White)
        Button6.BackColor = If(Index_T = 15, Color.Lime, Color.White)
        Button7.BackColor = If(Index_T = 18, Color.Lime, Color.White)
        Button8.BackColor = If(Index_T = 21, Color.Lime, Color.White)
        Button9.BackColor = If(Index_T = 24, Color.Lime, Color.White)
        Button10.BackColor = If(Index_T = 27, Color.Lime, Color.White)

        ' A state of 0 shows a green "STOP MACCHINA" button and 1 shows a red "START MACCHINA".
        ' Any other value leaves the button as it was.
        Select Case (CommStop(Index_M))
            Case 0  'imposta bottoni in modo manuale
                stopMacchina.BackColor = Color.Lime
                stopMacchina.Text = " STOP MACCHINA "
            Case 1 'imposta bottoni in modo manuale
                stopMacchina.BackColor = Color.Red
                stopMacchina.Text = " START MACCHINA "
        End Select

    End Sub

    '
End Class
