<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents btnReadSZL As System.Windows.Forms.Button
	Public WithEvents txtSzlIndex As System.Windows.Forms.TextBox
	Public WithEvents txtSzlID As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents lstDebug As System.Windows.Forms.ListBox
	Public WithEvents txtS7Connection As System.Windows.Forms.TextBox
	Public WithEvents cmbConnessione As System.Windows.Forms.ComboBox
	Public WithEvents txtIPaddress As System.Windows.Forms.TextBox
	Public WithEvents txtPortaSeriale As System.Windows.Forms.TextBox
	Public WithEvents txtBaudRate As System.Windows.Forms.TextBox
	Public WithEvents txtNodoMPI As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents frmCollegamento As System.Windows.Forms.GroupBox
	Public WithEvents lblMessaggio As System.Windows.Forms.Label
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents btnConnessionePLC As System.Windows.Forms.Button
	Public WithEvents btnStopPLC As System.Windows.Forms.Button
	Public WithEvents btnStartPLC As System.Windows.Forms.Button
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents btnWriteDBBYTE As System.Windows.Forms.Button
	Public WithEvents btnWriteMerkerBYTE As System.Windows.Forms.Button
	Public WithEvents btnReadMerkerINT As System.Windows.Forms.Button
	Public WithEvents txtValore As System.Windows.Forms.TextBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents txtElementi As System.Windows.Forms.TextBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents txtStart As System.Windows.Forms.TextBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents txtNumDB As System.Windows.Forms.TextBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents btnReadDB_Int As System.Windows.Forms.Button
	Public WithEvents btnReadDB_Byte As System.Windows.Forms.Button
	Public WithEvents btnReadMerkerBYTE As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.btnConnessionePLC = New System.Windows.Forms.Button()
		Me.btnStopPLC = New System.Windows.Forms.Button()
		Me.btnStartPLC = New System.Windows.Forms.Button()
		Me.cmdClose = New System.Windows.Forms.Button()
		Me.Frame6 = New System.Windows.Forms.GroupBox()
		Me.btnReadSZL = New System.Windows.Forms.Button()
		Me.txtSzlIndex = New System.Windows.Forms.TextBox()
		Me.txtSzlID = New System.Windows.Forms.TextBox()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.lstDebug = New System.Windows.Forms.ListBox()
		Me.frmCollegamento = New System.Windows.Forms.GroupBox()
		Me.txtS7Connection = New System.Windows.Forms.TextBox()
		Me.cmbConnessione = New System.Windows.Forms.ComboBox()
		Me.txtIPaddress = New System.Windows.Forms.TextBox()
		Me.txtPortaSeriale = New System.Windows.Forms.TextBox()
		Me.txtBaudRate = New System.Windows.Forms.TextBox()
		Me.txtNodoMPI = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Frame5 = New System.Windows.Forms.GroupBox()
		Me.lblMessaggio = New System.Windows.Forms.Label()
		Me.btnWriteDBBYTE = New System.Windows.Forms.Button()
		Me.btnWriteMerkerBYTE = New System.Windows.Forms.Button()
		Me.btnReadMerkerINT = New System.Windows.Forms.Button()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me.txtValore = New System.Windows.Forms.TextBox()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.txtElementi = New System.Windows.Forms.TextBox()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.txtStart = New System.Windows.Forms.TextBox()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.txtNumDB = New System.Windows.Forms.TextBox()
		Me.btnReadDB_Int = New System.Windows.Forms.Button()
		Me.btnReadDB_Byte = New System.Windows.Forms.Button()
		Me.btnReadMerkerBYTE = New System.Windows.Forms.Button()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.TextBox2 = New System.Windows.Forms.TextBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.TextBox3 = New System.Windows.Forms.TextBox()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.TextBox4 = New System.Windows.Forms.TextBox()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.TextBox5 = New System.Windows.Forms.TextBox()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.TextBox6 = New System.Windows.Forms.TextBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.TextBox7 = New System.Windows.Forms.TextBox()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.TextBox8 = New System.Windows.Forms.TextBox()
		Me.Frame6.SuspendLayout()
		Me.frmCollegamento.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'btnConnessionePLC
		'
		Me.btnConnessionePLC.BackColor = System.Drawing.SystemColors.Control
		Me.btnConnessionePLC.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnConnessionePLC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnConnessionePLC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnConnessionePLC.Image = CType(resources.GetObject("btnConnessionePLC.Image"), System.Drawing.Image)
		Me.btnConnessionePLC.Location = New System.Drawing.Point(496, 8)
		Me.btnConnessionePLC.Name = "btnConnessionePLC"
		Me.btnConnessionePLC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnConnessionePLC.Size = New System.Drawing.Size(84, 41)
		Me.btnConnessionePLC.TabIndex = 17
		Me.btnConnessionePLC.Text = "CONNETTI PLC"
		Me.btnConnessionePLC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.btnConnessionePLC, "Visualizza informazioni sulla libreria IdComm")
		Me.btnConnessionePLC.UseVisualStyleBackColor = False
		'
		'btnStopPLC
		'
		Me.btnStopPLC.BackColor = System.Drawing.SystemColors.Control
		Me.btnStopPLC.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnStopPLC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnStopPLC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnStopPLC.Image = CType(resources.GetObject("btnStopPLC.Image"), System.Drawing.Image)
		Me.btnStopPLC.Location = New System.Drawing.Point(584, 128)
		Me.btnStopPLC.Name = "btnStopPLC"
		Me.btnStopPLC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnStopPLC.Size = New System.Drawing.Size(84, 41)
		Me.btnStopPLC.TabIndex = 16
		Me.btnStopPLC.Text = "&STOP PLC"
		Me.btnStopPLC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.btnStopPLC, "Visualizza informazioni sulla libreria IdComm")
		Me.btnStopPLC.UseVisualStyleBackColor = False
		'
		'btnStartPLC
		'
		Me.btnStartPLC.BackColor = System.Drawing.SystemColors.Control
		Me.btnStartPLC.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnStartPLC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnStartPLC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnStartPLC.Image = CType(resources.GetObject("btnStartPLC.Image"), System.Drawing.Image)
		Me.btnStartPLC.Location = New System.Drawing.Point(584, 80)
		Me.btnStartPLC.Name = "btnStartPLC"
		Me.btnStartPLC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnStartPLC.Size = New System.Drawing.Size(84, 41)
		Me.btnStartPLC.TabIndex = 15
		Me.btnStartPLC.Text = "&RUN PLC"
		Me.btnStartPLC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.btnStartPLC, "Visualizza informazioni sulla libreria IdComm")
		Me.btnStartPLC.UseVisualStyleBackColor = False
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
		Me.cmdClose.Location = New System.Drawing.Point(592, 8)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(84, 41)
		Me.cmdClose.TabIndex = 14
		Me.cmdClose.Text = "&Chiudi"
		Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdClose, "Chiude l'applicazione")
		Me.cmdClose.UseVisualStyleBackColor = False
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.btnReadSZL)
		Me.Frame6.Controls.Add(Me.txtSzlIndex)
		Me.Frame6.Controls.Add(Me.txtSzlID)
		Me.Frame6.Controls.Add(Me.Label7)
		Me.Frame6.Controls.Add(Me.Label6)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(16, 272)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(649, 49)
		Me.Frame6.TabIndex = 33
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Diagnostica"
		'
		'btnReadSZL
		'
		Me.btnReadSZL.BackColor = System.Drawing.SystemColors.Control
		Me.btnReadSZL.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnReadSZL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnReadSZL.Location = New System.Drawing.Point(344, 8)
		Me.btnReadSZL.Name = "btnReadSZL"
		Me.btnReadSZL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnReadSZL.Size = New System.Drawing.Size(84, 33)
		Me.btnReadSZL.TabIndex = 38
		Me.btnReadSZL.Text = "Read SZL"
		Me.btnReadSZL.UseVisualStyleBackColor = False
		'
		'txtSzlIndex
		'
		Me.txtSzlIndex.AcceptsReturn = True
		Me.txtSzlIndex.BackColor = System.Drawing.SystemColors.Window
		Me.txtSzlIndex.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSzlIndex.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSzlIndex.Location = New System.Drawing.Point(248, 16)
		Me.txtSzlIndex.MaxLength = 0
		Me.txtSzlIndex.Name = "txtSzlIndex"
		Me.txtSzlIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSzlIndex.Size = New System.Drawing.Size(73, 20)
		Me.txtSzlIndex.TabIndex = 36
		Me.txtSzlIndex.Text = "0"
		Me.txtSzlIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSzlID
		'
		Me.txtSzlID.AcceptsReturn = True
		Me.txtSzlID.BackColor = System.Drawing.SystemColors.Window
		Me.txtSzlID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSzlID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSzlID.Location = New System.Drawing.Point(56, 16)
		Me.txtSzlID.MaxLength = 0
		Me.txtSzlID.Name = "txtSzlID"
		Me.txtSzlID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSzlID.Size = New System.Drawing.Size(73, 20)
		Me.txtSzlID.TabIndex = 34
		Me.txtSzlID.Text = "0"
		Me.txtSzlID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(168, 22)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(72, 13)
		Me.Label7.TabIndex = 37
		Me.Label7.Text = "ZSL ID Index"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 22)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(40, 13)
		Me.Label6.TabIndex = 35
		Me.Label6.Text = "ZSL ID"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lstDebug
		'
		Me.lstDebug.BackColor = System.Drawing.SystemColors.Window
		Me.lstDebug.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDebug.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstDebug.Location = New System.Drawing.Point(8, 328)
		Me.lstDebug.Name = "lstDebug"
		Me.lstDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstDebug.Size = New System.Drawing.Size(657, 56)
		Me.lstDebug.TabIndex = 21
		'
		'frmCollegamento
		'
		Me.frmCollegamento.BackColor = System.Drawing.SystemColors.Control
		Me.frmCollegamento.Controls.Add(Me.txtS7Connection)
		Me.frmCollegamento.Controls.Add(Me.cmbConnessione)
		Me.frmCollegamento.Controls.Add(Me.txtIPaddress)
		Me.frmCollegamento.Controls.Add(Me.txtPortaSeriale)
		Me.frmCollegamento.Controls.Add(Me.txtBaudRate)
		Me.frmCollegamento.Controls.Add(Me.txtNodoMPI)
		Me.frmCollegamento.Controls.Add(Me.Label5)
		Me.frmCollegamento.Controls.Add(Me.Label1)
		Me.frmCollegamento.Controls.Add(Me.Label2)
		Me.frmCollegamento.Controls.Add(Me.Label3)
		Me.frmCollegamento.Controls.Add(Me.Label4)
		Me.frmCollegamento.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCollegamento.Location = New System.Drawing.Point(0, 0)
		Me.frmCollegamento.Name = "frmCollegamento"
		Me.frmCollegamento.Padding = New System.Windows.Forms.Padding(0)
		Me.frmCollegamento.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCollegamento.Size = New System.Drawing.Size(489, 105)
		Me.frmCollegamento.TabIndex = 20
		Me.frmCollegamento.TabStop = False
		Me.frmCollegamento.Text = "Collegamento"
		'
		'txtS7Connection
		'
		Me.txtS7Connection.AcceptsReturn = True
		Me.txtS7Connection.BackColor = System.Drawing.SystemColors.Window
		Me.txtS7Connection.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtS7Connection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtS7Connection.Location = New System.Drawing.Point(144, 80)
		Me.txtS7Connection.MaxLength = 0
		Me.txtS7Connection.Name = "txtS7Connection"
		Me.txtS7Connection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtS7Connection.Size = New System.Drawing.Size(120, 20)
		Me.txtS7Connection.TabIndex = 31
		Me.txtS7Connection.Text = "/S7ONLINE"
		Me.txtS7Connection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmbConnessione
		'
		Me.cmbConnessione.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConnessione.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConnessione.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConnessione.Items.AddRange(New Object() {"0 - MPI for S7 300/400", "1 - MPI for S7 300/400, ""Andrew's version""", "2 - MPI for S7 300/400, Step 7 Version, not yet implemented", "10 - PPI for S7 200", "20 - S5 via programming interface", "50 - S7 using Siemens libraries & drivers for transport", "122 - ISO over TCP", "123 - ISO o" & Global.Microsoft.VisualBasic.ChrW(254) & "ver TCP with CP243", "223 - MPI with IBH NetLink MPI to ethernet gateway", "224 - PPI with IBH NetLink PPI to ethernet gateway"})
		Me.cmbConnessione.Location = New System.Drawing.Point(8, 16)
		Me.cmbConnessione.Name = "cmbConnessione"
		Me.cmbConnessione.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConnessione.Size = New System.Drawing.Size(257, 21)
		Me.cmbConnessione.TabIndex = 30
		Me.cmbConnessione.Text = "Select type of connection"
		'
		'txtIPaddress
		'
		Me.txtIPaddress.AcceptsReturn = True
		Me.txtIPaddress.BackColor = System.Drawing.SystemColors.Window
		Me.txtIPaddress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtIPaddress.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtIPaddress.Location = New System.Drawing.Point(360, 16)
		Me.txtIPaddress.MaxLength = 0
		Me.txtIPaddress.Name = "txtIPaddress"
		Me.txtIPaddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtIPaddress.Size = New System.Drawing.Size(120, 20)
		Me.txtIPaddress.TabIndex = 25
		Me.txtIPaddress.Text = "192.168.100.156"
		Me.txtIPaddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPortaSeriale
		'
		Me.txtPortaSeriale.AcceptsReturn = True
		Me.txtPortaSeriale.BackColor = System.Drawing.SystemColors.Window
		Me.txtPortaSeriale.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPortaSeriale.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPortaSeriale.Location = New System.Drawing.Point(360, 36)
		Me.txtPortaSeriale.MaxLength = 0
		Me.txtPortaSeriale.Name = "txtPortaSeriale"
		Me.txtPortaSeriale.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPortaSeriale.Size = New System.Drawing.Size(120, 20)
		Me.txtPortaSeriale.TabIndex = 24
		Me.txtPortaSeriale.Text = "COM1"
		Me.txtPortaSeriale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBaudRate
		'
		Me.txtBaudRate.AcceptsReturn = True
		Me.txtBaudRate.BackColor = System.Drawing.SystemColors.Window
		Me.txtBaudRate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBaudRate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBaudRate.Location = New System.Drawing.Point(360, 56)
		Me.txtBaudRate.MaxLength = 0
		Me.txtBaudRate.Name = "txtBaudRate"
		Me.txtBaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBaudRate.Size = New System.Drawing.Size(120, 20)
		Me.txtBaudRate.TabIndex = 23
		Me.txtBaudRate.Text = "38400"
		Me.txtBaudRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtNodoMPI
		'
		Me.txtNodoMPI.AcceptsReturn = True
		Me.txtNodoMPI.BackColor = System.Drawing.SystemColors.Window
		Me.txtNodoMPI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNodoMPI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNodoMPI.Location = New System.Drawing.Point(360, 76)
		Me.txtNodoMPI.MaxLength = 0
		Me.txtNodoMPI.Name = "txtNodoMPI"
		Me.txtNodoMPI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNodoMPI.Size = New System.Drawing.Size(120, 20)
		Me.txtNodoMPI.TabIndex = 22
		Me.txtNodoMPI.Text = "2"
		Me.txtNodoMPI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(48, 80)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(88, 13)
		Me.Label5.TabIndex = 32
		Me.Label5.Text = "Collegamento S7"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(264, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(88, 13)
		Me.Label1.TabIndex = 29
		Me.Label1.Text = "Indirizzo IP PLC"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(264, 36)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(88, 13)
		Me.Label2.TabIndex = 28
		Me.Label2.Text = "Porta Seriale"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(264, 56)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(88, 13)
		Me.Label3.TabIndex = 27
		Me.Label3.Text = "Baud Rate"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(264, 76)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(88, 13)
		Me.Label4.TabIndex = 26
		Me.Label4.Text = "MPI/PPI"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.lblMessaggio)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(16, 232)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(649, 41)
		Me.Frame5.TabIndex = 18
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Messaggi operatore"
		'
		'lblMessaggio
		'
		Me.lblMessaggio.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessaggio.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessaggio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMessaggio.Location = New System.Drawing.Point(8, 16)
		Me.lblMessaggio.Name = "lblMessaggio"
		Me.lblMessaggio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessaggio.Size = New System.Drawing.Size(633, 17)
		Me.lblMessaggio.TabIndex = 19
		Me.lblMessaggio.Text = "..."
		Me.lblMessaggio.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'btnWriteDBBYTE
		'
		Me.btnWriteDBBYTE.BackColor = System.Drawing.SystemColors.Control
		Me.btnWriteDBBYTE.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnWriteDBBYTE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnWriteDBBYTE.Location = New System.Drawing.Point(392, 152)
		Me.btnWriteDBBYTE.Name = "btnWriteDBBYTE"
		Me.btnWriteDBBYTE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnWriteDBBYTE.Size = New System.Drawing.Size(84, 33)
		Me.btnWriteDBBYTE.TabIndex = 13
		Me.btnWriteDBBYTE.Text = "Write DB (byte)"
		Me.btnWriteDBBYTE.UseVisualStyleBackColor = False
		'
		'btnWriteMerkerBYTE
		'
		Me.btnWriteMerkerBYTE.BackColor = System.Drawing.SystemColors.Control
		Me.btnWriteMerkerBYTE.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnWriteMerkerBYTE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnWriteMerkerBYTE.Location = New System.Drawing.Point(392, 112)
		Me.btnWriteMerkerBYTE.Name = "btnWriteMerkerBYTE"
		Me.btnWriteMerkerBYTE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnWriteMerkerBYTE.Size = New System.Drawing.Size(84, 33)
		Me.btnWriteMerkerBYTE.TabIndex = 12
		Me.btnWriteMerkerBYTE.Text = "Write M (byte)"
		Me.btnWriteMerkerBYTE.UseVisualStyleBackColor = False
		'
		'btnReadMerkerINT
		'
		Me.btnReadMerkerINT.BackColor = System.Drawing.SystemColors.Control
		Me.btnReadMerkerINT.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnReadMerkerINT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnReadMerkerINT.Location = New System.Drawing.Point(104, 112)
		Me.btnReadMerkerINT.Name = "btnReadMerkerINT"
		Me.btnReadMerkerINT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnReadMerkerINT.Size = New System.Drawing.Size(84, 33)
		Me.btnReadMerkerINT.TabIndex = 11
		Me.btnReadMerkerINT.Text = "Read M (int)"
		Me.btnReadMerkerINT.UseVisualStyleBackColor = False
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.txtValore)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(552, 192)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(113, 41)
		Me.Frame4.TabIndex = 9
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Valore"
		'
		'txtValore
		'
		Me.txtValore.AcceptsReturn = True
		Me.txtValore.BackColor = System.Drawing.SystemColors.Window
		Me.txtValore.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtValore.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtValore.Location = New System.Drawing.Point(16, 16)
		Me.txtValore.MaxLength = 0
		Me.txtValore.Name = "txtValore"
		Me.txtValore.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtValore.Size = New System.Drawing.Size(81, 20)
		Me.txtValore.TabIndex = 10
		Me.txtValore.Text = "0"
		Me.txtValore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.txtElementi)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(256, 192)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(113, 41)
		Me.Frame3.TabIndex = 7
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Elementi"
		'
		'txtElementi
		'
		Me.txtElementi.AcceptsReturn = True
		Me.txtElementi.BackColor = System.Drawing.SystemColors.Window
		Me.txtElementi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtElementi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtElementi.Location = New System.Drawing.Point(16, 16)
		Me.txtElementi.MaxLength = 0
		Me.txtElementi.Name = "txtElementi"
		Me.txtElementi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtElementi.Size = New System.Drawing.Size(81, 20)
		Me.txtElementi.TabIndex = 8
		Me.txtElementi.Text = "1"
		Me.txtElementi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.txtStart)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(136, 192)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(113, 41)
		Me.Frame2.TabIndex = 5
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Indirizzo"
		'
		'txtStart
		'
		Me.txtStart.AcceptsReturn = True
		Me.txtStart.BackColor = System.Drawing.SystemColors.Window
		Me.txtStart.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStart.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStart.Location = New System.Drawing.Point(16, 16)
		Me.txtStart.MaxLength = 0
		Me.txtStart.Name = "txtStart"
		Me.txtStart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStart.Size = New System.Drawing.Size(81, 20)
		Me.txtStart.TabIndex = 6
		Me.txtStart.Text = "0"
		Me.txtStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.txtNumDB)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(16, 192)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(113, 41)
		Me.Frame1.TabIndex = 3
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Numero DB"
		'
		'txtNumDB
		'
		Me.txtNumDB.AcceptsReturn = True
		Me.txtNumDB.BackColor = System.Drawing.SystemColors.Window
		Me.txtNumDB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNumDB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumDB.Location = New System.Drawing.Point(16, 16)
		Me.txtNumDB.MaxLength = 0
		Me.txtNumDB.Name = "txtNumDB"
		Me.txtNumDB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNumDB.Size = New System.Drawing.Size(81, 20)
		Me.txtNumDB.TabIndex = 4
		Me.txtNumDB.Text = "0"
		Me.txtNumDB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'btnReadDB_Int
		'
		Me.btnReadDB_Int.BackColor = System.Drawing.SystemColors.Control
		Me.btnReadDB_Int.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnReadDB_Int.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnReadDB_Int.Location = New System.Drawing.Point(104, 152)
		Me.btnReadDB_Int.Name = "btnReadDB_Int"
		Me.btnReadDB_Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnReadDB_Int.Size = New System.Drawing.Size(84, 33)
		Me.btnReadDB_Int.TabIndex = 2
		Me.btnReadDB_Int.Text = "Read DB (int)"
		Me.btnReadDB_Int.UseVisualStyleBackColor = False
		'
		'btnReadDB_Byte
		'
		Me.btnReadDB_Byte.BackColor = System.Drawing.SystemColors.Control
		Me.btnReadDB_Byte.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnReadDB_Byte.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnReadDB_Byte.Location = New System.Drawing.Point(16, 152)
		Me.btnReadDB_Byte.Name = "btnReadDB_Byte"
		Me.btnReadDB_Byte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnReadDB_Byte.Size = New System.Drawing.Size(84, 33)
		Me.btnReadDB_Byte.TabIndex = 1
		Me.btnReadDB_Byte.Text = "Read DB (byte)"
		Me.btnReadDB_Byte.UseVisualStyleBackColor = False
		'
		'btnReadMerkerBYTE
		'
		Me.btnReadMerkerBYTE.BackColor = System.Drawing.SystemColors.Control
		Me.btnReadMerkerBYTE.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnReadMerkerBYTE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnReadMerkerBYTE.Location = New System.Drawing.Point(16, 112)
		Me.btnReadMerkerBYTE.Name = "btnReadMerkerBYTE"
		Me.btnReadMerkerBYTE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnReadMerkerBYTE.Size = New System.Drawing.Size(84, 33)
		Me.btnReadMerkerBYTE.TabIndex = 0
		Me.btnReadMerkerBYTE.Text = "Read M (byte)"
		Me.btnReadMerkerBYTE.UseVisualStyleBackColor = False
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(217, 394)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(211, 13)
		Me.Label8.TabIndex = 34
		Me.Label8.Text = "PARAMETRI DI CONNESSIONE PLC-HMI"
		'
		'TextBox1
		'
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox1.Location = New System.Drawing.Point(482, 424)
		Me.TextBox1.MaxLength = 0
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(120, 20)
		Me.TextBox1.TabIndex = 36
		Me.TextBox1.Text = "192.168.000.001"
		Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(386, 424)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(88, 13)
		Me.Label9.TabIndex = 37
		Me.Label9.Text = "Indirizzo IP PLC"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBox2
		'
		Me.TextBox2.AcceptsReturn = True
		Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox2.Location = New System.Drawing.Point(449, 450)
		Me.TextBox2.MaxLength = 0
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox2.Size = New System.Drawing.Size(80, 20)
		Me.TextBox2.TabIndex = 38
		Me.TextBox2.Text = "40"
		Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(327, 450)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(114, 13)
		Me.Label10.TabIndex = 39
		Me.Label10.Text = "numero DB in lettura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBox3
		'
		Me.TextBox3.AcceptsReturn = True
		Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox3.Location = New System.Drawing.Point(449, 478)
		Me.TextBox3.MaxLength = 0
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox3.Size = New System.Drawing.Size(120, 20)
		Me.TextBox3.TabIndex = 40
		Me.TextBox3.Text = "200"
		Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(330, 478)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(111, 13)
		Me.Label11.TabIndex = 41
		Me.Label11.Text = "numero DB in scrittura"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBox4
		'
		Me.TextBox4.Location = New System.Drawing.Point(136, 424)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.ReadOnly = True
		Me.TextBox4.Size = New System.Drawing.Size(161, 20)
		Me.TextBox4.TabIndex = 43
		Me.TextBox4.Text = "122 - ISO over TCP"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(24, 424)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(88, 13)
		Me.Label12.TabIndex = 44
		Me.Label12.Text = "Indirizzo IP PLC"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.TextBox8)
		Me.Panel1.Controls.Add(Me.Button1)
		Me.Panel1.Location = New System.Drawing.Point(8, 390)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(660, 119)
		Me.Panel1.TabIndex = 45
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(24, 67)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(150, 41)
		Me.Button1.TabIndex = 0
		Me.Button1.Text = "connetti PLC <-> HMI"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Location = New System.Drawing.Point(86, 513)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(114, 13)
		Me.Label13.TabIndex = 46
		Me.Label13.Text = "CAMBIO PASSWORD"
		'
		'TextBox5
		'
		Me.TextBox5.AcceptsReturn = True
		Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox5.Location = New System.Drawing.Point(125, 533)
		Me.TextBox5.MaxLength = 0
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox5.Size = New System.Drawing.Size(120, 20)
		Me.TextBox5.TabIndex = 47
		Me.TextBox5.Text = "192.168.000.001"
		Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(29, 533)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(88, 13)
		Me.Label14.TabIndex = 48
		Me.Label14.Text = "nuova password"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(32, 571)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(150, 41)
		Me.Button2.TabIndex = 49
		Me.Button2.Text = "salva file INI"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'TextBox6
		'
		Me.TextBox6.AcceptsReturn = True
		Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox6.Location = New System.Drawing.Point(482, 579)
		Me.TextBox6.MaxLength = 0
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox6.Size = New System.Drawing.Size(120, 20)
		Me.TextBox6.TabIndex = 52
		Me.TextBox6.Text = "788"
		Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(363, 579)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(111, 13)
		Me.Label15.TabIndex = 53
		Me.Label15.Text = "altezza [pixel]"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBox7
		'
		Me.TextBox7.AcceptsReturn = True
		Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox7.Location = New System.Drawing.Point(482, 551)
		Me.TextBox7.MaxLength = 0
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox7.Size = New System.Drawing.Size(120, 20)
		Me.TextBox7.TabIndex = 50
		Me.TextBox7.Text = "1386"
		Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(360, 551)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(114, 13)
		Me.Label16.TabIndex = 51
		Me.Label16.Text = "larghezza [pixel]"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(422, 527)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(137, 13)
		Me.Label17.TabIndex = 54
		Me.Label17.Text = "RISOLUZIONE SCHERMO"
		'
		'TextBox8
		'
		Me.TextBox8.AcceptsReturn = True
		Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox8.Location = New System.Drawing.Point(527, 60)
		Me.TextBox8.MaxLength = 0
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox8.Size = New System.Drawing.Size(80, 20)
		Me.TextBox8.TabIndex = 39
		Me.TextBox8.Text = "140"
		Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cmdClose
		Me.ClientSize = New System.Drawing.Size(677, 624)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.TextBox6)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.TextBox7)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.TextBox5)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.TextBox4)
		Me.Controls.Add(Me.TextBox3)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.TextBox2)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Frame6)
		Me.Controls.Add(Me.lstDebug)
		Me.Controls.Add(Me.frmCollegamento)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.btnConnessionePLC)
		Me.Controls.Add(Me.btnStopPLC)
		Me.Controls.Add(Me.btnStartPLC)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.btnWriteDBBYTE)
		Me.Controls.Add(Me.btnWriteMerkerBYTE)
		Me.Controls.Add(Me.btnReadMerkerINT)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.btnReadDB_Int)
		Me.Controls.Add(Me.btnReadDB_Byte)
		Me.Controls.Add(Me.btnReadMerkerBYTE)
		Me.Controls.Add(Me.Panel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Esempio Utlizzo LibNoDaVe"
		Me.Frame6.ResumeLayout(False)
		Me.Frame6.PerformLayout()
		Me.frmCollegamento.ResumeLayout(False)
		Me.frmCollegamento.PerformLayout()
		Me.Frame5.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents TextBox2 As System.Windows.Forms.TextBox
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents TextBox3 As System.Windows.Forms.TextBox
	Public WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents TextBox5 As System.Windows.Forms.TextBox
	Public WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Public WithEvents TextBox6 As System.Windows.Forms.TextBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents TextBox7 As System.Windows.Forms.TextBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents TextBox8 As System.Windows.Forms.TextBox
#End Region
End Class
