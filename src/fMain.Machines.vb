Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class fMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Machines 1 to 4 share one layout. All per-row extras and the extra group of boxes are
	''' hidden, and the downtime label lists two causes.
	''' </summary>
	Private Sub cmdMacchina1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMacchina1.Click
		
		' Each machine handler follows the same order: set Index_M, set the visibility and
		' captions of the nine rows, set the extra group of boxes, then call ImpostaColore so the
		' highlighted button and stopMacchina follow the new Index_M.
		Dim dCount As Short
		' Index_M selects the machine whose bit stopMacchina pulses.
		Index_M = 1

		' The row loop runs over indices 0 to 8, the nine rows of each control array; the same
		' bounds appear in every handler and in fMain_Load, so a change in the number of rows has
		' to be made in all of them.
		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = False
			Text9(dCount).Visible = False
			Text10(dCount).Visible = False
			Text11(dCount).Visible = False
			Label10(dCount).Visible = False
			Label11(dCount).Visible = False
			Label12(dCount).Visible = False
			Label13(dCount).Visible = False
			Label14(dCount).Visible = False
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			' Label16 is rewritten on every selection, not only hidden or shown, because machines
			' 5 to 7 give it a third cause; without this line, going from machine 5 back to
			' machine 1 would keep the three-cause text.
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale)"
		Next 
		
		' Each box of the extra group is paired with the label whose number is 16 higher, for
		' example TextBox15 with Label31 and TextBox7 with Label23; each pair is hidden or shown
		' together so no label stands without its value.
		TextBox15.Visible = False
		Label31.Visible = False
		
		TextBox14.Visible = False
		Label30.Visible = False
		
		TextBox11.Visible = False
		Label27.Visible = False
		
		TextBox10.Visible = False
		Label26.Visible = False
		
		TextBox12.Visible = False
		Label28.Visible = False
		
		TextBox8.Visible = False
		Label24.Visible = False
		
		TextBox7.Visible = False
		Label23.Visible = False
		
		TextBox9.Visible = False
		Label25.Visible = False
		
		TextBox13.Visible = False
		Label29.Visible = False
		
		' ImpostaColore paints the selected machine button Lime and the others White, and sets
		' stopMacchina from CommStop(Index_M): 0 gives a Lime STOP MACCHINA button, 1 a Red START
		' MACCHINA button. It must come after Index_M is set, or it would show the previous
		' machine.
		Call ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Same layout as machine 1.
	''' </summary>
	Private Sub cmdMacchina2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMacchina2.Click
        
		Dim dCount As Short
		' With Index_M = 2, stopMacchina toggles CommStop(2), which carries weight 2^2 = 4 in the
		' byte written to the PLC.
		Index_M = 2

		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = False
			Text9(dCount).Visible = False
			Text10(dCount).Visible = False
			Text11(dCount).Visible = False
			Label10(dCount).Visible = False
			Label11(dCount).Visible = False
			Label12(dCount).Visible = False
			Label13(dCount).Visible = False
			Label14(dCount).Visible = False
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale)"
		Next 
		
		TextBox15.Visible = False
		Label31.Visible = False
		
		TextBox14.Visible = False
		Label30.Visible = False
		
		TextBox11.Visible = False
		Label27.Visible = False
		
		TextBox10.Visible = False
		Label26.Visible = False
		
		TextBox12.Visible = False
		Label28.Visible = False
		
		TextBox8.Visible = False
		Label24.Visible = False
		
		TextBox7.Visible = False
		Label23.Visible = False
		
		TextBox9.Visible = False
		Label25.Visible = False
		
		TextBox13.Visible = False
		Label29.Visible = False
		
		Call ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Same layout as machine 1.
	''' </summary>
	Private Sub cmdMacchina3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMacchina3.Click
        
		Dim dCount As Short
		' Machine 3 maps to CommStop(3), weight 8 in the stop byte.
		Index_M = 3

		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = False
			Text9(dCount).Visible = False
			Text10(dCount).Visible = False
			Text11(dCount).Visible = False
			Label10(dCount).Visible = False
			Label11(dCount).Visible = False
			Label12(dCount).Visible = False
			Label13(dCount).Visible = False
			Label14(dCount).Visible = False
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale)"
		Next 
		
		TextBox15.Visible = False
		Label31.Visible = False
		
		TextBox14.Visible = False
		Label30.Visible = False
		
		TextBox11.Visible = False
		Label27.Visible = False
		
		TextBox10.Visible = False
		Label26.Visible = False
		
		TextBox12.Visible = False
		Label28.Visible = False
		
		TextBox8.Visible = False
		Label24.Visible = False
		
		TextBox7.Visible = False
		Label23.Visible = False
		
		TextBox9.Visible = False
		Label25.Visible = False
		
		TextBox13.Visible = False
		Label29.Visible = False
		
		Call ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Same layout as machine 1.
	''' </summary>
	Private Sub cmdMacchina4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMacchina4.Click
        
		
		Dim dCount As Short
		' Machine 4 maps to CommStop(4), weight 16 in the stop byte.
		Index_M = 4

		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = False
			Text9(dCount).Visible = False
			Text10(dCount).Visible = False
			Text11(dCount).Visible = False
			Label10(dCount).Visible = False
			Label11(dCount).Visible = False
			Label12(dCount).Visible = False
			Label13(dCount).Visible = False
			Label14(dCount).Visible = False
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale)"
		Next 
		
		TextBox15.Visible = False
		Label31.Visible = False
		
		TextBox14.Visible = False
		Label30.Visible = False
		
		TextBox11.Visible = False
		Label27.Visible = False
		
		TextBox10.Visible = False
		Label26.Visible = False
		
		TextBox12.Visible = False
		Label28.Visible = False
		
		TextBox8.Visible = False
		Label24.Visible = False
		
		TextBox7.Visible = False
		Label23.Visible = False
		
		TextBox9.Visible = False
		Label25.Visible = False
		
		TextBox13.Visible = False
		Label29.Visible = False
		
		Call ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Machine 5 shows the extra group of boxes and adds a third cause to the downtime label, but
	''' still hides all per-row extras.
	''' </summary>
	Private Sub cmdMacchina5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMacchina5.Click
        
		Dim dCount As Short
		
		' Machine 5 maps to CommStop(5), weight 32 in the stop byte.
		Index_M = 5
		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = False
			Text9(dCount).Visible = False
			Text10(dCount).Visible = False
			Text11(dCount).Visible = False
			Label10(dCount).Visible = False
			Label11(dCount).Visible = False
			Label12(dCount).Visible = False
			Label13(dCount).Visible = False
			Label14(dCount).Visible = False
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			' For machines 5 to 7 the downtime label names three causes; machines 1 to 4 and
			' fMain_Load set it back to two.
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale+Generico)"
		Next 
		
		' Machines 5, 6 and 7 all show the whole extra group; only machines 1 to 4 and fMain_Load
		' hide it.
		TextBox15.Visible = True
		Label31.Visible = True
		
		TextBox14.Visible = True
		Label30.Visible = True
		
		TextBox13.Visible = True
		Label29.Visible = True
		
		TextBox11.Visible = True
		Label27.Visible = True
		
		TextBox10.Visible = True
		Label26.Visible = True
		
		TextBox12.Visible = True
		Label28.Visible = True
		
		TextBox8.Visible = True
		Label24.Visible = True
		
		TextBox7.Visible = True
		Label23.Visible = True
		
		TextBox9.Visible = True
		Label25.Visible = True
		
		Call ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Machine 6 shows Text8, Text9 and Text10 on each row with their labels, and relabels Label11
	''' on each row.
	''' </summary>
	Private Sub cmdMacchina6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMacchina6.Click
        
		Dim dCount As Short
		' Machine 6 maps to CommStop(6), weight 64 in the stop byte.
		Index_M = 6

		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = True
			Text9(dCount).Visible = True
			Text10(dCount).Visible = True
			Text11(dCount).Visible = False
			Label10(dCount).Visible = False
			Label11(dCount).Visible = True
			Label12(dCount).Visible = True
			Label13(dCount).Visible = True
			Label14(dCount).Visible = False
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale+Generico)"
			' Label11 is given its text only here and in machine 7; machines 1 to 5 just hide it,
			' so its text stays whatever 6 or 7 set last, which does not show while it is hidden.
			Label11(dCount).Text = "Min. att. semipallet"
		Next 
		
		TextBox13.Visible = True
		Label29.Visible = True
		
		TextBox15.Visible = True
		Label31.Visible = True
		
		TextBox14.Visible = True
		Label30.Visible = True
		
		TextBox11.Visible = True
		Label27.Visible = True
		
		TextBox10.Visible = True
		Label26.Visible = True
		
		TextBox12.Visible = True
		Label28.Visible = True
		
		TextBox8.Visible = True
		Label24.Visible = True
		
		TextBox7.Visible = True
		Label23.Visible = True
		
		TextBox9.Visible = True
		Label25.Visible = True
		
		Call ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Machine 7 differs from machine 6 by showing Text11 and Label14 instead of Text10 and
	''' Label13, and by using its own Label11 text.
	''' </summary>
	Private Sub cmdMacchina7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMacchina7.Click
        
		
		Dim dCount As Short
		' Machine 7 maps to CommStop(7), weight 128, the highest bit of the byte; CommStop(0),
		' weight 1, is summed with the others although none of the seven buttons selects it.
		Index_M = 7
		For dCount = 0 To 8
			Text7(dCount).Visible = False
			Text8(dCount).Visible = True
			Text9(dCount).Visible = True
			' Text10 and Label13, shown for machine 6, give way here to Text11 and Label14, so
			' switching between 6 and 7 hides one pair and shows the other on each row.
			Text10(dCount).Visible = False
			Text11(dCount).Visible = True
			Label10(dCount).Visible = False
			Label11(dCount).Visible = True
			Label12(dCount).Visible = True
			Label13(dCount).Visible = False
			Label14(dCount).Visible = True
			Text6(dCount).Visible = False
			Label9(dCount).Visible = False
			Text14(dCount).Visible = False
			Label17(dCount).Visible = False
			Label16(dCount).Text = "Min Fermo (Anomalia+Manuale+Generico)"
			Label11(dCount).Text = "Min. att. coperchi"
		Next 
		
		TextBox13.Visible = True
		Label29.Visible = True
		
		TextBox15.Visible = True
		Label31.Visible = True
		
		TextBox14.Visible = True
		Label30.Visible = True
		
		TextBox11.Visible = True
		Label27.Visible = True
		
		TextBox10.Visible = True
		Label26.Visible = True
		
		TextBox12.Visible = True
		Label28.Visible = True
		
		TextBox8.Visible = True
		Label24.Visible = True
		
		TextBox7.Visible = True
		Label23.Visible = True
		
		TextBox9.Visible = True
		Label25.Visible = True
		' Same call as Call ImpostaColore() in the other handlers; the Call keyword changes
		' nothing.
		ImpostaColore()
		
	End Sub
	
	''' <summary>
	''' Runs the same read, mybtnReadDB_Byte, that tmrReadPlc_Tick runs on every tick, but without
	''' stopping the timer around it.
	''' </summary>
	Private Sub Start_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Start.Click
		mybtnReadDB_Byte()
		
	End Sub
	Private Sub Start1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Start1.Click
		' Flips ackError between 0 and 1 on each click; any other starting value becomes 0. VB.IIf
		' evaluates both arms, which has no effect here as both are constants.
		ackError = VB.IIf(ackError = 0, 1, 0)
		' The new value goes to start address 32 of the DB numbered userDB_Write, the DB that
		' mybtnWriteDBBYTE always writes; the stop byte uses address 30 of the same DB.
		mybtnWriteDBBYTE(32, 2, ackError)
	End Sub
	Private Sub stopMacchina_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles stopMacchina.Click
		
        
		Dim i As Integer
		Dim Titolo As String
		Dim Messaggio As String
		Dim sDefault As String
		Dim sResult As String
		' Double because VB.Timer returns fractional seconds, so the wait below can last part of a
		' second.
		Dim iLastTimer As Double
        
		Titolo = "password ARRESTA MACCHINA"
		Messaggio = "inserisci password"
		sDefault = ""
		' Without a configured stop password no stop is sent.
		If StopPassword = vbNullString Or StopPassword = "" Then
			Exit Sub
		End If
		sResult = InputBox(Messaggio, Titolo, sDefault, -1, -1)
		
		If sResult = vbNullString Then
			sResult = sDefault
		End If
		
		' Both sides are trimmed before comparing, so leading or trailing spaces in the typed text
		' or the stored password do not matter; a mismatch exits without touching CommStop or the
		' PLC.
		If LTrim(RTrim(sResult)) <> LTrim(RTrim(StopPassword)) Then
			Exit Sub
		End If
        ' CommandStop is indexed from 0 (machine 1 uses CommandStop(0)) while CommStop is indexed
        ' by machine number (machine 1 uses CommStop(1)); CommandStop is only toggled here and is
        ' not part of the byte sent.
        CommandStop(Index_M - 1) = VB.IIf(CommandStop(Index_M - 1) = 0, 1, 0)
        ' Only the bit for the selected machine is set; the bits of the other machines keep the
        ' values decoded at load or left by earlier pulses.
        CommStop(Index_M) = 1
        CommStop_int = 0
        ' Packs CommStop(0) to CommStop(7) into one byte, bit i having weight 2^i; for example
        ' CommStop(3) = 1 and CommStop(5) = 1 give 8 + 32 = 40. The sum is rebuilt from zero each
        ' time rather than updated.
        For i = 0 To 7
            CommStop_int = CommStop_int + (CommStop(i) * (2 ^ i))
        Next
        
        ImpostaColore()
        ' The PLC sees a pulse: the byte goes out with this machine's bit set, stays for
        ' userTimePlsStop seconds, then goes out again with the bit cleared. Both writes send all
        ' eight bits, so the other machines' bits are rewritten each time with the values they
        ' currently hold.
        mybtnWriteDBBYTE(30, 2, CommStop_int)
        ' VB.Timer counts seconds since midnight, so userTimePlsStop is in seconds. The time elapsed
        ' is taken modulo a day, as the count restarts from 0 at midnight. The wait spins
        ' on the UI thread, so the form neither repaints nor handles input until the pulse ends.
        iLastTimer = VB.Timer()
        While (VB.Timer() - iLastTimer + 86400) Mod 86400 < userTimePlsStop
        End While
        
        ' Clears only this machine's bit, so the second write ends the pulse for this machine
        ' alone.
        CommStop(Index_M) = 0
        CommStop_int = 0
        For i = 0 To 7
            CommStop_int = CommStop_int + (CommStop(i) * (2 ^ i))
        Next
        
        ' After this write ImpostaColore sees CommStop(Index_M) = 0, so stopMacchina returns to
        ' the Lime STOP MACCHINA state.
        mybtnWriteDBBYTE(30, 2, CommStop_int)
        ImpostaColore()
	End Sub
	
	Private Sub fMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim iHeight As Short
		Dim FontSize As Single
		Dim dCount As Short
	    Dim CommIntTMP As Integer 
        Dim FactorScaleX As Double
		Dim FactorScaleY As Double
        Dim dbPosY As Object
        Dim MyScale As System.Drawing.SizeF
	
		
		'posizioni
		Me.Width = Screen.PrimaryScreen.Bounds.Width
		Me.Height = Screen.PrimaryScreen.Bounds.Height
		' Since Width was just set to the screen width, this works out to 0; the same holds for
		' Top, so the form starts at the top left of the primary screen.
		Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
		Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
		
		' On first load Index_M is 0; machine 1 is chosen so ImpostaColore and stopMacchina have a
		' machine to refer to.
		If Index_M = 0 Then
			Index_M = 1
		End If
		
		' Numbers below 10 get a leading space so one- and two-digit row numbers line up: Index_T
		' = 0 gives " 1", " 2", " 3", while Index_T = 9 gives "10", "11", "12".
		TextBox1.Text = VB.IIf((Index_T + 1) >= 10, CStr(Index_T + 1), " " & CStr(Index_T + 1))
		TextBox2.Text = VB.IIf((Index_T + 2) >= 10, CStr(Index_T + 2), " " & CStr(Index_T + 2))
		TextBox3.Text = VB.IIf((Index_T + 3) >= 10, CStr(Index_T + 3), " " & CStr(Index_T + 3))
		
        
        ' Colours are set here, before the PLC is read at the end of this method, so stopMacchina
        ' first shows CommStop as it stands before that read.
        Call ImpostaColore()
        
        ' The form starts in the machine 1 layout, matching Index_M = 1: every per-row extra and
        ' the extra group hidden, two causes on Label16.
        For dCount = 0 To 8
            Text7(dCount).Visible = False
            Text8(dCount).Visible = False
            Text9(dCount).Visible = False
            Text10(dCount).Visible = False
            Text11(dCount).Visible = False
            Label10(dCount).Visible = False
            Label11(dCount).Visible = False
            Label12(dCount).Visible = False
            Label13(dCount).Visible = False
            Label14(dCount).Visible = False
            Text6(dCount).Visible = False
            Label9(dCount).Visible = False
            Text14(dCount).Visible = False
            Label17(dCount).Visible = False
            Label16(dCount).Text = "Min Fermo (Anomalia+Manuale)"
        Next
        
        TextBox15.Visible = False
        Label31.Visible = False
        
        TextBox14.Visible = False
        Label30.Visible = False
        
        TextBox13.Visible = False
        Label29.Visible = False
        
        TextBox11.Visible = False
        Label27.Visible = False
        
        TextBox10.Visible = False
        Label26.Visible = False
        
        TextBox12.Visible = False
        Label28.Visible = False
        
        TextBox8.Visible = False
        Label24.Visible = False
        
        TextBox7.Visible = False
        Label23.Visible = False
        
        TextBox9.Visible = False
        Label25.Visible = False
		
		' Every value box is display only, so the operator cannot type into the PLC figures.
		For dCount = 0 To 8
			Text1(dCount).ReadOnly = True
			Text2(dCount).ReadOnly = True
			Text4(dCount).ReadOnly = True
			Text5(dCount).ReadOnly = True
			Text6(dCount).ReadOnly = True
			Text7(dCount).ReadOnly = True
			Text8(dCount).ReadOnly = True
			Text9(dCount).ReadOnly = True
			Text10(dCount).ReadOnly = True
			Text11(dCount).ReadOnly = True
			Text12(dCount).ReadOnly = True
			Text13(dCount).ReadOnly = True
			Text14(dCount).ReadOnly = True
		Next 
		
		' Text15 and Text16 have three elements, 0 to 2, unlike the nine-row arrays above.
		For dCount = 0 To 2
			Text15(dCount).ReadOnly = True
			Text16(dCount).ReadOnly = True
		Next 
		
		TextBox1.ReadOnly = True
		TextBox2.ReadOnly = True
		TextBox3.ReadOnly = True
		
		TextBox7.ReadOnly = True
		TextBox8.ReadOnly = True
		TextBox9.ReadOnly = True
		TextBox10.ReadOnly = True
		TextBox11.ReadOnly = True
		TextBox12.ReadOnly = True
		TextBox13.ReadOnly = True
		
		TextBox14.ReadOnly = True
		TextBox15.ReadOnly = True
		TextBox16.ReadOnly = True
		TextBox17.ReadOnly = True
		TextBox18.ReadOnly = True
		TextBox19.ReadOnly = True
		TextBox20.ReadOnly = True
		TextBox21.ReadOnly = True
		
		' Called before the scale factors and font sizes are computed, since those read userWidth
		' and userHeight.
		frmMain.ReadIni()
		
		'init pos
		FactorScaleX = userWidth * 1.4322917 / Me.Width
		' Each factor is the configured size over the form's current size, times a fixed constant,
		' and Me.Scale below multiplies positions and sizes by it; when userWidth equals Me.Width,
		' FactorScaleX is just 1.4322917.
		FactorScaleY = userHeight * 1.3888889 / Me.Height
        
        ' dbPosY is Object, so with Option Strict Off the sums below are late-bound; it holds the
        ' top of the current row in twips, starting at 3950 for row 3. Rows 0 to 2 keep their
        ' designer positions.
        dbPosY = 3950

        ' Text2 sits 50 twips below the row top, and the other boxes iHeight = 450 twips below it.
        iHeight = 450

        ' Rows 3 to 8 are placed in twips before Me.Scale, so the scale applies to them as well.
        For dCount = 3 To 8

            ' TwipsToPixelsY converts by the screen's vertical resolution: at 96 DPI there are 15
            ' twips per pixel, so 3950 twips becomes about 263 pixels.
            Text1(dCount).Top = VB6.TwipsToPixelsY(dbPosY)
            Text2(dCount).Top = VB6.TwipsToPixelsY(dbPosY + 50)
            Text4(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text5(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text6(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text7(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text8(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text9(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text10(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text11(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text12(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text13(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            Text14(dCount).Top = VB6.TwipsToPixelsY(dbPosY + iHeight)
            

            ' Rows advance 840 twips each, with 480 more after row 5: row 3 at 3950, row 4 at
            ' 4790, row 5 at 5630, row 6 at 6950, row 7 at 7790, row 8 at 8630.
            dbPosY = IIf(dCount = 5, dbPosY + 840 + 480, dbPosY + 840)
        Next
        
		' Control.Scale moves and resizes the controls but leaves font sizes alone, so fonts are
		' set separately in the loop below.
		MyScale = New System.Drawing.SizeF(CSng(FactorScaleX), CSng(FactorScaleY))
		Me.Scale(MyScale)
        
		For dCount = 0 To 8
            
			' The extra group is not indexed by row, so its fonts are set once, on the first pass.
			If dCount = 0 Then
                ' Font size scales with userWidth over the form width as it stands after Me.Scale;
                ' with userWidth 1920 and Me.Width 1280 the factor 10 gives 15 points, and the
                ' factor 15 used for Label3 and Label5 gives 22.5.
                FontSize = (userWidth * 10) / Me.Width
                ' Every new font takes its style from _Text2_0, so changing that control's style
                ' in the designer changes the style of the boxes and labels set here.
                TextBox15.Font = New System.Drawing.Font(TextBox15.Font.Name, FontSize, _Text2_0.Font.Style)
                Label31.Font = New System.Drawing.Font(Label31.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox14.Font = New System.Drawing.Font(TextBox14.Font.Name, FontSize, _Text2_0.Font.Style)
                Label30.Font = New System.Drawing.Font(Label30.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox13.Font = New System.Drawing.Font(TextBox13.Font.Name, FontSize, _Text2_0.Font.Style)
                Label29.Font = New System.Drawing.Font(Label29.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox11.Font = New System.Drawing.Font(TextBox11.Font.Name, FontSize, _Text2_0.Font.Style)
                Label27.Font = New System.Drawing.Font(Label27.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox10.Font = New System.Drawing.Font(TextBox10.Font.Name, FontSize, _Text2_0.Font.Style)
                Label26.Font = New System.Drawing.Font(Label26.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox12.Font = New System.Drawing.Font(TextBox12.Font.Name, FontSize, _Text2_0.Font.Style)
                Label28.Font = New System.Drawing.Font(Label28.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox8.Font = New System.Drawing.Font(TextBox8.Font.Name, FontSize, _Text2_0.Font.Style)
                Label24.Font = New System.Drawing.Font(Label24.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox7.Font = New System.Drawing.Font(TextBox7.Font.Name, FontSize, _Text2_0.Font.Style)
                Label23.Font = New System.Drawing.Font(Label23.Font.Name, FontSize, _Text2_0.Font.Style)

                TextBox9.Font = New System.Drawing.Font(TextBox9.Font.Name, FontSize, _Text2_0.Font.Style)
                Label25.Font = New System.Drawing.Font(Label25.Font.Name, FontSize, _Text2_0.Font.Style)

            End If
			
            ' Label3 and Label5 get 1.5 times the size of the other row controls; FontSize is set
            ' back to the factor 10 right after them.
            FontSize = (userWidth * 15) / Me.Width
			
			Label3(dCount).Font = New System.Drawing.Font(Label3(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label5(dCount).Font = New System.Drawing.Font(Label5(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
			
			FontSize = (userWidth * 10) / Me.Width

            Text1(dCount).Font = New System.Drawing.Font(Text1(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text2(dCount).Font = New System.Drawing.Font(Text2(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text4(dCount).Font = New System.Drawing.Font(Text4(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text5(dCount).Font = New System.Drawing.Font(Text5(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text6(dCount).Font = New System.Drawing.Font(Text6(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text7(dCount).Font = New System.Drawing.Font(Text7(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text8(dCount).Font = New System.Drawing.Font(Text8(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text9(dCount).Font = New System.Drawing.Font(Text9(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text10(dCount).Font = New System.Drawing.Font(Text10(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text11(dCount).Font = New System.Drawing.Font(Text11(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text12(dCount).Font = New System.Drawing.Font(Text12(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text13(dCount).Font = New System.Drawing.Font(Text13(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Text14(dCount).Font = New System.Drawing.Font(Text14(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            ' Label4 is the one array whose style comes from _Label4_0 instead of _Text2_0.
            Label4(dCount).Font = New System.Drawing.Font(Label4(dCount).Font.Name, FontSize, _Label4_0.Font.Style)
            Label6(dCount).Font = New System.Drawing.Font(Label6(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label8(dCount).Font = New System.Drawing.Font(Label8(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label9(dCount).Font = New System.Drawing.Font(Label9(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label10(dCount).Font = New System.Drawing.Font(Label10(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label11(dCount).Font = New System.Drawing.Font(Label11(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label12(dCount).Font = New System.Drawing.Font(Label12(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label13(dCount).Font = New System.Drawing.Font(Label13(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label14(dCount).Font = New System.Drawing.Font(Label14(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label15(dCount).Font = New System.Drawing.Font(Label15(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label16(dCount).Font = New System.Drawing.Font(Label16(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
            Label17(dCount).Font = New System.Drawing.Font(Label17(dCount).Font.Name, FontSize, _Text2_0.Font.Style)
		Next 
		
		' configurazione
		Me.Show()
		
		' CheckIdent_PLC on the next line sets sConnessione to the same value, along with rack 0,
		' slot 2 and iConnessione 122, and returns userIP_Adr.
		PLC_Node.sConnessione = "/S7OLINE"
		PLC_Node.sPLC_IP = CheckIdent_PLC()
		
		' One read per 1000 ms. As a Windows Forms timer it ticks through the message loop, so
		' ticks wait until this handler and other UI work have returned.
		tmrReadPlc.Interval = 1000
		tmrReadPlc.Enabled = True
		' mybtnConnessionePLC toggles: if PLC_Node.dConn is already above 0 it disconnects instead
		' of connecting.
		mybtnConnessionePLC()
        ' The decode below assumes this read leaves the current PLC word in CommStop_int. The
        ' pulse logic then starts from the PLC's bits instead of all zeros.
        mybtnReadDBByte(userDB_Write, 30, 2, 2)
        CommIntTMP = CommStop_int
        ' Unpacks the value least significant bit first into CommStop(0) to CommStop(7), the
        ' inverse of the packing in stopMacchina_Click: 40 yields 1 in CommStop(3) and CommStop(5)
        ' and 0 elsewhere. Only the low eight bits are decoded.
        For dCount = 8 To 15
            CommStop(dCount - 8) = CommIntTMP Mod 2
            CommIntTMP = CommIntTMP \ 2
        Next
        
    End Sub
	
	''' <summary>
	''' FormClosing also calls cleanUp(PLC_Node), and FormClosed follows it, so cleanUp runs twice
	''' on each close.
	''' </summary>
	Private Sub fMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		cleanUp(PLC_Node)
		
	End Sub
	Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
		' Title and version come from the assembly information.
		MsgBox(My.Application.Info.Title & " " & My.Application.Info.Version.ToString(), MsgBoxStyle.Information, "About")
	End Sub
	
End Class
