<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text3_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text4_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text6_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text8_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text9_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text10_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text11_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text12_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text13_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text14_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text3_2 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text4_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text6_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text8_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text9_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text10_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text11_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text12_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text13_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text14_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text16_0 As System.Windows.Forms.TextBox
    Public WithEvents _Text14_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text13_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text12_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text11_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text10_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text9_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text8_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text7_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text6_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text4_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text3_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label6_2 As System.Windows.Forms.Label
    Public WithEvents _Label8_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _Label10_2 As System.Windows.Forms.Label
    Public WithEvents _Label11_2 As System.Windows.Forms.Label
    Public WithEvents _Label12_2 As System.Windows.Forms.Label
    Public WithEvents _Label13_2 As System.Windows.Forms.Label
    Public WithEvents _Label14_2 As System.Windows.Forms.Label
    Public WithEvents _Label15_2 As System.Windows.Forms.Label
    Public WithEvents _Label16_2 As System.Windows.Forms.Label
    Public WithEvents _Label17_2 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents _Label6_0 As System.Windows.Forms.Label
    Public WithEvents _Label8_0 As System.Windows.Forms.Label
    Public WithEvents _Label9_0 As System.Windows.Forms.Label
    Public WithEvents _Label10_0 As System.Windows.Forms.Label
    Public WithEvents _Label11_0 As System.Windows.Forms.Label
    Public WithEvents _Label12_0 As System.Windows.Forms.Label
    Public WithEvents _Label13_0 As System.Windows.Forms.Label
    Public WithEvents _Label14_0 As System.Windows.Forms.Label
    Public WithEvents _Label15_0 As System.Windows.Forms.Label
    Public WithEvents _Label16_0 As System.Windows.Forms.Label
    Public WithEvents _Label17_0 As System.Windows.Forms.Label
    Public WithEvents _Label18_0 As System.Windows.Forms.Label
    Public WithEvents _Label19_0 As System.Windows.Forms.Label
    Public WithEvents _Label17_1 As System.Windows.Forms.Label
    Public WithEvents _Label16_1 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents _Label14_1 As System.Windows.Forms.Label
    Public WithEvents _Label13_1 As System.Windows.Forms.Label
    Public WithEvents _Label12_1 As System.Windows.Forms.Label
    Public WithEvents _Label11_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label16 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label17 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label18 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label19 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text10 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text11 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text12 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text13 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text14 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text15 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text16 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text9 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Shape2 As System.Drawing.RectangleConverter
    Public WithEvents Shape3 As System.Drawing.RectangleConverter
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Text1_2 = New System.Windows.Forms.TextBox
        Me._Text2_2 = New System.Windows.Forms.TextBox
        Me._Text3_3 = New System.Windows.Forms.TextBox
        Me._Text4_2 = New System.Windows.Forms.TextBox
        Me._Text5_2 = New System.Windows.Forms.TextBox
        Me._Text6_2 = New System.Windows.Forms.TextBox
        Me._Text7_2 = New System.Windows.Forms.TextBox
        Me._Text8_2 = New System.Windows.Forms.TextBox
        Me._Text9_2 = New System.Windows.Forms.TextBox
        Me._Text10_2 = New System.Windows.Forms.TextBox
        Me._Text11_2 = New System.Windows.Forms.TextBox
        Me._Text12_2 = New System.Windows.Forms.TextBox
        Me._Text13_2 = New System.Windows.Forms.TextBox
        Me._Text14_2 = New System.Windows.Forms.TextBox
        Me._Text3_2 = New System.Windows.Forms.TextBox
        Me._Text1_0 = New System.Windows.Forms.TextBox
        Me._Text2_0 = New System.Windows.Forms.TextBox
        Me._Text4_0 = New System.Windows.Forms.TextBox
        Me._Text5_0 = New System.Windows.Forms.TextBox
        Me._Text6_0 = New System.Windows.Forms.TextBox
        Me._Text7_0 = New System.Windows.Forms.TextBox
        Me._Text8_0 = New System.Windows.Forms.TextBox
        Me._Text9_0 = New System.Windows.Forms.TextBox
        Me._Text10_0 = New System.Windows.Forms.TextBox
        Me._Text11_0 = New System.Windows.Forms.TextBox
        Me._Text12_0 = New System.Windows.Forms.TextBox
        Me._Text13_0 = New System.Windows.Forms.TextBox
        Me._Text14_0 = New System.Windows.Forms.TextBox
        Me._Text16_0 = New System.Windows.Forms.TextBox
        Me._Text14_1 = New System.Windows.Forms.TextBox
        Me._Text13_1 = New System.Windows.Forms.TextBox
        Me._Text12_1 = New System.Windows.Forms.TextBox
        Me._Text11_1 = New System.Windows.Forms.TextBox
        Me._Text10_1 = New System.Windows.Forms.TextBox
        Me._Text9_1 = New System.Windows.Forms.TextBox
        Me._Text8_1 = New System.Windows.Forms.TextBox
        Me._Text7_1 = New System.Windows.Forms.TextBox
        Me._Text6_1 = New System.Windows.Forms.TextBox
        Me._Text5_1 = New System.Windows.Forms.TextBox
        Me._Text4_1 = New System.Windows.Forms.TextBox
        Me._Text3_1 = New System.Windows.Forms.TextBox
        Me._Text2_1 = New System.Windows.Forms.TextBox
        Me._Text1_1 = New System.Windows.Forms.TextBox
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label5_2 = New System.Windows.Forms.Label
        Me._Label6_2 = New System.Windows.Forms.Label
        Me._Label8_2 = New System.Windows.Forms.Label
        Me._Label9_2 = New System.Windows.Forms.Label
        Me._Label10_2 = New System.Windows.Forms.Label
        Me._Label11_2 = New System.Windows.Forms.Label
        Me._Label12_2 = New System.Windows.Forms.Label
        Me._Label13_2 = New System.Windows.Forms.Label
        Me._Label14_2 = New System.Windows.Forms.Label
        Me._Label15_2 = New System.Windows.Forms.Label
        Me._Label16_2 = New System.Windows.Forms.Label
        Me._Label17_2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me._Label6_0 = New System.Windows.Forms.Label
        Me._Label8_0 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me._Label11_0 = New System.Windows.Forms.Label
        Me._Label12_0 = New System.Windows.Forms.Label
        Me._Label13_0 = New System.Windows.Forms.Label
        Me._Label14_0 = New System.Windows.Forms.Label
        Me._Label15_0 = New System.Windows.Forms.Label
        Me._Label16_0 = New System.Windows.Forms.Label
        Me._Label17_0 = New System.Windows.Forms.Label
        Me._Label18_0 = New System.Windows.Forms.Label
        Me._Label19_0 = New System.Windows.Forms.Label
        Me._Label17_1 = New System.Windows.Forms.Label
        Me._Label16_1 = New System.Windows.Forms.Label
        Me._Label15_1 = New System.Windows.Forms.Label
        Me._Label14_1 = New System.Windows.Forms.Label
        Me._Label13_1 = New System.Windows.Forms.Label
        Me._Label12_1 = New System.Windows.Forms.Label
        Me._Label11_1 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._Label8_1 = New System.Windows.Forms.Label
        Me._Label6_1 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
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
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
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
        Me.Panel1 = New System.Windows.Forms.Panel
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
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Location = New System.Drawing.Point(336, 120)
        Me._Text1_2.MaxLength = 0
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_2.Size = New System.Drawing.Size(697, 20)
        Me._Text1_2.TabIndex = 74
        Me._Text1_2.Text = "Text1"
        '
        '_Text2_2
        '
        Me._Text2_2.AcceptsReturn = True
        Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
        Me._Text2_2.Location = New System.Drawing.Point(136, 123)
        Me._Text2_2.MaxLength = 0
        Me._Text2_2.Name = "_Text2_2"
        Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_2.Size = New System.Drawing.Size(97, 18)
        Me._Text2_2.TabIndex = 73
        Me._Text2_2.Text = "Text1"
        '
        '_Text3_3
        '
        Me._Text3_3.AcceptsReturn = True
        Me._Text3_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.SetIndex(Me._Text3_3, CType(3, Short))
        Me._Text3_3.Location = New System.Drawing.Point(48, 825)
        Me._Text3_3.MaxLength = 0
        Me._Text3_3.Name = "_Text3_3"
        Me._Text3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_3.Size = New System.Drawing.Size(97, 20)
        Me._Text3_3.TabIndex = 72
        Me._Text3_3.Text = "Text1"
        '
        '_Text4_2
        '
        Me._Text4_2.AcceptsReturn = True
        Me._Text4_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_2, CType(2, Short))
        Me._Text4_2.Location = New System.Drawing.Point(48, 150)
        Me._Text4_2.MaxLength = 0
        Me._Text4_2.Name = "_Text4_2"
        Me._Text4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_2.Size = New System.Drawing.Size(100, 18)
        Me._Text4_2.TabIndex = 71
        Me._Text4_2.Text = "Text1"
        '
        '_Text5_2
        '
        Me._Text5_2.AcceptsReturn = True
        Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_2, CType(2, Short))
        Me._Text5_2.Location = New System.Drawing.Point(160, 150)
        Me._Text5_2.MaxLength = 0
        Me._Text5_2.Name = "_Text5_2"
        Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_2.Size = New System.Drawing.Size(100, 18)
        Me._Text5_2.TabIndex = 70
        Me._Text5_2.Text = "Text1"
        '
        '_Text6_2
        '
        Me._Text6_2.AcceptsReturn = True
        Me._Text6_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_2, CType(2, Short))
        Me._Text6_2.Location = New System.Drawing.Point(274, 150)
        Me._Text6_2.MaxLength = 0
        Me._Text6_2.Name = "_Text6_2"
        Me._Text6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_2.Size = New System.Drawing.Size(100, 18)
        Me._Text6_2.TabIndex = 69
        Me._Text6_2.Text = "Text1"
        '
        '_Text7_2
        '
        Me._Text7_2.AcceptsReturn = True
        Me._Text7_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text7_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text7_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text7_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.SetIndex(Me._Text7_2, CType(2, Short))
        Me._Text7_2.Location = New System.Drawing.Point(400, 150)
        Me._Text7_2.MaxLength = 0
        Me._Text7_2.Name = "_Text7_2"
        Me._Text7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text7_2.Size = New System.Drawing.Size(100, 18)
        Me._Text7_2.TabIndex = 68
        Me._Text7_2.Text = "Text1"
        '
        '_Text8_2
        '
        Me._Text8_2.AcceptsReturn = True
        Me._Text8_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_2, CType(2, Short))
        Me._Text8_2.Location = New System.Drawing.Point(514, 150)
        Me._Text8_2.MaxLength = 0
        Me._Text8_2.Name = "_Text8_2"
        Me._Text8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_2.Size = New System.Drawing.Size(100, 18)
        Me._Text8_2.TabIndex = 67
        Me._Text8_2.Text = "Text1"
        '
        '_Text9_2
        '
        Me._Text9_2.AcceptsReturn = True
        Me._Text9_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text9_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text9_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text9_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.SetIndex(Me._Text9_2, CType(2, Short))
        Me._Text9_2.Location = New System.Drawing.Point(627, 150)
        Me._Text9_2.MaxLength = 0
        Me._Text9_2.Name = "_Text9_2"
        Me._Text9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text9_2.Size = New System.Drawing.Size(100, 18)
        Me._Text9_2.TabIndex = 66
        Me._Text9_2.Text = "Text1"
        '
        '_Text10_2
        '
        Me._Text10_2.AcceptsReturn = True
        Me._Text10_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text10_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_2, CType(2, Short))
        Me._Text10_2.Location = New System.Drawing.Point(740, 150)
        Me._Text10_2.MaxLength = 0
        Me._Text10_2.Name = "_Text10_2"
        Me._Text10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_2.Size = New System.Drawing.Size(100, 18)
        Me._Text10_2.TabIndex = 65
        Me._Text10_2.Text = "Text1"
        '
        '_Text11_2
        '
        Me._Text11_2.AcceptsReturn = True
        Me._Text11_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text11_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_2, CType(2, Short))
        Me._Text11_2.Location = New System.Drawing.Point(867, 150)
        Me._Text11_2.MaxLength = 0
        Me._Text11_2.Name = "_Text11_2"
        Me._Text11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_2.Size = New System.Drawing.Size(100, 18)
        Me._Text11_2.TabIndex = 64
        Me._Text11_2.Text = "Text1"
        '
        '_Text12_2
        '
        Me._Text12_2.AcceptsReturn = True
        Me._Text12_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text12_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text12_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text12_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.SetIndex(Me._Text12_2, CType(2, Short))
        Me._Text12_2.Location = New System.Drawing.Point(980, 150)
        Me._Text12_2.MaxLength = 0
        Me._Text12_2.Name = "_Text12_2"
        Me._Text12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text12_2.Size = New System.Drawing.Size(100, 18)
        Me._Text12_2.TabIndex = 63
        Me._Text12_2.Text = "Text1"
        '
        '_Text13_2
        '
        Me._Text13_2.AcceptsReturn = True
        Me._Text13_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text13_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text13_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text13_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.SetIndex(Me._Text13_2, CType(2, Short))
        Me._Text13_2.Location = New System.Drawing.Point(1094, 150)
        Me._Text13_2.MaxLength = 0
        Me._Text13_2.Name = "_Text13_2"
        Me._Text13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text13_2.Size = New System.Drawing.Size(100, 18)
        Me._Text13_2.TabIndex = 62
        Me._Text13_2.Text = "Text1"
        '
        '_Text14_2
        '
        Me._Text14_2.AcceptsReturn = True
        Me._Text14_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text14_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.SetIndex(Me._Text14_2, CType(2, Short))
        Me._Text14_2.Location = New System.Drawing.Point(1207, 150)
        Me._Text14_2.MaxLength = 0
        Me._Text14_2.Name = "_Text14_2"
        Me._Text14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_2.Size = New System.Drawing.Size(100, 18)
        Me._Text14_2.TabIndex = 61
        Me._Text14_2.Text = "Text1"
        '
        '_Text3_2
        '
        Me._Text3_2.AcceptsReturn = True
        Me._Text3_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.SetIndex(Me._Text3_2, CType(2, Short))
        Me._Text3_2.Location = New System.Drawing.Point(48, 881)
        Me._Text3_2.MaxLength = 0
        Me._Text3_2.Name = "_Text3_2"
        Me._Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_2.Size = New System.Drawing.Size(97, 20)
        Me._Text3_2.TabIndex = 60
        Me._Text3_2.Text = "Text1"
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Location = New System.Drawing.Point(336, 8)
        Me._Text1_0.MaxLength = 0
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_0.Size = New System.Drawing.Size(697, 20)
        Me._Text1_0.TabIndex = 28
        Me._Text1_0.Text = "Text1"
        '
        '_Text2_0
        '
        Me._Text2_0.AcceptsReturn = True
        Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
        Me._Text2_0.Location = New System.Drawing.Point(136, 12)
        Me._Text2_0.MaxLength = 0
        Me._Text2_0.Name = "_Text2_0"
        Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_0.Size = New System.Drawing.Size(97, 18)
        Me._Text2_0.TabIndex = 27
        Me._Text2_0.Text = "Text1"
        '
        '_Text4_0
        '
        Me._Text4_0.AcceptsReturn = True
        Me._Text4_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_0, CType(0, Short))
        Me._Text4_0.Location = New System.Drawing.Point(48, 39)
        Me._Text4_0.MaxLength = 0
        Me._Text4_0.Name = "_Text4_0"
        Me._Text4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_0.Size = New System.Drawing.Size(100, 18)
        Me._Text4_0.TabIndex = 26
        Me._Text4_0.Text = "Text1"
        '
        '_Text5_0
        '
        Me._Text5_0.AcceptsReturn = True
        Me._Text5_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_0, CType(0, Short))
        Me._Text5_0.Location = New System.Drawing.Point(160, 39)
        Me._Text5_0.MaxLength = 0
        Me._Text5_0.Name = "_Text5_0"
        Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_0.Size = New System.Drawing.Size(100, 18)
        Me._Text5_0.TabIndex = 25
        Me._Text5_0.Text = "Text1"
        '
        '_Text6_0
        '
        Me._Text6_0.AcceptsReturn = True
        Me._Text6_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_0, CType(0, Short))
        Me._Text6_0.Location = New System.Drawing.Point(274, 39)
        Me._Text6_0.MaxLength = 0
        Me._Text6_0.Name = "_Text6_0"
        Me._Text6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_0.Size = New System.Drawing.Size(100, 18)
        Me._Text6_0.TabIndex = 24
        Me._Text6_0.Text = "Text1"
        '
        '_Text7_0
        '
        Me._Text7_0.AcceptsReturn = True
        Me._Text7_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text7_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text7_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text7_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.SetIndex(Me._Text7_0, CType(0, Short))
        Me._Text7_0.Location = New System.Drawing.Point(400, 39)
        Me._Text7_0.MaxLength = 0
        Me._Text7_0.Name = "_Text7_0"
        Me._Text7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text7_0.Size = New System.Drawing.Size(100, 18)
        Me._Text7_0.TabIndex = 23
        Me._Text7_0.Text = "Text1"
        '
        '_Text8_0
        '
        Me._Text8_0.AcceptsReturn = True
        Me._Text8_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_0, CType(0, Short))
        Me._Text8_0.Location = New System.Drawing.Point(514, 39)
        Me._Text8_0.MaxLength = 0
        Me._Text8_0.Name = "_Text8_0"
        Me._Text8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_0.Size = New System.Drawing.Size(100, 18)
        Me._Text8_0.TabIndex = 22
        Me._Text8_0.Text = "Text1"
        '
        '_Text9_0
        '
        Me._Text9_0.AcceptsReturn = True
        Me._Text9_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text9_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text9_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text9_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.SetIndex(Me._Text9_0, CType(0, Short))
        Me._Text9_0.Location = New System.Drawing.Point(627, 39)
        Me._Text9_0.MaxLength = 0
        Me._Text9_0.Name = "_Text9_0"
        Me._Text9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text9_0.Size = New System.Drawing.Size(100, 18)
        Me._Text9_0.TabIndex = 21
        Me._Text9_0.Text = "Text1"
        '
        '_Text10_0
        '
        Me._Text10_0.AcceptsReturn = True
        Me._Text10_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text10_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_0, CType(0, Short))
        Me._Text10_0.Location = New System.Drawing.Point(740, 39)
        Me._Text10_0.MaxLength = 0
        Me._Text10_0.Name = "_Text10_0"
        Me._Text10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_0.Size = New System.Drawing.Size(100, 18)
        Me._Text10_0.TabIndex = 20
        Me._Text10_0.Text = "Text1"
        '
        '_Text11_0
        '
        Me._Text11_0.AcceptsReturn = True
        Me._Text11_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text11_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_0, CType(0, Short))
        Me._Text11_0.Location = New System.Drawing.Point(867, 39)
        Me._Text11_0.MaxLength = 0
        Me._Text11_0.Name = "_Text11_0"
        Me._Text11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_0.Size = New System.Drawing.Size(100, 18)
        Me._Text11_0.TabIndex = 19
        Me._Text11_0.Text = "Text1"
        '
        '_Text12_0
        '
        Me._Text12_0.AcceptsReturn = True
        Me._Text12_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text12_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text12_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text12_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.SetIndex(Me._Text12_0, CType(0, Short))
        Me._Text12_0.Location = New System.Drawing.Point(980, 39)
        Me._Text12_0.MaxLength = 0
        Me._Text12_0.Name = "_Text12_0"
        Me._Text12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text12_0.Size = New System.Drawing.Size(100, 18)
        Me._Text12_0.TabIndex = 18
        Me._Text12_0.Text = "Text1"
        '
        '_Text13_0
        '
        Me._Text13_0.AcceptsReturn = True
        Me._Text13_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text13_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text13_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text13_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.SetIndex(Me._Text13_0, CType(0, Short))
        Me._Text13_0.Location = New System.Drawing.Point(1094, 39)
        Me._Text13_0.MaxLength = 0
        Me._Text13_0.Name = "_Text13_0"
        Me._Text13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text13_0.Size = New System.Drawing.Size(100, 18)
        Me._Text13_0.TabIndex = 17
        Me._Text13_0.Text = "Text1"
        '
        '_Text14_0
        '
        Me._Text14_0.AcceptsReturn = True
        Me._Text14_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text14_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.SetIndex(Me._Text14_0, CType(0, Short))
        Me._Text14_0.Location = New System.Drawing.Point(1207, 39)
        Me._Text14_0.MaxLength = 0
        Me._Text14_0.Name = "_Text14_0"
        Me._Text14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_0.Size = New System.Drawing.Size(100, 18)
        Me._Text14_0.TabIndex = 16
        Me._Text14_0.Text = "Text1"
        '
        '_Text16_0
        '
        Me._Text16_0.AcceptsReturn = True
        Me._Text16_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text16_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text16_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.SetIndex(Me._Text16_0, CType(0, Short))
        Me._Text16_0.Location = New System.Drawing.Point(1200, 172)
        Me._Text16_0.MaxLength = 0
        Me._Text16_0.Name = "_Text16_0"
        Me._Text16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text16_0.Size = New System.Drawing.Size(100, 20)
        Me._Text16_0.TabIndex = 14
        Me._Text16_0.Text = "Text1"
        '
        '_Text14_1
        '
        Me._Text14_1.AcceptsReturn = True
        Me._Text14_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text14_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.SetIndex(Me._Text14_1, CType(1, Short))
        Me._Text14_1.Location = New System.Drawing.Point(1207, 94)
        Me._Text14_1.MaxLength = 0
        Me._Text14_1.Name = "_Text14_1"
        Me._Text14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_1.Size = New System.Drawing.Size(100, 18)
        Me._Text14_1.TabIndex = 13
        Me._Text14_1.Text = "Text1"
        '
        '_Text13_1
        '
        Me._Text13_1.AcceptsReturn = True
        Me._Text13_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text13_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text13_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text13_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.SetIndex(Me._Text13_1, CType(1, Short))
        Me._Text13_1.Location = New System.Drawing.Point(1094, 94)
        Me._Text13_1.MaxLength = 0
        Me._Text13_1.Name = "_Text13_1"
        Me._Text13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text13_1.Size = New System.Drawing.Size(100, 18)
        Me._Text13_1.TabIndex = 12
        Me._Text13_1.Text = "Text1"
        '
        '_Text12_1
        '
        Me._Text12_1.AcceptsReturn = True
        Me._Text12_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text12_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text12_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text12_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.SetIndex(Me._Text12_1, CType(1, Short))
        Me._Text12_1.Location = New System.Drawing.Point(980, 94)
        Me._Text12_1.MaxLength = 0
        Me._Text12_1.Name = "_Text12_1"
        Me._Text12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text12_1.Size = New System.Drawing.Size(100, 18)
        Me._Text12_1.TabIndex = 11
        Me._Text12_1.Text = "Text1"
        '
        '_Text11_1
        '
        Me._Text11_1.AcceptsReturn = True
        Me._Text11_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text11_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_1, CType(1, Short))
        Me._Text11_1.Location = New System.Drawing.Point(867, 94)
        Me._Text11_1.MaxLength = 0
        Me._Text11_1.Name = "_Text11_1"
        Me._Text11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_1.Size = New System.Drawing.Size(100, 18)
        Me._Text11_1.TabIndex = 10
        Me._Text11_1.Text = "Text1"
        '
        '_Text10_1
        '
        Me._Text10_1.AcceptsReturn = True
        Me._Text10_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text10_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_1, CType(1, Short))
        Me._Text10_1.Location = New System.Drawing.Point(740, 94)
        Me._Text10_1.MaxLength = 0
        Me._Text10_1.Name = "_Text10_1"
        Me._Text10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_1.Size = New System.Drawing.Size(100, 18)
        Me._Text10_1.TabIndex = 9
        Me._Text10_1.Text = "Text1"
        '
        '_Text9_1
        '
        Me._Text9_1.AcceptsReturn = True
        Me._Text9_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text9_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text9_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text9_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.SetIndex(Me._Text9_1, CType(1, Short))
        Me._Text9_1.Location = New System.Drawing.Point(627, 94)
        Me._Text9_1.MaxLength = 0
        Me._Text9_1.Name = "_Text9_1"
        Me._Text9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text9_1.Size = New System.Drawing.Size(100, 18)
        Me._Text9_1.TabIndex = 8
        Me._Text9_1.Text = "Text1"
        '
        '_Text8_1
        '
        Me._Text8_1.AcceptsReturn = True
        Me._Text8_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text8_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text8_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text8_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.SetIndex(Me._Text8_1, CType(1, Short))
        Me._Text8_1.Location = New System.Drawing.Point(514, 94)
        Me._Text8_1.MaxLength = 0
        Me._Text8_1.Name = "_Text8_1"
        Me._Text8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text8_1.Size = New System.Drawing.Size(100, 18)
        Me._Text8_1.TabIndex = 7
        Me._Text8_1.Text = "Text1"
        '
        '_Text7_1
        '
        Me._Text7_1.AcceptsReturn = True
        Me._Text7_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text7_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text7_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text7_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.SetIndex(Me._Text7_1, CType(1, Short))
        Me._Text7_1.Location = New System.Drawing.Point(400, 94)
        Me._Text7_1.MaxLength = 0
        Me._Text7_1.Name = "_Text7_1"
        Me._Text7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text7_1.Size = New System.Drawing.Size(100, 18)
        Me._Text7_1.TabIndex = 6
        Me._Text7_1.Text = "Text1"
        '
        '_Text6_1
        '
        Me._Text6_1.AcceptsReturn = True
        Me._Text6_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text6_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text6_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text6_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.SetIndex(Me._Text6_1, CType(1, Short))
        Me._Text6_1.Location = New System.Drawing.Point(274, 94)
        Me._Text6_1.MaxLength = 0
        Me._Text6_1.Name = "_Text6_1"
        Me._Text6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text6_1.Size = New System.Drawing.Size(100, 18)
        Me._Text6_1.TabIndex = 5
        Me._Text6_1.Text = "Text1"
        '
        '_Text5_1
        '
        Me._Text5_1.AcceptsReturn = True
        Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_1, CType(1, Short))
        Me._Text5_1.Location = New System.Drawing.Point(160, 94)
        Me._Text5_1.MaxLength = 0
        Me._Text5_1.Name = "_Text5_1"
        Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_1.Size = New System.Drawing.Size(100, 18)
        Me._Text5_1.TabIndex = 4
        Me._Text5_1.Text = "Text1"
        '
        '_Text4_1
        '
        Me._Text4_1.AcceptsReturn = True
        Me._Text4_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_1, CType(1, Short))
        Me._Text4_1.Location = New System.Drawing.Point(48, 94)
        Me._Text4_1.MaxLength = 0
        Me._Text4_1.Name = "_Text4_1"
        Me._Text4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_1.Size = New System.Drawing.Size(100, 18)
        Me._Text4_1.TabIndex = 3
        Me._Text4_1.Text = "Text1"
        '
        '_Text3_1
        '
        Me._Text3_1.AcceptsReturn = True
        Me._Text3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.SetIndex(Me._Text3_1, CType(1, Short))
        Me._Text3_1.Location = New System.Drawing.Point(48, 769)
        Me._Text3_1.MaxLength = 0
        Me._Text3_1.Name = "_Text3_1"
        Me._Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text3_1.Size = New System.Drawing.Size(97, 20)
        Me._Text3_1.TabIndex = 2
        Me._Text3_1.Text = "Text1"
        '
        '_Text2_1
        '
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
        Me._Text2_1.Location = New System.Drawing.Point(136, 67)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(97, 18)
        Me._Text2_1.TabIndex = 1
        Me._Text2_1.Text = "Text1"
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Location = New System.Drawing.Point(336, 64)
        Me._Text1_1.MaxLength = 0
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_1.Size = New System.Drawing.Size(697, 20)
        Me._Text1_1.TabIndex = 0
        Me._Text1_1.Text = "Text1"
        '
        '_Label3_2
        '
        Me._Label3_2.AutoSize = True
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(56, 118)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(50, 13)
        Me._Label3_2.TabIndex = 88
        Me._Label3_2.Text = "Ricetta 3"
        '
        '_Label4_2
        '
        Me._Label4_2.AutoSize = True
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(136, 114)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(77, 12)
        Me._Label4_2.TabIndex = 87
        Me._Label4_2.Text = "Produzione Totale"
        '
        '_Label5_2
        '
        Me._Label5_2.AutoSize = True
        Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(248, 120)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(62, 13)
        Me._Label5_2.TabIndex = 86
        Me._Label5_2.Text = "Descrizione"
        '
        '_Label6_2
        '
        Me._Label6_2.AutoSize = True
        Me._Label6_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Location = New System.Drawing.Point(48, 140)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_2.Size = New System.Drawing.Size(78, 12)
        Me._Label6_2.TabIndex = 85
        Me._Label6_2.Text = "Produzione Oraria"
        '
        '_Label8_2
        '
        Me._Label8_2.AutoSize = True
        Me._Label8_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
        Me._Label8_2.Location = New System.Drawing.Point(160, 140)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(79, 12)
        Me._Label8_2.TabIndex = 84
        Me._Label8_2.Text = "Produzione 3 min."
        '
        '_Label9_2
        '
        Me._Label9_2.AutoSize = True
        Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(273, 140)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(50, 12)
        Me._Label9_2.TabIndex = 83
        Me._Label9_2.Text = "N.Fermate"
        '
        '_Label10_2
        '
        Me._Label10_2.AutoSize = True
        Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
        Me._Label10_2.Location = New System.Drawing.Point(400, 140)
        Me._Label10_2.Name = "_Label10_2"
        Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_2.Size = New System.Drawing.Size(62, 12)
        Me._Label10_2.TabIndex = 82
        Me._Label10_2.Text = "N. Ripartenze"
        '
        '_Label11_2
        '
        Me._Label11_2.AutoSize = True
        Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
        Me._Label11_2.Location = New System.Drawing.Point(513, 140)
        Me._Label11_2.Name = "_Label11_2"
        Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_2.Size = New System.Drawing.Size(76, 12)
        Me._Label11_2.TabIndex = 81
        Me._Label11_2.Text = "Min. att.sollevan"
        '
        '_Label12_2
        '
        Me._Label12_2.AutoSize = True
        Me._Label12_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_2, CType(2, Short))
        Me._Label12_2.Location = New System.Drawing.Point(627, 140)
        Me._Label12_2.Name = "_Label12_2"
        Me._Label12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_2.Size = New System.Drawing.Size(78, 12)
        Me._Label12_2.TabIndex = 80
        Me._Label12_2.Text = "Min. attesa satur."
        '
        '_Label13_2
        '
        Me._Label13_2.AutoSize = True
        Me._Label13_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
        Me._Label13_2.Location = New System.Drawing.Point(740, 140)
        Me._Label13_2.Name = "_Label13_2"
        Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_2.Size = New System.Drawing.Size(70, 12)
        Me._Label13_2.TabIndex = 79
        Me._Label13_2.Text = "Min. attesa tav."
        '
        '_Label14_2
        '
        Me._Label14_2.AutoSize = True
        Me._Label14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        Me._Label14_2.Location = New System.Drawing.Point(867, 140)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(69, 12)
        Me._Label14_2.TabIndex = 78
        Me._Label14_2.Text = "Min. att.blocch."
        '
        '_Label15_2
        '
        Me._Label15_2.AutoSize = True
        Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Location = New System.Drawing.Point(980, 140)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_2.Size = New System.Drawing.Size(59, 12)
        Me._Label15_2.TabIndex = 77
        Me._Label15_2.Text = "Min. Lavorati"
        '
        '_Label16_2
        '
        Me._Label16_2.AutoSize = True
        Me._Label16_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label16_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_2, CType(2, Short))
        Me._Label16_2.Location = New System.Drawing.Point(1093, 140)
        Me._Label16_2.Name = "_Label16_2"
        Me._Label16_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_2.Size = New System.Drawing.Size(52, 12)
        Me._Label16_2.TabIndex = 76
        Me._Label16_2.Text = "Min. Fermo"
        '
        '_Label17_2
        '
        Me._Label17_2.AutoSize = True
        Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
        Me._Label17_2.Location = New System.Drawing.Point(1207, 140)
        Me._Label17_2.Name = "_Label17_2"
        Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_2.Size = New System.Drawing.Size(62, 12)
        Me._Label17_2.TabIndex = 75
        Me._Label17_2.Text = "Min. anomalia"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(26, 161)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "T U R N O     1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(56, 6)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(50, 13)
        Me._Label3_0.TabIndex = 58
        Me._Label3_0.Text = "Ricetta 1"
        '
        '_Label4_0
        '
        Me._Label4_0.AutoSize = True
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(136, 2)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(77, 12)
        Me._Label4_0.TabIndex = 57
        Me._Label4_0.Text = "Produzione Totale"
        '
        '_Label5_0
        '
        Me._Label5_0.AutoSize = True
        Me._Label5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        Me._Label5_0.Location = New System.Drawing.Point(248, 8)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(62, 13)
        Me._Label5_0.TabIndex = 56
        Me._Label5_0.Text = "Descrizione"
        '
        '_Label6_0
        '
        Me._Label6_0.AutoSize = True
        Me._Label6_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
        Me._Label6_0.Location = New System.Drawing.Point(48, 28)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(78, 12)
        Me._Label6_0.TabIndex = 55
        Me._Label6_0.Text = "Produzione Oraria"
        '
        '_Label8_0
        '
        Me._Label8_0.AutoSize = True
        Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
        Me._Label8_0.Location = New System.Drawing.Point(160, 28)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(79, 12)
        Me._Label8_0.TabIndex = 54
        Me._Label8_0.Text = "Produzione 3 min."
        '
        '_Label9_0
        '
        Me._Label9_0.AutoSize = True
        Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Location = New System.Drawing.Point(273, 28)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(50, 12)
        Me._Label9_0.TabIndex = 53
        Me._Label9_0.Text = "N.Fermate"
        '
        '_Label10_0
        '
        Me._Label10_0.AutoSize = True
        Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        Me._Label10_0.Location = New System.Drawing.Point(400, 28)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_0.Size = New System.Drawing.Size(62, 12)
        Me._Label10_0.TabIndex = 52
        Me._Label10_0.Text = "N. Ripartenze"
        '
        '_Label11_0
        '
        Me._Label11_0.AutoSize = True
        Me._Label11_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
        Me._Label11_0.Location = New System.Drawing.Point(513, 28)
        Me._Label11_0.Name = "_Label11_0"
        Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_0.Size = New System.Drawing.Size(76, 12)
        Me._Label11_0.TabIndex = 51
        Me._Label11_0.Text = "Min. att.sollevan"
        '
        '_Label12_0
        '
        Me._Label12_0.AutoSize = True
        Me._Label12_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        Me._Label12_0.Location = New System.Drawing.Point(627, 28)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_0.Size = New System.Drawing.Size(78, 12)
        Me._Label12_0.TabIndex = 50
        Me._Label12_0.Text = "Min. attesa satur."
        '
        '_Label13_0
        '
        Me._Label13_0.AutoSize = True
        Me._Label13_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Location = New System.Drawing.Point(740, 28)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_0.Size = New System.Drawing.Size(70, 12)
        Me._Label13_0.TabIndex = 49
        Me._Label13_0.Text = "Min. attesa tav."
        '
        '_Label14_0
        '
        Me._Label14_0.AutoSize = True
        Me._Label14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(867, 28)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(69, 12)
        Me._Label14_0.TabIndex = 48
        Me._Label14_0.Text = "Min. att.blocch."
        '
        '_Label15_0
        '
        Me._Label15_0.AutoSize = True
        Me._Label15_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Location = New System.Drawing.Point(980, 28)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_0.Size = New System.Drawing.Size(59, 12)
        Me._Label15_0.TabIndex = 47
        Me._Label15_0.Text = "Min. Lavorati"
        '
        '_Label16_0
        '
        Me._Label16_0.AutoSize = True
        Me._Label16_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label16_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
        Me._Label16_0.Location = New System.Drawing.Point(1093, 28)
        Me._Label16_0.Name = "_Label16_0"
        Me._Label16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_0.Size = New System.Drawing.Size(52, 12)
        Me._Label16_0.TabIndex = 46
        Me._Label16_0.Text = "Min. Fermo"
        '
        '_Label17_0
        '
        Me._Label17_0.AutoSize = True
        Me._Label17_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label17_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_0, CType(0, Short))
        Me._Label17_0.Location = New System.Drawing.Point(1207, 28)
        Me._Label17_0.Name = "_Label17_0"
        Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_0.Size = New System.Drawing.Size(62, 12)
        Me._Label17_0.TabIndex = 45
        Me._Label17_0.Text = "Min. anomalia"
        '
        '_Label18_0
        '
        Me._Label18_0.AutoSize = True
        Me._Label18_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
        Me._Label18_0.Location = New System.Drawing.Point(387, 171)
        Me._Label18_0.Name = "_Label18_0"
        Me._Label18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_0.Size = New System.Drawing.Size(94, 13)
        Me._Label18_0.TabIndex = 44
        Me._Label18_0.Text = "totale num.fermate"
        '
        '_Label19_0
        '
        Me._Label19_0.AutoSize = True
        Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_0, CType(0, Short))
        Me._Label19_0.Location = New System.Drawing.Point(947, 171)
        Me._Label19_0.Name = "_Label19_0"
        Me._Label19_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_0.Size = New System.Drawing.Size(186, 13)
        Me._Label19_0.TabIndex = 43
        Me._Label19_0.Text = "totale num.fermate cambio produzione"
        '
        '_Label17_1
        '
        Me._Label17_1.AutoSize = True
        Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_1, CType(1, Short))
        Me._Label17_1.Location = New System.Drawing.Point(1207, 84)
        Me._Label17_1.Name = "_Label17_1"
        Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_1.Size = New System.Drawing.Size(62, 12)
        Me._Label17_1.TabIndex = 42
        Me._Label17_1.Text = "Min. anomalia"
        '
        '_Label16_1
        '
        Me._Label16_1.AutoSize = True
        Me._Label16_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label16_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
        Me._Label16_1.Location = New System.Drawing.Point(1093, 84)
        Me._Label16_1.Name = "_Label16_1"
        Me._Label16_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_1.Size = New System.Drawing.Size(52, 12)
        Me._Label16_1.TabIndex = 41
        Me._Label16_1.Text = "Min. Fermo"
        '
        '_Label15_1
        '
        Me._Label15_1.AutoSize = True
        Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        Me._Label15_1.Location = New System.Drawing.Point(980, 84)
        Me._Label15_1.Name = "_Label15_1"
        Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_1.Size = New System.Drawing.Size(65, 12)
        Me._Label15_1.TabIndex = 40
        Me._Label15_1.Text = "PMin. Lavorati"
        '
        '_Label14_1
        '
        Me._Label14_1.AutoSize = True
        Me._Label14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(867, 84)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(69, 12)
        Me._Label14_1.TabIndex = 39
        Me._Label14_1.Text = "Min. att.blocch."
        '
        '_Label13_1
        '
        Me._Label13_1.AutoSize = True
        Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        Me._Label13_1.Location = New System.Drawing.Point(740, 84)
        Me._Label13_1.Name = "_Label13_1"
        Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_1.Size = New System.Drawing.Size(70, 12)
        Me._Label13_1.TabIndex = 38
        Me._Label13_1.Text = "Min. attesa tav."
        '
        '_Label12_1
        '
        Me._Label12_1.AutoSize = True
        Me._Label12_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
        Me._Label12_1.Location = New System.Drawing.Point(627, 84)
        Me._Label12_1.Name = "_Label12_1"
        Me._Label12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_1.Size = New System.Drawing.Size(78, 12)
        Me._Label12_1.TabIndex = 37
        Me._Label12_1.Text = "Min. attesa satur."
        '
        '_Label11_1
        '
        Me._Label11_1.AutoSize = True
        Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
        Me._Label11_1.Location = New System.Drawing.Point(513, 84)
        Me._Label11_1.Name = "_Label11_1"
        Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_1.Size = New System.Drawing.Size(76, 12)
        Me._Label11_1.TabIndex = 36
        Me._Label11_1.Text = "Min. att.sollevan"
        '
        '_Label10_1
        '
        Me._Label10_1.AutoSize = True
        Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
        Me._Label10_1.Location = New System.Drawing.Point(400, 84)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(62, 12)
        Me._Label10_1.TabIndex = 35
        Me._Label10_1.Text = "N. Ripartenze"
        '
        '_Label9_1
        '
        Me._Label9_1.AutoSize = True
        Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Location = New System.Drawing.Point(273, 84)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(50, 12)
        Me._Label9_1.TabIndex = 34
        Me._Label9_1.Text = "N.Fermate"
        '
        '_Label8_1
        '
        Me._Label8_1.AutoSize = True
        Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        Me._Label8_1.Location = New System.Drawing.Point(160, 84)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(79, 12)
        Me._Label8_1.TabIndex = 33
        Me._Label8_1.Text = "Produzione 3 min."
        '
        '_Label6_1
        '
        Me._Label6_1.AutoSize = True
        Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Location = New System.Drawing.Point(48, 84)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(78, 12)
        Me._Label6_1.TabIndex = 32
        Me._Label6_1.Text = "Produzione Oraria"
        '
        '_Label5_1
        '
        Me._Label5_1.AutoSize = True
        Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
        Me._Label5_1.Location = New System.Drawing.Point(248, 64)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(62, 13)
        Me._Label5_1.TabIndex = 31
        Me._Label5_1.Text = "Descrizione"
        '
        '_Label4_1
        '
        Me._Label4_1.AutoSize = True
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(136, 58)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(77, 12)
        Me._Label4_1.TabIndex = 30
        Me._Label4_1.Text = "Produzione Totale"
        '
        '_Label3_1
        '
        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(56, 62)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(50, 13)
        Me._Label3_1.TabIndex = 29
        Me._Label3_1.Text = "Ricetta 2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(41, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1275, 190)
        Me.Panel1.TabIndex = 90
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1370, 411)
        Me.Controls.Add(Me._Text1_2)
        Me.Controls.Add(Me._Text2_2)
        Me.Controls.Add(Me._Text3_3)
        Me.Controls.Add(Me._Text4_2)
        Me.Controls.Add(Me._Text5_2)
        Me.Controls.Add(Me._Text6_2)
        Me.Controls.Add(Me._Text7_2)
        Me.Controls.Add(Me._Text8_2)
        Me.Controls.Add(Me._Text9_2)
        Me.Controls.Add(Me._Text10_2)
        Me.Controls.Add(Me._Text11_2)
        Me.Controls.Add(Me._Text12_2)
        Me.Controls.Add(Me._Text13_2)
        Me.Controls.Add(Me._Text14_2)
        Me.Controls.Add(Me._Text3_2)
        Me.Controls.Add(Me._Text1_0)
        Me.Controls.Add(Me._Text2_0)
        Me.Controls.Add(Me._Text4_0)
        Me.Controls.Add(Me._Text5_0)
        Me.Controls.Add(Me._Text6_0)
        Me.Controls.Add(Me._Text7_0)
        Me.Controls.Add(Me._Text8_0)
        Me.Controls.Add(Me._Text9_0)
        Me.Controls.Add(Me._Text10_0)
        Me.Controls.Add(Me._Text11_0)
        Me.Controls.Add(Me._Text12_0)
        Me.Controls.Add(Me._Text13_0)
        Me.Controls.Add(Me._Text14_0)
        Me.Controls.Add(Me._Text16_0)
        Me.Controls.Add(Me._Text14_1)
        Me.Controls.Add(Me._Text13_1)
        Me.Controls.Add(Me._Text12_1)
        Me.Controls.Add(Me._Text11_1)
        Me.Controls.Add(Me._Text10_1)
        Me.Controls.Add(Me._Text9_1)
        Me.Controls.Add(Me._Text8_1)
        Me.Controls.Add(Me._Text7_1)
        Me.Controls.Add(Me._Text6_1)
        Me.Controls.Add(Me._Text5_1)
        Me.Controls.Add(Me._Text4_1)
        Me.Controls.Add(Me._Text3_1)
        Me.Controls.Add(Me._Text2_1)
        Me.Controls.Add(Me._Text1_1)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label5_2)
        Me.Controls.Add(Me._Label6_2)
        Me.Controls.Add(Me._Label8_2)
        Me.Controls.Add(Me._Label9_2)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label11_2)
        Me.Controls.Add(Me._Label12_2)
        Me.Controls.Add(Me._Label13_2)
        Me.Controls.Add(Me._Label14_2)
        Me.Controls.Add(Me._Label15_2)
        Me.Controls.Add(Me._Label16_2)
        Me.Controls.Add(Me._Label17_2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me._Label8_0)
        Me.Controls.Add(Me._Label9_0)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me._Label11_0)
        Me.Controls.Add(Me._Label12_0)
        Me.Controls.Add(Me._Label13_0)
        Me.Controls.Add(Me._Label14_0)
        Me.Controls.Add(Me._Label15_0)
        Me.Controls.Add(Me._Label16_0)
        Me.Controls.Add(Me._Label17_0)
        Me.Controls.Add(Me._Label18_0)
        Me.Controls.Add(Me._Label19_0)
        Me.Controls.Add(Me._Label17_1)
        Me.Controls.Add(Me._Label16_1)
        Me.Controls.Add(Me._Label15_1)
        Me.Controls.Add(Me._Label14_1)
        Me.Controls.Add(Me._Label13_1)
        Me.Controls.Add(Me._Label12_1)
        Me.Controls.Add(Me._Label11_1)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label9_1)
        Me.Controls.Add(Me._Label8_1)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label5_1)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Form1"
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Shape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape3_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape2_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape3_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents Shape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape3_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape2_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShapeArray1 As System.Drawing.RectangleConverter
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
#End Region 
End Class
