Option Explicit On

Imports Microsoft.VisualBasic.FileIO


''' <summary>
''' Drives a test form for a PLC link: each button handler first refreshes the shared PLC_Node from
''' the form's text boxes and combo box through CheckIdent_PLC, then checks its numeric inputs with
''' CheckTextValue. It then calls one connection, read, write, diagnostic or start/stop routine with
''' PLC_Node. The result is reported from the retval, sMessaggio and lUsedTime values that PLC_Node
''' carries after the call. check_btn_PLC enables the buttons only while PLC_Node.dConn is positive,
''' so connecting must come first. ReadIni and WriteIni keep user settings in a comma-delimited text
''' file whose line order both methods share.
''' </summary>
Friend Class frmMain
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every handler: inputs are copied into it before each call, and retval, sMessaggio
    ''' and lUsedTime are read back from it afterwards; dConn &gt; 0 is what the form treats as
    ''' connected.
    ''' </summary>
    Dim PLC_Node As PLC_AdrType

    ''' <summary>
    ''' Works as a toggle: when connected it disconnects; otherwise it runs initHardware and only
    ''' opens the connection when that returns a non-negative value.
    ''' </summary>
    Private Sub btnConnessionePLC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnConnessionePLC.Click
        Dim i_retVal As Short

        ' Reloaded first so that edits made in the text boxes since the last action are used by
        ' this call.
        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati

        If (PLC_Node.dConn > 0) Then
            cleanUp(PLC_Node)
            lblMessaggio.Text = "Disconnessione eseguita " & PLC_Node.retval & " - " & PLC_Node.sMessaggio & " in " & PLC_Node.lUsedTime & " msec"
        Else
            i_retVal = initHardware(PLC_Node)    'inizializza variabili e dispositivi I/O
            If (i_retVal < 0) Then
                lblMessaggio.Text = "Errore Init hardware " & PLC_Node.retval & " - " & PLC_Node.sMessaggio & " in " & PLC_Node.lUsedTime & " msec"
            Else
                initPlcConn(PLC_Node)  'apre connessione PLC
                lblMessaggio.Text = "Operazione eseguita " & PLC_Node.retval & " - " & PLC_Node.sMessaggio & " in " & PLC_Node.lUsedTime & " msec"
            End If
        End If
        ' Redone after both branches so the button states and caption follow the new value of
        ' dConn.
        check_btn_PLC()
    End Sub
    Private Sub btnReadDB_Byte_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReadDB_Byte.Click
        Dim iNumDB As Integer
        Dim iAddr_Offset As Short
        Dim iIdx As Short
        Dim iElementi As Short

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati
        lstDebug.Items.Clear()

        ' Each check stops the handler with a message box, so nothing is read when a value is
        ' below its minimum.
        If (CheckTextValue(txtNumDB, 1, "DB", iNumDB) = False) Then Exit Sub
        If (CheckTextValue(txtStart, 0, "Offset", iAddr_Offset) = False) Then Exit Sub
        If (CheckTextValue(txtElementi, 1, "Elementi", iElementi) = False) Then Exit Sub

        ' Element count is at least 1 after the check above, so the upper bound is never below 0.
        Dim tmpBuffer(iElementi - 1) As Byte                  'conterrà i dati letti

        ' Element size 1 means one byte per element, so the buffer holds exactly the requested
        ' count.
        ReadDB_PLC(PLC_Node, iNumDB, iAddr_Offset, iElementi, 1, tmpBuffer)

        If PLC_Node.retval = 0 Then
            For iIdx = 0 To iElementi - 1
                ' Addresses step by one byte, e.g. DB 5, offset 10, index 2 gives "DB5.DBB12",
                ' followed by the value and its character.
                lstDebug.Items.Add("DB" & iNumDB & ".DBB" & iAddr_Offset + iIdx & " = " & tmpBuffer(iIdx) & " [" & Chr(tmpBuffer(iIdx)) & "]")
            Next iIdx
            lblMessaggio.Text = "Lettura DB BYTE - OK in " & PLC_Node.lUsedTime & " msec"
        Else
            lblMessaggio.Text = "Lettura DB BYTE - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If
    End Sub

    Private Sub btnReadDB_Int_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReadDB_Int.Click
        Dim iNumDB As Integer
        Dim iAddr_Offset As Short
        Dim iIdx As Short
        Dim iElementi As Short

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati
        lstDebug.Items.Clear()

        If (CheckTextValue(txtNumDB, 1, "DB", iNumDB) = False) Then Exit Sub
        If (CheckTextValue(txtStart, 0, "Offset", iAddr_Offset) = False) Then Exit Sub
        If (CheckTextValue(txtElementi, 1, "Elementi", iElementi) = False) Then Exit Sub

        Dim tmpBuffer(iElementi - 1) As Short                  'conterrà i dati letti

        ' Element size 2 matches the Short buffer: each element is one 16-bit word.
        ReadDB_PLC(PLC_Node, iNumDB, iAddr_Offset, iElementi, 2, tmpBuffer)

        If PLC_Node.retval = 0 Then
            For iIdx = 0 To iElementi - 1
                ' Addresses step by two bytes, e.g. offset 10 and index 2 give "DB5.DW14".
                lstDebug.Items.Add("DB" & iNumDB & ".DW" & iAddr_Offset + (iIdx * 2) & " = " & tmpBuffer(iIdx))
            Next iIdx
            lblMessaggio.Text = "Lettura DB INT - OK in " & PLC_Node.lUsedTime & " msec"
        Else
            lblMessaggio.Text = "Lettura DB INT - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If
    End Sub
    ''' <summary>
    ''' Copies serial, MPI, connection-type and connection-string settings into PLC_Node but only
    ''' returns the IP text, so each caller must assign it to sPLC_IP itself.
    ''' </summary>
    Private Function CheckIdent_PLC() As String
        'imposta i parametri di default
        PLC_Node.sPortaSeriale = Trim(txtPortaSeriale.Text)

        PLC_Node.sBaudRate = Trim(txtBaudRate.Text)

        Dim iTmp As Short
        iTmp = Val(Trim(txtNodoMPI.Text))
        ' Out-of-range or non-numeric input falls back to 2; for example "0" or "40" both become
        ' node 2.
        If (iTmp < 1) Or (iTmp > 31) Then iTmp = 2

        PLC_Node.iMpiPpi = iTmp
        ' Written back so the box shows the node number actually in use.
        txtNodoMPI.Text = iTmp

        ' Rack and slot are fixed here, whatever the form shows.
        PLC_Node.iRack = 0
        PLC_Node.iSlot = 2

        iTmp = cmbConnessione.SelectedIndex

        ' Turns the list position into the connection-type code stored in PLC_Node; no selection
        ' (-1) or any index above 9 gives 0.
        Select Case iTmp
            Case 0
                iTmp = 0
            Case 1
                iTmp = 1
            Case 2
                iTmp = 2
            Case 3
                iTmp = 10
            Case 4
                iTmp = 20
            Case 5
                iTmp = 50
            Case 6
                iTmp = 122
            Case 7
                iTmp = 123
            Case 8
                iTmp = 223
            Case 9
                iTmp = 224
            Case Else
                iTmp = 0
        End Select
        PLC_Node.iConnessione = iTmp

        PLC_Node.sConnessione = Trim(txtS7Connection.Text)

        Return Trim(txtIPaddress.Text)
    End Function

    ''' <summary>
    ''' Val reads only the leading number, so "abc" gives 0 and "12x" gives 12. Only the lower bound
    ''' is checked. The parsed value is stored in iValue even when the check fails. Because iValue
    ''' is ByRef Object, it is converted back into the caller's Short or Integer variable on return.
    ''' </summary>
    Private Function CheckTextValue(ByRef Source As TextBox, ByRef min As Short, ByRef sDesc As String, ByRef iValue As Object) As Boolean
        CheckTextValue = True

        iValue = Val(Trim(Source.Text))

        If (iValue < min) Then
            MsgBox("Numero " & sDesc & " non corretto")
            CheckTextValue = False
        End If

    End Function

    Private Sub btnReadMerkerBYTE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReadMerkerBYTE.Click
        ' Any runtime error jumps to ERR_SECTION, where Resume Next continues with the statement
        ' after the one that failed.
        On Error GoTo ERR_SECTION
        Dim sResult As String
        Dim iStart As Short
        Dim iIdx As Short
        Dim iNum As Short

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati
        lstDebug.Items.Clear()

        If (CheckTextValue(txtStart, 0, "Offset", iStart) = False) Then Exit Sub
        If (CheckTextValue(txtElementi, 1, "Elementi", iNum) = False) Then Exit Sub

        Dim tmpBuffer(iNum - 1) As Byte                  'conterrà i dati letti

        ' Merker reads take no DB number, only a start byte and a count.
        ReadMERKER_PLC(PLC_Node, iStart, iNum, 1, tmpBuffer)

        If PLC_Node.retval = 0 Then
            For iIdx = 0 To iNum - 1
                ' Byte addresses are consecutive, e.g. start 4 and index 3 give "MB7".
                sResult = "MB" & (iStart + iIdx) & " = " & tmpBuffer(iIdx)
                lstDebug.Items.Add(sResult)
            Next iIdx
            lblMessaggio.Text = "Lettura MERKER BYTE - OK  in " & PLC_Node.lUsedTime & " msec"
        Else
            lblMessaggio.Text = "Lettura MERKER BYTE - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If

        Exit Sub

ERR_SECTION:
        sResult = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        MsgBox(sResult, MsgBoxStyle.OkOnly, "Lettura Merker Byte")

        Resume Next

    End Sub

    Private Sub btnReadMerkerINT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReadMerkerINT.Click
        On Error GoTo ERR_SECTION
        Dim sResult As String
        Dim iStart As Short
        Dim iIdx As Short
        Dim iNum As Short

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati
        lstDebug.Items.Clear()

        If (CheckTextValue(txtStart, 0, "Offset", iStart) = False) Then Exit Sub
        If (CheckTextValue(txtElementi, 1, "Elementi", iNum) = False) Then Exit Sub

        Dim tmpBuffer(iNum - 1) As Short                  'conterrà i dati letti

        ReadMERKER_PLC(PLC_Node, iStart, iNum, 2, tmpBuffer)

        If PLC_Node.retval = 0 Then
            For iIdx = 0 To iNum - 1
                ' Word addresses step by two, e.g. start 4 and index 3 give "MW10".
                sResult = "MW" & (iStart + iIdx * 2) & " = " & tmpBuffer(iIdx)
                lstDebug.Items.Add(sResult)
            Next iIdx

            lblMessaggio.Text = "Lettura MERKER INT - OK  in " & PLC_Node.lUsedTime & " msec"
        Else
            lblMessaggio.Text = "Lettura MERKER INT - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If

        Exit Sub

ERR_SECTION:
        sResult = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        MsgBox(sResult, MsgBoxStyle.OkOnly, "Lettura Merker Integer")

        Resume Next

    End Sub

    ''' <summary>
    ''' Unlike the other reads, this one does not refresh PLC_Node from the form, so it uses the
    ''' settings from the last action.
    ''' </summary>
    Private Sub btnReadSZL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReadSZL.Click
        Dim sResult As String
        Dim iSZLID As Integer
        Dim iSZLidx As Integer


        iSZLID = Val(Trim(txtSzlID.Text))
        iSZLidx = Val(Trim(txtSzlIndex.Text))

        lstDebug.Items.Clear()

        ' The whole diagnostic result comes back as one string and is shown as a single list item.
        sResult = readDiagnostic(PLC_Node, iSZLID, iSZLidx)

        If PLC_Node.retval = 0 Then
            lblMessaggio.Text = "Lettura DIAGNOSTICA - OK  in " & PLC_Node.lUsedTime & " msec"
            lstDebug.Items.Add(sResult)
        Else
            lblMessaggio.Text = "Errore lettura DIAGNOSTICA " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If
    End Sub
    Private Sub btnStartPLC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartPLC.Click
        ' The message box appears whatever the outcome; only sMessaggio tells success from
        ' failure.
        startPLC(PLC_Node)
        MsgBox("Avvio PLC - Eseguito " & PLC_Node.sMessaggio)
    End Sub
    Private Sub btnStopPLC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStopPLC.Click
        stopPLC(PLC_Node)
        MsgBox("Stop PLC - Eseguito " & PLC_Node.sMessaggio)
    End Sub
    Private Sub btnWriteDBBYTE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnWriteDBBYTE.Click
        On Error GoTo ERR_SECTION
        Dim sResult As String
        Dim iStart As Short
        Dim iNumDB As Integer
        Dim iValue As Short

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati

        If (CheckTextValue(txtNumDB, 1, "DB", iNumDB) = False) Then Exit Sub
        If (CheckTextValue(txtStart, 0, "Offset", iStart) = False) Then Exit Sub
        ' Minimum 0 is the only check here, so values above 255 are caught by CByte below.
        If (CheckTextValue(txtValore, 0, "Valore", iValue) = False) Then Exit Sub

        Dim tmpBuffer(0) As Byte            'buffer da scrivere
        ' CByte raises an overflow for values above 255; the error handler then exits, so nothing
        ' is written.
        tmpBuffer(0) = CByte(iValue)

        ' Writes exactly one byte at the given DB offset.
        WriteDB_PLC(PLC_Node, iNumDB, iStart, 1, tmpBuffer)
        If PLC_Node.retval = 0 Then
            lblMessaggio.Text = "Scrittura DB - Eseguita OK  in " & PLC_Node.lUsedTime & " msec"
        Else
            lblMessaggio.Text = "Scrittura DB - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If

        Exit Sub

ERR_SECTION:
        sResult = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        MsgBox(sResult, MsgBoxStyle.OkOnly, "Scrittura DB Byte")

        Exit Sub

    End Sub

    Private Sub btnWriteMerkerBYTE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnWriteMerkerBYTE.Click
        On Error GoTo ERR_SECTION
        Dim sResult As String
        Dim iStart As Short
        Dim iValue As Short

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati

        If (CheckTextValue(txtStart, 0, "Offset", iStart) = False) Then Exit Sub
        If (CheckTextValue(txtValore, 0, "Valore", iValue) = False) Then Exit Sub

        Dim tmpBuffer(0) As Byte              'buffer da scrivere
        tmpBuffer(0) = CByte(iValue)

        ' Writes exactly one merker byte at the given start address.
        WriteMerker_PLC(PLC_Node, iStart, 1, tmpBuffer)
        If PLC_Node.retval = 0 Then
            lblMessaggio.Text = "Scrittura MERKER - Eseguita OK  in " & PLC_Node.lUsedTime & " msec"
        Else
            lblMessaggio.Text = "Scrittura MERKER - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
        End If

        Exit Sub

ERR_SECTION:
        sResult = "Errore num. " & Err.Number & " - Linea " & Erl() & " - " & Err.Description
        MsgBox(sResult, MsgBoxStyle.OkOnly, "Scrittura Merker Byte")

        Exit Sub

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Runs first so that the settings file fills the globals shown in the text boxes below.
        ReadIni()

        ' Only a default: CheckIdent_PLC then replaces it with the text of txtS7Connection.
        PLC_Node.sConnessione = "/S7OLINE"
        TextBox1.Text = userIP_Adr
        TextBox2.Text = userDB_Read
        TextBox3.Text = userDB_Write
        TextBox5.Text = userPassword

        PLC_Node.sPLC_IP = CheckIdent_PLC()  'ricarica parametri che sono stati modificati

        ' Called before any connection is opened, so that the form starts in the disconnected
        ' state and check_btn_PLC disables the PLC buttons.
        cleanUp(PLC_Node)
        check_btn_PLC()

    End Sub
    ''' <summary>
    ''' Looks only at the form's direct controls: buttons found there are enabled or disabled as a
    ''' group by dConn. The connect button's caption also changes with dConn. The last three lines
    ''' keep connect, close and Button2 usable in both states.
    ''' </summary>
    Private Function check_btn_PLC()
        For Each ctrl As Control In Me.Controls
            Dim sName As String
            Dim sType As String

            sName = ctrl.Name
            sType = UCase(TypeName(ctrl))

            Select Case sType
                Case "COMMANDBUTTON", "BUTTON"
                    If (PLC_Node.dConn > 0) Then
                        ctrl.Enabled = True
                        If (sName = "btnConnessionePLC") Then
                            btnConnessionePLC.Text = "Sconnetti PLC"
                        End If
                    Else
                        ctrl.Enabled = False
                        If (sName = "btnConnessionePLC") Then
                            btnConnessionePLC.Text = "CONNETTI PLC"
                        End If
                    End If
                Case Else
            End Select
        Next
        btnConnessionePLC.Enabled = True
        cmdClose.Enabled = True
        Button2.Enabled = True
    End Function
    Private Sub frmMain_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Releases the PLC link whenever the form closes, including through cmdClose.
        cleanUp(PLC_Node)
    End Sub
    Public Function ReadIni()
        ' With no settings file, the globals keep their current values.
        If Not IO.File.Exists(IO.Path.GetFullPath("C:\hmi_libnodave\libnodave.ini")) Then Exit Function
        Using MyReader As New TextFieldParser("C:\hmi_libnodave\libnodave.ini")
            Dim iIndex As Integer
            Dim currentRow As String()
            ' Define o tipo de parser
            MyReader.TextFieldType = FieldType.Delimited
            ' Define os delimitadores utilizados
            MyReader.SetDelimiters(",")
            ' Inicia a leitura do arquivo
            iIndex = 1
            ' At most eight values are read; further lines are ignored.
            While Not MyReader.EndOfData And iIndex < 9
                Try
                    currentRow = MyReader.ReadFields()
                    ' Efetua a leitura de cada coluna
                    Dim currentField As String
                    ' Every field on a line goes to the same setting, so if a line holds several
                    ' comma-separated values, the last one is kept.
                    For Each currentField In currentRow
                        Select Case iIndex
                            Case 1
                                userIP_Adr = currentField
                            Case 2
                                userDB_Read = CShort(currentField)
                            Case 3
                                userDB_Write = CShort(currentField)
                            Case 4
                                userPassword = currentField
                            Case 5
                                userWidth = Val(currentField)
                            Case 6
                                userHeight = Val(currentField)
                            Case 7
                                StopPassword = currentField
                            Case 8
                                userTimePlsStop = Val(currentField)
                        End Select
                    Next
                    ' A malformed line skips this increment, so the next good line fills the same
                    ' setting.
                    iIndex += 1
                Catch ex As MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                End Try
            End While
        End Using
    End Function
    ''' <summary>
    ''' Writes one value per line in the same order ReadIni reads them, so a saved file loads back
    ''' into the same globals. False overwrites any existing file.
    ''' </summary>
    Public Function WriteIni()
        Dim writer As IO.StreamWriter = Nothing
        Try
            writer = My.Computer.FileSystem.OpenTextFileWriter("C:\hmi_libnodave\libnodave.ini", False)
            writer.WriteLine(userIP_Adr)
            writer.WriteLine(userDB_Read)
            writer.WriteLine(userDB_Write)
            writer.WriteLine(userPassword)
            writer.WriteLine(userWidth)
            writer.WriteLine(userHeight)
            writer.WriteLine(StopPassword)
            writer.WriteLine(CStr(userTimePlsStop))
        Catch ex As IO.IOException
            MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
        Finally
            ' Runs on success and on failure, so the file is closed in both cases.
            If writer IsNot Nothing Then writer.Close()
        End Try
    End Function

    ''' <summary>
    ''' Copies the address and DB numbers into the globals, closes this form, then runs the connect
    ''' and DB-read actions on fMain.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        userIP_Adr = TextBox1.Text
        userDB_Read = TextBox2.Text
        userDB_Write = TextBox3.Text
        Me.Close()

        fMain.mybtnConnessionePLC()
        fMain.mybtnReadDB_Byte()
    End Sub

    ''' <summary>
    ''' Copies six fields into the globals; StopPassword and userTimePlsStop are saved with whatever
    ''' values they already hold.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        userIP_Adr = TextBox1.Text
        userDB_Read = TextBox2.Text
        userDB_Write = TextBox3.Text
        userPassword = TextBox5.Text
        userWidth = TextBox7.Text
        userHeight = TextBox6.Text
        ' Only this button saves settings to disk; Button1 changes the globals without writing
        ' them.
        WriteIni()

    End Sub
End Class
