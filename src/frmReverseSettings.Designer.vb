<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReverseSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReverseSettings))
        Me.GroupTickets = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.NumberOfTicketSeq = New System.Windows.Forms.NumericUpDown
        Me.TicketLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.Colour1 = New System.Windows.Forms.ComboBox
        Me.Prefix1 = New System.Windows.Forms.MaskedTextBox
        Me.Start1 = New System.Windows.Forms.NumericUpDown
        Me.End1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.CBoxText = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.NumericSaver = New System.Windows.Forms.NumericUpDown
        Me.CBoxSaver = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CBoxAdvert = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CBoxWinner = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericCountdown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.NumericPauseSecs = New System.Windows.Forms.NumericUpDown
        Me.CBoxPause = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumericMinimize = New System.Windows.Forms.NumericUpDown
        Me.CBoxMinimize = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btn0 = New System.Windows.Forms.RadioButton
        Me.btn25 = New System.Windows.Forms.RadioButton
        Me.btn50 = New System.Windows.Forms.RadioButton
        Me.btn75 = New System.Windows.Forms.RadioButton
        Me.btn100 = New System.Windows.Forms.RadioButton
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericAnnimation = New System.Windows.Forms.NumericUpDown
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.CBoxSoundsEffects = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CBoxSoundsWin = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnNames = New System.Windows.Forms.RadioButton
        Me.btnTickets = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupMembers = New System.Windows.Forms.GroupBox
        Me.MemberList = New System.Windows.Forms.ListBox
        Me.MemberFilePath = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnMemberFile = New System.Windows.Forms.Button
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.CBoxRebuy = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.InterPrize20 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize19 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize18 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize17 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize16 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize15 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize14 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize13 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize12 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize11 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize4 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize3 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize2 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize1 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize5 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize10 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize9 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize8 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize7 = New System.Windows.Forms.NumericUpDown
        Me.InterPrize6 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.SaveTextList = New System.Windows.Forms.Button
        Me.CancelTextList = New System.Windows.Forms.Button
        Me.GroupTickets.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumberOfTicketSeq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TicketLayoutPanel.SuspendLayout()
        CType(Me.Start1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.End1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericSaver, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericCountdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericPauseSecs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericAnnimation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupMembers.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.InterPrize20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterPrize6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupTickets
        '
        Me.GroupTickets.Controls.Add(Me.Label20)
        Me.GroupTickets.Controls.Add(Me.GroupBox15)
        Me.GroupTickets.Controls.Add(Me.GroupBox12)
        Me.GroupTickets.Controls.Add(Me.GroupBox11)
        Me.GroupTickets.Controls.Add(Me.GroupBox10)
        Me.GroupTickets.Controls.Add(Me.Label22)
        Me.GroupTickets.Controls.Add(Me.Label23)
        Me.GroupTickets.Controls.Add(Me.Label24)
        Me.GroupTickets.Controls.Add(Me.Label25)
        Me.GroupTickets.Controls.Add(Me.Label26)
        Me.GroupTickets.Controls.Add(Me.NumberOfTicketSeq)
        Me.GroupTickets.Controls.Add(Me.TicketLayoutPanel)
        Me.GroupTickets.Location = New System.Drawing.Point(12, 74)
        Me.GroupTickets.Name = "GroupTickets"
        Me.GroupTickets.Size = New System.Drawing.Size(450, 360)
        Me.GroupTickets.TabIndex = 1
        Me.GroupTickets.TabStop = False
        Me.GroupTickets.Text = "Tickets"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Colour"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Location = New System.Drawing.Point(5, 305)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(215, 50)
        Me.GroupBox15.TabIndex = 8
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Prefix"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label19.Location = New System.Drawing.Point(6, 16)
        Me.Label19.MaximumSize = New System.Drawing.Size(200, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(177, 26)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Enter your Ticket Prefix (A-Z) if your tickets use a Prefix."
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label17)
        Me.GroupBox12.Location = New System.Drawing.Point(227, 305)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(215, 50)
        Me.GroupBox12.TabIndex = 9
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "End"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.MaximumSize = New System.Drawing.Size(200, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(196, 26)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Enter the last ticket number available to draw from. Max 999,999"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Location = New System.Drawing.Point(227, 254)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(215, 50)
        Me.GroupBox11.TabIndex = 8
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Start"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label18.Location = New System.Drawing.Point(6, 16)
        Me.Label18.MaximumSize = New System.Drawing.Size(200, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(196, 26)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Enter the first ticket number available to draw from."
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Location = New System.Drawing.Point(5, 254)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(215, 50)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Colour"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label21.Location = New System.Drawing.Point(6, 16)
        Me.Label21.MaximumSize = New System.Drawing.Size(200, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(189, 26)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Enter your Ticket Colour if your tickets are colour coded."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(217, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "End"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(137, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Start"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(84, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Prefix"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(296, 24)
        Me.Label25.MaximumSize = New System.Drawing.Size(110, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 26)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Number of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ticket Sequences"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label26.Location = New System.Drawing.Point(297, 53)
        Me.Label26.MaximumSize = New System.Drawing.Size(145, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(145, 195)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = resources.GetString("Label26.Text")
        '
        'NumberOfTicketSeq
        '
        Me.NumberOfTicketSeq.Location = New System.Drawing.Point(393, 30)
        Me.NumberOfTicketSeq.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumberOfTicketSeq.Name = "NumberOfTicketSeq"
        Me.NumberOfTicketSeq.Size = New System.Drawing.Size(50, 20)
        Me.NumberOfTicketSeq.TabIndex = 0
        Me.NumberOfTicketSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.NumberOfTicketSeq.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TicketLayoutPanel
        '
        Me.TicketLayoutPanel.AutoScroll = True
        Me.TicketLayoutPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TicketLayoutPanel.Controls.Add(Me.Colour1)
        Me.TicketLayoutPanel.Controls.Add(Me.Prefix1)
        Me.TicketLayoutPanel.Controls.Add(Me.Start1)
        Me.TicketLayoutPanel.Controls.Add(Me.End1)
        Me.TicketLayoutPanel.Location = New System.Drawing.Point(6, 39)
        Me.TicketLayoutPanel.Name = "TicketLayoutPanel"
        Me.TicketLayoutPanel.Size = New System.Drawing.Size(287, 209)
        Me.TicketLayoutPanel.TabIndex = 0
        '
        'Colour1
        '
        Me.Colour1.FormattingEnabled = True
        Me.Colour1.Items.AddRange(New Object() {"RED", "ORANGE", "GREEN", "BLUE", "PURPLE", "BLACK"})
        Me.Colour1.Location = New System.Drawing.Point(3, 3)
        Me.Colour1.Name = "Colour1"
        Me.Colour1.Size = New System.Drawing.Size(71, 21)
        Me.Colour1.TabIndex = 0
        '
        'Prefix1
        '
        Me.Prefix1.Location = New System.Drawing.Point(80, 3)
        Me.Prefix1.Mask = ">?"
        Me.Prefix1.Name = "Prefix1"
        Me.Prefix1.PromptChar = Global.Microsoft.VisualBasic.ChrW(45)
        Me.Prefix1.Size = New System.Drawing.Size(27, 20)
        Me.Prefix1.TabIndex = 1
        Me.Prefix1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Start1
        '
        Me.Start1.Location = New System.Drawing.Point(113, 3)
        Me.Start1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Start1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Start1.Name = "Start1"
        Me.Start1.Size = New System.Drawing.Size(70, 20)
        Me.Start1.TabIndex = 2
        Me.Start1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Start1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'End1
        '
        Me.End1.Location = New System.Drawing.Point(189, 3)
        Me.End1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.End1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.End1.Name = "End1"
        Me.End1.Size = New System.Drawing.Size(70, 20)
        Me.End1.TabIndex = 3
        Me.End1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.End1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.CBoxText)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Location = New System.Drawing.Point(12, 440)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(450, 53)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Text Banner (Professional Version Option)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label27.Location = New System.Drawing.Point(130, 16)
        Me.Label27.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(302, 26)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Choose if you would like the text banner to be displayed or not during the draw. " & _
            "Customise the banner in Global Settings."
        '
        'CBoxText
        '
        Me.CBoxText.AutoSize = True
        Me.CBoxText.Location = New System.Drawing.Point(6, 19)
        Me.CBoxText.Name = "CBoxText"
        Me.CBoxText.Size = New System.Drawing.Size(114, 17)
        Me.CBoxText.TabIndex = 0
        Me.CBoxText.Text = "Show Text Banner"
        Me.CBoxText.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.NumericSaver)
        Me.GroupBox7.Controls.Add(Me.CBoxSaver)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 500)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(450, 72)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Screen Saver (Professional Version Option)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label28.Location = New System.Drawing.Point(130, 20)
        Me.Label28.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(306, 39)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "At the completion of your raffle draw you can choose to run the inbuilt screen sa" & _
            "ver and if so how long to wait (in seconds) before doing so. Configure the scree" & _
            "n saver in Global Settings."
        '
        'NumericSaver
        '
        Me.NumericSaver.Location = New System.Drawing.Point(6, 42)
        Me.NumericSaver.Name = "NumericSaver"
        Me.NumericSaver.Size = New System.Drawing.Size(75, 20)
        Me.NumericSaver.TabIndex = 1
        Me.NumericSaver.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'CBoxSaver
        '
        Me.CBoxSaver.AutoSize = True
        Me.CBoxSaver.Location = New System.Drawing.Point(6, 19)
        Me.CBoxSaver.Name = "CBoxSaver"
        Me.CBoxSaver.Size = New System.Drawing.Size(114, 17)
        Me.CBoxSaver.TabIndex = 0
        Me.CBoxSaver.Text = "Run Screen Saver"
        Me.CBoxSaver.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CBoxAdvert)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 578)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(450, 55)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Advertising Panel (Professional Version Option)"
        '
        'CBoxAdvert
        '
        Me.CBoxAdvert.AutoSize = True
        Me.CBoxAdvert.Location = New System.Drawing.Point(6, 20)
        Me.CBoxAdvert.Name = "CBoxAdvert"
        Me.CBoxAdvert.Size = New System.Drawing.Size(108, 17)
        Me.CBoxAdvert.TabIndex = 0
        Me.CBoxAdvert.Text = "Show Advertising"
        Me.CBoxAdvert.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label29.Location = New System.Drawing.Point(130, 16)
        Me.Label29.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(308, 26)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Choose if you would like the advertising panel to be displayed or not during the " & _
            "draw. Customise the panel in Global Settings."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CBoxWinner)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(472, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 63)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Winners Panel"
        '
        'CBoxWinner
        '
        Me.CBoxWinner.AutoSize = True
        Me.CBoxWinner.Location = New System.Drawing.Point(6, 19)
        Me.CBoxWinner.Name = "CBoxWinner"
        Me.CBoxWinner.Size = New System.Drawing.Size(95, 17)
        Me.CBoxWinner.TabIndex = 0
        Me.CBoxWinner.Text = "Show Winners"
        Me.CBoxWinner.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(130, 15)
        Me.Label1.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 39)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select if you would like to display your winners during the draw. If you have mor" & _
            "e prizes than available space on screen excess prizes will be scrolled. Customise" & _
            " the panel in Global Settings."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.NumericCountdown)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Location = New System.Drawing.Point(472, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(450, 49)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Countdown"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(130, 14)
        Me.Label2.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(302, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Choose how long (in seconds) to perform a countdown prior to starting your Raffle" & _
            " draw. Minimum 3 secounds."
        '
        'NumericCountdown
        '
        Me.NumericCountdown.Location = New System.Drawing.Point(6, 19)
        Me.NumericCountdown.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericCountdown.Name = "NumericCountdown"
        Me.NumericCountdown.Size = New System.Drawing.Size(75, 20)
        Me.NumericCountdown.TabIndex = 0
        Me.NumericCountdown.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.NumericCountdown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.NumericPauseSecs)
        Me.GroupBox6.Controls.Add(Me.CBoxPause)
        Me.GroupBox6.Location = New System.Drawing.Point(472, 351)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(450, 64)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Pause"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label31.Location = New System.Drawing.Point(77, 38)
        Me.Label31.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(125, 13)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "seconds between draws."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label30.Location = New System.Drawing.Point(242, 8)
        Me.Label30.MaximumSize = New System.Drawing.Size(200, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(199, 52)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Note: Use the Spacebar to Pause the draw at any time during the draw. Pause the d" & _
            "raw to enable Rebuys if also enabled below."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(6, 38)
        Me.Label12.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Wait"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(25, 16)
        Me.Label7.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(211, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Pause the draw after each winner is drawn."
        '
        'NumericPauseSecs
        '
        Me.NumericPauseSecs.Location = New System.Drawing.Point(36, 35)
        Me.NumericPauseSecs.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericPauseSecs.Name = "NumericPauseSecs"
        Me.NumericPauseSecs.Size = New System.Drawing.Size(38, 20)
        Me.NumericPauseSecs.TabIndex = 1
        Me.NumericPauseSecs.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.NumericPauseSecs.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CBoxPause
        '
        Me.CBoxPause.AutoSize = True
        Me.CBoxPause.Location = New System.Drawing.Point(9, 16)
        Me.CBoxPause.Name = "CBoxPause"
        Me.CBoxPause.Size = New System.Drawing.Size(15, 14)
        Me.CBoxPause.TabIndex = 0
        Me.CBoxPause.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.NumericMinimize)
        Me.GroupBox8.Controls.Add(Me.CBoxMinimize)
        Me.GroupBox8.Location = New System.Drawing.Point(472, 415)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(450, 67)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Minimize"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(130, 17)
        Me.Label8.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(309, 39)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "At the completion of your random draw you can choose to minimize Club Raffle to th" & _
            "e taskbar and if so how long to wait (in seconds) before doing so. Minimum 2 sec" & _
            "onds."
        '
        'NumericMinimize
        '
        Me.NumericMinimize.Location = New System.Drawing.Point(6, 38)
        Me.NumericMinimize.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericMinimize.Name = "NumericMinimize"
        Me.NumericMinimize.Size = New System.Drawing.Size(75, 20)
        Me.NumericMinimize.TabIndex = 1
        Me.NumericMinimize.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.NumericMinimize.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CBoxMinimize
        '
        Me.CBoxMinimize.AutoSize = True
        Me.CBoxMinimize.Location = New System.Drawing.Point(6, 19)
        Me.CBoxMinimize.Name = "CBoxMinimize"
        Me.CBoxMinimize.Size = New System.Drawing.Size(116, 17)
        Me.CBoxMinimize.TabIndex = 0
        Me.CBoxMinimize.Text = "Minimize after draw"
        Me.CBoxMinimize.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.btn0)
        Me.GroupBox13.Controls.Add(Me.btn25)
        Me.GroupBox13.Controls.Add(Me.btn50)
        Me.GroupBox13.Controls.Add(Me.btn75)
        Me.GroupBox13.Controls.Add(Me.btn100)
        Me.GroupBox13.Controls.Add(Me.PictureBox5)
        Me.GroupBox13.Controls.Add(Me.PictureBox4)
        Me.GroupBox13.Controls.Add(Me.PictureBox3)
        Me.GroupBox13.Controls.Add(Me.PictureBox2)
        Me.GroupBox13.Controls.Add(Me.PictureBox1)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Controls.Add(Me.NumericAnnimation)
        Me.GroupBox13.Location = New System.Drawing.Point(472, 255)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(450, 96)
        Me.GroupBox13.TabIndex = 8
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Annimation / Big Board"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(303, 19)
        Me.Label6.MaximumSize = New System.Drawing.Size(140, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 26)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Set the size of the annimation (Yellow Section)."
        '
        'btn0
        '
        Me.btn0.AutoSize = True
        Me.btn0.Location = New System.Drawing.Point(265, 51)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(14, 13)
        Me.btn0.TabIndex = 4
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn25
        '
        Me.btn25.AutoSize = True
        Me.btn25.Location = New System.Drawing.Point(206, 51)
        Me.btn25.Name = "btn25"
        Me.btn25.Size = New System.Drawing.Size(14, 13)
        Me.btn25.TabIndex = 3
        Me.btn25.UseVisualStyleBackColor = True
        '
        'btn50
        '
        Me.btn50.AutoSize = True
        Me.btn50.Location = New System.Drawing.Point(147, 51)
        Me.btn50.Name = "btn50"
        Me.btn50.Size = New System.Drawing.Size(14, 13)
        Me.btn50.TabIndex = 2
        Me.btn50.UseVisualStyleBackColor = True
        '
        'btn75
        '
        Me.btn75.AutoSize = True
        Me.btn75.Checked = True
        Me.btn75.Location = New System.Drawing.Point(86, 51)
        Me.btn75.Name = "btn75"
        Me.btn75.Size = New System.Drawing.Size(14, 13)
        Me.btn75.TabIndex = 1
        Me.btn75.TabStop = True
        Me.btn75.UseVisualStyleBackColor = True
        '
        'btn100
        '
        Me.btn100.AutoSize = True
        Me.btn100.Location = New System.Drawing.Point(23, 51)
        Me.btn100.Name = "btn100"
        Me.btn100.Size = New System.Drawing.Size(14, 13)
        Me.btn100.TabIndex = 0
        Me.btn100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn100.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.zero
        Me.PictureBox5.Location = New System.Drawing.Point(247, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.twentyfive
        Me.PictureBox4.Location = New System.Drawing.Point(188, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.fifty
        Me.PictureBox3.Location = New System.Drawing.Point(129, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.seventyfive
        Me.PictureBox2.Location = New System.Drawing.Point(68, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.hundred
        Me.PictureBox1.Location = New System.Drawing.Point(5, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(86, 72)
        Me.Label3.MaximumSize = New System.Drawing.Size(340, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(334, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Time between annimation images (in milliseconds). The default is 250."
        '
        'NumericAnnimation
        '
        Me.NumericAnnimation.Increment = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericAnnimation.Location = New System.Drawing.Point(5, 70)
        Me.NumericAnnimation.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericAnnimation.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericAnnimation.Name = "NumericAnnimation"
        Me.NumericAnnimation.Size = New System.Drawing.Size(75, 20)
        Me.NumericAnnimation.TabIndex = 5
        Me.NumericAnnimation.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.NumericAnnimation.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CBoxSoundsEffects)
        Me.GroupBox14.Controls.Add(Me.Label4)
        Me.GroupBox14.Controls.Add(Me.CBoxSoundsWin)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox14.Location = New System.Drawing.Point(472, 525)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(450, 63)
        Me.GroupBox14.TabIndex = 12
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Sounds"
        '
        'CBoxSoundsEffects
        '
        Me.CBoxSoundsEffects.AutoSize = True
        Me.CBoxSoundsEffects.Location = New System.Drawing.Point(6, 38)
        Me.CBoxSoundsEffects.Name = "CBoxSoundsEffects"
        Me.CBoxSoundsEffects.Size = New System.Drawing.Size(93, 17)
        Me.CBoxSoundsEffects.TabIndex = 1
        Me.CBoxSoundsEffects.Text = "Sound Effects"
        Me.CBoxSoundsEffects.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(130, 15)
        Me.Label4.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(305, 39)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Choose if you would like Windows Text-To-Speech to read out your winners and if y" & _
            "ou would like to play the theme sound effects."
        '
        'CBoxSoundsWin
        '
        Me.CBoxSoundsWin.AutoSize = True
        Me.CBoxSoundsWin.Location = New System.Drawing.Point(6, 19)
        Me.CBoxSoundsWin.Name = "CBoxSoundsWin"
        Me.CBoxSoundsWin.Size = New System.Drawing.Size(114, 17)
        Me.CBoxSoundsWin.TabIndex = 0
        Me.CBoxSoundsWin.Text = "Read Out Winners"
        Me.CBoxSoundsWin.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnNames)
        Me.GroupBox2.Controls.Add(Me.btnTickets)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(450, 55)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tickets or Names"
        '
        'btnNames
        '
        Me.btnNames.AutoSize = True
        Me.btnNames.Location = New System.Drawing.Point(80, 22)
        Me.btnNames.Name = "btnNames"
        Me.btnNames.Size = New System.Drawing.Size(58, 17)
        Me.btnNames.TabIndex = 1
        Me.btnNames.Text = "Names"
        Me.btnNames.UseVisualStyleBackColor = True
        '
        'btnTickets
        '
        Me.btnTickets.AutoSize = True
        Me.btnTickets.Checked = True
        Me.btnTickets.Location = New System.Drawing.Point(14, 22)
        Me.btnTickets.Name = "btnTickets"
        Me.btnTickets.Size = New System.Drawing.Size(60, 17)
        Me.btnTickets.TabIndex = 0
        Me.btnTickets.TabStop = True
        Me.btnTickets.Text = "Tickets"
        Me.btnTickets.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label9.Location = New System.Drawing.Point(153, 17)
        Me.Label9.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(285, 26)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Choose the style of Reverse draw you would like. You can choose to use ticket num" & _
            "bers or member names."
        '
        'GroupMembers
        '
        Me.GroupMembers.Controls.Add(Me.MemberList)
        Me.GroupMembers.Controls.Add(Me.MemberFilePath)
        Me.GroupMembers.Controls.Add(Me.Label10)
        Me.GroupMembers.Controls.Add(Me.btnMemberFile)
        Me.GroupMembers.Location = New System.Drawing.Point(945, 18)
        Me.GroupMembers.Name = "GroupMembers"
        Me.GroupMembers.Size = New System.Drawing.Size(450, 360)
        Me.GroupMembers.TabIndex = 55
        Me.GroupMembers.TabStop = False
        Me.GroupMembers.Text = "Members"
        Me.GroupMembers.Visible = False
        '
        'MemberList
        '
        Me.MemberList.FormattingEnabled = True
        Me.MemberList.Location = New System.Drawing.Point(6, 91)
        Me.MemberList.Name = "MemberList"
        Me.MemberList.ScrollAlwaysVisible = True
        Me.MemberList.Size = New System.Drawing.Size(430, 264)
        Me.MemberList.TabIndex = 17
        '
        'MemberFilePath
        '
        Me.MemberFilePath.Location = New System.Drawing.Point(6, 67)
        Me.MemberFilePath.Name = "MemberFilePath"
        Me.MemberFilePath.Size = New System.Drawing.Size(430, 20)
        Me.MemberFilePath.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Location = New System.Drawing.Point(56, 20)
        Me.Label10.MaximumSize = New System.Drawing.Size(380, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(380, 39)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Select the file that contains your member names or numbers. The file must be a te" & _
            "xt file with one member per line. Create this file manually or export it from yo" & _
            "ur member database."
        '
        'btnMemberFile
        '
        Me.btnMemberFile.Image = My.Resources.Resources.folder_horizontal
        Me.btnMemberFile.Location = New System.Drawing.Point(6, 19)
        Me.btnMemberFile.Name = "btnMemberFile"
        Me.btnMemberFile.Size = New System.Drawing.Size(44, 42)
        Me.btnMemberFile.TabIndex = 15
        Me.btnMemberFile.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CBoxRebuy)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox17.Location = New System.Drawing.Point(472, 482)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(450, 43)
        Me.GroupBox17.TabIndex = 11
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Rebuy"
        '
        'CBoxRebuy
        '
        Me.CBoxRebuy.AutoSize = True
        Me.CBoxRebuy.Location = New System.Drawing.Point(6, 19)
        Me.CBoxRebuy.Name = "CBoxRebuy"
        Me.CBoxRebuy.Size = New System.Drawing.Size(85, 17)
        Me.CBoxRebuy.TabIndex = 0
        Me.CBoxRebuy.Text = "Allow Rebuy"
        Me.CBoxRebuy.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label11.Location = New System.Drawing.Point(130, 10)
        Me.Label11.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(299, 26)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Enable ticket rebuys when the draw is paused and before the final prize is drawn." & _
            " (Click on Entry to toggle back into draw.)"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.InterPrize20)
        Me.GroupBox9.Controls.Add(Me.InterPrize19)
        Me.GroupBox9.Controls.Add(Me.InterPrize18)
        Me.GroupBox9.Controls.Add(Me.InterPrize17)
        Me.GroupBox9.Controls.Add(Me.InterPrize16)
        Me.GroupBox9.Controls.Add(Me.InterPrize15)
        Me.GroupBox9.Controls.Add(Me.InterPrize14)
        Me.GroupBox9.Controls.Add(Me.InterPrize13)
        Me.GroupBox9.Controls.Add(Me.InterPrize12)
        Me.GroupBox9.Controls.Add(Me.InterPrize11)
        Me.GroupBox9.Controls.Add(Me.InterPrize4)
        Me.GroupBox9.Controls.Add(Me.InterPrize3)
        Me.GroupBox9.Controls.Add(Me.InterPrize2)
        Me.GroupBox9.Controls.Add(Me.InterPrize1)
        Me.GroupBox9.Controls.Add(Me.InterPrize5)
        Me.GroupBox9.Controls.Add(Me.InterPrize10)
        Me.GroupBox9.Controls.Add(Me.InterPrize9)
        Me.GroupBox9.Controls.Add(Me.InterPrize8)
        Me.GroupBox9.Controls.Add(Me.InterPrize7)
        Me.GroupBox9.Controls.Add(Me.InterPrize6)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox9.Location = New System.Drawing.Point(472, 75)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(450, 131)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Intermediate Prize Winners"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(207, 97)
        Me.Label5.MaximumSize = New System.Drawing.Size(240, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(223, 26)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Ensure your prize list has enough prizes for all intermediate prizes plus at leas" & _
            "t 1 more prize."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label13.Location = New System.Drawing.Point(207, 63)
        Me.Label13.MaximumSize = New System.Drawing.Size(240, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(225, 26)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "If the Winners panel is active it will display the draw number."
        '
        'InterPrize20
        '
        Me.InterPrize20.Location = New System.Drawing.Point(152, 103)
        Me.InterPrize20.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize20.Name = "InterPrize20"
        Me.InterPrize20.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize20.TabIndex = 19
        Me.InterPrize20.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize19
        '
        Me.InterPrize19.Location = New System.Drawing.Point(103, 103)
        Me.InterPrize19.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize19.Name = "InterPrize19"
        Me.InterPrize19.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize19.TabIndex = 18
        Me.InterPrize19.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize18
        '
        Me.InterPrize18.Location = New System.Drawing.Point(54, 103)
        Me.InterPrize18.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize18.Name = "InterPrize18"
        Me.InterPrize18.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize18.TabIndex = 17
        Me.InterPrize18.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize17
        '
        Me.InterPrize17.Location = New System.Drawing.Point(5, 103)
        Me.InterPrize17.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize17.Name = "InterPrize17"
        Me.InterPrize17.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize17.TabIndex = 16
        Me.InterPrize17.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize16
        '
        Me.InterPrize16.Location = New System.Drawing.Point(152, 82)
        Me.InterPrize16.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize16.Name = "InterPrize16"
        Me.InterPrize16.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize16.TabIndex = 15
        Me.InterPrize16.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize15
        '
        Me.InterPrize15.Location = New System.Drawing.Point(103, 82)
        Me.InterPrize15.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize15.Name = "InterPrize15"
        Me.InterPrize15.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize15.TabIndex = 14
        Me.InterPrize15.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize14
        '
        Me.InterPrize14.Location = New System.Drawing.Point(54, 82)
        Me.InterPrize14.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize14.Name = "InterPrize14"
        Me.InterPrize14.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize14.TabIndex = 13
        Me.InterPrize14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize13
        '
        Me.InterPrize13.Location = New System.Drawing.Point(5, 82)
        Me.InterPrize13.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize13.Name = "InterPrize13"
        Me.InterPrize13.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize13.TabIndex = 12
        Me.InterPrize13.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize12
        '
        Me.InterPrize12.Location = New System.Drawing.Point(152, 61)
        Me.InterPrize12.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize12.Name = "InterPrize12"
        Me.InterPrize12.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize12.TabIndex = 11
        Me.InterPrize12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize11
        '
        Me.InterPrize11.Location = New System.Drawing.Point(103, 61)
        Me.InterPrize11.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize11.Name = "InterPrize11"
        Me.InterPrize11.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize11.TabIndex = 10
        Me.InterPrize11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize4
        '
        Me.InterPrize4.Location = New System.Drawing.Point(152, 19)
        Me.InterPrize4.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize4.Name = "InterPrize4"
        Me.InterPrize4.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize4.TabIndex = 3
        Me.InterPrize4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize3
        '
        Me.InterPrize3.Location = New System.Drawing.Point(103, 19)
        Me.InterPrize3.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize3.Name = "InterPrize3"
        Me.InterPrize3.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize3.TabIndex = 2
        Me.InterPrize3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize2
        '
        Me.InterPrize2.Location = New System.Drawing.Point(54, 19)
        Me.InterPrize2.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize2.Name = "InterPrize2"
        Me.InterPrize2.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize2.TabIndex = 1
        Me.InterPrize2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize1
        '
        Me.InterPrize1.Location = New System.Drawing.Point(5, 19)
        Me.InterPrize1.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize1.Name = "InterPrize1"
        Me.InterPrize1.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize1.TabIndex = 0
        Me.InterPrize1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize5
        '
        Me.InterPrize5.Location = New System.Drawing.Point(5, 40)
        Me.InterPrize5.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize5.Name = "InterPrize5"
        Me.InterPrize5.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize5.TabIndex = 4
        Me.InterPrize5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize10
        '
        Me.InterPrize10.Location = New System.Drawing.Point(54, 61)
        Me.InterPrize10.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize10.Name = "InterPrize10"
        Me.InterPrize10.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize10.TabIndex = 9
        Me.InterPrize10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize9
        '
        Me.InterPrize9.Location = New System.Drawing.Point(5, 61)
        Me.InterPrize9.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize9.Name = "InterPrize9"
        Me.InterPrize9.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize9.TabIndex = 8
        Me.InterPrize9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize8
        '
        Me.InterPrize8.Location = New System.Drawing.Point(152, 40)
        Me.InterPrize8.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize8.Name = "InterPrize8"
        Me.InterPrize8.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize8.TabIndex = 7
        Me.InterPrize8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize7
        '
        Me.InterPrize7.Location = New System.Drawing.Point(103, 40)
        Me.InterPrize7.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize7.Name = "InterPrize7"
        Me.InterPrize7.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize7.TabIndex = 6
        Me.InterPrize7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'InterPrize6
        '
        Me.InterPrize6.Location = New System.Drawing.Point(54, 40)
        Me.InterPrize6.Maximum = New Decimal(New Integer() {4999, 0, 0, 0})
        Me.InterPrize6.Name = "InterPrize6"
        Me.InterPrize6.Size = New System.Drawing.Size(48, 20)
        Me.InterPrize6.TabIndex = 5
        Me.InterPrize6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label15.Location = New System.Drawing.Point(207, 16)
        Me.Label15.MaximumSize = New System.Drawing.Size(240, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(229, 39)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Specify draw numbers that will win a prize, the prize won will be the next availab" & _
            "le in the list of prizes."
        '
        'SaveTextList
        '
        Me.SaveTextList.Image = My.Resources.Resources.tick
        Me.SaveTextList.Location = New System.Drawing.Point(842, 593)
        Me.SaveTextList.Name = "SaveTextList"
        Me.SaveTextList.Size = New System.Drawing.Size(80, 40)
        Me.SaveTextList.TabIndex = 14
        Me.SaveTextList.UseVisualStyleBackColor = True
        '
        'CancelTextList
        '
        Me.CancelTextList.Image = My.Resources.Resources.cross
        Me.CancelTextList.Location = New System.Drawing.Point(756, 593)
        Me.CancelTextList.Name = "CancelTextList"
        Me.CancelTextList.Size = New System.Drawing.Size(80, 40)
        Me.CancelTextList.TabIndex = 13
        Me.CancelTextList.UseVisualStyleBackColor = True
        '
        'frmReverseSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 644)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupMembers)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupTickets)
        Me.Controls.Add(Me.SaveTextList)
        Me.Controls.Add(Me.CancelTextList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmReverseSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Reverse Draw Settings"
        Me.TopMost = True
        Me.GroupTickets.ResumeLayout(False)
        Me.GroupTickets.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumberOfTicketSeq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TicketLayoutPanel.ResumeLayout(False)
        Me.TicketLayoutPanel.PerformLayout()
        CType(Me.Start1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.End1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericSaver, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericCountdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NumericPauseSecs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericAnnimation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupMembers.ResumeLayout(False)
        Me.GroupMembers.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.InterPrize20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterPrize6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveTextList As System.Windows.Forms.Button
    Friend WithEvents CancelTextList As System.Windows.Forms.Button
    Friend WithEvents GroupTickets As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NumberOfTicketSeq As System.Windows.Forms.NumericUpDown
    Friend WithEvents TicketLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Colour1 As System.Windows.Forms.ComboBox
    Friend WithEvents Prefix1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Start1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents End1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CBoxText As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents NumericSaver As System.Windows.Forms.NumericUpDown
    Friend WithEvents CBoxSaver As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CBoxAdvert As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CBoxWinner As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericCountdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericPauseSecs As System.Windows.Forms.NumericUpDown
    Friend WithEvents CBoxPause As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericMinimize As System.Windows.Forms.NumericUpDown
    Friend WithEvents CBoxMinimize As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericAnnimation As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CBoxSoundsEffects As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CBoxSoundsWin As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupMembers As System.Windows.Forms.GroupBox
    Friend WithEvents MemberList As System.Windows.Forms.ListBox
    Friend WithEvents MemberFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnMemberFile As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CBoxRebuy As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnNames As System.Windows.Forms.RadioButton
    Friend WithEvents btnTickets As System.Windows.Forms.RadioButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn0 As System.Windows.Forms.RadioButton
    Friend WithEvents btn25 As System.Windows.Forms.RadioButton
    Friend WithEvents btn50 As System.Windows.Forms.RadioButton
    Friend WithEvents btn75 As System.Windows.Forms.RadioButton
    Friend WithEvents btn100 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents InterPrize4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents InterPrize20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InterPrize11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
