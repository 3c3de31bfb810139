Namespace My
	'= All'avvio la finestra principale è l'istanza predefinita di fMain
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.hmi2017_0099vb.fMain
		End Sub
	End Class
End Namespace
