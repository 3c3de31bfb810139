''' <summary>fMain, the main window, started as the program starts it.</summary>
Public Class FMainTests
    Inherits HmiTest

    ''' <summary>
    ''' Writes in DB40 the block of machine m, turno t: recipe r is described "M{m} T{t} R{r}" and
    ''' its INT k (0-12) is t * 100 + r * 20 + k; START is 15/12/26 06:00:59, STOP 15/12/26 14:30:01,
    ''' pausa pranzo t + 1000, totale fermate t + 2000, cambio produzione t + 3000.
    ''' </summary>
    Private Sub WriteBlock(ByVal m As Integer, ByVal t As Integer)
        Dim db = Area("DB40")
        ' Turni are numbered from 1 here, so t - 1 matches fMain's Index_T + iTurno; machine 7,
        ' turno 30 gives (180 + 29) * 172 = 35948.
        Dim at = ((m - 1) * 30 + t - 1) * 172
        For r = 0 To 2
            ' The description starts each 50-byte recipe; fMain trims spaces and NULs from its
            ' 24-character field.
            System.Text.Encoding.ASCII.GetBytes("M" & m & " T" & t & " R" & r).CopyTo(db, at + r * 50)
            For k = 0 To 12
                ' k 0 to 11 lands in the twelve value columns, and k 12 at offset 48 lands in the
                ' Chiodi box of that row.
                PutInt(db, at + r * 50 + 24 + k * 2, t * 100 + r * 20 + k)
            Next
        Next
        ' BCD year, month, day, hour, minute and second, then two bytes the reader ignores, once
        ' for START at 150 and once for STOP at 158; DBData prints them day first.
        Dim dates As Byte() = {&H26, &H12, &H15, &H6, 0, &H59, 0, 0, &H26, &H12, &H15, &H14, &H30, 1, 0, 0}
        dates.CopyTo(db, at + 150)
        PutInt(db, at + 166, t + 1000)
        PutInt(db, at + 168, t + 2000)
        PutInt(db, at + 170, t + 3000)
        Area("DB40") = db
    End Sub

    Private Shared Function Lit(ByVal buttons As Button()) As Boolean()
        ' Compares ARGB values because Color equality also compares how the colour was named.
        Return buttons.Select(Function(b) b.BackColor.ToArgb() = Color.Lime.ToArgb()).ToArray()
    End Function

    <Fact>
    Public Sub Start_up_reads_the_settings_connects_decodes_the_stop_word_and_polls()
        Setting(3, "201")
        Area("DB201") = New Byte(33) {}
        ' The stop word 10 is binary 1010, so bits 1 and 3 are set, and CommStop shows a 1 at
        ' exactly those indexes.
        Int("DB201", 30) = 10
        WriteBlock(1, 1)
        OnUi(Sub()
                 Dim main = StartHmi()
                 Assert.Equal({"127.0.0.1", "40", "201", "1"}, {userIP_Adr, CStr(userDB_Read), CStr(userDB_Write), CStr(userTimePlsStop)})
                 Assert.StartsWith("Lettura DB - Eseguita OK", main.ToolStripStatusLabel1.Text)
                 Assert.Equal(New Short() {0, 1, 0, 1, 0, 0, 0, 0}, CommStop)
                 Assert.True(main.tmrReadPlc.Enabled)
                 ' The first box is filled by the timer's poll, so the test waits for it.
                 PumpUntil(Function() main.Text1(0).Text = "M1 T1 R0")
                 Assert.Equal("M1 T1 R0", main.Text1(0).Text)
             End Sub)
        CloseHmi()
        File.Delete(Ini)
        ' With the settings file gone, the window must still start and show.
        OnUi(Sub() Assert.True(StartHmi().Visible)) ' and without the settings file
    End Sub

    <Fact>
    Public Sub The_page_shows_the_three_shifts_of_the_chosen_machine()
        For t = 4 To 6
            WriteBlock(2, t)
        Next
        WriteBlock(7, 30)
        OnUi(Sub()
                 Dim main = StartHmi()
                 main.cmdMacchina2.PerformClick()
                 ' Page 2 shows turni 4 to 6, so the three blocks written above fill all nine
                 ' rows.
                 main.Button2.PerformClick()
                 PumpUntil(Function() main.Text1(0).Text = "M2 T4 R0")
                 Dim values = {main.Text2, main.Text4, main.Text5, main.Text6, main.Text7, main.Text8, main.Text9, main.Text10, main.Text11, main.Text12, main.Text13, main.Text14}
                 Dim chiodi = {main.TextBox15, main.TextBox14, main.TextBox13, main.TextBox11, main.TextBox10, main.TextBox12, main.TextBox8, main.TextBox7, main.TextBox9}
                 Dim starts = {main.TextBox16, main.TextBox19, main.TextBox21}
                 Dim stops = {main.TextBox17, main.TextBox18, main.TextBox20}
                 Dim pranzo = {main.TextBox6, main.TextBox5, main.TextBox4}
                 For s = 0 To 2
                     Dim t = 4 + s
                     For r = 0 To 2
                         Dim row = s * 3 + r
                         Assert.Equal("M2 T" & t & " R" & r, main.Text1(row).Text)
                         ' The expected thirteen numbers follow the twelve value columns, then the
                         ' Chiodi box of the same row.
                         Assert.Equal(Enumerable.Range(0, 13).Select(Function(k) CStr(t * 100 + r * 20 + k)),
                                      values.Select(Function(v) v(row).Text).Concat({chiodi(row).Text}))
                     Next
                     Assert.Equal({"15/12/26 06:00:59", "15/12/26 14:30:01"}, {starts(s).Text, stops(s).Text})
                     Assert.Equal({t + 1000, t + 2000, t + 3000}.Select(Function(v) CStr(v)), {pranzo(s).Text, main.Text15(s).Text, main.Text16(s).Text})
                 Next
                 main.cmdMacchina7.PerformClick()
                 main.Button10.PerformClick()
                 ' Page 10 of machine 7 shows turni 28 to 30; row 8 is turno 30, recipe 2, the
                 ' last block, whose cambio produzione is 30 + 3000.
                 PumpUntil(Function() main.Text1(8).Text = "M7 T30 R2")
                 Assert.Equal("M7 T30 R2", main.Text1(8).Text)
                 Assert.Equal("3030", main.Text16(2).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Machine_buttons_select_the_machine_its_layout_and_colour()
        OnUi(Sub()
                 Dim main = StartHmi()
                 Dim machines = {main.cmdMacchina1, main.cmdMacchina2, main.cmdMacchina3, main.cmdMacchina4, main.cmdMacchina5, main.cmdMacchina6, main.cmdMacchina7}
                 For Each m In {1, 2, 3, 5, 6, 7} ' the designer hides machine 4's button
                     machines(m - 1).PerformClick()
                     Assert.Equal(m, Index_M)
                     Assert.Equal(Enumerable.Range(1, 7).Select(Function(i) i = m), Lit(machines))
                     ' Each flag is the expected visibility of one machine-dependent box.
                     Assert.Equal({m >= 5, m >= 6, m = 6, m = 7}, {main.TextBox15.Visible, main.Text8(4).Visible, main.Text10(4).Visible, main.Text11(4).Visible})
                     Assert.Equal(If(m >= 5, "Min Fermo (Anomalia+Manuale+Generico)", "Min Fermo (Anomalia+Manuale)"), main.Label16(8).Text)
                     If m >= 6 Then Assert.Equal(If(m = 6, "Min. att. semipallet", "Min. att. coperchi"), main.Label11(0).Text)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Page_buttons_show_their_turni_and_colour()
        OnUi(Sub()
                 Dim main = StartHmi()
                 Dim pages = {main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6, main.Button7, main.Button8, main.Button9, main.Button10}
                 For p = 1 To 10
                     pages(p - 1).PerformClick()
                     Dim first = 3 * p - 2
                     ' Page p shows turni 3p - 2 to 3p, right-aligned in two characters: page 1
                     ' shows " 1", " 2", " 3" and page 4 shows "10", "11", "12".
                     Assert.Equal({first, first + 1, first + 2}.Select(Function(n) CStr(n).PadLeft(2)), {main.TextBox1.Text, main.TextBox2.Text, main.TextBox3.Text})
                     Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) i = p), Lit(pages))
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Arresta_macchina_pulses_the_machine_bit_only_with_the_right_password()
        Int("DB200", 30) = 8
        OnUi(Sub()
                 Dim main = StartHmi()
                 main.cmdMacchina2.PerformClick()
                 AnswerNext("sbagliata")
                 main.stopMacchina.PerformClick()
                 ' A wrong password leaves the word unchanged.
                 Assert.Equal(8, Int("DB200", 30))
                 Assert.Equal(" STOP MACCHINA ", main.stopMacchina.Text)

                 Dim pulsed As Boolean
                 Dim sampler = Task.Run(Sub()
                                            Dim watch = Stopwatch.StartNew()
                                            Do Until pulsed OrElse watch.ElapsedMilliseconds > 10000
                                                Try
                                                    ' Machine 2's pulse sets the value 4 on top of the 8
                                                    ' already in the word, giving 12.
                                                    pulsed = Int("DB200", 30) = 8 + 4
                                                Catch ex As IOException ' the program is writing it
                                                End Try
                                                Thread.Sleep(20)
                                            Loop
                                        End Sub)
                 Dim pulse = Stopwatch.StartNew()
                 AnswerNext("sacchi")
                 main.stopMacchina.PerformClick()
                 ' The click returns only after the pulse ends, so it takes at least a second.
                 Assert.InRange(pulse.ElapsedMilliseconds, 1000, 10000)
                 sampler.Wait()
                 Assert.True(pulsed)
                 ' After the pulse the machine's bit is cleared again, leaving the original 8.
                 Assert.Equal(8, Int("DB200", 30))
                 Assert.Equal(" STOP MACCHINA ", main.stopMacchina.Text)

                 StopPassword = Nothing ' none in the settings: no prompt and no write
                 ' The file's write time shows whether anything was written.
                 Dim written = File.GetLastWriteTimeUtc(Path.Combine(Folder, "plc", "127.0.0.1", "DB200"))
                 Dialogs.Clear()
                 AnswerNext("sacchi")
                 main.stopMacchina.PerformClick()
                 Pump(200)
                 Assert.Empty(Dialogs)
                 ' An unchanged write time proves nothing was written.
                 Assert.Equal(written, File.GetLastWriteTimeUtc(Path.Combine(Folder, "plc", "127.0.0.1", "DB200")))
             End Sub)
    End Sub

    <Fact>
    Public Sub Ack_errore_writes_the_toggled_flag_to_dbw32()
        Setting(3, "201")
        Area("DB201") = New Byte(33) {}
        OnUi(Sub()
                 Dim main = StartHmi()
                 main._Start1_1.Visible = True ' the designer hides the button
                 main._Start1_1.PerformClick()
                 ' Each click toggles the flag and writes it as an INT at byte 32 of the write DB.
                 Assert.Equal(1, Int("DB201", 32))
                 main._Start1_1.PerformClick()
                 Assert.Equal(0, Int("DB201", 32))
             End Sub)
    End Sub

    <Fact>
    Public Sub Plc_connection_opens_frmmain_only_with_the_right_password()
        OnUi(Sub()
                 Dim main = StartHmi()
                 AnswerNext("sbagliata")
                 main.mnuPlcConn.PerformClick()
                 Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is frmMain)
                 ' A refused password leaves polling running.
                 Assert.True(main.tmrReadPlc.Enabled)
                 AnswerNext("operatore")
                 main.mnuPlcConn.PerformClick()
                 Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is frmMain)

                 hmi2017_0099vb.My.MyProject.Forms.frmMain.Close()
                 userPassword = Nothing ' none in the settings: the window stays closed
                 AnswerNext("operatore")
                 main.mnuPlcConn.PerformClick()
                 Pump(200)
                 Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is frmMain)
                 Assert.True(main.tmrReadPlc.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub Closing_disconnects()
        OnUi(Sub()
                 Dim main = StartHmi()
                 ' PLC_Node is a private structure field, so reflection returns a copy, and the
                 ' field is read again after closing.
                 Dim node = GetType(fMain).GetField("PLC_Node", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                 Assert.True(CType(node.GetValue(main), PLC_AdrType).dConn > 0)
                 main.Close()
                 Assert.Equal(0, CType(node.GetValue(main), PLC_AdrType).dConn)
             End Sub)
    End Sub

    <Fact>
    Public Sub About_shows_title_and_version()
        OnUi(Sub()
                 Dim main = StartHmi()
                 AnswerNext()
                 main.mnuAbout.PerformClick()
                 Assert.Equal("hmi20170099vb 1.0.0.0", Dialogs.Last())
             End Sub)
    End Sub

    <Fact>
    Public Sub A_failed_read_shows_the_error_and_leaves_the_boxes()
        ' Without DB40 every read fails with code 10, which the status bar shows.
        File.Delete(Path.Combine(Folder, "plc", "127.0.0.1", "DB40"))
        OnUi(Sub()
                 Dim main = StartHmi()
                 Dim shown = main.Text1(0).Text
                 PumpUntil(Function() main.ToolStripStatusLabel1.Text.Contains("Errore"))
                 Assert.Equal("Lettura DB - Errore num 10 - the desired item is not available in the PLC", main.ToolStripStatusLabel1.Text)
                 ' A 344-byte area lets machine 1's first two blocks read, but the third starts at
                 ' 344 and needs up to byte 516, so it fails with code 5.
                 Area("DB40") = New Byte(172 * 2 - 1) {}
                 PumpUntil(Function() main.ToolStripStatusLabel1.Text.Contains("num 5"))
                 Assert.Equal("Lettura DB - Errore num 5 - the desired address is beyond limit for this PLC", main.ToolStripStatusLabel1.Text)
                 ' The read stops at the first failure before filling any box, so the text shown
                 ' is kept.
                 Assert.Equal(shown, main.Text1(0).Text)
             End Sub)
    End Sub

End Class
