Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class fMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Stays Nothing until something assigns it, so any code that uses or disposes this container
	''' has to allow for Nothing.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' This is Public while the rest are Friend, but since fMain itself is Friend it is still
	''' reachable only inside this assembly. It is not declared WithEvents, so no Handles clause can
	''' name it.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents _Label18_2 As System.Windows.Forms.Label
	Friend WithEvents _Label17_7 As System.Windows.Forms.Label
	Friend WithEvents _Label16_7 As System.Windows.Forms.Label
	Friend WithEvents _Label15_7 As System.Windows.Forms.Label
	Friend WithEvents _Label14_7 As System.Windows.Forms.Label
	Friend WithEvents _Label13_7 As System.Windows.Forms.Label
	Friend WithEvents _Label12_7 As System.Windows.Forms.Label
	Friend WithEvents _Label11_7 As System.Windows.Forms.Label
	Friend WithEvents _Label10_7 As System.Windows.Forms.Label
	Friend WithEvents _Label9_7 As System.Windows.Forms.Label
	Friend WithEvents _Label8_7 As System.Windows.Forms.Label
	Friend WithEvents _Label6_7 As System.Windows.Forms.Label
	Friend WithEvents _Label5_7 As System.Windows.Forms.Label
	Friend WithEvents _Label4_7 As System.Windows.Forms.Label
	Friend WithEvents _Label3_7 As System.Windows.Forms.Label
	Friend WithEvents _Label17_6 As System.Windows.Forms.Label
	Friend WithEvents _Label16_6 As System.Windows.Forms.Label
	Friend WithEvents _Label15_6 As System.Windows.Forms.Label
	Friend WithEvents _Label14_6 As System.Windows.Forms.Label
	Friend WithEvents _Label13_6 As System.Windows.Forms.Label
	Friend WithEvents _Label12_6 As System.Windows.Forms.Label
	Friend WithEvents _Label11_6 As System.Windows.Forms.Label
	Friend WithEvents _Label10_6 As System.Windows.Forms.Label
	Friend WithEvents _Label9_6 As System.Windows.Forms.Label
	Friend WithEvents _Label8_6 As System.Windows.Forms.Label
	Friend WithEvents _Label6_6 As System.Windows.Forms.Label
	Friend WithEvents _Label5_6 As System.Windows.Forms.Label
	Friend WithEvents _Label4_6 As System.Windows.Forms.Label
	Friend WithEvents _Label3_6 As System.Windows.Forms.Label
	Friend WithEvents _Label3_5 As System.Windows.Forms.Label
	Friend WithEvents _Label4_5 As System.Windows.Forms.Label
	Friend WithEvents _Label5_5 As System.Windows.Forms.Label
	Friend WithEvents _Label6_5 As System.Windows.Forms.Label
	Friend WithEvents _Label8_5 As System.Windows.Forms.Label
	Friend WithEvents _Label9_5 As System.Windows.Forms.Label
	Friend WithEvents _Label10_5 As System.Windows.Forms.Label
	Friend WithEvents _Label11_5 As System.Windows.Forms.Label
	Friend WithEvents _Label12_5 As System.Windows.Forms.Label
	Friend WithEvents _Label13_5 As System.Windows.Forms.Label
	Friend WithEvents _Label14_5 As System.Windows.Forms.Label
	Friend WithEvents _Label15_5 As System.Windows.Forms.Label
	Friend WithEvents _Label16_5 As System.Windows.Forms.Label
	Friend WithEvents _Label17_5 As System.Windows.Forms.Label
	Friend WithEvents _Label19_1 As System.Windows.Forms.Label
	Friend WithEvents _Label18_1 As System.Windows.Forms.Label
	Friend WithEvents _Label17_4 As System.Windows.Forms.Label
	Friend WithEvents _Label16_4 As System.Windows.Forms.Label
	Friend WithEvents _Label15_4 As System.Windows.Forms.Label
	Friend WithEvents _Label14_4 As System.Windows.Forms.Label
	Friend WithEvents _Label13_4 As System.Windows.Forms.Label
	Friend WithEvents _Label12_4 As System.Windows.Forms.Label
	Friend WithEvents _Label11_4 As System.Windows.Forms.Label
	Friend WithEvents _Label10_4 As System.Windows.Forms.Label
	Friend WithEvents _Label9_4 As System.Windows.Forms.Label
	Friend WithEvents _Label8_4 As System.Windows.Forms.Label
	Friend WithEvents _Label6_4 As System.Windows.Forms.Label
	Friend WithEvents _Label5_4 As System.Windows.Forms.Label
	Friend WithEvents _Label4_4 As System.Windows.Forms.Label
	Friend WithEvents _Label3_4 As System.Windows.Forms.Label
	Friend WithEvents _Label17_3 As System.Windows.Forms.Label
	Friend WithEvents _Label16_3 As System.Windows.Forms.Label
	Friend WithEvents _Label15_3 As System.Windows.Forms.Label
	Friend WithEvents _Label14_3 As System.Windows.Forms.Label
	Friend WithEvents _Label13_3 As System.Windows.Forms.Label
	Friend WithEvents _Label12_3 As System.Windows.Forms.Label
	Friend WithEvents _Label11_3 As System.Windows.Forms.Label
	Friend WithEvents _Label10_3 As System.Windows.Forms.Label
	Friend WithEvents _Label9_3 As System.Windows.Forms.Label
	Friend WithEvents _Label8_3 As System.Windows.Forms.Label
	Friend WithEvents _Label6_3 As System.Windows.Forms.Label
	Friend WithEvents _Label5_3 As System.Windows.Forms.Label
	Friend WithEvents _Label4_3 As System.Windows.Forms.Label
	Friend WithEvents _Label3_3 As System.Windows.Forms.Label
	Friend WithEvents _Label17_2 As System.Windows.Forms.Label
	Friend WithEvents _Label16_2 As System.Windows.Forms.Label
	Friend WithEvents _Label15_2 As System.Windows.Forms.Label
	Friend WithEvents _Label14_2 As System.Windows.Forms.Label
	Friend WithEvents _Label13_2 As System.Windows.Forms.Label
	Friend WithEvents _Label12_2 As System.Windows.Forms.Label
	Friend WithEvents _Label11_2 As System.Windows.Forms.Label
	Friend WithEvents _Label10_2 As System.Windows.Forms.Label
	Friend WithEvents _Label9_2 As System.Windows.Forms.Label
	Friend WithEvents _Label8_2 As System.Windows.Forms.Label
	Friend WithEvents _Label6_2 As System.Windows.Forms.Label
	Friend WithEvents _Label5_2 As System.Windows.Forms.Label
	Friend WithEvents _Label4_2 As System.Windows.Forms.Label
	Friend WithEvents _Label3_2 As System.Windows.Forms.Label
	Friend WithEvents _Label3_1 As System.Windows.Forms.Label
	Friend WithEvents _Label4_1 As System.Windows.Forms.Label
	Friend WithEvents _Label5_1 As System.Windows.Forms.Label
	Friend WithEvents _Label6_1 As System.Windows.Forms.Label
	Friend WithEvents _Label8_1 As System.Windows.Forms.Label
	Friend WithEvents _Label9_1 As System.Windows.Forms.Label
	Friend WithEvents _Label10_1 As System.Windows.Forms.Label
	Friend WithEvents _Label11_1 As System.Windows.Forms.Label
	Friend WithEvents _Label12_1 As System.Windows.Forms.Label
	Friend WithEvents _Label13_1 As System.Windows.Forms.Label
	Friend WithEvents _Label14_1 As System.Windows.Forms.Label
	Friend WithEvents _Label15_1 As System.Windows.Forms.Label
	Friend WithEvents _Label16_1 As System.Windows.Forms.Label
	Friend WithEvents _Label17_1 As System.Windows.Forms.Label
	Friend WithEvents _Label19_0 As System.Windows.Forms.Label
	Friend WithEvents _Label18_0 As System.Windows.Forms.Label
	Friend WithEvents _Label17_0 As System.Windows.Forms.Label
	Friend WithEvents _Label16_0 As System.Windows.Forms.Label
	Friend WithEvents _Label15_0 As System.Windows.Forms.Label
	Friend WithEvents _Label14_0 As System.Windows.Forms.Label
	Friend WithEvents _Label13_0 As System.Windows.Forms.Label
	Friend WithEvents _Label12_0 As System.Windows.Forms.Label
	Friend WithEvents _Label11_0 As System.Windows.Forms.Label
	Friend WithEvents _Label10_0 As System.Windows.Forms.Label
	Friend WithEvents _Label9_0 As System.Windows.Forms.Label
	Friend WithEvents _Label8_0 As System.Windows.Forms.Label
	Friend WithEvents _Label6_0 As System.Windows.Forms.Label
	Friend WithEvents _Label5_0 As System.Windows.Forms.Label
	Friend WithEvents _Label4_0 As System.Windows.Forms.Label
	Friend WithEvents _Label3_0 As System.Windows.Forms.Label
	Friend WithEvents _Label2_0 As System.Windows.Forms.Label
	''' <summary>
	''' A VB6 compatibility ButtonArray raises one event for all of its member buttons. The handler
	''' has to ask the array for the member's index, through GetIndex on the sender, to tell which
	''' button fired, instead of relying on a separate handler per button.
	''' </summary>
	Friend WithEvents CmdTurno2 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents CmdTurno3 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents CmdTurno4 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents CmdTurno5 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents CmdTurno6 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents CmdTurno7 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	''' <summary>
	''' As with the button arrays, a LabelArray is reached by member index. Code that writes a value
	''' into a label picks it through the index, so the array's indexes and the code's index
	''' arithmetic have to agree.
	''' </summary>
	Friend WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label16 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label17 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label18 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label19 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Start As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Start1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	''' <summary>
	''' TextBoxArray members are reached as Text1(index) rather than by field name. Both this array
	''' and the individual text box fields can refer to the same control, so a change made through
	''' either is visible through the other.
	''' </summary>
	Friend WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text10 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text11 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text12 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text13 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text14 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text15 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text16 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Text9 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Friend WithEvents Shape1 As System.Drawing.RectangleConverter
	Friend WithEvents Shape2 As System.Drawing.RectangleConverter
	Friend WithEvents Shape3 As System.Drawing.RectangleConverter
	Friend WithEvents Shape4 As System.Drawing.RectangleConverter
	Friend WithEvents Shape5 As System.Drawing.RectangleConverter
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
	Friend WithEvents cmdMacchina7 As System.Windows.Forms.Button
	Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
	''' <summary>
	''' These stand-alone buttons and the TextBox and Label fields after them are plain controls,
	''' outside any compatibility array. Each one is addressed only through its own field.
	''' </summary>
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents Button8 As System.Windows.Forms.Button
	Friend WithEvents Button9 As System.Windows.Forms.Button
	Friend WithEvents Button10 As System.Windows.Forms.Button
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
	Friend WithEvents Label41 As System.Windows.Forms.Label
	''' <summary>
	''' Field declaration order has no effect on layout, tab order or z-order; those come from how
	''' the controls are set up and added. Declaring CmdTurno1 apart from CmdTurno2 to CmdTurno7
	''' changes nothing at run time.
	''' </summary>
	Friend WithEvents CmdTurno1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents Label47 As System.Windows.Forms.Label
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents Label50 As System.Windows.Forms.Label
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents Label53 As System.Windows.Forms.Label
	Friend WithEvents Label54 As System.Windows.Forms.Label
	Friend WithEvents Label55 As System.Windows.Forms.Label
	Friend WithEvents Label56 As System.Windows.Forms.Label
#End Region
	
	''' <summary>
	''' A class-level Const with no modifier is Private and implicitly Shared. Only fMain code can
	''' read it, and it is the same for every fMain instance. Its value is substituted at compile
	''' time, so changing it takes a rebuild. Used in an expression with Integer operands, the Short
	''' widens without a cast.
	''' </summary>
	Const NUM_PARTS As Short = 3
	
	''' <summary>
	''' A class-level Dim is Private and per instance. The flag starts False because Boolean fields
	''' default to False, so any read before the first assignment sees False. A second fMain
	''' instance would carry its own separate flag.
	''' </summary>
	Dim PLCOpen As Boolean
	'ADR PLC
	Dim PLC_Node As modLibNoDave.PLC_AdrType
	
End Class
