''' <summary>frmMain, the PLC connection and debug window, opened from fMain's menu.</summary>
Public Class FrmMainTests
    Inherits HmiTest

    ''' <summary>Starts the program and opens Edit > P&amp;LC Connection with the password from the ini.</summary>
    Private Shared Function OpenWindow() As frmMain
        Dim main = StartHmi()
        AnswerNext("operatore")
        main.mnuPlcConn.PerformClick()
        ' Pumping for 50 ms lets the menu's handler finish showing the window before its default
        ' instance is read back.
        Pump(50)
        ' This returns the default instance that the menu click showed, so the tests drive the
        ' window that is on screen.
        Return hmi2017_0099vb.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>Opens the window and connects with 122 - ISO over TCP to ip.</summary>
    Private Shared Function Connected(Optional ByVal ip As String = "127.0.0.1") As frmMain
        ' The connection kind and the address are written before the click because the connect
        ' button's handler reads them when it runs.
        Dim window = OpenWindow()
        window.cmbConnessione.SelectedIndex = 6
        window.txtIPaddress.Text = ip
        window.btnConnessionePLC.PerformClick()
        Return window
    End Function

    ''' <summary>
    ''' The DB, start and count boxes are filled before the click, so the clicked handler sees all
    ''' three values.
    ''' </summary>
    Private Shared Sub Request(ByVal window As frmMain, ByVal db As String, ByVal start As String, ByVal count As String, ByVal button As Button)
        window.txtNumDB.Text = db
        window.txtStart.Text = start
        window.txtElementi.Text = count
        button.PerformClick()
    End Sub

    Private Shared Function Listed(ByVal window As frmMain) As String()
        ' This makes a copy of the debug list, so later clicks don't change an array that was
        ' already taken.
        Return window.lstDebug.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub Connect_and_disconnect()
        OnUi(Sub()
                 Dim window = Connected()
                 Assert.StartsWith("Operazione eseguita 0 - ok", window.lblMessaggio.Text)
                 ' The text and the Enabled flag go in one array, so a failure shows both values
                 ' together.
                 Assert.Equal({"Sconnetti PLC", "True"}, {window.btnConnessionePLC.Text, CStr(window.btnReadDB_Byte.Enabled)})
                 window.btnConnessionePLC.PerformClick()
                 Assert.StartsWith("Disconnessione eseguita 0", window.lblMessaggio.Text)
                 ' After disconnecting, the read button is disabled again, but Button2, which
                 ' saves the ini, stays enabled.
                 Assert.Equal({"CONNETTI PLC", "False", "True"}, {window.btnConnessionePLC.Text, CStr(window.btnReadDB_Byte.Enabled), CStr(window.Button2.Enabled)})
             End Sub)
    End Sub

    <Fact>
    Public Sub A_wrong_ip_or_a_serial_kind_gives_the_init_error()
        OnUi(Sub()
                 Dim window = Connected("127.0.0.2")
                 Assert.StartsWith("Errore Init hardware -1 - apertura 127.0.0.2 non riuscita", window.lblMessaggio.Text)
                 ' Index 0 is a serial kind, so the same button now reports a failure on COM1
                 ' instead of an address.
                 window.cmbConnessione.SelectedIndex = 0
                 window.btnConnessionePLC.PerformClick()
                 Assert.StartsWith("Errore Init hardware -1 - apertura COM1 non riuscita", window.lblMessaggio.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Read_db_bytes()
        ' Area reads the whole file, and assigning it back rewrites the file, so the bytes are in
        ' place before the window connects.
        Dim data = Area("DB40")
        data(100) = 65
        data(101) = 66
        Area("DB40") = data
        OnUi(Sub()
                 Dim window = Connected()
                 Request(window, "40", "100", "2", window.btnReadDB_Byte)
                 ' Each byte is listed with its character in brackets: 65 gives A and 66 gives B.
                 Assert.Equal({"DB40.DBB100 = 65 [A]", "DB40.DBB101 = 66 [B]"}, Listed(window))
                 Assert.StartsWith("Lettura DB BYTE - OK", window.lblMessaggio.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Read_db_ints()
        ' The Int setter writes the high byte first, so -2 becomes FF FE at 30000 and 30001, and
        ' 300 becomes 01 2C at 30002 and 30003, all within DB40's 36120 bytes.
        Int("DB40", 30000) = -2
        Int("DB40", 30002) = 300
        OnUi(Sub()
                 Dim window = Connected()
                 Request(window, "40", "30000", "2", window.btnReadDB_Int)
                 ' INT entries step by two addresses, so a count of 2 lists DW30000 and DW30002.
                 Assert.Equal({"DB40.DW30000 = -2", "DB40.DW30002 = 300"}, Listed(window))
             End Sub)
    End Sub

    <Fact>
    Public Sub Read_m_bytes()
        Dim data = Area("M")
        data(61) = 200
        Area("M") = data
        OnUi(Sub()
                 Dim window = Connected()
                 Request(window, "0", "60", "2", window.btnReadMerkerBYTE)
                 ' MB60 reads as 0 because the harness creates M as 256 zero bytes and only byte
                 ' 61 was set.
                 Assert.Equal({"MB60 = 0", "MB61 = 200"}, Listed(window))
             End Sub)
    End Sub

    <Fact>
    Public Sub Read_m_ints()
        ' The value 1000 is stored as 03 E8 in M10 and M11.
        Int("M", 10) = 1000
        OnUi(Sub()
                 Dim window = Connected()
                 Request(window, "0", "10", "1", window.btnReadMerkerINT)
                 Assert.Equal({"MW10 = 1000"}, Listed(window))
                 Assert.StartsWith("Lettura MERKER INT - OK", window.lblMessaggio.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Write_db_byte()
        OnUi(Sub()
                 Dim window = Connected()
                 window.txtValore.Text = "77"
                 ' DB200 holds 34 bytes (0 to 33), so byte 5 is inside it.
                 Request(window, "200", "5", "1", window.btnWriteDBBYTE)
                 Assert.StartsWith("Scrittura DB - Eseguita OK", window.lblMessaggio.Text)
                 window.txtValore.Text = "300" ' not a byte: shown, and nothing written
                 ' AnswerNext is armed before the click because the overflow message is a modal
                 ' MsgBox that would block the UI thread.
                 AnswerNext()
                 window.btnWriteDBBYTE.PerformClick()
                 Assert.Contains("overflow", Dialogs.Last())
             End Sub)
        ' This is checked after OnUi returns, from the file itself: 77 is still there, so the
        ' value 300 was never written.
        Assert.Equal(77, Area("DB200")(5))
    End Sub

    <Fact>
    Public Sub Write_m_byte()
        OnUi(Sub()
                 Dim window = Connected()
                 window.txtValore.Text = "9"
                 ' M is 256 bytes, so 255 is its last byte.
                 Request(window, "0", "255", "1", window.btnWriteMerkerBYTE)
                 Assert.StartsWith("Scrittura MERKER - Eseguita OK", window.lblMessaggio.Text)
                 window.txtValore.Text = "300" ' not a byte: shown, and nothing written
                 AnswerNext()
                 window.btnWriteMerkerBYTE.PerformClick()
                 Assert.Contains("overflow", Dialogs.Last())
             End Sub)
        Assert.Equal(9, Area("M")(255))
    End Sub

    <Fact>
    Public Sub Read_szl_answers_the_cpu_state_and_refuses_an_unknown_id()
        OnUi(Sub()
                 Dim window = Connected()
                 ' The SZL id is typed in the language's hex notation.
                 window.txtSzlID.Text = "&H424"
                 window.btnReadSZL.PerformClick()
                 Assert.Equal({"SZL 424/0: 04 24 00 00 00 14 00 01 00 00 00 08 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00"}, Listed(window))
                 window.txtSzlID.Text = "&H11"
                 window.btnReadSZL.PerformClick()
                 Assert.Equal("Errore lettura DIAGNOSTICA 10 - the desired item is not available in the PLC", window.lblMessaggio.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Stop_plc_stops_the_cpu()
        OnUi(Sub()
                 Dim window = Connected()
                 ' The stop result arrives as a modal MsgBox, so AnswerNext records its text in
                 ' Dialogs and closes it.
                 AnswerNext()
                 window.btnStopPLC.PerformClick()
                 Assert.Equal("Stop PLC - Eseguito ok", Dialogs.Last())
                 window.txtSzlID.Text = "&H424"
                 window.btnReadSZL.PerformClick()
                 Assert.Contains(" 00 00 00 04 ", Listed(window)(0))
             End Sub)
    End Sub

    <Fact>
    Public Sub Run_plc_starts_the_cpu()
        File.WriteAllText(Path.Combine(Folder, "plc", "127.0.0.1", "mode"), "STOP")
        OnUi(Sub()
                 Dim window = Connected()
                 AnswerNext()
                 window.btnStartPLC.PerformClick()
                 Assert.Equal("Avvio PLC - Eseguito ok", Dialogs.Last())
             End Sub)
        Assert.Equal("RUN", File.ReadAllText(Path.Combine(Folder, "plc", "127.0.0.1", "mode")))
    End Sub

    <Fact>
    Public Sub Connetti_plc_hmi_reconnects_fmain_to_the_new_ip_and_db()
        Directory.CreateDirectory(Path.Combine(Folder, "plc", "127.0.0.3"))
        Dim data(172 * 3 - 1) As Byte
        System.Text.Encoding.ASCII.GetBytes("NUOVO PLC").CopyTo(data, 0)
        File.WriteAllBytes(Path.Combine(Folder, "plc", "127.0.0.3", "DB41"), data)
        OnUi(Sub()
                 Dim window = OpenWindow()
                 window.TextBox1.Text = "127.0.0.3"
                 window.TextBox2.Text = "41"
                 window.Button1.PerformClick()
                 Assert.True(window.IsDisposed)
                 ' The first Text1 box of fMain shows that text, which proves fMain read DB41 from
                 ' the new address.
                 Assert.Equal("NUOVO PLC", hmi2017_0099vb.My.MyProject.Forms.fMain.Text1(0).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Salva_file_ini_writes_the_settings_that_the_next_start_reads()
        OnUi(Sub()
                 Dim window = OpenWindow()
                 window.TextBox5.Text = "capoturno"
                 window.Button2.PerformClick()
             End Sub)
        ' The ini has eight lines, and only the fourth has changed, to the new password.
        Assert.Equal({"127.0.0.1", "40", "200", "capoturno", "1386", "788", "sacchi", "1"}, File.ReadAllLines(ini))
        ' CloseHmi drops both default instances, so the next StartHmi builds a fresh fMain that
        ' reads the saved file.
        CloseHmi()
        OnUi(Sub()
                 Dim main = StartHmi()
                 ' The menu accepts the new password, which the window's visibility then confirms.
                 AnswerNext("capoturno")
                 main.mnuPlcConn.PerformClick()
                 Pump(50)
                 Assert.True(hmi2017_0099vb.My.MyProject.Forms.frmMain.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Chiudi_closes_the_window()
        OnUi(Sub()
                 Dim window = Connected()
                 window.cmdClose.PerformClick()
                 Assert.True(window.IsDisposed)
                 ' Checking OpenForms shows the form is gone and not just hidden.
                 Assert.DoesNotContain(window, Application.OpenForms.Cast(Of Form)())
             End Sub)
    End Sub

    <Fact>
    Public Sub A_value_under_the_minimum_is_refused_with_a_message()
        OnUi(Sub()
                 Dim window = Connected()
                 AnswerNext()
                 ' DB 0 is refused with a modal message before any read is made, so the debug list
                 ' stays empty.
                 Request(window, "0", "0", "1", window.btnReadDB_Byte)
                 Assert.Equal("Numero DB non corretto", Dialogs.Last())
                 Assert.Empty(Listed(window))
             End Sub)
    End Sub

    <Fact>
    Public Sub Reading_a_missing_area_or_past_its_end_fails_with_libnodave_codes()
        OnUi(Sub()
                 Dim window = Connected()
                 ' No DB99 file exists, so the read gives code 10.
                 Request(window, "99", "0", "1", window.btnReadDB_Byte)
                 Assert.Equal("Lettura DB BYTE - Errore num 10 - the desired item is not available in the PLC", window.lblMessaggio.Text)
                 ' DB200 ends at byte 33, so 2 bytes from 33 need byte 34, which is beyond the
                 ' area and gives code 5.
                 Request(window, "200", "33", "2", window.btnReadDB_Byte)
                 Assert.Equal("Lettura DB BYTE - Errore num 5 - the desired address is beyond limit for this PLC", window.lblMessaggio.Text)
                 Assert.Empty(Listed(window))
             End Sub)
    End Sub

End Class
