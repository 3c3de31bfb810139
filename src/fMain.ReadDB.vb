Option Strict Off
Option Explicit On
Partial Friend Class fMain
	Inherits System.Windows.Forms.Form

	'=====================================================
	'= Legge da DB userDB_Read i tre turni della pagina (Index_T+1 ... Index_T+3) della
	'= macchina Index_M: un blocco di 172 byte per turno, da ((Index_M-1)*30 + turno-1)*172.
	'= Nel blocco tre ricette di 50 byte (descrizione 24 caratteri + 13 INT), poi START e STOP
	'= (DATE_AND_TIME), minuti pausa pranzo, totale fermate, minuti cambio produzione.
	Public Sub mybtnReadDB_Byte()
		Dim tBuffer(2)() As Byte
		Dim iTurno As Short
		Dim iRicetta As Short
		Dim iRiga As Short
		Dim iCampo As Short
		Dim iBase As Integer
		Dim lTempo As Integer
		Dim Valori() As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray = {Text2, Text4, Text5, Text6, Text7, Text8, Text9, Text10, Text11, Text12, Text13, Text14}
		Dim Chiodi() As TextBox = {TextBox15, TextBox14, TextBox13, TextBox11, TextBox10, TextBox12, TextBox8, TextBox7, TextBox9}
		Dim DataStart() As TextBox = {TextBox16, TextBox19, TextBox21}
		Dim DataStop() As TextBox = {TextBox17, TextBox18, TextBox20}
		Dim Pranzo() As TextBox = {TextBox6, TextBox5, TextBox4}
		'
		PLC_Node.sPLC_IP = CheckIdent_PLC()
		'
		For iTurno = 0 To 2
			tBuffer(iTurno) = New Byte(171) {}
			ReadDB_PLC(PLC_Node, userDB_Read, ((Index_M - 1) * 30 + Index_T + iTurno) * 172, 172, 1, tBuffer(iTurno))
			If PLC_Node.retval <> 0 Then
				ToolStripStatusLabel1.Text = "Lettura DB - Errore num " & PLC_Node.retval & " - " & PLC_Node.sMessaggio
				Exit Sub
			End If
			lTempo = lTempo + PLC_Node.lUsedTime
		Next
		'
		For iTurno = 0 To 2
			For iRicetta = 0 To 2
				iRiga = iTurno * 3 + iRicetta
				iBase = iRicetta * 50
				Text1(iRiga).Text = System.Text.Encoding.ASCII.GetString(tBuffer(iTurno), iBase, 24).Trim(" "c, Chr(0))
				For iCampo = 0 To 11
					Valori(iCampo)(iRiga).Text = DBInt(tBuffer(iTurno), iBase + 24 + iCampo * 2)
				Next
				Chiodi(iRiga).Text = DBInt(tBuffer(iTurno), iBase + 48)
			Next
			DataStart(iTurno).Text = DBData(tBuffer(iTurno), 150)
			DataStop(iTurno).Text = DBData(tBuffer(iTurno), 158)
			Pranzo(iTurno).Text = DBInt(tBuffer(iTurno), 166)
			Text15(iTurno).Text = DBInt(tBuffer(iTurno), 168)
			Text16(iTurno).Text = DBInt(tBuffer(iTurno), 170)
		Next
		'
		ToolStripStatusLabel1.Text = "Lettura DB - Eseguita OK  in " & lTempo & " msec"
	End Sub

	'= INT a 16 bit, byte alto per primo
	Private Function DBInt(ByVal tBuffer() As Byte, ByVal iPos As Integer) As Short
		DBInt = BitConverter.ToInt16(New Byte() {tBuffer(iPos + 1), tBuffer(iPos)}, 0)
	End Function

	'= DATE_AND_TIME: anno, mese, giorno, ore, minuti, secondi in BCD -> dd/mm/yy hh:mm:ss
	Private Function DBData(ByVal tBuffer() As Byte, ByVal iPos As Integer) As String
		Dim sBCD(5) As String
		Dim iCampo As Short
		For iCampo = 0 To 5
			sBCD(iCampo) = Hex(tBuffer(iPos + iCampo)).PadLeft(2, "0"c)
		Next
		DBData = sBCD(2) & "/" & sBCD(1) & "/" & sBCD(0) & " " & sBCD(3) & ":" & sBCD(4) & ":" & sBCD(5)
	End Function

End Class
