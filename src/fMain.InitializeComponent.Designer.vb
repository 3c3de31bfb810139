Partial Friend Class fMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnufExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnueSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPlcConn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me._Start1_1 = New System.Windows.Forms.Button()
        Me.stopMacchina = New System.Windows.Forms.Button()
        Me._Start_0 = New System.Windows.Forms.Button()
        Me._Text1_8 = New System.Windows.Forms.TextBox()
        Me._Text2_8 = New System.Windows.Forms.TextBox()
        Me._Text4_8 = New System.Windows.Forms.TextBox()
        Me._Text5_8 = New System.Windows.Forms.TextBox()
        Me._Text6_8 = New System.Windows.Forms.TextBox()
        Me._Text7_8 = New System.Windows.Forms.TextBox()
        Me._Text8_8 = New System.Windows.Forms.TextBox()
        Me._Text9_8 = New System.Windows.Forms.TextBox()
        Me._Text10_8 = New System.Windows.Forms.TextBox()
        Me._Text11_8 = New System.Windows.Forms.TextBox()
        Me._Text12_8 = New System.Windows.Forms.TextBox()
        Me._Text13_8 = New System.Windows.Forms.TextBox()
        Me._Text14_8 = New System.Windows.Forms.TextBox()
        Me._Text16_2 = New System.Windows.Forms.TextBox()
        Me._Text15_2 = New System.Windows.Forms.TextBox()
        Me._Text14_7 = New System.Windows.Forms.TextBox()
        Me._Text13_7 = New System.Windows.Forms.TextBox()
        Me._Text12_7 = New System.Windows.Forms.TextBox()
        Me._Text11_7 = New System.Windows.Forms.TextBox()
        Me._Text10_7 = New System.Windows.Forms.TextBox()
        Me._Text9_7 = New System.Windows.Forms.TextBox()
        Me._Text8_7 = New System.Windows.Forms.TextBox()
        Me._Text7_7 = New System.Windows.Forms.TextBox()
        Me._Text6_7 = New System.Windows.Forms.TextBox()
        Me._Text5_7 = New System.Windows.Forms.TextBox()
        Me._Text4_7 = New System.Windows.Forms.TextBox()
        Me._Text2_7 = New System.Windows.Forms.TextBox()
        Me._Text1_7 = New System.Windows.Forms.TextBox()
        Me._Text14_6 = New System.Windows.Forms.TextBox()
        Me._Text13_6 = New System.Windows.Forms.TextBox()
        Me._Text12_6 = New System.Windows.Forms.TextBox()
        Me._Text11_6 = New System.Windows.Forms.TextBox()
        Me._Text10_6 = New System.Windows.Forms.TextBox()
        Me._Text9_6 = New System.Windows.Forms.TextBox()
        Me._Text8_6 = New System.Windows.Forms.TextBox()
        Me._Text7_6 = New System.Windows.Forms.TextBox()
        Me._Text6_6 = New System.Windows.Forms.TextBox()
        Me._Text5_6 = New System.Windows.Forms.TextBox()
        Me._Text4_6 = New System.Windows.Forms.TextBox()
        Me._Text2_6 = New System.Windows.Forms.TextBox()
        Me._Text1_6 = New System.Windows.Forms.TextBox()
        Me._Text1_5 = New System.Windows.Forms.TextBox()
        Me._Text2_5 = New System.Windows.Forms.TextBox()
        Me._Text4_5 = New System.Windows.Forms.TextBox()
        Me._Text5_5 = New System.Windows.Forms.TextBox()
        Me._Text6_5 = New System.Windows.Forms.TextBox()
        Me._Text7_5 = New System.Windows.Forms.TextBox()
        Me._Text8_5 = New System.Windows.Forms.TextBox()
        Me._Text9_5 = New System.Windows.Forms.TextBox()
        Me._Text10_5 = New System.Windows.Forms.TextBox()
        Me._Text11_5 = New System.Windows.Forms.TextBox()
        Me._Text12_5 = New System.Windows.Forms.TextBox()
        Me._Text13_5 = New System.Windows.Forms.TextBox()
        Me._Text14_5 = New System.Windows.Forms.TextBox()
        Me._Text16_1 = New System.Windows.Forms.TextBox()
        Me._Text15_1 = New System.Windows.Forms.TextBox()
        Me._Text14_4 = New System.Windows.Forms.TextBox()
        Me._Text13_4 = New System.Windows.Forms.TextBox()
        Me._Text12_4 = New System.Windows.Forms.TextBox()
        Me._Text11_4 = New System.Windows.Forms.TextBox()
        Me._Text10_4 = New System.Windows.Forms.TextBox()
        Me._Text9_4 = New System.Windows.Forms.TextBox()
        Me._Text8_4 = New System.Windows.Forms.TextBox()
        Me._Text7_4 = New System.Windows.Forms.TextBox()
        Me._Text6_4 = New System.Windows.Forms.TextBox()
        Me._Text5_4 = New System.Windows.Forms.TextBox()
        Me._Text4_4 = New System.Windows.Forms.TextBox()
        Me._Text2_4 = New System.Windows.Forms.TextBox()
        Me._Text1_4 = New System.Windows.Forms.TextBox()
        Me._Text14_3 = New System.Windows.Forms.TextBox()
        Me._Text13_3 = New System.Windows.Forms.TextBox()
        Me._Text12_3 = New System.Windows.Forms.TextBox()
        Me._Text11_3 = New System.Windows.Forms.TextBox()
        Me._Text10_3 = New System.Windows.Forms.TextBox()
        Me._Text9_3 = New System.Windows.Forms.TextBox()
        Me._Text8_3 = New System.Windows.Forms.TextBox()
        Me._Text7_3 = New System.Windows.Forms.TextBox()
        Me._Text6_3 = New System.Windows.Forms.TextBox()
        Me._Text5_3 = New System.Windows.Forms.TextBox()
        Me._Text4_3 = New System.Windows.Forms.TextBox()
        Me._Text2_3 = New System.Windows.Forms.TextBox()
        Me._Text1_3 = New System.Windows.Forms.TextBox()
        Me._Text14_2 = New System.Windows.Forms.TextBox()
        Me._Text13_2 = New System.Windows.Forms.TextBox()
        Me._Text12_2 = New System.Windows.Forms.TextBox()
        Me._Text11_2 = New System.Windows.Forms.TextBox()
        Me._Text10_2 = New System.Windows.Forms.TextBox()
        Me._Text9_2 = New System.Windows.Forms.TextBox()
        Me._Text8_2 = New System.Windows.Forms.TextBox()
        Me._Text7_2 = New System.Windows.Forms.TextBox()
        Me._Text6_2 = New System.Windows.Forms.TextBox()
        Me._Text5_2 = New System.Windows.Forms.TextBox()
        Me._Text4_2 = New System.Windows.Forms.TextBox()
        Me._Text2_2 = New System.Windows.Forms.TextBox()
        Me._Text1_2 = New System.Windows.Forms.TextBox()
        Me._Text1_1 = New System.Windows.Forms.TextBox()
        Me._Text2_1 = New System.Windows.Forms.TextBox()
        Me._Text4_1 = New System.Windows.Forms.TextBox()
        Me._Text5_1 = New System.Windows.Forms.TextBox()
        Me._Text6_1 = New System.Windows.Forms.TextBox()
        Me._Text7_1 = New System.Windows.Forms.TextBox()
        Me._Text8_1 = New System.Windows.Forms.TextBox()
        Me._Text9_1 = New System.Windows.Forms.TextBox()
        Me._Text10_1 = New System.Windows.Forms.TextBox()
        Me._Text11_1 = New System.Windows.Forms.TextBox()
        Me._Text12_1 = New System.Windows.Forms.TextBox()
        Me._Text13_1 = New System.Windows.Forms.TextBox()
        Me._Text14_1 = New System.Windows.Forms.TextBox()
        Me.cmdMacchina6 = New System.Windows.Forms.Button()
        Me.cmdMacchina5 = New System.Windows.Forms.Button()
        Me.cmdMacchina4 = New System.Windows.Forms.Button()
        Me.cmdMacchina3 = New System.Windows.Forms.Button()
        Me.cmdMacchina1 = New System.Windows.Forms.Button()
        Me._Text16_0 = New System.Windows.Forms.TextBox()
        Me._Text15_0 = New System.Windows.Forms.TextBox()
        Me._Text14_0 = New System.Windows.Forms.TextBox()
        Me._Text13_0 = New System.Windows.Forms.TextBox()
        Me._Text12_0 = New System.Windows.Forms.TextBox()
        Me._Text11_0 = New System.Windows.Forms.TextBox()
        Me._Text10_0 = New System.Windows.Forms.TextBox()
        Me._Text9_0 = New System.Windows.Forms.TextBox()
        Me._Text8_0 = New System.Windows.Forms.TextBox()
        Me._Text7_0 = New System.Windows.Forms.TextBox()
        Me._Text6_0 = New System.Windows.Forms.TextBox()
        Me._Text5_0 = New System.Windows.Forms.TextBox()
        Me._Text4_0 = New System.Windows.Forms.TextBox()
        Me.cmdMacchina2 = New System.Windows.Forms.Button()
        Me._Text2_0 = New System.Windows.Forms.TextBox()
        Me._Text1_0 = New System.Windows.Forms.TextBox()
        Me.tmrReadPlc = New System.Windows.Forms.Timer(Me.components)
        Me._Label3_8 = New System.Windows.Forms.Label()
        Me._Label4_8 = New System.Windows.Forms.Label()
        Me._Label5_8 = New System.Windows.Forms.Label()
        Me._Label6_8 = New System.Windows.Forms.Label()
        Me._Label8_8 = New System.Windows.Forms.Label()
        Me._Label9_8 = New System.Windows.Forms.Label()
        Me._Label10_8 = New System.Windows.Forms.Label()
        Me._Label11_8 = New System.Windows.Forms.Label()
        Me._Label12_8 = New System.Windows.Forms.Label()
        Me._Label13_8 = New System.Windows.Forms.Label()
        Me._Label14_8 = New System.Windows.Forms.Label()
        Me._Label15_8 = New System.Windows.Forms.Label()
        Me._Label16_8 = New System.Windows.Forms.Label()
        Me._Label17_8 = New System.Windows.Forms.Label()
        Me._Label19_2 = New System.Windows.Forms.Label()
        Me._Label18_2 = New System.Windows.Forms.Label()
        Me._Label17_7 = New System.Windows.Forms.Label()
        Me._Label16_7 = New System.Windows.Forms.Label()
        Me._Label15_7 = New System.Windows.Forms.Label()
        Me._Label14_7 = New System.Windows.Forms.Label()
        Me._Label13_7 = New System.Windows.Forms.Label()
        Me._Label12_7 = New System.Windows.Forms.Label()
        Me._Label11_7 = New System.Windows.Forms.Label()
        Me._Label10_7 = New System.Windows.Forms.Label()
        Me._Label9_7 = New System.Windows.Forms.Label()
        Me._Label8_7 = New System.Windows.Forms.Label()
        Me._Label6_7 = New System.Windows.Forms.Label()
        Me._Label5_7 = New System.Windows.Forms.Label()
        Me._Label4_7 = New System.Windows.Forms.Label()
        Me._Label3_7 = New System.Windows.Forms.Label()
        Me._Label17_6 = New System.Windows.Forms.Label()
        Me._Label16_6 = New System.Windows.Forms.Label()
        Me._Label15_6 = New System.Windows.Forms.Label()
        Me._Label14_6 = New System.Windows.Forms.Label()
        Me._Label13_6 = New System.Windows.Forms.Label()
        Me._Label12_6 = New System.Windows.Forms.Label()
        Me._Label11_6 = New System.Windows.Forms.Label()
        Me._Label10_6 = New System.Windows.Forms.Label()
        Me._Label9_6 = New System.Windows.Forms.Label()
        Me._Label8_6 = New System.Windows.Forms.Label()
        Me._Label6_6 = New System.Windows.Forms.Label()
        Me._Label5_6 = New System.Windows.Forms.Label()
        Me._Label4_6 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me._Label4_5 = New System.Windows.Forms.Label()
        Me._Label5_5 = New System.Windows.Forms.Label()
        Me._Label6_5 = New System.Windows.Forms.Label()
        Me._Label8_5 = New System.Windows.Forms.Label()
        Me._Label9_5 = New System.Windows.Forms.Label()
        Me._Label10_5 = New System.Windows.Forms.Label()
        Me._Label11_5 = New System.Windows.Forms.Label()
        Me._Label12_5 = New System.Windows.Forms.Label()
        Me._Label13_5 = New System.Windows.Forms.Label()
        Me._Label14_5 = New System.Windows.Forms.Label()
        Me._Label15_5 = New System.Windows.Forms.Label()
        Me._Label16_5 = New System.Windows.Forms.Label()
        Me._Label17_5 = New System.Windows.Forms.Label()
        Me._Label19_1 = New System.Windows.Forms.Label()
        Me._Label18_1 = New System.Windows.Forms.Label()
        Me._Label17_4 = New System.Windows.Forms.Label()
        Me._Label16_4 = New System.Windows.Forms.Label()
        Me._Label15_4 = New System.Windows.Forms.Label()
        Me._Label14_4 = New System.Windows.Forms.Label()
        Me._Label13_4 = New System.Windows.Forms.Label()
        Me._Label12_4 = New System.Windows.Forms.Label()
        Me._Label11_4 = New System.Windows.Forms.Label()
        Me._Label10_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._Label8_4 = New System.Windows.Forms.Label()
        Me._Label6_4 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._Label4_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label17_3 = New System.Windows.Forms.Label()
        Me._Label16_3 = New System.Windows.Forms.Label()
        Me._Label15_3 = New System.Windows.Forms.Label()
        Me._Label14_3 = New System.Windows.Forms.Label()
        Me._Label13_3 = New System.Windows.Forms.Label()
        Me._Label12_3 = New System.Windows.Forms.Label()
        Me._Label11_3 = New System.Windows.Forms.Label()
        Me._Label10_3 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label6_3 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._Label4_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label17_2 = New System.Windows.Forms.Label()
        Me._Label16_2 = New System.Windows.Forms.Label()
        Me._Label15_2 = New System.Windows.Forms.Label()
        Me._Label14_2 = New System.Windows.Forms.Label()
        Me._Label13_2 = New System.Windows.Forms.Label()
        Me._Label12_2 = New System.Windows.Forms.Label()
        Me._Label11_2 = New System.Windows.Forms.Label()
        Me._Label10_2 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._Label8_2 = New System.Windows.Forms.Label()
        Me._Label6_2 = New System.Windows.Forms.Label()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label10_1 = New System.Windows.Forms.Label()
        Me._Label11_1 = New System.Windows.Forms.Label()
        Me._Label12_1 = New System.Windows.Forms.Label()
        Me._Label13_1 = New System.Windows.Forms.Label()
        Me._Label14_1 = New System.Windows.Forms.Label()
        Me._Label15_1 = New System.Windows.Forms.Label()
        Me._Label16_1 = New System.Windows.Forms.Label()
        Me._Label17_1 = New System.Windows.Forms.Label()
        Me._Label19_0 = New System.Windows.Forms.Label()
        Me._Label18_0 = New System.Windows.Forms.Label()
        Me._Label17_0 = New System.Windows.Forms.Label()
        Me._Label16_0 = New System.Windows.Forms.Label()
        Me._Label15_0 = New System.Windows.Forms.Label()
        Me._Label14_0 = New System.Windows.Forms.Label()
        Me._Label13_0 = New System.Windows.Forms.Label()
        Me._Label12_0 = New System.Windows.Forms.Label()
        Me._Label11_0 = New System.Windows.Forms.Label()
        Me._Label10_0 = New System.Windows.Forms.Label()
        Me._Label9_0 = New System.Windows.Forms.Label()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me._Label6_0 = New System.Windows.Forms.Label()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.CmdTurno2 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdTurno3 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdTurno4 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdTurno5 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdTurno6 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdTurno7 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Start = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Start1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text11 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text12 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text13 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text14 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text15 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text16 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text9 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmdMacchina7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CmdTurno1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.MainMenu1.SuspendLayout()
        CType(Me.CmdTurno2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdTurno3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdTurno4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdTurno5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdTurno6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdTurno7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Start, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Start1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar1.SuspendLayout()
        CType(Me.CmdTurno1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuAbout})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1370, 24)
        Me.MainMenu1.TabIndex = 281
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnufExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnufExit
        '
        Me.mnufExit.Name = "mnufExit"
        Me.mnufExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnufExit.Size = New System.Drawing.Size(142, 22)
        Me.mnufExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnueSearch, Me.mnuPlcConn})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnueSearch
        '
        Me.mnueSearch.Name = "mnueSearch"
        Me.mnueSearch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnueSearch.Size = New System.Drawing.Size(209, 22)
        Me.mnueSearch.Text = "&Search"
        '
        'mnuPlcConn
        '
        Me.mnuPlcConn.Name = "mnuPlcConn"
        Me.mnuPlcConn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuPlcConn.Size = New System.Drawing.Size(209, 22)
        Me.mnuPlcConn.Text = "P&LC Connection"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(52, 20)
        Me.mnuAbout.Text = "&About"
        '
        '_Start1_1
        '
        Me._Start1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Start1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Start1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Start1.SetIndex(Me._Start1_1, CType(1, Short))
        Me._Start1_1.Location = New System.Drawing.Point(1232, 688)
        Me._Start1_1.Name = "_Start1_1"
        Me._Start1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Start1_1.Size = New System.Drawing.Size(105, 20)
        Me._Start1_1.TabIndex = 278
        Me._Start1_1.Text = "ack errore"
        Me._Start1_1.UseVisualStyleBackColor = False
        Me._Start1_1.Visible = False
        '
        'stopMacchina
        '
        Me.stopMacchina.BackColor = System.Drawing.SystemColors.Control
        Me.stopMacchina.Cursor = System.Windows.Forms.Cursors.Default
        Me.stopMacchina.ForeColor = System.Drawing.SystemColors.ControlText
        Me.stopMacchina.Location = New System.Drawing.Point(1094, 659)
        Me.stopMacchina.Name = "stopMacchina"
        Me.stopMacchina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stopMacchina.Size = New System.Drawing.Size(130, 37)
        Me.stopMacchina.TabIndex = 277
        Me.stopMacchina.Text = "ARRESTA MACCHINA"
        Me.stopMacchina.UseVisualStyleBackColor = False
        '
        '_Start_0
        '
        Me._Start_0.BackColor = System.Drawing.SystemColors.Control
        Me._Start_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Start_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Start.SetIndex(Me._Start_0, CType(0, Short))
        Me._Start_0.Location = New System.Drawing.Point(1232, 659)
        Me._Start_0.Name = "_Start_0"
        Me._Start_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Start_0.Size = New System.Drawing.Size(105, 20)
        Me._Start_0.TabIndex = 276
        Me._Start_0.Text = "start ricezione"
        Me._Start_0.UseVisualStyleBackColor = False
        Me._Start_0.Visible = False
        '
        '_Text1_8
        '
        Me._Text1_8.AcceptsReturn = True
        Me._Text1_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
        Me._Text1_8.Location = New System.Drawing.Point(336, 520)
        Me._Text1_8.MaxLength = 0
        Me._Text1_8.Name = "_Text1_8"
        Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_8.Size = New System.Drawing.Size(697, 22)
        Me._Text1_8.TabIndex = 224
        Me._Text1_8.Text = "Text1"
        Me._Text1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text2_8
        '
        Me._Text2_8.AcceptsReturn = True
        Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
        Me._Text2_8.Location = New System.Drawing.Point(136, 523)
        Me._Text2_8.MaxLength = 0
        Me._Text2_8.Name = "_Text2_8"
        Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_8.Size = New System.Drawing.Size(97, 18)
        Me._Text2_8.TabIndex = 223
        Me._Text2_8.Text = "Text1"
        Me._Text2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text4_8
        '
        Me._Text4_8.AcceptsReturn = True
        Me._Text4_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text4_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_8, CType(8, Short))
        Me._Text4_8.Location = New System.Drawing.Point(48, 550)
        Me._Text4_8.MaxLength = 0
        Me._Text4_8.Name = "_Text4_8"
        Me._Text4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_8.Size = New System.Drawing.Size(100, 18)
        Me._Text4_8.TabIndex = 221
        Me._Text4_8.Text = "Text1"
        Me._Text4_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text5_8
        '
        Me._Text5_8.AcceptsReturn = True
        Me._Text5_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_8, CType(8, Short))
        Me._Text5_8.Location = New System.Drawing.Point(160, 550)
        Me._Text5_8.MaxLength = 0
        Me._Text5_8.Name = "_Text5_8"
        Me._Text5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_8.Size = New System.Drawing.Size(100, 18)
        Me._Text5_8.TabIndex = 220
        Me._Text5_8.Text = "Text1"
        Me._Text5_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text6_8
        '
        Me._Text6_8.AcceptsReturn = True
        Me._Text6_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_8, CType(8, Short))
        Me._Text6_8.Location = New System.Drawing.Point(274, 550)
        Me._Text6_8.MaxLength = 0
        Me._Text6_8.Name = "_Text6_8"
        Me._Text6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_8.Size = New System.Drawing.Size(100, 18)
        Me._Text6_8.TabIndex = 219
        Me._Text6_8.Text = "Text1"
        Me._Text6_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text7_8
        '
        Me._Text7_8.AcceptsReturn = True
        Me._Text7_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text7_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text7_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text7_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.SetIndex(Me._Text7_8, CType(8, Short))
        Me._Text7_8.Location = New System.Drawing.Point(384, 550)
        Me._Text7_8.MaxLength = 0
        Me._Text7_8.Name = "_Text7_8"
        Me._Text7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text7_8.Size = New System.Drawing.Size(100, 18)
        Me._Text7_8.TabIndex = 218
        Me._Text7_8.Text = "Text1"
        Me._Text7_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text8_8
        '
        Me._Text8_8.AcceptsReturn = True
        Me._Text8_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_8, CType(8, Short))
        Me._Text8_8.Location = New System.Drawing.Point(600, 550)
        Me._Text8_8.MaxLength = 0
        Me._Text8_8.Name = "_Text8_8"
        Me._Text8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_8.Size = New System.Drawing.Size(100, 18)
        Me._Text8_8.TabIndex = 217
        Me._Text8_8.Text = "Text1"
        Me._Text8_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text9_8
        '
        Me._Text9_8.AcceptsReturn = True
        Me._Text9_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text9_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text9_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text9_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.SetIndex(Me._Text9_8, CType(8, Short))
        Me._Text9_8.Location = New System.Drawing.Point(709, 550)
        Me._Text9_8.MaxLength = 0
        Me._Text9_8.Name = "_Text9_8"
        Me._Text9_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text9_8.Size = New System.Drawing.Size(100, 18)
        Me._Text9_8.TabIndex = 216
        Me._Text9_8.Text = "Text1"
        Me._Text9_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text10_8
        '
        Me._Text10_8.AcceptsReturn = True
        Me._Text10_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text10_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_8, CType(8, Short))
        Me._Text10_8.Location = New System.Drawing.Point(814, 550)
        Me._Text10_8.MaxLength = 0
        Me._Text10_8.Name = "_Text10_8"
        Me._Text10_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_8.Size = New System.Drawing.Size(100, 18)
        Me._Text10_8.TabIndex = 215
        Me._Text10_8.Text = "Text1"
        Me._Text10_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text11_8
        '
        Me._Text11_8.AcceptsReturn = True
        Me._Text11_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text11_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_8, CType(8, Short))
        Me._Text11_8.Location = New System.Drawing.Point(930, 550)
        Me._Text11_8.MaxLength = 0
        Me._Text11_8.Name = "_Text11_8"
        Me._Text11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_8.Size = New System.Drawing.Size(100, 18)
        Me._Text11_8.TabIndex = 214
        Me._Text11_8.Text = "Text1"
        Me._Text11_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text12_8
        '
        Me._Text12_8.AcceptsReturn = True
        Me._Text12_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text12_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text12_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text12_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.SetIndex(Me._Text12_8, CType(8, Short))
        Me._Text12_8.Location = New System.Drawing.Point(1033, 550)
        Me._Text12_8.MaxLength = 0
        Me._Text12_8.Name = "_Text12_8"
        Me._Text12_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text12_8.Size = New System.Drawing.Size(100, 18)
        Me._Text12_8.TabIndex = 213
        Me._Text12_8.Text = "Text1"
        Me._Text12_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text13_8
        '
        Me._Text13_8.AcceptsReturn = True
        Me._Text13_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text13_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text13_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text13_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.SetIndex(Me._Text13_8, CType(8, Short))
        Me._Text13_8.Location = New System.Drawing.Point(1140, 550)
        Me._Text13_8.MaxLength = 0
        Me._Text13_8.Name = "_Text13_8"
        Me._Text13_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text13_8.Size = New System.Drawing.Size(100, 18)
        Me._Text13_8.TabIndex = 212
        Me._Text13_8.Text = "Text1"
        Me._Text13_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_8
        '
        Me._Text14_8.AcceptsReturn = True
        Me._Text14_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text14_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.SetIndex(Me._Text14_8, CType(8, Short))
        Me._Text14_8.Location = New System.Drawing.Point(1245, 550)
        Me._Text14_8.MaxLength = 0
        Me._Text14_8.Name = "_Text14_8"
        Me._Text14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_8.Size = New System.Drawing.Size(100, 18)
        Me._Text14_8.TabIndex = 211
        Me._Text14_8.Text = "Text1"
        Me._Text14_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text16_2
        '
        Me._Text16_2.AcceptsReturn = True
        Me._Text16_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text16_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text16_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.SetIndex(Me._Text16_2, CType(2, Short))
        Me._Text16_2.Location = New System.Drawing.Point(1245, 630)
        Me._Text16_2.MaxLength = 0
        Me._Text16_2.Name = "_Text16_2"
        Me._Text16_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text16_2.Size = New System.Drawing.Size(100, 22)
        Me._Text16_2.TabIndex = 210
        Me._Text16_2.Text = "Text1"
        Me._Text16_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text15_2
        '
        Me._Text15_2.AcceptsReturn = True
        Me._Text15_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text15_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text15_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.SetIndex(Me._Text15_2, CType(2, Short))
        Me._Text15_2.Location = New System.Drawing.Point(1005, 630)
        Me._Text15_2.MaxLength = 0
        Me._Text15_2.Name = "_Text15_2"
        Me._Text15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text15_2.Size = New System.Drawing.Size(100, 22)
        Me._Text15_2.TabIndex = 209
        Me._Text15_2.Text = "Text1"
        Me._Text15_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_7
        '
        Me._Text14_7.AcceptsReturn = True
        Me._Text14_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text14_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.SetIndex(Me._Text14_7, CType(7, Short))
        Me._Text14_7.Location = New System.Drawing.Point(1245, 494)
        Me._Text14_7.MaxLength = 0
        Me._Text14_7.Name = "_Text14_7"
        Me._Text14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_7.Size = New System.Drawing.Size(100, 18)
        Me._Text14_7.TabIndex = 208
        Me._Text14_7.Text = "Text1"
        Me._Text14_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text13_7
        '
        Me._Text13_7.AcceptsReturn = True
        Me._Text13_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text13_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text13_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text13_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.SetIndex(Me._Text13_7, CType(7, Short))
        Me._Text13_7.Location = New System.Drawing.Point(1140, 494)
        Me._Text13_7.MaxLength = 0
        Me._Text13_7.Name = "_Text13_7"
        Me._Text13_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text13_7.Size = New System.Drawing.Size(100, 18)
        Me._Text13_7.TabIndex = 207
        Me._Text13_7.Text = "Text1"
        Me._Text13_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text12_7
        '
        Me._Text12_7.AcceptsReturn = True
        Me._Text12_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text12_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text12_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text12_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.SetIndex(Me._Text12_7, CType(7, Short))
        Me._Text12_7.Location = New System.Drawing.Point(1033, 494)
        Me._Text12_7.MaxLength = 0
        Me._Text12_7.Name = "_Text12_7"
        Me._Text12_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text12_7.Size = New System.Drawing.Size(100, 18)
        Me._Text12_7.TabIndex = 206
        Me._Text12_7.Text = "Text1"
        Me._Text12_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text11_7
        '
        Me._Text11_7.AcceptsReturn = True
        Me._Text11_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text11_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_7, CType(7, Short))
        Me._Text11_7.Location = New System.Drawing.Point(927, 494)
        Me._Text11_7.MaxLength = 0
        Me._Text11_7.Name = "_Text11_7"
        Me._Text11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_7.Size = New System.Drawing.Size(100, 18)
        Me._Text11_7.TabIndex = 205
        Me._Text11_7.Text = "Text1"
        Me._Text11_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text10_7
        '
        Me._Text10_7.AcceptsReturn = True
        Me._Text10_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text10_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_7, CType(7, Short))
        Me._Text10_7.Location = New System.Drawing.Point(819, 494)
        Me._Text10_7.MaxLength = 0
        Me._Text10_7.Name = "_Text10_7"
        Me._Text10_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_7.Size = New System.Drawing.Size(100, 18)
        Me._Text10_7.TabIndex = 204
        Me._Text10_7.Text = "Text1"
        Me._Text10_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text9_7
        '
        Me._Text9_7.AcceptsReturn = True
        Me._Text9_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text9_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text9_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text9_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.SetIndex(Me._Text9_7, CType(7, Short))
        Me._Text9_7.Location = New System.Drawing.Point(709, 494)
        Me._Text9_7.MaxLength = 0
        Me._Text9_7.Name = "_Text9_7"
        Me._Text9_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text9_7.Size = New System.Drawing.Size(100, 18)
        Me._Text9_7.TabIndex = 203
        Me._Text9_7.Text = "Text1"
        Me._Text9_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text8_7
        '
        Me._Text8_7.AcceptsReturn = True
        Me._Text8_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_7, CType(7, Short))
        Me._Text8_7.Location = New System.Drawing.Point(600, 494)
        Me._Text8_7.MaxLength = 0
        Me._Text8_7.Name = "_Text8_7"
        Me._Text8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_7.Size = New System.Drawing.Size(100, 18)
        Me._Text8_7.TabIndex = 202
        Me._Text8_7.Text = "Text1"
        Me._Text8_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text7_7
        '
        Me._Text7_7.AcceptsReturn = True
        Me._Text7_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text7_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text7_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text7_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.SetIndex(Me._Text7_7, CType(7, Short))
        Me._Text7_7.Location = New System.Drawing.Point(384, 494)
        Me._Text7_7.MaxLength = 0
        Me._Text7_7.Name = "_Text7_7"
        Me._Text7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text7_7.Size = New System.Drawing.Size(100, 18)
        Me._Text7_7.TabIndex = 201
        Me._Text7_7.Text = "Text1"
        Me._Text7_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text6_7
        '
        Me._Text6_7.AcceptsReturn = True
        Me._Text6_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_7, CType(7, Short))
        Me._Text6_7.Location = New System.Drawing.Point(274, 494)
        Me._Text6_7.MaxLength = 0
        Me._Text6_7.Name = "_Text6_7"
        Me._Text6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_7.Size = New System.Drawing.Size(100, 18)
        Me._Text6_7.TabIndex = 200
        Me._Text6_7.Text = "Text1"
        Me._Text6_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text5_7
        '
        Me._Text5_7.AcceptsReturn = True
        Me._Text5_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_7, CType(7, Short))
        Me._Text5_7.Location = New System.Drawing.Point(160, 494)
        Me._Text5_7.MaxLength = 0
        Me._Text5_7.Name = "_Text5_7"
        Me._Text5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_7.Size = New System.Drawing.Size(100, 18)
        Me._Text5_7.TabIndex = 199
        Me._Text5_7.Text = "Text1"
        Me._Text5_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text4_7
        '
        Me._Text4_7.AcceptsReturn = True
        Me._Text4_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text4_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_7, CType(7, Short))
        Me._Text4_7.Location = New System.Drawing.Point(48, 494)
        Me._Text4_7.MaxLength = 0
        Me._Text4_7.Name = "_Text4_7"
        Me._Text4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_7.Size = New System.Drawing.Size(100, 18)
        Me._Text4_7.TabIndex = 198
        Me._Text4_7.Text = "Text1"
        Me._Text4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text2_7
        '
        Me._Text2_7.AcceptsReturn = True
        Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
        Me._Text2_7.Location = New System.Drawing.Point(136, 467)
        Me._Text2_7.MaxLength = 0
        Me._Text2_7.Name = "_Text2_7"
        Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_7.Size = New System.Drawing.Size(97, 18)
        Me._Text2_7.TabIndex = 197
        Me._Text2_7.Text = "Text1"
        Me._Text2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text1_7
        '
        Me._Text1_7.AcceptsReturn = True
        Me._Text1_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_7, CType(7, Short))
        Me._Text1_7.Location = New System.Drawing.Point(336, 464)
        Me._Text1_7.MaxLength = 0
        Me._Text1_7.Name = "_Text1_7"
        Me._Text1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_7.Size = New System.Drawing.Size(697, 22)
        Me._Text1_7.TabIndex = 196
        Me._Text1_7.Text = "Text1"
        Me._Text1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Text14_6
        '
        Me._Text14_6.AcceptsReturn = True
        Me._Text14_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text14_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.SetIndex(Me._Text14_6, CType(6, Short))
        Me._Text14_6.Location = New System.Drawing.Point(1245, 606)
        Me._Text14_6.MaxLength = 0
        Me._Text14_6.Name = "_Text14_6"
        Me._Text14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_6.Size = New System.Drawing.Size(100, 18)
        Me._Text14_6.TabIndex = 194
        Me._Text14_6.Text = "Text1"
        Me._Text14_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text13_6
        '
        Me._Text13_6.AcceptsReturn = True
        Me._Text13_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text13_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text13_6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text13_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.SetIndex(Me._Text13_6, CType(6, Short))
        Me._Text13_6.Location = New System.Drawing.Point(1140, 606)
        Me._Text13_6.MaxLength = 0
        Me._Text13_6.Name = "_Text13_6"
        Me._Text13_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
	End Sub
#End Region
End Class
