Partial Class fMain
    Inherits System.Windows.Forms.Form

    'OPMERKING: De volgende procedure is vereist voor de Windows Form-ontwerper
    'Kan worden gewijzigd met behulp van de Windows Form-ontwerper.  
    'Gebruik de code-editor niet om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.tbStart = New System.Windows.Forms.MaskedTextBox()
        Me.ssStatus = New System.Windows.Forms.StatusStrip()
        Me.tsslConnection = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslReceived = New System.Windows.Forms.ToolStripStatusLabel()
        Me.bSend = New System.Windows.Forms.Button()
        Me.tStatus = New System.Windows.Forms.Timer(Me.components)
        Me.bStop = New System.Windows.Forms.Button()
        Me.TbTime1 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime2 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime3 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime4 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime5 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime6 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown6 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown5 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown4 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown3 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown2 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown1 = New System.Windows.Forms.MaskedTextBox()
        Me.TCountDown = New System.Windows.Forms.Timer(Me.components)
        Me.CbAlert1 = New System.Windows.Forms.CheckBox()
        Me.CbAlert2 = New System.Windows.Forms.CheckBox()
        Me.CbAlert3 = New System.Windows.Forms.CheckBox()
        Me.CbAlert4 = New System.Windows.Forms.CheckBox()
        Me.CbAlert5 = New System.Windows.Forms.CheckBox()
        Me.CbAlert6 = New System.Windows.Forms.CheckBox()
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.TbPlus6 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus5 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus4 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus3 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus2 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus1 = New System.Windows.Forms.MaskedTextBox()
        Me.LaPlus1 = New System.Windows.Forms.Label()
        Me.LaPlus2 = New System.Windows.Forms.Label()
        Me.LaPlus4 = New System.Windows.Forms.Label()
        Me.LaPlus3 = New System.Windows.Forms.Label()
        Me.LaPlus6 = New System.Windows.Forms.Label()
        Me.LaPlus5 = New System.Windows.Forms.Label()
        Me.LaPlus12 = New System.Windows.Forms.Label()
        Me.LaPlus11 = New System.Windows.Forms.Label()
        Me.LaPlus10 = New System.Windows.Forms.Label()
        Me.LaPlus9 = New System.Windows.Forms.Label()
        Me.LaPlus8 = New System.Windows.Forms.Label()
        Me.LaPlus7 = New System.Windows.Forms.Label()
        Me.TbPlus12 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus11 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus10 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus9 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus8 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus7 = New System.Windows.Forms.MaskedTextBox()
        Me.CbAlert12 = New System.Windows.Forms.CheckBox()
        Me.CbAlert11 = New System.Windows.Forms.CheckBox()
        Me.CbAlert10 = New System.Windows.Forms.CheckBox()
        Me.CbAlert9 = New System.Windows.Forms.CheckBox()
        Me.CbAlert8 = New System.Windows.Forms.CheckBox()
        Me.CbAlert7 = New System.Windows.Forms.CheckBox()
        Me.TbCountDown12 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown11 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown10 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown9 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown8 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown7 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime12 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime11 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime10 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime9 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime8 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime7 = New System.Windows.Forms.MaskedTextBox()
        Me.LaPlus14 = New System.Windows.Forms.Label()
        Me.LaPlus13 = New System.Windows.Forms.Label()
        Me.TbPlus14 = New System.Windows.Forms.MaskedTextBox()
        Me.TbPlus13 = New System.Windows.Forms.MaskedTextBox()
        Me.CbAlert15 = New System.Windows.Forms.CheckBox()
        Me.CbAlert14 = New System.Windows.Forms.CheckBox()
        Me.CbAlert13 = New System.Windows.Forms.CheckBox()
        Me.TbCountDown15 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown14 = New System.Windows.Forms.MaskedTextBox()
        Me.TbCountDown13 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime15 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime14 = New System.Windows.Forms.MaskedTextBox()
        Me.TbTime13 = New System.Windows.Forms.MaskedTextBox()
        Me.LaInfo1 = New System.Windows.Forms.TextBox()
        Me.LaInfo2 = New System.Windows.Forms.TextBox()
        Me.LaInfo3 = New System.Windows.Forms.TextBox()
        Me.LaInfo4 = New System.Windows.Forms.TextBox()
        Me.LaInfo5 = New System.Windows.Forms.TextBox()
        Me.LaInfo6 = New System.Windows.Forms.TextBox()
        Me.LaInfo7 = New System.Windows.Forms.TextBox()
        Me.LaInfo8 = New System.Windows.Forms.TextBox()
        Me.LaInfo9 = New System.Windows.Forms.TextBox()
        Me.LaInfo10 = New System.Windows.Forms.TextBox()
        Me.LaInfo11 = New System.Windows.Forms.TextBox()
        Me.LaInfo12 = New System.Windows.Forms.TextBox()
        Me.LaInfo13 = New System.Windows.Forms.TextBox()
        Me.LaInfo14 = New System.Windows.Forms.TextBox()
        Me.LaInfo15 = New System.Windows.Forms.TextBox()
        Me.CbProfile = New System.Windows.Forms.ComboBox()
        Me.BuNewProfile = New System.Windows.Forms.Button()
        Me.BuDeleteProfile = New System.Windows.Forms.Button()
        Me.BuEdit = New System.Windows.Forms.Button()
        Me.BuSave = New System.Windows.Forms.Button()
        Me.BuCancel = New System.Windows.Forms.Button()
        Me.CbShow15 = New System.Windows.Forms.CheckBox()
        Me.CbShow14 = New System.Windows.Forms.CheckBox()
        Me.CbShow13 = New System.Windows.Forms.CheckBox()
        Me.CbShow12 = New System.Windows.Forms.CheckBox()
        Me.CbShow11 = New System.Windows.Forms.CheckBox()
        Me.CbShow10 = New System.Windows.Forms.CheckBox()
        Me.CbShow9 = New System.Windows.Forms.CheckBox()
        Me.CbShow8 = New System.Windows.Forms.CheckBox()
        Me.CbShow7 = New System.Windows.Forms.CheckBox()
        Me.CbShow6 = New System.Windows.Forms.CheckBox()
        Me.CbShow5 = New System.Windows.Forms.CheckBox()
        Me.CbShow4 = New System.Windows.Forms.CheckBox()
        Me.CbShow3 = New System.Windows.Forms.CheckBox()
        Me.CbShow2 = New System.Windows.Forms.CheckBox()
        Me.CbShow1 = New System.Windows.Forms.CheckBox()
        Me.pbITS = New System.Windows.Forms.PictureBox()
        Me.bIP = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ssStatus.SuspendLayout()
        CType(Me.pbITS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbStart
        '
        Me.tbStart.BackColor = System.Drawing.Color.Black
        Me.tbStart.Font = New System.Drawing.Font("Calibri", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbStart.ForeColor = System.Drawing.Color.White
        Me.tbStart.Location = New System.Drawing.Point(321, 67)
        Me.tbStart.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbStart.Mask = "00:00:00"
        Me.tbStart.Name = "tbStart"
        Me.tbStart.Size = New System.Drawing.Size(310, 86)
        Me.tbStart.TabIndex = 11
        Me.tbStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ssStatus
        '
        Me.ssStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ssStatus.AutoSize = False
        Me.ssStatus.Dock = System.Windows.Forms.DockStyle.None
        Me.ssStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslConnection, Me.tsslReceived})
        Me.ssStatus.Location = New System.Drawing.Point(0, 965)
        Me.ssStatus.Name = "ssStatus"
        Me.ssStatus.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.ssStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ssStatus.Size = New System.Drawing.Size(982, 54)
        Me.ssStatus.SizingGrip = False
        Me.ssStatus.TabIndex = 16
        Me.ssStatus.TabStop = True
        '
        'tsslConnection
        '
        Me.tsslConnection.AutoSize = False
        Me.tsslConnection.BackColor = System.Drawing.Color.Black
        Me.tsslConnection.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslConnection.ForeColor = System.Drawing.Color.White
        Me.tsslConnection.Name = "tsslConnection"
        Me.tsslConnection.Size = New System.Drawing.Size(490, 49)
        Me.tsslConnection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsslReceived
        '
        Me.tsslReceived.AutoSize = False
        Me.tsslReceived.BackColor = System.Drawing.Color.Black
        Me.tsslReceived.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslReceived.ForeColor = System.Drawing.Color.White
        Me.tsslReceived.Name = "tsslReceived"
        Me.tsslReceived.Size = New System.Drawing.Size(490, 49)
        Me.tsslReceived.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bSend
        '
        Me.bSend.BackColor = System.Drawing.Color.Lime
        Me.bSend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bSend.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSend.ForeColor = System.Drawing.Color.Black
        Me.bSend.Location = New System.Drawing.Point(638, 103)
        Me.bSend.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.bSend.Name = "bSend"
        Me.bSend.Size = New System.Drawing.Size(152, 50)
        Me.bSend.TabIndex = 17
        Me.bSend.Text = "SEND TO DISPLAY"
        Me.bSend.UseVisualStyleBackColor = False
        '
        'tStatus
        '
        Me.tStatus.Enabled = True
        Me.tStatus.Interval = 1000
        '
        'bStop
        '
        Me.bStop.BackColor = System.Drawing.Color.Red
        Me.bStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bStop.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bStop.ForeColor = System.Drawing.Color.White
        Me.bStop.Location = New System.Drawing.Point(797, 103)
        Me.bStop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.bStop.Name = "bStop"
        Me.bStop.Size = New System.Drawing.Size(152, 51)
        Me.bStop.TabIndex = 20
        Me.bStop.Text = "CLEAR SCREENS"
        Me.bStop.UseVisualStyleBackColor = False
        '
        'TbTime1
        '
        Me.TbTime1.BackColor = System.Drawing.Color.Black
        Me.TbTime1.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime1.ForeColor = System.Drawing.Color.White
        Me.TbTime1.Location = New System.Drawing.Point(480, 159)
        Me.TbTime1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime1.Mask = "00:00:00"
        Me.TbTime1.Name = "TbTime1"
        Me.TbTime1.ReadOnly = True
        Me.TbTime1.Size = New System.Drawing.Size(151, 47)
        Me.TbTime1.TabIndex = 22
        Me.TbTime1.Tag = "1"
        Me.TbTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime2
        '
        Me.TbTime2.BackColor = System.Drawing.Color.Black
        Me.TbTime2.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime2.ForeColor = System.Drawing.Color.White
        Me.TbTime2.Location = New System.Drawing.Point(480, 212)
        Me.TbTime2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime2.Mask = "00:00:00"
        Me.TbTime2.Name = "TbTime2"
        Me.TbTime2.ReadOnly = True
        Me.TbTime2.Size = New System.Drawing.Size(151, 47)
        Me.TbTime2.TabIndex = 25
        Me.TbTime2.Tag = "2"
        Me.TbTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime3
        '
        Me.TbTime3.BackColor = System.Drawing.Color.Black
        Me.TbTime3.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime3.ForeColor = System.Drawing.Color.White
        Me.TbTime3.Location = New System.Drawing.Point(480, 265)
        Me.TbTime3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime3.Mask = "00:00:00"
        Me.TbTime3.Name = "TbTime3"
        Me.TbTime3.ReadOnly = True
        Me.TbTime3.Size = New System.Drawing.Size(151, 47)
        Me.TbTime3.TabIndex = 27
        Me.TbTime3.Tag = "3"
        Me.TbTime3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime4
        '
        Me.TbTime4.BackColor = System.Drawing.Color.Black
        Me.TbTime4.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime4.ForeColor = System.Drawing.Color.White
        Me.TbTime4.Location = New System.Drawing.Point(480, 318)
        Me.TbTime4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime4.Mask = "00:00:00"
        Me.TbTime4.Name = "TbTime4"
        Me.TbTime4.ReadOnly = True
        Me.TbTime4.Size = New System.Drawing.Size(151, 47)
        Me.TbTime4.TabIndex = 29
        Me.TbTime4.Tag = "4"
        Me.TbTime4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime5
        '
        Me.TbTime5.BackColor = System.Drawing.Color.Black
        Me.TbTime5.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime5.ForeColor = System.Drawing.Color.White
        Me.TbTime5.Location = New System.Drawing.Point(480, 371)
        Me.TbTime5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime5.Mask = "00:00:00"
        Me.TbTime5.Name = "TbTime5"
        Me.TbTime5.ReadOnly = True
        Me.TbTime5.Size = New System.Drawing.Size(151, 47)
        Me.TbTime5.TabIndex = 31
        Me.TbTime5.Tag = "5"
        Me.TbTime5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime6
        '
        Me.TbTime6.BackColor = System.Drawing.Color.Black
        Me.TbTime6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime6.ForeColor = System.Drawing.Color.White
        Me.TbTime6.Location = New System.Drawing.Point(480, 424)
        Me.TbTime6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime6.Mask = "00:00:00"
        Me.TbTime6.Name = "TbTime6"
        Me.TbTime6.ReadOnly = True
        Me.TbTime6.Size = New System.Drawing.Size(151, 47)
        Me.TbTime6.TabIndex = 33
        Me.TbTime6.Tag = "6"
        Me.TbTime6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown6
        '
        Me.TbCountDown6.BackColor = System.Drawing.Color.Black
        Me.TbCountDown6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown6.ForeColor = System.Drawing.Color.White
        Me.TbCountDown6.Location = New System.Drawing.Point(639, 424)
        Me.TbCountDown6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown6.Mask = "00:00:00"
        Me.TbCountDown6.Name = "TbCountDown6"
        Me.TbCountDown6.ReadOnly = True
        Me.TbCountDown6.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown6.TabIndex = 40
        Me.TbCountDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown5
        '
        Me.TbCountDown5.BackColor = System.Drawing.Color.Black
        Me.TbCountDown5.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown5.ForeColor = System.Drawing.Color.White
        Me.TbCountDown5.Location = New System.Drawing.Point(639, 371)
        Me.TbCountDown5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown5.Mask = "00:00:00"
        Me.TbCountDown5.Name = "TbCountDown5"
        Me.TbCountDown5.ReadOnly = True
        Me.TbCountDown5.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown5.TabIndex = 39
        Me.TbCountDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown4
        '
        Me.TbCountDown4.BackColor = System.Drawing.Color.Black
        Me.TbCountDown4.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown4.ForeColor = System.Drawing.Color.White
        Me.TbCountDown4.Location = New System.Drawing.Point(639, 318)
        Me.TbCountDown4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown4.Mask = "00:00:00"
        Me.TbCountDown4.Name = "TbCountDown4"
        Me.TbCountDown4.ReadOnly = True
        Me.TbCountDown4.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown4.TabIndex = 38
        Me.TbCountDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown3
        '
        Me.TbCountDown3.BackColor = System.Drawing.Color.Black
        Me.TbCountDown3.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown3.ForeColor = System.Drawing.Color.White
        Me.TbCountDown3.Location = New System.Drawing.Point(639, 265)
        Me.TbCountDown3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown3.Mask = "00:00:00"
        Me.TbCountDown3.Name = "TbCountDown3"
        Me.TbCountDown3.ReadOnly = True
        Me.TbCountDown3.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown3.TabIndex = 37
        Me.TbCountDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown2
        '
        Me.TbCountDown2.BackColor = System.Drawing.Color.Black
        Me.TbCountDown2.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown2.ForeColor = System.Drawing.Color.White
        Me.TbCountDown2.Location = New System.Drawing.Point(639, 212)
        Me.TbCountDown2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown2.Mask = "00:00:00"
        Me.TbCountDown2.Name = "TbCountDown2"
        Me.TbCountDown2.ReadOnly = True
        Me.TbCountDown2.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown2.TabIndex = 36
        Me.TbCountDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown1
        '
        Me.TbCountDown1.BackColor = System.Drawing.Color.Black
        Me.TbCountDown1.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown1.ForeColor = System.Drawing.Color.White
        Me.TbCountDown1.Location = New System.Drawing.Point(639, 159)
        Me.TbCountDown1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown1.Mask = "00:00:00"
        Me.TbCountDown1.Name = "TbCountDown1"
        Me.TbCountDown1.ReadOnly = True
        Me.TbCountDown1.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown1.TabIndex = 35
        Me.TbCountDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TCountDown
        '
        Me.TCountDown.Enabled = True
        Me.TCountDown.Interval = 1000
        '
        'CbAlert1
        '
        Me.CbAlert1.AutoSize = True
        Me.CbAlert1.Checked = True
        Me.CbAlert1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert1.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert1.ForeColor = System.Drawing.Color.White
        Me.CbAlert1.Location = New System.Drawing.Point(798, 162)
        Me.CbAlert1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert1.Name = "CbAlert1"
        Me.CbAlert1.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert1.TabIndex = 41
        Me.CbAlert1.Text = "RC SOUND ALERT"
        Me.CbAlert1.UseVisualStyleBackColor = True
        '
        'CbAlert2
        '
        Me.CbAlert2.AutoSize = True
        Me.CbAlert2.Checked = True
        Me.CbAlert2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert2.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert2.ForeColor = System.Drawing.Color.White
        Me.CbAlert2.Location = New System.Drawing.Point(798, 216)
        Me.CbAlert2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert2.Name = "CbAlert2"
        Me.CbAlert2.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert2.TabIndex = 42
        Me.CbAlert2.Text = "RC SOUND ALERT"
        Me.CbAlert2.UseVisualStyleBackColor = True
        '
        'CbAlert3
        '
        Me.CbAlert3.AutoSize = True
        Me.CbAlert3.Checked = True
        Me.CbAlert3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert3.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert3.ForeColor = System.Drawing.Color.White
        Me.CbAlert3.Location = New System.Drawing.Point(798, 269)
        Me.CbAlert3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert3.Name = "CbAlert3"
        Me.CbAlert3.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert3.TabIndex = 43
        Me.CbAlert3.Text = "RC SOUND ALERT"
        Me.CbAlert3.UseVisualStyleBackColor = True
        '
        'CbAlert4
        '
        Me.CbAlert4.AutoSize = True
        Me.CbAlert4.Checked = True
        Me.CbAlert4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert4.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert4.ForeColor = System.Drawing.Color.White
        Me.CbAlert4.Location = New System.Drawing.Point(798, 322)
        Me.CbAlert4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert4.Name = "CbAlert4"
        Me.CbAlert4.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert4.TabIndex = 44
        Me.CbAlert4.Text = "RC SOUND ALERT"
        Me.CbAlert4.UseVisualStyleBackColor = True
        '
        'CbAlert5
        '
        Me.CbAlert5.AutoSize = True
        Me.CbAlert5.Checked = True
        Me.CbAlert5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert5.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert5.ForeColor = System.Drawing.Color.White
        Me.CbAlert5.Location = New System.Drawing.Point(798, 374)
        Me.CbAlert5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert5.Name = "CbAlert5"
        Me.CbAlert5.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert5.TabIndex = 45
        Me.CbAlert5.Text = "RC SOUND ALERT"
        Me.CbAlert5.UseVisualStyleBackColor = True
        '
        'CbAlert6
        '
        Me.CbAlert6.AutoSize = True
        Me.CbAlert6.Checked = True
        Me.CbAlert6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert6.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert6.ForeColor = System.Drawing.Color.White
        Me.CbAlert6.Location = New System.Drawing.Point(798, 427)
        Me.CbAlert6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert6.Name = "CbAlert6"
        Me.CbAlert6.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert6.TabIndex = 46
        Me.CbAlert6.Text = "RC SOUND ALERT"
        Me.CbAlert6.UseVisualStyleBackColor = True
        '
        'BackgroundWorker
        '
        '
        'TbPlus6
        '
        Me.TbPlus6.BackColor = System.Drawing.Color.Black
        Me.TbPlus6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus6.ForeColor = System.Drawing.Color.White
        Me.TbPlus6.Location = New System.Drawing.Point(356, 451)
        Me.TbPlus6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus6.Mask = "00:00"
        Me.TbPlus6.Name = "TbPlus6"
        Me.TbPlus6.ReadOnly = True
        Me.TbPlus6.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus6.TabIndex = 52
        Me.TbPlus6.Tag = "6"
        Me.TbPlus6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus5
        '
        Me.TbPlus5.BackColor = System.Drawing.Color.Black
        Me.TbPlus5.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus5.ForeColor = System.Drawing.Color.White
        Me.TbPlus5.Location = New System.Drawing.Point(356, 398)
        Me.TbPlus5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus5.Mask = "00:00"
        Me.TbPlus5.Name = "TbPlus5"
        Me.TbPlus5.ReadOnly = True
        Me.TbPlus5.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus5.TabIndex = 51
        Me.TbPlus5.Tag = "5"
        Me.TbPlus5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus4
        '
        Me.TbPlus4.BackColor = System.Drawing.Color.Black
        Me.TbPlus4.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus4.ForeColor = System.Drawing.Color.White
        Me.TbPlus4.Location = New System.Drawing.Point(356, 345)
        Me.TbPlus4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus4.Mask = "00:00"
        Me.TbPlus4.Name = "TbPlus4"
        Me.TbPlus4.ReadOnly = True
        Me.TbPlus4.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus4.TabIndex = 50
        Me.TbPlus4.Tag = "4"
        Me.TbPlus4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus3
        '
        Me.TbPlus3.BackColor = System.Drawing.Color.Black
        Me.TbPlus3.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus3.ForeColor = System.Drawing.Color.White
        Me.TbPlus3.Location = New System.Drawing.Point(356, 292)
        Me.TbPlus3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus3.Mask = "00:00"
        Me.TbPlus3.Name = "TbPlus3"
        Me.TbPlus3.ReadOnly = True
        Me.TbPlus3.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus3.TabIndex = 49
        Me.TbPlus3.Tag = "3"
        Me.TbPlus3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus2
        '
        Me.TbPlus2.BackColor = System.Drawing.Color.Black
        Me.TbPlus2.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus2.ForeColor = System.Drawing.Color.White
        Me.TbPlus2.Location = New System.Drawing.Point(356, 239)
        Me.TbPlus2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus2.Mask = "00:00"
        Me.TbPlus2.Name = "TbPlus2"
        Me.TbPlus2.ReadOnly = True
        Me.TbPlus2.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus2.TabIndex = 48
        Me.TbPlus2.Tag = "2"
        Me.TbPlus2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus1
        '
        Me.TbPlus1.BackColor = System.Drawing.Color.Black
        Me.TbPlus1.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus1.ForeColor = System.Drawing.Color.White
        Me.TbPlus1.Location = New System.Drawing.Point(357, 186)
        Me.TbPlus1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus1.Mask = "00:00"
        Me.TbPlus1.Name = "TbPlus1"
        Me.TbPlus1.ReadOnly = True
        Me.TbPlus1.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus1.TabIndex = 47
        Me.TbPlus1.Tag = "1"
        Me.TbPlus1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaPlus1
        '
        Me.LaPlus1.AutoSize = True
        Me.LaPlus1.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus1.ForeColor = System.Drawing.Color.White
        Me.LaPlus1.Location = New System.Drawing.Point(322, 193)
        Me.LaPlus1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus1.Name = "LaPlus1"
        Me.LaPlus1.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus1.TabIndex = 53
        Me.LaPlus1.Text = "+"
        '
        'LaPlus2
        '
        Me.LaPlus2.AutoSize = True
        Me.LaPlus2.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus2.ForeColor = System.Drawing.Color.White
        Me.LaPlus2.Location = New System.Drawing.Point(321, 246)
        Me.LaPlus2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus2.Name = "LaPlus2"
        Me.LaPlus2.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus2.TabIndex = 54
        Me.LaPlus2.Text = "+"
        '
        'LaPlus4
        '
        Me.LaPlus4.AutoSize = True
        Me.LaPlus4.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus4.ForeColor = System.Drawing.Color.White
        Me.LaPlus4.Location = New System.Drawing.Point(321, 352)
        Me.LaPlus4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus4.Name = "LaPlus4"
        Me.LaPlus4.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus4.TabIndex = 56
        Me.LaPlus4.Text = "+"
        '
        'LaPlus3
        '
        Me.LaPlus3.AutoSize = True
        Me.LaPlus3.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus3.ForeColor = System.Drawing.Color.White
        Me.LaPlus3.Location = New System.Drawing.Point(321, 299)
        Me.LaPlus3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus3.Name = "LaPlus3"
        Me.LaPlus3.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus3.TabIndex = 55
        Me.LaPlus3.Text = "+"
        '
        'LaPlus6
        '
        Me.LaPlus6.AutoSize = True
        Me.LaPlus6.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus6.ForeColor = System.Drawing.Color.White
        Me.LaPlus6.Location = New System.Drawing.Point(321, 458)
        Me.LaPlus6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus6.Name = "LaPlus6"
        Me.LaPlus6.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus6.TabIndex = 58
        Me.LaPlus6.Text = "+"
        '
        'LaPlus5
        '
        Me.LaPlus5.AutoSize = True
        Me.LaPlus5.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus5.ForeColor = System.Drawing.Color.White
        Me.LaPlus5.Location = New System.Drawing.Point(321, 405)
        Me.LaPlus5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus5.Name = "LaPlus5"
        Me.LaPlus5.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus5.TabIndex = 57
        Me.LaPlus5.Text = "+"
        '
        'LaPlus12
        '
        Me.LaPlus12.AutoSize = True
        Me.LaPlus12.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus12.ForeColor = System.Drawing.Color.White
        Me.LaPlus12.Location = New System.Drawing.Point(321, 776)
        Me.LaPlus12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus12.Name = "LaPlus12"
        Me.LaPlus12.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus12.TabIndex = 94
        Me.LaPlus12.Text = "+"
        '
        'LaPlus11
        '
        Me.LaPlus11.AutoSize = True
        Me.LaPlus11.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus11.ForeColor = System.Drawing.Color.White
        Me.LaPlus11.Location = New System.Drawing.Point(321, 722)
        Me.LaPlus11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus11.Name = "LaPlus11"
        Me.LaPlus11.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus11.TabIndex = 93
        Me.LaPlus11.Text = "+"
        '
        'LaPlus10
        '
        Me.LaPlus10.AutoSize = True
        Me.LaPlus10.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus10.ForeColor = System.Drawing.Color.White
        Me.LaPlus10.Location = New System.Drawing.Point(321, 670)
        Me.LaPlus10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus10.Name = "LaPlus10"
        Me.LaPlus10.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus10.TabIndex = 92
        Me.LaPlus10.Text = "+"
        '
        'LaPlus9
        '
        Me.LaPlus9.AutoSize = True
        Me.LaPlus9.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus9.ForeColor = System.Drawing.Color.White
        Me.LaPlus9.Location = New System.Drawing.Point(321, 617)
        Me.LaPlus9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus9.Name = "LaPlus9"
        Me.LaPlus9.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus9.TabIndex = 91
        Me.LaPlus9.Text = "+"
        '
        'LaPlus8
        '
        Me.LaPlus8.AutoSize = True
        Me.LaPlus8.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus8.ForeColor = System.Drawing.Color.White
        Me.LaPlus8.Location = New System.Drawing.Point(321, 564)
        Me.LaPlus8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus8.Name = "LaPlus8"
        Me.LaPlus8.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus8.TabIndex = 90
        Me.LaPlus8.Text = "+"
        '
        'LaPlus7
        '
        Me.LaPlus7.AutoSize = True
        Me.LaPlus7.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus7.ForeColor = System.Drawing.Color.White
        Me.LaPlus7.Location = New System.Drawing.Point(321, 511)
        Me.LaPlus7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus7.Name = "LaPlus7"
        Me.LaPlus7.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus7.TabIndex = 89
        Me.LaPlus7.Text = "+"
        '
        'TbPlus12
        '
        Me.TbPlus12.BackColor = System.Drawing.Color.Black
        Me.TbPlus12.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus12.ForeColor = System.Drawing.Color.White
        Me.TbPlus12.Location = New System.Drawing.Point(356, 769)
        Me.TbPlus12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus12.Mask = "00:00"
        Me.TbPlus12.Name = "TbPlus12"
        Me.TbPlus12.ReadOnly = True
        Me.TbPlus12.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus12.TabIndex = 88
        Me.TbPlus12.Tag = "12"
        Me.TbPlus12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus11
        '
        Me.TbPlus11.BackColor = System.Drawing.Color.Black
        Me.TbPlus11.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus11.ForeColor = System.Drawing.Color.White
        Me.TbPlus11.Location = New System.Drawing.Point(356, 716)
        Me.TbPlus11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus11.Mask = "00:00"
        Me.TbPlus11.Name = "TbPlus11"
        Me.TbPlus11.ReadOnly = True
        Me.TbPlus11.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus11.TabIndex = 87
        Me.TbPlus11.Tag = "11"
        Me.TbPlus11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus10
        '
        Me.TbPlus10.BackColor = System.Drawing.Color.Black
        Me.TbPlus10.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus10.ForeColor = System.Drawing.Color.White
        Me.TbPlus10.Location = New System.Drawing.Point(356, 663)
        Me.TbPlus10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus10.Mask = "00:00"
        Me.TbPlus10.Name = "TbPlus10"
        Me.TbPlus10.ReadOnly = True
        Me.TbPlus10.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus10.TabIndex = 86
        Me.TbPlus10.Tag = "10"
        Me.TbPlus10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus9
        '
        Me.TbPlus9.BackColor = System.Drawing.Color.Black
        Me.TbPlus9.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus9.ForeColor = System.Drawing.Color.White
        Me.TbPlus9.Location = New System.Drawing.Point(356, 610)
        Me.TbPlus9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus9.Mask = "00:00"
        Me.TbPlus9.Name = "TbPlus9"
        Me.TbPlus9.ReadOnly = True
        Me.TbPlus9.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus9.TabIndex = 85
        Me.TbPlus9.Tag = "9"
        Me.TbPlus9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus8
        '
        Me.TbPlus8.BackColor = System.Drawing.Color.Black
        Me.TbPlus8.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus8.ForeColor = System.Drawing.Color.White
        Me.TbPlus8.Location = New System.Drawing.Point(356, 557)
        Me.TbPlus8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus8.Mask = "00:00"
        Me.TbPlus8.Name = "TbPlus8"
        Me.TbPlus8.ReadOnly = True
        Me.TbPlus8.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus8.TabIndex = 84
        Me.TbPlus8.Tag = "8"
        Me.TbPlus8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus7
        '
        Me.TbPlus7.BackColor = System.Drawing.Color.Black
        Me.TbPlus7.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus7.ForeColor = System.Drawing.Color.White
        Me.TbPlus7.Location = New System.Drawing.Point(356, 504)
        Me.TbPlus7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus7.Mask = "00:00"
        Me.TbPlus7.Name = "TbPlus7"
        Me.TbPlus7.ReadOnly = True
        Me.TbPlus7.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus7.TabIndex = 83
        Me.TbPlus7.Tag = "7"
        Me.TbPlus7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CbAlert12
        '
        Me.CbAlert12.AutoSize = True
        Me.CbAlert12.Checked = True
        Me.CbAlert12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert12.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert12.ForeColor = System.Drawing.Color.White
        Me.CbAlert12.Location = New System.Drawing.Point(798, 745)
        Me.CbAlert12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert12.Name = "CbAlert12"
        Me.CbAlert12.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert12.TabIndex = 82
        Me.CbAlert12.Text = "RC SOUND ALERT"
        Me.CbAlert12.UseVisualStyleBackColor = True
        '
        'CbAlert11
        '
        Me.CbAlert11.AutoSize = True
        Me.CbAlert11.Checked = True
        Me.CbAlert11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert11.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert11.ForeColor = System.Drawing.Color.White
        Me.CbAlert11.Location = New System.Drawing.Point(798, 692)
        Me.CbAlert11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert11.Name = "CbAlert11"
        Me.CbAlert11.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert11.TabIndex = 81
        Me.CbAlert11.Text = "RC SOUND ALERT"
        Me.CbAlert11.UseVisualStyleBackColor = True
        '
        'CbAlert10
        '
        Me.CbAlert10.AutoSize = True
        Me.CbAlert10.Checked = True
        Me.CbAlert10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert10.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert10.ForeColor = System.Drawing.Color.White
        Me.CbAlert10.Location = New System.Drawing.Point(798, 640)
        Me.CbAlert10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert10.Name = "CbAlert10"
        Me.CbAlert10.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert10.TabIndex = 80
        Me.CbAlert10.Text = "RC SOUND ALERT"
        Me.CbAlert10.UseVisualStyleBackColor = True
        '
        'CbAlert9
        '
        Me.CbAlert9.AutoSize = True
        Me.CbAlert9.Checked = True
        Me.CbAlert9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert9.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert9.ForeColor = System.Drawing.Color.White
        Me.CbAlert9.Location = New System.Drawing.Point(798, 587)
        Me.CbAlert9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert9.Name = "CbAlert9"
        Me.CbAlert9.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert9.TabIndex = 79
        Me.CbAlert9.Text = "RC SOUND ALERT"
        Me.CbAlert9.UseVisualStyleBackColor = True
        '
        'CbAlert8
        '
        Me.CbAlert8.AutoSize = True
        Me.CbAlert8.Checked = True
        Me.CbAlert8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert8.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert8.ForeColor = System.Drawing.Color.White
        Me.CbAlert8.Location = New System.Drawing.Point(798, 534)
        Me.CbAlert8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert8.Name = "CbAlert8"
        Me.CbAlert8.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert8.TabIndex = 78
        Me.CbAlert8.Text = "RC SOUND ALERT"
        Me.CbAlert8.UseVisualStyleBackColor = True
        '
        'CbAlert7
        '
        Me.CbAlert7.AutoSize = True
        Me.CbAlert7.Checked = True
        Me.CbAlert7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert7.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert7.ForeColor = System.Drawing.Color.White
        Me.CbAlert7.Location = New System.Drawing.Point(798, 480)
        Me.CbAlert7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert7.Name = "CbAlert7"
        Me.CbAlert7.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert7.TabIndex = 77
        Me.CbAlert7.Text = "RC SOUND ALERT"
        Me.CbAlert7.UseVisualStyleBackColor = True
        '
        'TbCountDown12
        '
        Me.TbCountDown12.BackColor = System.Drawing.Color.Black
        Me.TbCountDown12.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown12.ForeColor = System.Drawing.Color.White
        Me.TbCountDown12.Location = New System.Drawing.Point(639, 742)
        Me.TbCountDown12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown12.Mask = "00:00:00"
        Me.TbCountDown12.Name = "TbCountDown12"
        Me.TbCountDown12.ReadOnly = True
        Me.TbCountDown12.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown12.TabIndex = 76
        Me.TbCountDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown11
        '
        Me.TbCountDown11.BackColor = System.Drawing.Color.Black
        Me.TbCountDown11.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown11.ForeColor = System.Drawing.Color.White
        Me.TbCountDown11.Location = New System.Drawing.Point(639, 689)
        Me.TbCountDown11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown11.Mask = "00:00:00"
        Me.TbCountDown11.Name = "TbCountDown11"
        Me.TbCountDown11.ReadOnly = True
        Me.TbCountDown11.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown11.TabIndex = 75
        Me.TbCountDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown10
        '
        Me.TbCountDown10.BackColor = System.Drawing.Color.Black
        Me.TbCountDown10.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown10.ForeColor = System.Drawing.Color.White
        Me.TbCountDown10.Location = New System.Drawing.Point(639, 636)
        Me.TbCountDown10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown10.Mask = "00:00:00"
        Me.TbCountDown10.Name = "TbCountDown10"
        Me.TbCountDown10.ReadOnly = True
        Me.TbCountDown10.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown10.TabIndex = 74
        Me.TbCountDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown9
        '
        Me.TbCountDown9.BackColor = System.Drawing.Color.Black
        Me.TbCountDown9.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown9.ForeColor = System.Drawing.Color.White
        Me.TbCountDown9.Location = New System.Drawing.Point(639, 583)
        Me.TbCountDown9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown9.Mask = "00:00:00"
        Me.TbCountDown9.Name = "TbCountDown9"
        Me.TbCountDown9.ReadOnly = True
        Me.TbCountDown9.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown9.TabIndex = 73
        Me.TbCountDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown8
        '
        Me.TbCountDown8.BackColor = System.Drawing.Color.Black
        Me.TbCountDown8.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown8.ForeColor = System.Drawing.Color.White
        Me.TbCountDown8.Location = New System.Drawing.Point(639, 530)
        Me.TbCountDown8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown8.Mask = "00:00:00"
        Me.TbCountDown8.Name = "TbCountDown8"
        Me.TbCountDown8.ReadOnly = True
        Me.TbCountDown8.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown8.TabIndex = 72
        Me.TbCountDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown7
        '
        Me.TbCountDown7.BackColor = System.Drawing.Color.Black
        Me.TbCountDown7.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown7.ForeColor = System.Drawing.Color.White
        Me.TbCountDown7.Location = New System.Drawing.Point(639, 477)
        Me.TbCountDown7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown7.Mask = "00:00:00"
        Me.TbCountDown7.Name = "TbCountDown7"
        Me.TbCountDown7.ReadOnly = True
        Me.TbCountDown7.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown7.TabIndex = 71
        Me.TbCountDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime12
        '
        Me.TbTime12.BackColor = System.Drawing.Color.Black
        Me.TbTime12.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime12.ForeColor = System.Drawing.Color.White
        Me.TbTime12.Location = New System.Drawing.Point(480, 742)
        Me.TbTime12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime12.Mask = "00:00:00"
        Me.TbTime12.Name = "TbTime12"
        Me.TbTime12.ReadOnly = True
        Me.TbTime12.Size = New System.Drawing.Size(151, 47)
        Me.TbTime12.TabIndex = 69
        Me.TbTime12.Tag = "12"
        Me.TbTime12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime11
        '
        Me.TbTime11.BackColor = System.Drawing.Color.Black
        Me.TbTime11.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime11.ForeColor = System.Drawing.Color.White
        Me.TbTime11.Location = New System.Drawing.Point(480, 689)
        Me.TbTime11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime11.Mask = "00:00:00"
        Me.TbTime11.Name = "TbTime11"
        Me.TbTime11.ReadOnly = True
        Me.TbTime11.Size = New System.Drawing.Size(151, 47)
        Me.TbTime11.TabIndex = 67
        Me.TbTime11.Tag = "11"
        Me.TbTime11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime10
        '
        Me.TbTime10.BackColor = System.Drawing.Color.Black
        Me.TbTime10.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime10.ForeColor = System.Drawing.Color.White
        Me.TbTime10.Location = New System.Drawing.Point(480, 636)
        Me.TbTime10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime10.Mask = "00:00:00"
        Me.TbTime10.Name = "TbTime10"
        Me.TbTime10.ReadOnly = True
        Me.TbTime10.Size = New System.Drawing.Size(151, 47)
        Me.TbTime10.TabIndex = 65
        Me.TbTime10.Tag = "10"
        Me.TbTime10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime9
        '
        Me.TbTime9.BackColor = System.Drawing.Color.Black
        Me.TbTime9.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime9.ForeColor = System.Drawing.Color.White
        Me.TbTime9.Location = New System.Drawing.Point(480, 583)
        Me.TbTime9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime9.Mask = "00:00:00"
        Me.TbTime9.Name = "TbTime9"
        Me.TbTime9.ReadOnly = True
        Me.TbTime9.Size = New System.Drawing.Size(151, 47)
        Me.TbTime9.TabIndex = 63
        Me.TbTime9.Tag = "9"
        Me.TbTime9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime8
        '
        Me.TbTime8.BackColor = System.Drawing.Color.Black
        Me.TbTime8.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime8.ForeColor = System.Drawing.Color.White
        Me.TbTime8.Location = New System.Drawing.Point(480, 530)
        Me.TbTime8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime8.Mask = "00:00:00"
        Me.TbTime8.Name = "TbTime8"
        Me.TbTime8.ReadOnly = True
        Me.TbTime8.Size = New System.Drawing.Size(151, 47)
        Me.TbTime8.TabIndex = 61
        Me.TbTime8.Tag = "8"
        Me.TbTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime7
        '
        Me.TbTime7.BackColor = System.Drawing.Color.Black
        Me.TbTime7.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime7.ForeColor = System.Drawing.Color.White
        Me.TbTime7.Location = New System.Drawing.Point(480, 477)
        Me.TbTime7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime7.Mask = "00:00:00"
        Me.TbTime7.Name = "TbTime7"
        Me.TbTime7.ReadOnly = True
        Me.TbTime7.Size = New System.Drawing.Size(151, 47)
        Me.TbTime7.TabIndex = 59
        Me.TbTime7.Tag = "7"
        Me.TbTime7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaPlus14
        '
        Me.LaPlus14.AutoSize = True
        Me.LaPlus14.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus14.ForeColor = System.Drawing.Color.White
        Me.LaPlus14.Location = New System.Drawing.Point(321, 882)
        Me.LaPlus14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus14.Name = "LaPlus14"
        Me.LaPlus14.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus14.TabIndex = 111
        Me.LaPlus14.Text = "+"
        '
        'LaPlus13
        '
        Me.LaPlus13.AutoSize = True
        Me.LaPlus13.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaPlus13.ForeColor = System.Drawing.Color.White
        Me.LaPlus13.Location = New System.Drawing.Point(321, 829)
        Me.LaPlus13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LaPlus13.Name = "LaPlus13"
        Me.LaPlus13.Size = New System.Drawing.Size(28, 33)
        Me.LaPlus13.TabIndex = 110
        Me.LaPlus13.Text = "+"
        '
        'TbPlus14
        '
        Me.TbPlus14.BackColor = System.Drawing.Color.Black
        Me.TbPlus14.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus14.ForeColor = System.Drawing.Color.White
        Me.TbPlus14.Location = New System.Drawing.Point(356, 875)
        Me.TbPlus14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus14.Mask = "00:00"
        Me.TbPlus14.Name = "TbPlus14"
        Me.TbPlus14.ReadOnly = True
        Me.TbPlus14.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus14.TabIndex = 108
        Me.TbPlus14.Tag = "14"
        Me.TbPlus14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbPlus13
        '
        Me.TbPlus13.BackColor = System.Drawing.Color.Black
        Me.TbPlus13.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPlus13.ForeColor = System.Drawing.Color.White
        Me.TbPlus13.Location = New System.Drawing.Point(356, 822)
        Me.TbPlus13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbPlus13.Mask = "00:00"
        Me.TbPlus13.Name = "TbPlus13"
        Me.TbPlus13.ReadOnly = True
        Me.TbPlus13.Size = New System.Drawing.Size(116, 47)
        Me.TbPlus13.TabIndex = 107
        Me.TbPlus13.Tag = "13"
        Me.TbPlus13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CbAlert15
        '
        Me.CbAlert15.AutoSize = True
        Me.CbAlert15.Checked = True
        Me.CbAlert15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert15.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert15.ForeColor = System.Drawing.Color.White
        Me.CbAlert15.Location = New System.Drawing.Point(798, 905)
        Me.CbAlert15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert15.Name = "CbAlert15"
        Me.CbAlert15.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert15.TabIndex = 106
        Me.CbAlert15.Text = "RC SOUND ALERT"
        Me.CbAlert15.UseVisualStyleBackColor = True
        '
        'CbAlert14
        '
        Me.CbAlert14.AutoSize = True
        Me.CbAlert14.Checked = True
        Me.CbAlert14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert14.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert14.ForeColor = System.Drawing.Color.White
        Me.CbAlert14.Location = New System.Drawing.Point(798, 851)
        Me.CbAlert14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert14.Name = "CbAlert14"
        Me.CbAlert14.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert14.TabIndex = 105
        Me.CbAlert14.Text = "RC SOUND ALERT"
        Me.CbAlert14.UseVisualStyleBackColor = True
        '
        'CbAlert13
        '
        Me.CbAlert13.AutoSize = True
        Me.CbAlert13.Checked = True
        Me.CbAlert13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbAlert13.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbAlert13.ForeColor = System.Drawing.Color.White
        Me.CbAlert13.Location = New System.Drawing.Point(798, 798)
        Me.CbAlert13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbAlert13.Name = "CbAlert13"
        Me.CbAlert13.Size = New System.Drawing.Size(144, 23)
        Me.CbAlert13.TabIndex = 104
        Me.CbAlert13.Text = "RC SOUND ALERT"
        Me.CbAlert13.UseVisualStyleBackColor = True
        '
        'TbCountDown15
        '
        Me.TbCountDown15.BackColor = System.Drawing.Color.Black
        Me.TbCountDown15.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown15.ForeColor = System.Drawing.Color.White
        Me.TbCountDown15.Location = New System.Drawing.Point(639, 901)
        Me.TbCountDown15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown15.Mask = "00:00:00"
        Me.TbCountDown15.Name = "TbCountDown15"
        Me.TbCountDown15.ReadOnly = True
        Me.TbCountDown15.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown15.TabIndex = 103
        Me.TbCountDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown14
        '
        Me.TbCountDown14.BackColor = System.Drawing.Color.Black
        Me.TbCountDown14.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown14.ForeColor = System.Drawing.Color.White
        Me.TbCountDown14.Location = New System.Drawing.Point(639, 848)
        Me.TbCountDown14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown14.Mask = "00:00:00"
        Me.TbCountDown14.Name = "TbCountDown14"
        Me.TbCountDown14.ReadOnly = True
        Me.TbCountDown14.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown14.TabIndex = 102
        Me.TbCountDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbCountDown13
        '
        Me.TbCountDown13.BackColor = System.Drawing.Color.Black
        Me.TbCountDown13.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbCountDown13.ForeColor = System.Drawing.Color.White
        Me.TbCountDown13.Location = New System.Drawing.Point(639, 795)
        Me.TbCountDown13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbCountDown13.Mask = "00:00:00"
        Me.TbCountDown13.Name = "TbCountDown13"
        Me.TbCountDown13.ReadOnly = True
        Me.TbCountDown13.Size = New System.Drawing.Size(151, 47)
        Me.TbCountDown13.TabIndex = 101
        Me.TbCountDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime15
        '
        Me.TbTime15.BackColor = System.Drawing.Color.Black
        Me.TbTime15.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime15.ForeColor = System.Drawing.Color.White
        Me.TbTime15.Location = New System.Drawing.Point(480, 901)
        Me.TbTime15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime15.Mask = "00:00:00"
        Me.TbTime15.Name = "TbTime15"
        Me.TbTime15.ReadOnly = True
        Me.TbTime15.Size = New System.Drawing.Size(151, 47)
        Me.TbTime15.TabIndex = 99
        Me.TbTime15.Tag = "15"
        Me.TbTime15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime14
        '
        Me.TbTime14.BackColor = System.Drawing.Color.Black
        Me.TbTime14.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime14.ForeColor = System.Drawing.Color.White
        Me.TbTime14.Location = New System.Drawing.Point(480, 848)
        Me.TbTime14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime14.Mask = "00:00:00"
        Me.TbTime14.Name = "TbTime14"
        Me.TbTime14.ReadOnly = True
        Me.TbTime14.Size = New System.Drawing.Size(151, 47)
        Me.TbTime14.TabIndex = 97
        Me.TbTime14.Tag = "14"
        Me.TbTime14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTime13
        '
        Me.TbTime13.BackColor = System.Drawing.Color.Black
        Me.TbTime13.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTime13.ForeColor = System.Drawing.Color.White
        Me.TbTime13.Location = New System.Drawing.Point(480, 795)
        Me.TbTime13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TbTime13.Mask = "00:00:00"
        Me.TbTime13.Name = "TbTime13"
        Me.TbTime13.ReadOnly = True
        Me.TbTime13.Size = New System.Drawing.Size(151, 47)
        Me.TbTime13.TabIndex = 95
        Me.TbTime13.Tag = "13"
        Me.TbTime13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaInfo1
        '
        Me.LaInfo1.BackColor = System.Drawing.Color.Black
        Me.LaInfo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo1.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo1.ForeColor = System.Drawing.Color.White
        Me.LaInfo1.Location = New System.Drawing.Point(10, 170)
        Me.LaInfo1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo1.Name = "LaInfo1"
        Me.LaInfo1.ReadOnly = True
        Me.LaInfo1.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo1.TabIndex = 113
        Me.LaInfo1.Tag = "1"
        '
        'LaInfo2
        '
        Me.LaInfo2.BackColor = System.Drawing.Color.Black
        Me.LaInfo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo2.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo2.ForeColor = System.Drawing.Color.White
        Me.LaInfo2.Location = New System.Drawing.Point(10, 223)
        Me.LaInfo2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo2.Name = "LaInfo2"
        Me.LaInfo2.ReadOnly = True
        Me.LaInfo2.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo2.TabIndex = 114
        Me.LaInfo2.Tag = "2"
        '
        'LaInfo3
        '
        Me.LaInfo3.BackColor = System.Drawing.Color.Black
        Me.LaInfo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo3.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo3.ForeColor = System.Drawing.Color.White
        Me.LaInfo3.Location = New System.Drawing.Point(10, 276)
        Me.LaInfo3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo3.Name = "LaInfo3"
        Me.LaInfo3.ReadOnly = True
        Me.LaInfo3.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo3.TabIndex = 115
        Me.LaInfo3.Tag = "3"
        '
        'LaInfo4
        '
        Me.LaInfo4.BackColor = System.Drawing.Color.Black
        Me.LaInfo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo4.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo4.ForeColor = System.Drawing.Color.White
        Me.LaInfo4.Location = New System.Drawing.Point(10, 329)
        Me.LaInfo4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo4.Name = "LaInfo4"
        Me.LaInfo4.ReadOnly = True
        Me.LaInfo4.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo4.TabIndex = 116
        Me.LaInfo4.Tag = "4"
        '
        'LaInfo5
        '
        Me.LaInfo5.BackColor = System.Drawing.Color.Black
        Me.LaInfo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo5.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo5.ForeColor = System.Drawing.Color.White
        Me.LaInfo5.Location = New System.Drawing.Point(10, 382)
        Me.LaInfo5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo5.Name = "LaInfo5"
        Me.LaInfo5.ReadOnly = True
        Me.LaInfo5.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo5.TabIndex = 117
        Me.LaInfo5.Tag = "5"
        '
        'LaInfo6
        '
        Me.LaInfo6.BackColor = System.Drawing.Color.Black
        Me.LaInfo6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo6.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo6.ForeColor = System.Drawing.Color.White
        Me.LaInfo6.Location = New System.Drawing.Point(10, 435)
        Me.LaInfo6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo6.Name = "LaInfo6"
        Me.LaInfo6.ReadOnly = True
        Me.LaInfo6.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo6.TabIndex = 118
        Me.LaInfo6.Tag = "6"
        '
        'LaInfo7
        '
        Me.LaInfo7.BackColor = System.Drawing.Color.Black
        Me.LaInfo7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo7.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo7.ForeColor = System.Drawing.Color.White
        Me.LaInfo7.Location = New System.Drawing.Point(10, 488)
        Me.LaInfo7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo7.Name = "LaInfo7"
        Me.LaInfo7.ReadOnly = True
        Me.LaInfo7.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo7.TabIndex = 119
        Me.LaInfo7.Tag = "7"
        '
        'LaInfo8
        '
        Me.LaInfo8.BackColor = System.Drawing.Color.Black
        Me.LaInfo8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo8.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo8.ForeColor = System.Drawing.Color.White
        Me.LaInfo8.Location = New System.Drawing.Point(10, 541)
        Me.LaInfo8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo8.Name = "LaInfo8"
        Me.LaInfo8.ReadOnly = True
        Me.LaInfo8.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo8.TabIndex = 120
        Me.LaInfo8.Tag = "8"
        '
        'LaInfo9
        '
        Me.LaInfo9.BackColor = System.Drawing.Color.Black
        Me.LaInfo9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo9.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo9.ForeColor = System.Drawing.Color.White
        Me.LaInfo9.Location = New System.Drawing.Point(10, 594)
        Me.LaInfo9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo9.Name = "LaInfo9"
        Me.LaInfo9.ReadOnly = True
        Me.LaInfo9.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo9.TabIndex = 121
        Me.LaInfo9.Tag = "9"
        '
        'LaInfo10
        '
        Me.LaInfo10.BackColor = System.Drawing.Color.Black
        Me.LaInfo10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo10.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo10.ForeColor = System.Drawing.Color.White
        Me.LaInfo10.Location = New System.Drawing.Point(10, 647)
        Me.LaInfo10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo10.Name = "LaInfo10"
        Me.LaInfo10.ReadOnly = True
        Me.LaInfo10.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo10.TabIndex = 122
        Me.LaInfo10.Tag = "10"
        '
        'LaInfo11
        '
        Me.LaInfo11.BackColor = System.Drawing.Color.Black
        Me.LaInfo11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo11.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo11.ForeColor = System.Drawing.Color.White
        Me.LaInfo11.Location = New System.Drawing.Point(10, 700)
        Me.LaInfo11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo11.Name = "LaInfo11"
        Me.LaInfo11.ReadOnly = True
        Me.LaInfo11.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo11.TabIndex = 123
        Me.LaInfo11.Tag = "11"
        '
        'LaInfo12
        '
        Me.LaInfo12.BackColor = System.Drawing.Color.Black
        Me.LaInfo12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo12.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo12.ForeColor = System.Drawing.Color.White
        Me.LaInfo12.Location = New System.Drawing.Point(10, 753)
        Me.LaInfo12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo12.Name = "LaInfo12"
        Me.LaInfo12.ReadOnly = True
        Me.LaInfo12.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo12.TabIndex = 124
        Me.LaInfo12.Tag = "12"
        '
        'LaInfo13
        '
        Me.LaInfo13.BackColor = System.Drawing.Color.Black
        Me.LaInfo13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo13.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo13.ForeColor = System.Drawing.Color.White
        Me.LaInfo13.Location = New System.Drawing.Point(11, 806)
        Me.LaInfo13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo13.Name = "LaInfo13"
        Me.LaInfo13.ReadOnly = True
        Me.LaInfo13.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo13.TabIndex = 125
        Me.LaInfo13.Tag = "13"
        '
        'LaInfo14
        '
        Me.LaInfo14.BackColor = System.Drawing.Color.Black
        Me.LaInfo14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo14.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo14.ForeColor = System.Drawing.Color.White
        Me.LaInfo14.Location = New System.Drawing.Point(11, 859)
        Me.LaInfo14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo14.Name = "LaInfo14"
        Me.LaInfo14.ReadOnly = True
        Me.LaInfo14.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo14.TabIndex = 126
        Me.LaInfo14.Tag = "14"
        '
        'LaInfo15
        '
        Me.LaInfo15.BackColor = System.Drawing.Color.Black
        Me.LaInfo15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LaInfo15.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaInfo15.ForeColor = System.Drawing.Color.White
        Me.LaInfo15.Location = New System.Drawing.Point(12, 912)
        Me.LaInfo15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LaInfo15.Name = "LaInfo15"
        Me.LaInfo15.ReadOnly = True
        Me.LaInfo15.Size = New System.Drawing.Size(303, 33)
        Me.LaInfo15.TabIndex = 127
        Me.LaInfo15.Tag = "15"
        '
        'CbProfile
        '
        Me.CbProfile.BackColor = System.Drawing.Color.Black
        Me.CbProfile.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CbProfile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbProfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CbProfile.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbProfile.ForeColor = System.Drawing.Color.White
        Me.CbProfile.FormattingEnabled = True
        Me.CbProfile.Location = New System.Drawing.Point(321, 15)
        Me.CbProfile.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbProfile.MaxDropDownItems = 10
        Me.CbProfile.Name = "CbProfile"
        Me.CbProfile.Size = New System.Drawing.Size(310, 34)
        Me.CbProfile.Sorted = True
        Me.CbProfile.TabIndex = 128
        '
        'BuNewProfile
        '
        Me.BuNewProfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuNewProfile.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuNewProfile.ForeColor = System.Drawing.Color.White
        Me.BuNewProfile.Location = New System.Drawing.Point(132, 10)
        Me.BuNewProfile.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BuNewProfile.Name = "BuNewProfile"
        Me.BuNewProfile.Size = New System.Drawing.Size(88, 46)
        Me.BuNewProfile.TabIndex = 129
        Me.BuNewProfile.Text = "ADD PROFILE"
        Me.BuNewProfile.UseVisualStyleBackColor = False
        '
        'BuDeleteProfile
        '
        Me.BuDeleteProfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuDeleteProfile.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuDeleteProfile.ForeColor = System.Drawing.Color.White
        Me.BuDeleteProfile.Location = New System.Drawing.Point(226, 10)
        Me.BuDeleteProfile.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BuDeleteProfile.Name = "BuDeleteProfile"
        Me.BuDeleteProfile.Size = New System.Drawing.Size(88, 46)
        Me.BuDeleteProfile.TabIndex = 130
        Me.BuDeleteProfile.Text = "DELETE PROFILE"
        Me.BuDeleteProfile.UseVisualStyleBackColor = False
        '
        'BuEdit
        '
        Me.BuEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuEdit.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuEdit.ForeColor = System.Drawing.Color.White
        Me.BuEdit.Location = New System.Drawing.Point(638, 10)
        Me.BuEdit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BuEdit.Name = "BuEdit"
        Me.BuEdit.Size = New System.Drawing.Size(88, 46)
        Me.BuEdit.TabIndex = 131
        Me.BuEdit.Text = "EDIT PROFILE"
        Me.BuEdit.UseVisualStyleBackColor = False
        '
        'BuSave
        '
        Me.BuSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuSave.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuSave.ForeColor = System.Drawing.Color.White
        Me.BuSave.Location = New System.Drawing.Point(638, 10)
        Me.BuSave.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BuSave.Name = "BuSave"
        Me.BuSave.Size = New System.Drawing.Size(88, 46)
        Me.BuSave.TabIndex = 132
        Me.BuSave.Text = "SAVE CHANGES"
        Me.BuSave.UseVisualStyleBackColor = False
        Me.BuSave.Visible = False
        '
        'BuCancel
        '
        Me.BuCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuCancel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuCancel.ForeColor = System.Drawing.Color.White
        Me.BuCancel.Location = New System.Drawing.Point(733, 10)
        Me.BuCancel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BuCancel.Name = "BuCancel"
        Me.BuCancel.Size = New System.Drawing.Size(88, 46)
        Me.BuCancel.TabIndex = 133
        Me.BuCancel.Text = "CANCEL CHANGES"
        Me.BuCancel.UseVisualStyleBackColor = False
        Me.BuCancel.Visible = False
        '
        'CbShow15
        '
        Me.CbShow15.AutoSize = True
        Me.CbShow15.Checked = True
        Me.CbShow15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow15.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow15.ForeColor = System.Drawing.Color.White
        Me.CbShow15.Location = New System.Drawing.Point(798, 927)
        Me.CbShow15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow15.Name = "CbShow15"
        Me.CbShow15.Size = New System.Drawing.Size(152, 23)
        Me.CbShow15.TabIndex = 148
        Me.CbShow15.Text = "SHOW ON SCREEN"
        Me.CbShow15.UseVisualStyleBackColor = True
        '
        'CbShow14
        '
        Me.CbShow14.AutoSize = True
        Me.CbShow14.Checked = True
        Me.CbShow14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow14.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow14.ForeColor = System.Drawing.Color.White
        Me.CbShow14.Location = New System.Drawing.Point(798, 873)
        Me.CbShow14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow14.Name = "CbShow14"
        Me.CbShow14.Size = New System.Drawing.Size(152, 23)
        Me.CbShow14.TabIndex = 147
        Me.CbShow14.Text = "SHOW ON SCREEN"
        Me.CbShow14.UseVisualStyleBackColor = True
        '
        'CbShow13
        '
        Me.CbShow13.AutoSize = True
        Me.CbShow13.Checked = True
        Me.CbShow13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow13.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow13.ForeColor = System.Drawing.Color.White
        Me.CbShow13.Location = New System.Drawing.Point(798, 820)
        Me.CbShow13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow13.Name = "CbShow13"
        Me.CbShow13.Size = New System.Drawing.Size(152, 23)
        Me.CbShow13.TabIndex = 146
        Me.CbShow13.Text = "SHOW ON SCREEN"
        Me.CbShow13.UseVisualStyleBackColor = True
        '
        'CbShow12
        '
        Me.CbShow12.AutoSize = True
        Me.CbShow12.Checked = True
        Me.CbShow12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow12.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow12.ForeColor = System.Drawing.Color.White
        Me.CbShow12.Location = New System.Drawing.Point(798, 767)
        Me.CbShow12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow12.Name = "CbShow12"
        Me.CbShow12.Size = New System.Drawing.Size(152, 23)
        Me.CbShow12.TabIndex = 145
        Me.CbShow12.Text = "SHOW ON SCREEN"
        Me.CbShow12.UseVisualStyleBackColor = True
        '
        'CbShow11
        '
        Me.CbShow11.AutoSize = True
        Me.CbShow11.Checked = True
        Me.CbShow11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow11.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow11.ForeColor = System.Drawing.Color.White
        Me.CbShow11.Location = New System.Drawing.Point(798, 714)
        Me.CbShow11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow11.Name = "CbShow11"
        Me.CbShow11.Size = New System.Drawing.Size(152, 23)
        Me.CbShow11.TabIndex = 144
        Me.CbShow11.Text = "SHOW ON SCREEN"
        Me.CbShow11.UseVisualStyleBackColor = True
        '
        'CbShow10
        '
        Me.CbShow10.AutoSize = True
        Me.CbShow10.Checked = True
        Me.CbShow10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow10.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow10.ForeColor = System.Drawing.Color.White
        Me.CbShow10.Location = New System.Drawing.Point(798, 662)
        Me.CbShow10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow10.Name = "CbShow10"
        Me.CbShow10.Size = New System.Drawing.Size(152, 23)
        Me.CbShow10.TabIndex = 143
        Me.CbShow10.Text = "SHOW ON SCREEN"
        Me.CbShow10.UseVisualStyleBackColor = True
        '
        'CbShow9
        '
        Me.CbShow9.AutoSize = True
        Me.CbShow9.Checked = True
        Me.CbShow9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow9.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow9.ForeColor = System.Drawing.Color.White
        Me.CbShow9.Location = New System.Drawing.Point(798, 609)
        Me.CbShow9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow9.Name = "CbShow9"
        Me.CbShow9.Size = New System.Drawing.Size(152, 23)
        Me.CbShow9.TabIndex = 142
        Me.CbShow9.Text = "SHOW ON SCREEN"
        Me.CbShow9.UseVisualStyleBackColor = True
        '
        'CbShow8
        '
        Me.CbShow8.AutoSize = True
        Me.CbShow8.Checked = True
        Me.CbShow8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow8.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow8.ForeColor = System.Drawing.Color.White
        Me.CbShow8.Location = New System.Drawing.Point(798, 555)
        Me.CbShow8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow8.Name = "CbShow8"
        Me.CbShow8.Size = New System.Drawing.Size(152, 23)
        Me.CbShow8.TabIndex = 141
        Me.CbShow8.Text = "SHOW ON SCREEN"
        Me.CbShow8.UseVisualStyleBackColor = True
        '
        'CbShow7
        '
        Me.CbShow7.AutoSize = True
        Me.CbShow7.Checked = True
        Me.CbShow7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow7.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow7.ForeColor = System.Drawing.Color.White
        Me.CbShow7.Location = New System.Drawing.Point(798, 502)
        Me.CbShow7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow7.Name = "CbShow7"
        Me.CbShow7.Size = New System.Drawing.Size(152, 23)
        Me.CbShow7.TabIndex = 140
        Me.CbShow7.Text = "SHOW ON SCREEN"
        Me.CbShow7.UseVisualStyleBackColor = True
        '
        'CbShow6
        '
        Me.CbShow6.AutoSize = True
        Me.CbShow6.Checked = True
        Me.CbShow6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow6.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow6.ForeColor = System.Drawing.Color.White
        Me.CbShow6.Location = New System.Drawing.Point(798, 449)
        Me.CbShow6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow6.Name = "CbShow6"
        Me.CbShow6.Size = New System.Drawing.Size(152, 23)
        Me.CbShow6.TabIndex = 139
        Me.CbShow6.Text = "SHOW ON SCREEN"
        Me.CbShow6.UseVisualStyleBackColor = True
        '
        'CbShow5
        '
        Me.CbShow5.AutoSize = True
        Me.CbShow5.Checked = True
        Me.CbShow5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow5.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow5.ForeColor = System.Drawing.Color.White
        Me.CbShow5.Location = New System.Drawing.Point(798, 396)
        Me.CbShow5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow5.Name = "CbShow5"
        Me.CbShow5.Size = New System.Drawing.Size(152, 23)
        Me.CbShow5.TabIndex = 138
        Me.CbShow5.Text = "SHOW ON SCREEN"
        Me.CbShow5.UseVisualStyleBackColor = True
        '
        'CbShow4
        '
        Me.CbShow4.AutoSize = True
        Me.CbShow4.Checked = True
        Me.CbShow4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow4.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow4.ForeColor = System.Drawing.Color.White
        Me.CbShow4.Location = New System.Drawing.Point(798, 344)
        Me.CbShow4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow4.Name = "CbShow4"
        Me.CbShow4.Size = New System.Drawing.Size(152, 23)
        Me.CbShow4.TabIndex = 137
        Me.CbShow4.Text = "SHOW ON SCREEN"
        Me.CbShow4.UseVisualStyleBackColor = True
        '
        'CbShow3
        '
        Me.CbShow3.AutoSize = True
        Me.CbShow3.Checked = True
        Me.CbShow3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow3.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow3.ForeColor = System.Drawing.Color.White
        Me.CbShow3.Location = New System.Drawing.Point(798, 291)
        Me.CbShow3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow3.Name = "CbShow3"
        Me.CbShow3.Size = New System.Drawing.Size(152, 23)
        Me.CbShow3.TabIndex = 136
        Me.CbShow3.Text = "SHOW ON SCREEN"
        Me.CbShow3.UseVisualStyleBackColor = True
        '
        'CbShow2
        '
        Me.CbShow2.AutoSize = True
        Me.CbShow2.Checked = True
        Me.CbShow2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow2.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow2.ForeColor = System.Drawing.Color.White
        Me.CbShow2.Location = New System.Drawing.Point(798, 238)
        Me.CbShow2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow2.Name = "CbShow2"
        Me.CbShow2.Size = New System.Drawing.Size(152, 23)
        Me.CbShow2.TabIndex = 135
        Me.CbShow2.Text = "SHOW ON SCREEN"
        Me.CbShow2.UseVisualStyleBackColor = True
        '
        'CbShow1
        '
        Me.CbShow1.AutoSize = True
        Me.CbShow1.Checked = True
        Me.CbShow1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbShow1.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbShow1.ForeColor = System.Drawing.Color.White
        Me.CbShow1.Location = New System.Drawing.Point(798, 184)
        Me.CbShow1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CbShow1.Name = "CbShow1"
        Me.CbShow1.Size = New System.Drawing.Size(152, 23)
        Me.CbShow1.TabIndex = 134
        Me.CbShow1.Text = "SHOW ON SCREEN"
        Me.CbShow1.UseVisualStyleBackColor = True
        '
        'pbITS
        '
        Me.pbITS.Image = CType(resources.GetObject("pbITS.Image"), System.Drawing.Image)
        Me.pbITS.InitialImage = CType(resources.GetObject("pbITS.InitialImage"), System.Drawing.Image)
        Me.pbITS.Location = New System.Drawing.Point(10, 67)
        Me.pbITS.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pbITS.Name = "pbITS"
        Me.pbITS.Size = New System.Drawing.Size(303, 86)
        Me.pbITS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbITS.TabIndex = 21
        Me.pbITS.TabStop = False
        '
        'bIP
        '
        Me.bIP.BackgroundImage = CType(resources.GetObject("bIP.BackgroundImage"), System.Drawing.Image)
        Me.bIP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bIP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bIP.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bIP.ForeColor = System.Drawing.Color.White
        Me.bIP.Location = New System.Drawing.Point(10, 10)
        Me.bIP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.bIP.Name = "bIP"
        Me.bIP.Size = New System.Drawing.Size(47, 46)
        Me.bIP.TabIndex = 18
        Me.bIP.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(635, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 36)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "Procedure wil be displayed on screen 3 minutes before the first step"
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(981, 1016)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CbShow15)
        Me.Controls.Add(Me.CbShow14)
        Me.Controls.Add(Me.CbShow13)
        Me.Controls.Add(Me.CbShow12)
        Me.Controls.Add(Me.CbShow11)
        Me.Controls.Add(Me.CbShow10)
        Me.Controls.Add(Me.CbShow9)
        Me.Controls.Add(Me.CbShow8)
        Me.Controls.Add(Me.CbShow7)
        Me.Controls.Add(Me.CbShow6)
        Me.Controls.Add(Me.CbShow5)
        Me.Controls.Add(Me.CbShow4)
        Me.Controls.Add(Me.CbShow3)
        Me.Controls.Add(Me.CbShow2)
        Me.Controls.Add(Me.CbShow1)
        Me.Controls.Add(Me.BuCancel)
        Me.Controls.Add(Me.BuSave)
        Me.Controls.Add(Me.BuEdit)
        Me.Controls.Add(Me.BuDeleteProfile)
        Me.Controls.Add(Me.BuNewProfile)
        Me.Controls.Add(Me.CbProfile)
        Me.Controls.Add(Me.LaInfo15)
        Me.Controls.Add(Me.LaInfo14)
        Me.Controls.Add(Me.LaInfo13)
        Me.Controls.Add(Me.LaInfo12)
        Me.Controls.Add(Me.LaInfo11)
        Me.Controls.Add(Me.LaInfo10)
        Me.Controls.Add(Me.LaInfo9)
        Me.Controls.Add(Me.LaInfo8)
        Me.Controls.Add(Me.LaInfo7)
        Me.Controls.Add(Me.LaInfo6)
        Me.Controls.Add(Me.LaInfo5)
        Me.Controls.Add(Me.LaInfo4)
        Me.Controls.Add(Me.LaInfo3)
        Me.Controls.Add(Me.LaInfo2)
        Me.Controls.Add(Me.LaInfo1)
        Me.Controls.Add(Me.LaPlus14)
        Me.Controls.Add(Me.LaPlus13)
        Me.Controls.Add(Me.TbPlus14)
        Me.Controls.Add(Me.TbPlus13)
        Me.Controls.Add(Me.CbAlert15)
        Me.Controls.Add(Me.CbAlert14)
        Me.Controls.Add(Me.CbAlert13)
        Me.Controls.Add(Me.TbCountDown15)
        Me.Controls.Add(Me.TbCountDown14)
        Me.Controls.Add(Me.TbCountDown13)
        Me.Controls.Add(Me.TbTime15)
        Me.Controls.Add(Me.TbTime14)
        Me.Controls.Add(Me.TbTime13)
        Me.Controls.Add(Me.LaPlus12)
        Me.Controls.Add(Me.LaPlus11)
        Me.Controls.Add(Me.LaPlus10)
        Me.Controls.Add(Me.LaPlus9)
        Me.Controls.Add(Me.LaPlus8)
        Me.Controls.Add(Me.LaPlus7)
        Me.Controls.Add(Me.TbPlus12)
        Me.Controls.Add(Me.TbPlus11)
        Me.Controls.Add(Me.TbPlus10)
        Me.Controls.Add(Me.TbPlus9)
        Me.Controls.Add(Me.TbPlus8)
        Me.Controls.Add(Me.TbPlus7)
        Me.Controls.Add(Me.CbAlert12)
        Me.Controls.Add(Me.CbAlert11)
        Me.Controls.Add(Me.CbAlert10)
        Me.Controls.Add(Me.CbAlert9)
        Me.Controls.Add(Me.CbAlert8)
        Me.Controls.Add(Me.CbAlert7)
        Me.Controls.Add(Me.TbCountDown12)
        Me.Controls.Add(Me.TbCountDown11)
        Me.Controls.Add(Me.TbCountDown10)
        Me.Controls.Add(Me.TbCountDown9)
        Me.Controls.Add(Me.TbCountDown8)
        Me.Controls.Add(Me.TbCountDown7)
        Me.Controls.Add(Me.TbTime12)
        Me.Controls.Add(Me.TbTime11)
        Me.Controls.Add(Me.TbTime10)
        Me.Controls.Add(Me.TbTime9)
        Me.Controls.Add(Me.TbTime8)
        Me.Controls.Add(Me.TbTime7)
        Me.Controls.Add(Me.LaPlus6)
        Me.Controls.Add(Me.LaPlus5)
        Me.Controls.Add(Me.LaPlus4)
        Me.Controls.Add(Me.LaPlus3)
        Me.Controls.Add(Me.LaPlus2)
        Me.Controls.Add(Me.LaPlus1)
        Me.Controls.Add(Me.TbPlus6)
        Me.Controls.Add(Me.TbPlus5)
        Me.Controls.Add(Me.TbPlus4)
        Me.Controls.Add(Me.TbPlus3)
        Me.Controls.Add(Me.TbPlus2)
        Me.Controls.Add(Me.TbPlus1)
        Me.Controls.Add(Me.CbAlert6)
        Me.Controls.Add(Me.CbAlert5)
        Me.Controls.Add(Me.CbAlert4)
        Me.Controls.Add(Me.CbAlert3)
        Me.Controls.Add(Me.CbAlert2)
        Me.Controls.Add(Me.CbAlert1)
        Me.Controls.Add(Me.TbCountDown6)
        Me.Controls.Add(Me.TbCountDown5)
        Me.Controls.Add(Me.TbCountDown4)
        Me.Controls.Add(Me.TbCountDown3)
        Me.Controls.Add(Me.TbCountDown2)
        Me.Controls.Add(Me.TbCountDown1)
        Me.Controls.Add(Me.TbTime6)
        Me.Controls.Add(Me.TbTime5)
        Me.Controls.Add(Me.TbTime4)
        Me.Controls.Add(Me.TbTime3)
        Me.Controls.Add(Me.TbTime2)
        Me.Controls.Add(Me.TbTime1)
        Me.Controls.Add(Me.pbITS)
        Me.Controls.Add(Me.bStop)
        Me.Controls.Add(Me.bIP)
        Me.Controls.Add(Me.bSend)
        Me.Controls.Add(Me.ssStatus)
        Me.Controls.Add(Me.tbStart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Start Procedure Race Control"
        Me.ssStatus.ResumeLayout(False)
        Me.ssStatus.PerformLayout()
        CType(Me.pbITS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
