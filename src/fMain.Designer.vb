Partial Class fMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
			'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents mnufExit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnueSearch As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPlcConn As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents _Start1_1 As System.Windows.Forms.Button
	Public WithEvents stopMacchina As System.Windows.Forms.Button
	Public WithEvents _Start_0 As System.Windows.Forms.Button
	Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text16_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text15_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text16_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text15_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text7_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text9_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text10_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text11_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text12_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text13_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text14_1 As System.Windows.Forms.TextBox
	Public WithEvents cmdMacchina6 As System.Windows.Forms.Button
	Public WithEvents cmdMacchina5 As System.Windows.Forms.Button
	Public WithEvents cmdMacchina4 As System.Windows.Forms.Button
	Public WithEvents cmdMacchina3 As System.Windows.Forms.Button
	Public WithEvents cmdMacchina1 As System.Windows.Forms.Button
    Public WithEvents _Text16_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text15_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text14_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text13_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text12_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text11_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text10_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text9_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text8_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text6_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text4_0 As System.Windows.Forms.TextBox
    Public WithEvents cmdMacchina2 As System.Windows.Forms.Button
    Public WithEvents _Text2_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Public WithEvents tmrReadPlc As System.Windows.Forms.Timer
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label4_8 As System.Windows.Forms.Label
	Public WithEvents _Label5_8 As System.Windows.Forms.Label
	Public WithEvents _Label6_8 As System.Windows.Forms.Label
	Public WithEvents _Label8_8 As System.Windows.Forms.Label
	Public WithEvents _Label9_8 As System.Windows.Forms.Label
	Public WithEvents _Label10_8 As System.Windows.Forms.Label
	Public WithEvents _Label11_8 As System.Windows.Forms.Label
	Public WithEvents _Label12_8 As System.Windows.Forms.Label
	Public WithEvents _Label13_8 As System.Windows.Forms.Label
	Public WithEvents _Label14_8 As System.Windows.Forms.Label
	Public WithEvents _Label15_8 As System.Windows.Forms.Label
	Public WithEvents _Label16_8 As System.Windows.Forms.Label
	Public WithEvents _Label17_8 As System.Windows.Forms.Label
	Public WithEvents _Label19_2 As System.Windows.Forms.Label
#End Region 
End Class
