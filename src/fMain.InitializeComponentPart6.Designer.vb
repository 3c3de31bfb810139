Partial Class fMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Label27.Location = New System.Drawing.Point (490,284)
		Label27.Name = "Label27"
		Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label27.Size = New System.Drawing.Size (66,12)
		Label27.TabIndex = 333
		Label27.Text = "Min. att. chiodi"
		Label28.AutoSize = True
		Label28.BackColor = System.Drawing.SystemColors.Control
		Label28.Cursor = System.Windows.Forms.Cursors.Default
		Label28.Font = New System.Drawing.Font("Arial",6.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Label28.Location = New System.Drawing.Point (490,396)
		Label28.Name = "Label28"
		Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label28.Size = New System.Drawing.Size (66,12)
		Label28.TabIndex = 332
		Label28.Text = "Min. att. chiodi"
		Label29.AutoSize = True
		Label29.BackColor = System.Drawing.SystemColors.Control
		Label29.Cursor = System.Windows.Forms.Cursors.Default
		Label29.Font = New System.Drawing.Font("Arial",6.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Label29.Location = New System.Drawing.Point (490,196)
		Label29.Name = "Label29"
		Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label29.Size = New System.Drawing.Size (66,12)
		Label29.TabIndex = 328
		Label29.Text = "Min. att. chiodi"
		Label30.AutoSize = True
		Label30.BackColor = System.Drawing.SystemColors.Control
		Label30.Cursor = System.Windows.Forms.Cursors.Default
		Label30.Font = New System.Drawing.Font("Arial",6.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Label30.Location = New System.Drawing.Point (490,140)
		Label30.Name = "Label30"
		Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label30.Size = New System.Drawing.Size (66,12)
		Label30.TabIndex = 326
		Label30.Text = "Min. att. chiodi"
		Label31.AutoSize = True
		Label31.BackColor = System.Drawing.SystemColors.Control
		Label31.Cursor = System.Windows.Forms.Cursors.Default
		Label31.Font = New System.Drawing.Font("Arial",6.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Label31.Location = New System.Drawing.Point (490,84)
		Label31.Name = "Label31"
		Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label31.Size = New System.Drawing.Size (66,12)
		Label31.TabIndex = 324
		Label31.Text = "Min. att. chiodi"
		TextBox16.AcceptsReturn = True
		TextBox16.BackColor = System.Drawing.SystemColors.Window
		TextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox16.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox16.Location = New System.Drawing.Point (168,230)
		TextBox16.MaxLength = 0
		TextBox16.Name = "TextBox16"
		TextBox16.ReadOnly = True
		TextBox16.Size = New System.Drawing.Size (130,22)
		TextBox16.TabIndex = 341
		TextBox16.Text = "Text1"
		TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		TextBox17.AcceptsReturn = True
		TextBox17.BackColor = System.Drawing.SystemColors.Window
		TextBox17.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox17.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox17.Location = New System.Drawing.Point (472,230)
		TextBox17.MaxLength = 0
		TextBox17.Name = "TextBox17"
		TextBox17.ReadOnly = True
		TextBox17.Size = New System.Drawing.Size (130,22)
		TextBox17.TabIndex = 342
		TextBox17.Text = "Text1"
		TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Label1.BackColor = System.Drawing.Color.Yellow
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.Font = New System.Drawing.Font("Arial Black",12!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1.Location = New System.Drawing.Point (40,227)
		Label1.Name = "Label1"
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.Size = New System.Drawing.Size (304,25)
		Label1.TabIndex = 315
		Label1.Text = " START"
		Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Label32.AutoSize = True
		Label32.BackColor = System.Drawing.Color.Yellow
		Label32.Cursor = System.Windows.Forms.Cursors.Default
		Label32.Font = New System.Drawing.Font("Arial",8!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Label32.Location = New System.Drawing.Point (115,232)
		Label32.Name = "Label32"
		Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label32.Size = New System.Drawing.Size (53,14)
		Label32.TabIndex = 344
		Label32.Text = "data/ora: "
		Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		Label7.BackColor = System.Drawing.Color.Yellow
		Label7.Cursor = System.Windows.Forms.Cursors.Default
		Label7.Font = New System.Drawing.Font("Arial Black",12!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Label7.Location = New System.Drawing.Point (348,227)
		Label7.Name = "Label7"
		Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label7.Size = New System.Drawing.Size (304,25)
		Label7.TabIndex = 345
		Label7.Text = "STOP"
		Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Label33.AutoSize = True
		Label33.BackColor = System.Drawing.Color.Yellow
		Label33.Cursor = System.Windows.Forms.Cursors.Default
		Label33.Font = New System.Drawing.Font("Arial",8!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Label33.Location = New System.Drawing.Point (422,232)
		Label33.Name = "Label33"
		Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label33.Size = New System.Drawing.Size (53,14)
		Label33.TabIndex = 346
		Label33.Text = "data/ora: "
		Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		TextBox18.AcceptsReturn = True
		TextBox18.BackColor = System.Drawing.SystemColors.Window
		TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox18.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox18.Location = New System.Drawing.Point (472,430)
		TextBox18.MaxLength = 0
		TextBox18.Name = "TextBox18"
		TextBox18.ReadOnly = True
		TextBox18.Size = New System.Drawing.Size (130,22)
		TextBox18.TabIndex = 349
		TextBox18.Text = "Text1"
		TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Label34.AutoSize = True
		Label34.BackColor = System.Drawing.Color.Yellow
		Label34.Cursor = System.Windows.Forms.Cursors.Default
		Label34.Font = New System.Drawing.Font("Arial",8!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Label34.Location = New System.Drawing.Point (422,432)
		Label34.Name = "Label34"
		Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label34.Size = New System.Drawing.Size (53,14)
		Label34.TabIndex = 352
		Label34.Text = "data/ora: "
		Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		Label35.BackColor = System.Drawing.Color.Yellow
		Label35.Cursor = System.Windows.Forms.Cursors.Default
		Label35.Font = New System.Drawing.Font("Arial Black",12!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Label35.Location = New System.Drawing.Point (348,427)
		Label35.Name = "Label35"
		Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label35.Size = New System.Drawing.Size (304,25)
		Label35.TabIndex = 351
		Label35.Text = "STOP"
		Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Label36.AutoSize = True
		Label36.BackColor = System.Drawing.Color.Yellow
		Label36.Cursor = System.Windows.Forms.Cursors.Default
		Label36.Font = New System.Drawing.Font("Arial",8!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Label36.Location = New System.Drawing.Point (115,433)
		Label36.Name = "Label36"
		Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label36.Size = New System.Drawing.Size (53,14)
		Label36.TabIndex = 350
		Label36.Text = "data/ora: "
		Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		TextBox19.AcceptsReturn = True
		TextBox19.BackColor = System.Drawing.SystemColors.Window
		TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox19.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox19.Location = New System.Drawing.Point (168,430)
		TextBox19.MaxLength = 0
		TextBox19.Name = "TextBox19"
		TextBox19.ReadOnly = True
		TextBox19.Size = New System.Drawing.Size (130,22)
		TextBox19.TabIndex = 348
		TextBox19.Text = "Text1"
		TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Label37.BackColor = System.Drawing.Color.Yellow
		Label37.Cursor = System.Windows.Forms.Cursors.Default
		Label37.Font = New System.Drawing.Font("Arial Black",12!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Label37.Location = New System.Drawing.Point (40,427)
		Label37.Name = "Label37"
		Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label37.Size = New System.Drawing.Size (304,25)
		Label37.TabIndex = 347
		Label37.Text = "START"
		Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		TextBox20.AcceptsReturn = True
		TextBox20.BackColor = System.Drawing.SystemColors.Window
		TextBox20.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox20.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox20.Location = New System.Drawing.Point (470,629)
		TextBox20.MaxLength = 0
		TextBox20.Name = "TextBox20"
		TextBox20.ReadOnly = True
		TextBox20.Size = New System.Drawing.Size (130,22)
		TextBox20.TabIndex = 355
		TextBox20.Text = "Text1"
		TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Label38.AutoSize = True
		Label38.BackColor = System.Drawing.Color.Yellow
		Label38.Cursor = System.Windows.Forms.Cursors.Default
		Label38.Font = New System.Drawing.Font("Arial",8!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Label38.Location = New System.Drawing.Point (420,631)
		Label38.Name = "Label38"
		Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label38.Size = New System.Drawing.Size (53,14)
		Label38.TabIndex = 358
		Label38.Text = "data/ora: "
		Label38.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		Label39.BackColor = System.Drawing.Color.Yellow
		Label39.Cursor = System.Windows.Forms.Cursors.Default
		Label39.Font = New System.Drawing.Font("Arial Black",12!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Label39.Location = New System.Drawing.Point (348,626)
		Label39.Name = "Label39"
		Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label39.Size = New System.Drawing.Size (304,25)
		Label39.TabIndex = 357
		Label39.Text = "STOP"
		Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Label40.AutoSize = True
		Label40.BackColor = System.Drawing.Color.Yellow
		Label40.Cursor = System.Windows.Forms.Cursors.Default
		Label40.Font = New System.Drawing.Font("Arial",8!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Label40.Location = New System.Drawing.Point (113,632)
		Label40.Name = "Label40"
		Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label40.Size = New System.Drawing.Size (53,14)
		Label40.TabIndex = 356
		Label40.Text = "data/ora: "
		Label40.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		TextBox21.AcceptsReturn = True
		TextBox21.BackColor = System.Drawing.SystemColors.Window
		TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox21.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox21.Location = New System.Drawing.Point (166,629)
		TextBox21.MaxLength = 0
		TextBox21.Name = "TextBox21"
		TextBox21.ReadOnly = True
		TextBox21.Size = New System.Drawing.Size (130,22)
		TextBox21.TabIndex = 354
		TextBox21.Text = "Text1"
		TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Label41.BackColor = System.Drawing.Color.Yellow
		Label41.Cursor = System.Windows.Forms.Cursors.Default
		Label41.Font = New System.Drawing.Font("Arial Black",12!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Label41.Location = New System.Drawing.Point (40,626)
		Label41.Name = "Label41"
		Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label41.Size = New System.Drawing.Size (304,25)
		Label41.TabIndex = 353
		Label41.Text = "START"
		Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Label42.AutoSize = True
		Label42.BackColor = System.Drawing.Color.Yellow
		Label42.Cursor = System.Windows.Forms.Cursors.Default
		Label42.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Label42.Location = New System.Drawing.Point (10,91)
		Label42.Name = "Label42"
		Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label42.Size = New System.Drawing.Size (24,24)
		Label42.TabIndex = 359
		Label42.Text = "U"
		Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label43.AutoSize = True
		Label43.BackColor = System.Drawing.Color.Yellow
		Label43.Cursor = System.Windows.Forms.Cursors.Default
		Label43.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Label43.Location = New System.Drawing.Point (10,116)
		Label43.Name = "Label43"
		Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label43.Size = New System.Drawing.Size (25,24)
		Label43.TabIndex = 360
		Label43.Text = "R"
		Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label44.AutoSize = True
		Label44.BackColor = System.Drawing.Color.Yellow
		Label44.Cursor = System.Windows.Forms.Cursors.Default
		Label44.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Label44.Location = New System.Drawing.Point (10,141)
		Label44.Name = "Label44"
		Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label44.Size = New System.Drawing.Size (24,24)
		Label44.TabIndex = 361
		Label44.Text = "N"
		Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label45.AutoSize = True
		Label45.BackColor = System.Drawing.Color.Yellow
		Label45.Cursor = System.Windows.Forms.Cursors.Default
		Label45.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Label45.Location = New System.Drawing.Point (10,166)
		Label45.Name = "Label45"
		Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label45.Size = New System.Drawing.Size (26,24)
		Label45.TabIndex = 362
		Label45.Text = "O"
		Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Panel1.BackColor = System.Drawing.Color.Yellow
		Panel1.Location = New System.Drawing.Point (5,61)
		Panel1.Name = "Panel1"
		Panel1.Size = New System.Drawing.Size (35,192)
		Panel1.TabIndex = 364
		Panel2.BackColor = System.Drawing.Color.Yellow
		Panel2.Controls.Add(Label46)
		Panel2.Controls.Add(Label47)
		Panel2.Controls.Add(Label48)
		Panel2.Controls.Add(Label49)
		Panel2.Controls.Add(Label50)
		Panel2.Location = New System.Drawing.Point (5,261)
		Panel2.Name = "Panel2"
		Panel2.Size = New System.Drawing.Size (35,192)
		Panel2.TabIndex = 371
		Label46.AutoSize = True
		Label46.BackColor = System.Drawing.Color.Yellow
		Label46.Cursor = System.Windows.Forms.Cursors.Default
		Label46.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Label46.Location = New System.Drawing.Point (5,108)
		Label46.Name = "Label46"
		Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label46.Size = New System.Drawing.Size (26,24)
		Label46.TabIndex = 367
		Label46.Text = "O"
		Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label47.AutoSize = True
		Label47.BackColor = System.Drawing.Color.Yellow
		Label47.Cursor = System.Windows.Forms.Cursors.Default
		Label47.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Label47.Location = New System.Drawing.Point (5,83)
		Label47.Name = "Label47"
		Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label47.Size = New System.Drawing.Size (24,24)
		Label47.TabIndex = 366
		Label47.Text = "N"
		Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label48.AutoSize = True
		Label48.BackColor = System.Drawing.Color.Yellow
		Label48.Cursor = System.Windows.Forms.Cursors.Default
		Label48.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Label48.Location = New System.Drawing.Point (5,58)
		Label48.Name = "Label48"
		Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label48.Size = New System.Drawing.Size (25,24)
		Label48.TabIndex = 365
		Label48.Text = "R"
		Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label49.AutoSize = True
		Label49.BackColor = System.Drawing.Color.Yellow
		Label49.Cursor = System.Windows.Forms.Cursors.Default
		Label49.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Label49.Location = New System.Drawing.Point (5,33)
		Label49.Name = "Label49"
		Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label49.Size = New System.Drawing.Size (24,24)
		Label49.TabIndex = 364
		Label49.Text = "U"
		Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label50.AutoSize = True
		Label50.BackColor = System.Drawing.Color.Yellow
		Label50.Cursor = System.Windows.Forms.Cursors.Default
		Label50.Font = New System.Drawing.Font("Arial",15.75!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Label50.Location = New System.Drawing.Point (5,8)
		Label50.Name = "Label50"
		Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label50.Size = New System.Drawing.Size (23,24)
		Label50.TabIndex = 363
		Label50.Text = "T"
		Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Panel3.BackColor = System.Drawing.Color.Yellow
		Panel3.Controls.Add(Label51)
		Panel3.Controls.Add(Label53)
		Panel3.Controls.Add(Label54)
		Panel3.Controls.Add(Label55)
		Panel3.Controls.Add(Label56)
		Panel3.Location = New System.Drawing.Point (5,460)
		Panel3.Name = "Panel3"
		Panel3.Size = New System.Drawing.Size (35,192)
		Panel3.TabIndex = 378
		Label51.AutoSize = True
		Label51.BackColor = System.Drawing.Color.Yellow
		Label51.Cursor = System.Windows.Forms.Cursors.Default
		Label51.Font = New System.Drawing.Font("Arial",15.0!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Label51.Location = New System.Drawing.Point (5,107)
		Label51.Name = "Label51"
		Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label51.Size = New System.Drawing.Size (26,24)
		Label51.TabIndex = 367
		Label51.Text = "O"
		Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label53.AutoSize = True
		Label53.BackColor = System.Drawing.Color.Yellow
		Label53.Cursor = System.Windows.Forms.Cursors.Default
		Label53.Font = New System.Drawing.Font("Arial",15.0!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Label53.Location = New System.Drawing.Point (5,82)
		Label53.Name = "Label53"
		Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label53.Size = New System.Drawing.Size (24,24)
		Label53.TabIndex = 366
		Label53.Text = "N"
		Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label54.AutoSize = True
		Label54.BackColor = System.Drawing.Color.Yellow
		Label54.Cursor = System.Windows.Forms.Cursors.Default
		Label54.Font = New System.Drawing.Font("Arial",15.0!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Label54.Location = New System.Drawing.Point (5,57)
		Label54.Name = "Label54"
		Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label54.Size = New System.Drawing.Size (24,24)
		Label54.TabIndex = 365
		Label54.Text = "R"
		Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label55.AutoSize = True
		Label55.BackColor = System.Drawing.Color.Yellow
		Label55.Cursor = System.Windows.Forms.Cursors.Default
		Label55.Font = New System.Drawing.Font("Arial",15.0!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Label55.Location = New System.Drawing.Point (5,32)
		Label55.Name = "Label55"
		Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label55.Size = New System.Drawing.Size (24,24)
		Label55.TabIndex = 364
		Label55.Text = "U"
		Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label56.AutoSize = True
		Label56.BackColor = System.Drawing.Color.Yellow
		Label56.Cursor = System.Windows.Forms.Cursors.Default
		Label56.Font = New System.Drawing.Font("Arial",15.0!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Label56.Location = New System.Drawing.Point (5,7)
		Label56.Name = "Label56"
		Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label56.Size = New System.Drawing.Size (23,24)
		Label56.TabIndex = 363
		Label56.Text = "T"
		Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF (96!,96!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.AutoScroll = True
		Me.AutoSize = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size (1370,750)
		Me.Controls.Add(Label45)
		Me.Controls.Add(Label44)
		Me.Controls.Add(Label43)
		Me.Controls.Add(Label42)
		Me.Controls.Add(TextBox20)
		Me.Controls.Add(Label38)
		Me.Controls.Add(Label39)
		Me.Controls.Add(Label40)
		Me.Controls.Add(TextBox21)
		Me.Controls.Add(Label41)
		Me.Controls.Add(TextBox18)
		Me.Controls.Add(Label34)
		Me.Controls.Add(Label35)
		Me.Controls.Add(Label36)
		Me.Controls.Add(TextBox19)
		Me.Controls.Add(Label37)
		Me.Controls.Add(TextBox17)
		Me.Controls.Add(Label33)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label32)
		Me.Controls.Add(TextBox16)
		Me.Controls.Add(TextBox7)
		Me.Controls.Add(TextBox8)
		Me.Controls.Add(TextBox9)
		Me.Controls.Add(TextBox10)
		Me.Controls.Add(TextBox11)
		Me.Controls.Add(TextBox12)
		Me.Controls.Add(TextBox13)
		Me.Controls.Add(TextBox14)
		Me.Controls.Add(TextBox15)
		Me.Controls.Add(Label23)
		Me.Controls.Add(Label24)
		Me.Controls.Add(Label25)
		Me.Controls.Add(Label26)
		Me.Controls.Add(Label27)
		Me.Controls.Add(Label28)
		Me.Controls.Add(Label29)
		Me.Controls.Add(Label30)
		Me.Controls.Add(Label31)
		Me.Controls.Add(TextBox4)
		Me.Controls.Add(TextBox5)
		Me.Controls.Add(TextBox6)
		Me.Controls.Add(Label20)
		Me.Controls.Add(Label21)
		Me.Controls.Add(Label22)
		Me.Controls.Add(Label1)
		Me.Controls.Add(TextBox3)
		Me.Controls.Add(TextBox2)
		Me.Controls.Add(TextBox1)
		Me.Controls.Add(Button10)
		Me.Controls.Add(Button9)
		Me.Controls.Add(Button8)
		Me.Controls.Add(Button7)
		Me.Controls.Add(Button6)
		Me.Controls.Add(Button5)
		Me.Controls.Add(Button4)
		Me.Controls.Add(Button3)
		Me.Controls.Add(Button2)
		Me.Controls.Add(Button1)
		Me.Controls.Add(cmdMacchina7)
		Me.Controls.Add(StatusBar1)
		Me.Controls.Add(_Start1_1)
		Me.Controls.Add(stopMacchina)
		Me.Controls.Add(_Start_0)
		Me.Controls.Add(_Text1_8)
		Me.Controls.Add(_Text2_8)
		Me.Controls.Add(_Text4_8)
		Me.Controls.Add(_Text5_8)
		Me.Controls.Add(_Text6_8)
		Me.Controls.Add(_Text7_8)
		Me.Controls.Add(_Text8_8)
		Me.Controls.Add(_Text9_8)
		Me.Controls.Add(_Text10_8)
		Me.Controls.Add(_Text11_8)
		Me.Controls.Add(_Text12_8)
		Me.Controls.Add(_Text13_8)
		Me.Controls.Add(_Text14_8)
		Me.Controls.Add(_Text16_2)
		Me.Controls.Add(_Text15_2)
		Me.Controls.Add(_Text14_7)
		Me.Controls.Add(_Text13_7)
		Me.Controls.Add(_Text12_7)
		Me.Controls.Add(_Text11_7)
		Me.Controls.Add(_Text10_7)
		Me.Controls.Add(_Text9_7)
		Me.Controls.Add(_Text8_7)
		Me.Controls.Add(_Text7_7)
		Me.Controls.Add(_Text6_7)
		Me.Controls.Add(_Text5_7)
		Me.Controls.Add(_Text4_7)
		Me.Controls.Add(_Text2_7)
		Me.Controls.Add(_Text1_7)
		Me.Controls.Add(_Text14_6)
		Me.Controls.Add(_Text13_6)
		Me.Controls.Add(_Text12_6)
		Me.Controls.Add(_Text11_6)
		Me.Controls.Add(_Text10_6)
		Me.Controls.Add(_Text9_6)
		Me.Controls.Add(_Text8_6)
		Me.Controls.Add(_Text7_6)
		Me.Controls.Add(_Text6_6)
		Me.Controls.Add(_Text5_6)
		Me.Controls.Add(_Text4_6)
		Me.Controls.Add(_Text2_6)
		Me.Controls.Add(_Text1_6)
		Me.Controls.Add(_Text1_5)
		Me.Controls.Add(_Text2_5)
		Me.Controls.Add(_Text4_5)
		Me.Controls.Add(_Text5_5)
		Me.Controls.Add(_Text6_5)
		Me.Controls.Add(_Text7_5)
		Me.Controls.Add(_Text8_5)
		Me.Controls.Add(_Text9_5)
		Me.Controls.Add(_Text10_5)
		Me.Controls.Add(_Text11_5)
		Me.Controls.Add(_Text12_5)
		Me.Controls.Add(_Text13_5)
		Me.Controls.Add(_Text14_5)
		Me.Controls.Add(_Text16_1)
		Me.Controls.Add(_Text15_1)
		Me.Controls.Add(_Text14_4)
		Me.Controls.Add(_Text13_4)
		Me.Controls.Add(_Text12_4)
		Me.Controls.Add(_Text11_4)
		Me.Controls.Add(_Text10_4)
		Me.Controls.Add(_Text9_4)
		Me.Controls.Add(_Text8_4)
		Me.Controls.Add(_Text7_4)
		Me.Controls.Add(_Text6_4)
		Me.Controls.Add(_Text5_4)
		Me.Controls.Add(_Text4_4)
		Me.Controls.Add(_Text2_4)
		Me.Controls.Add(_Text1_4)
		Me.Controls.Add(_Text14_3)
		Me.Controls.Add(_Text13_3)
		Me.Controls.Add(_Text12_3)
		Me.Controls.Add(_Text11_3)
		Me.Controls.Add(_Text10_3)
		Me.Controls.Add(_Text9_3)
		Me.Controls.Add(_Text8_3)
		Me.Controls.Add(_Text7_3)
		Me.Controls.Add(_Text6_3)
		Me.Controls.Add(_Text5_3)
		Me.Controls.Add(_Text4_3)
		Me.Controls.Add(_Text2_3)
		Me.Controls.Add(_Text1_3)
		Me.Controls.Add(_Text14_2)
		Me.Controls.Add(_Text13_2)
		Me.Controls.Add(_Text12_2)
		Me.Controls.Add(_Text11_2)
		Me.Controls.Add(_Text10_2)
		Me.Controls.Add(_Text9_2)
		Me.Controls.Add(_Text8_2)
		Me.Controls.Add(_Text7_2)
		Me.Controls.Add(_Text6_2)
		Me.Controls.Add(_Text5_2)
		Me.Controls.Add(_Text4_2)
		Me.Controls.Add(_Text2_2)
		Me.Controls.Add(_Text1_2)
		Me.Controls.Add(_Text1_1)
		Me.Controls.Add(_Text2_1)
		Me.Controls.Add(_Text4_1)
		Me.Controls.Add(_Text5_1)
		Me.Controls.Add(_Text6_1)
		Me.Controls.Add(_Text7_1)
		Me.Controls.Add(_Text8_1)
		Me.Controls.Add(_Text9_1)
		Me.Controls.Add(_Text10_1)
		Me.Controls.Add(_Text11_1)
		Me.Controls.Add(_Text12_1)
		Me.Controls.Add(_Text13_1)
		Me.Controls.Add(_Text14_1)
		Me.Controls.Add(cmdMacchina6)
		Me.Controls.Add(cmdMacchina5)
		Me.Controls.Add(cmdMacchina4)
		Me.Controls.Add(cmdMacchina3)
		Me.Controls.Add(cmdMacchina1)
		Me.Controls.Add(_Text16_0)
		Me.Controls.Add(_Text15_0)
		Me.Controls.Add(_Text14_0)
		Me.Controls.Add(_Text13_0)
		Me.Controls.Add(_Text12_0)
		Me.Controls.Add(_Text11_0)
		Me.Controls.Add(_Text10_0)
		Me.Controls.Add(_Text9_0)
		Me.Controls.Add(_Text8_0)
		Me.Controls.Add(_Text7_0)
		Me.Controls.Add(_Text6_0)
		Me.Controls.Add(_Text5_0)
		Me.Controls.Add(_Text4_0)
		Me.Controls.Add(cmdMacchina2)
		Me.Controls.Add(_Text2_0)
		Me.Controls.Add(_Text1_0)
		Me.Controls.Add(_Label3_8)
		Me.Controls.Add(_Label4_8)
		Me.Controls.Add(_Label5_8)
		Me.Controls.Add(_Label6_8)
		Me.Controls.Add(_Label8_8)
		Me.Controls.Add(_Label9_8)
		Me.Controls.Add(_Label10_8)
		Me.Controls.Add(_Label11_8)
		Me.Controls.Add(_Label12_8)
		Me.Controls.Add(_Label13_8)
		Me.Controls.Add(_Label14_8)
		Me.Controls.Add(_Label15_8)
		Me.Controls.Add(_Label16_8)
		Me.Controls.Add(_Label17_8)
		Me.Controls.Add(_Label19_2)
		Me.Controls.Add(_Label18_2)
		Me.Controls.Add(_Label17_7)
		Me.Controls.Add(_Label16_7)
		Me.Controls.Add(_Label15_7)
		Me.Controls.Add(_Label14_7)
		Me.Controls.Add(_Label13_7)
		Me.Controls.Add(_Label12_7)
		Me.Controls.Add(_Label11_7)
		Me.Controls.Add(_Label10_7)
		Me.Controls.Add(_Label9_7)
		Me.Controls.Add(_Label8_7)
		Me.Controls.Add(_Label6_7)
		Me.Controls.Add(_Label5_7)
		Me.Controls.Add(_Label4_7)
		Me.Controls.Add(_Label3_7)
		Me.Controls.Add(_Label17_6)
		Me.Controls.Add(_Label16_6)
		Me.Controls.Add(_Label15_6)
		Me.Controls.Add(_Label14_6)
		Me.Controls.Add(_Label13_6)
		Me.Controls.Add(_Label12_6)
		Me.Controls.Add(_Label11_6)
		Me.Controls.Add(_Label10_6)
		Me.Controls.Add(_Label9_6)
		Me.Controls.Add(_Label8_6)
		Me.Controls.Add(_Label6_6)
		Me.Controls.Add(_Label5_6)
		Me.Controls.Add(_Label4_6)
		Me.Controls.Add(_Label3_6)
		Me.Controls.Add(_Label3_5)
		Me.Controls.Add(_Label4_5)
		Me.Controls.Add(_Label5_5)
		Me.Controls.Add(_Label6_5)
		Me.Controls.Add(_Label8_5)
		Me.Controls.Add(_Label9_5)
		Me.Controls.Add(_Label10_5)
		Me.Controls.Add(_Label11_5)
		Me.Controls.Add(_Label12_5)
		Me.Controls.Add(_Label13_5)
		Me.Controls.Add(_Label14_5)
		Me.Controls.Add(_Label15_5)
		Me.Controls.Add(_Label16_5)
		Me.Controls.Add(_Label17_5)
		Me.Controls.Add(_Label19_1)
		Me.Controls.Add(_Label18_1)
		Me.Controls.Add(_Label17_4)
		Me.Controls.Add(_Label16_4)
		Me.Controls.Add(_Label15_4)
		Me.Controls.Add(_Label14_4)
		Me.Controls.Add(_Label13_4)
		Me.Controls.Add(_Label12_4)
		Me.Controls.Add(_Label11_4)
		Me.Controls.Add(_Label10_4)
		Me.Controls.Add(_Label9_4)
		Me.Controls.Add(_Label8_4)
		Me.Controls.Add(_Label6_4)
		Me.Controls.Add(_Label5_4)
		Me.Controls.Add(_Label4_4)
		Me.Controls.Add(_Label3_4)
		Me.Controls.Add(_Label17_3)
		Me.Controls.Add(_Label16_3)
		Me.Controls.Add(_Label15_3)
		Me.Controls.Add(_Label14_3)
		Me.Controls.Add(_Label13_3)
		Me.Controls.Add(_Label12_3)
		Me.Controls.Add(_Label11_3)
		Me.Controls.Add(_Label10_3)
		Me.Controls.Add(_Label9_3)
		Me.Controls.Add(_Label8_3)
		Me.Controls.Add(_Label6_3)
		Me.Controls.Add(_Label5_3)
		Me.Controls.Add(_Label4_3)
		Me.Controls.Add(_Label3_3)
		Me.Controls.Add(_Label17_2)
		Me.Controls.Add(_Label16_2)
		Me.Controls.Add(_Label15_2)
		Me.Controls.Add(_Label14_2)
		Me.Controls.Add(_Label13_2)
		Me.Controls.Add(_Label12_2)
		Me.Controls.Add(_Label11_2)
		Me.Controls.Add(_Label10_2)
		Me.Controls.Add(_Label9_2)
		Me.Controls.Add(_Label8_2)
		Me.Controls.Add(_Label6_2)
		Me.Controls.Add(_Label5_2)
		Me.Controls.Add(_Label4_2)
		Me.Controls.Add(_Label3_2)
		Me.Controls.Add(_Label3_1)
		Me.Controls.Add(_Label4_1)
		Me.Controls.Add(_Label5_1)
		Me.Controls.Add(_Label6_1)
		Me.Controls.Add(_Label8_1)
		Me.Controls.Add(_Label9_1)
		Me.Controls.Add(_Label10_1)
		Me.Controls.Add(_Label11_1)
		Me.Controls.Add(_Label12_1)
		Me.Controls.Add(_Label13_1)
		Me.Controls.Add(_Label14_1)
		Me.Controls.Add(_Label15_1)
		Me.Controls.Add(_Label16_1)
		Me.Controls.Add(_Label17_1)
		Me.Controls.Add(_Label19_0)
		Me.Controls.Add(_Label18_0)
		Me.Controls.Add(_Label17_0)
		Me.Controls.Add(_Label16_0)
		Me.Controls.Add(_Label15_0)
		Me.Controls.Add(_Label14_0)
		Me.Controls.Add(_Label13_0)
		Me.Controls.Add(_Label12_0)
		Me.Controls.Add(_Label11_0)
		Me.Controls.Add(_Label10_0)
		Me.Controls.Add(_Label9_0)
		Me.Controls.Add(_Label8_0)
		Me.Controls.Add(_Label6_0)
		Me.Controls.Add(_Label5_0)
		Me.Controls.Add(_Label4_0)
		Me.Controls.Add(_Label3_0)
		Me.Controls.Add(_Label2_0)
		Me.Controls.Add(MainMenu1)
		Me.Controls.Add(Panel1)
		Me.Controls.Add(Panel2)
		Me.Controls.Add(Panel3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif",9.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me.Name = "fMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Stuffer Lot Tracking"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		MainMenu1.ResumeLayout(false)
		MainMenu1.PerformLayout
		CType(Me.CmdTurno2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.CmdTurno3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.CmdTurno4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.CmdTurno5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.CmdTurno6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.CmdTurno7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Start,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Start1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text10,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text11,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text12,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text13,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text14,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text15,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text16,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Text9,System.ComponentModel.ISupportInitialize).EndInit
		StatusBar1.ResumeLayout(false)
		StatusBar1.PerformLayout
		CType(Me.CmdTurno1,System.ComponentModel.ISupportInitialize).EndInit
		Panel2.ResumeLayout(false)
		Panel2.PerformLayout
		Panel3.ResumeLayout(false)
		Panel3.PerformLayout
		Me.ResumeLayout(false)
		Me.PerformLayout
	End Sub
#End Region 
End Class
