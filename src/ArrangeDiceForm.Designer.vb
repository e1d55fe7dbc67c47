<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArrangeDiceForm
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
        Me.recordPanel = New System.Windows.Forms.Panel()
        Me.myAccountLabel = New System.Windows.Forms.Label()
        Me.player_money = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.betamount = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.turn5sum = New System.Windows.Forms.PictureBox()
        Me.turn4sum = New System.Windows.Forms.PictureBox()
        Me.turn3sum = New System.Windows.Forms.PictureBox()
        Me.turn2sum = New System.Windows.Forms.PictureBox()
        Me.turn1sum = New System.Windows.Forms.PictureBox()
        Me.turn5die2 = New System.Windows.Forms.PictureBox()
        Me.turn1die1 = New System.Windows.Forms.PictureBox()
        Me.turn5die1 = New System.Windows.Forms.PictureBox()
        Me.turn1die2 = New System.Windows.Forms.PictureBox()
        Me.turn4die2 = New System.Windows.Forms.PictureBox()
        Me.turn2die1 = New System.Windows.Forms.PictureBox()
        Me.turn4die1 = New System.Windows.Forms.PictureBox()
        Me.turn2die2 = New System.Windows.Forms.PictureBox()
        Me.turn3die2 = New System.Windows.Forms.PictureBox()
        Me.turn3die1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RollDice = New System.Windows.Forms.Button()
        Me.DiceBoard = New System.Windows.Forms.Panel()
        Me.Die2 = New System.Windows.Forms.PictureBox()
        Me.Die1 = New System.Windows.Forms.PictureBox()
        Me.inicard3 = New System.Windows.Forms.PictureBox()
        Me.inicard4 = New System.Windows.Forms.PictureBox()
        Me.inicard5 = New System.Windows.Forms.PictureBox()
        Me.inicard6 = New System.Windows.Forms.PictureBox()
        Me.inicard7 = New System.Windows.Forms.PictureBox()
        Me.inicard8 = New System.Windows.Forms.PictureBox()
        Me.inicard9 = New System.Windows.Forms.PictureBox()
        Me.inicard10 = New System.Windows.Forms.PictureBox()
        Me.inicard11 = New System.Windows.Forms.PictureBox()
        Me.playingcard7 = New System.Windows.Forms.PictureBox()
        Me.recordPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.turn5sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn4sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn3sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn2sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn1sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn5die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn1die1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn5die1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn1die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn4die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn2die1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn4die1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn2die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn3die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.turn3die1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DiceBoard.SuspendLayout()
        CType(Me.Die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Die1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inicard11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playingcard7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'recordPanel
        '
        Me.recordPanel.BackColor = System.Drawing.Color.Transparent
        Me.recordPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.recordPanel.Controls.Add(Me.myAccountLabel)
        Me.recordPanel.Controls.Add(Me.player_money)
        Me.recordPanel.Controls.Add(Me.Label1)
        Me.recordPanel.Controls.Add(Me.betamount)
        Me.recordPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.recordPanel.Location = New System.Drawing.Point(0, 0)
        Me.recordPanel.Name = "recordPanel"
        Me.recordPanel.Size = New System.Drawing.Size(842, 27)
        Me.recordPanel.TabIndex = 25
        '
        'myAccountLabel
        '
        Me.myAccountLabel.AutoSize = True
        Me.myAccountLabel.BackColor = System.Drawing.Color.Transparent
        Me.myAccountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myAccountLabel.ForeColor = System.Drawing.Color.Gold
        Me.myAccountLabel.Location = New System.Drawing.Point(906, 0)
        Me.myAccountLabel.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.myAccountLabel.Name = "myAccountLabel"
        Me.myAccountLabel.Size = New System.Drawing.Size(66, 20)
        Me.myAccountLabel.TabIndex = 6
        Me.myAccountLabel.Text = "Medals"
        Me.myAccountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'player_money
        '
        Me.player_money.BackColor = System.Drawing.SystemColors.InfoText
        Me.player_money.Dock = System.Windows.Forms.DockStyle.Right
        Me.player_money.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.player_money.ForeColor = System.Drawing.Color.Orange
        Me.player_money.Location = New System.Drawing.Point(659, 0)
        Me.player_money.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.player_money.Multiline = True
        Me.player_money.Name = "player_money"
        Me.player_money.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.player_money.Size = New System.Drawing.Size(183, 27)
        Me.player_money.TabIndex = 1
        Me.player_money.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(-4, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Bet"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'betamount
        '
        Me.betamount.BackColor = System.Drawing.SystemColors.InfoText
        Me.betamount.Dock = System.Windows.Forms.DockStyle.Left
        Me.betamount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betamount.ForeColor = System.Drawing.Color.Orange
        Me.betamount.Location = New System.Drawing.Point(0, 0)
        Me.betamount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.betamount.Multiline = True
        Me.betamount.Name = "betamount"
        Me.betamount.ReadOnly = True
        Me.betamount.Size = New System.Drawing.Size(144, 27)
        Me.betamount.TabIndex = 7
        Me.betamount.Text = "0"
        Me.betamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.card4
        Me.PictureBox2.Location = New System.Drawing.Point(30, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.card5
        Me.PictureBox3.Location = New System.Drawing.Point(120, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 27
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.card6
        Me.PictureBox4.Location = New System.Drawing.Point(211, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.card7
        Me.PictureBox5.Location = New System.Drawing.Point(302, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 29
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.card8
        Me.PictureBox6.Location = New System.Drawing.Point(393, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 30
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.card9
        Me.PictureBox7.Location = New System.Drawing.Point(483, 19)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 31
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.card10
        Me.PictureBox8.Location = New System.Drawing.Point(573, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 32
        Me.PictureBox8.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.turn5die2)
        Me.GroupBox1.Controls.Add(Me.turn1die1)
        Me.GroupBox1.Controls.Add(Me.turn5die1)
        Me.GroupBox1.Controls.Add(Me.turn1die2)
        Me.GroupBox1.Controls.Add(Me.turn4die2)
        Me.GroupBox1.Controls.Add(Me.turn2die1)
        Me.GroupBox1.Controls.Add(Me.turn4die1)
        Me.GroupBox1.Controls.Add(Me.turn2die2)
        Me.GroupBox1.Controls.Add(Me.turn3die2)
        Me.GroupBox1.Controls.Add(Me.turn3die1)
        Me.GroupBox1.Location = New System.Drawing.Point(648, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(194, 308)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(142, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Sum"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.turn5sum)
        Me.GroupBox4.Controls.Add(Me.turn4sum)
        Me.GroupBox4.Controls.Add(Me.turn3sum)
        Me.GroupBox4.Controls.Add(Me.turn2sum)
        Me.GroupBox4.Controls.Add(Me.turn1sum)
        Me.GroupBox4.Location = New System.Drawing.Point(122, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(69, 295)
        Me.GroupBox4.TabIndex = 44
        Me.GroupBox4.TabStop = False
        '
        'turn5sum
        '
        Me.turn5sum.Location = New System.Drawing.Point(6, 241)
        Me.turn5sum.Name = "turn5sum"
        Me.turn5sum.Size = New System.Drawing.Size(54, 46)
        Me.turn5sum.TabIndex = 41
        Me.turn5sum.TabStop = False
        '
        'turn4sum
        '
        Me.turn4sum.Location = New System.Drawing.Point(6, 183)
        Me.turn4sum.Name = "turn4sum"
        Me.turn4sum.Size = New System.Drawing.Size(54, 46)
        Me.turn4sum.TabIndex = 40
        Me.turn4sum.TabStop = False
        '
        'turn3sum
        '
        Me.turn3sum.Location = New System.Drawing.Point(6, 125)
        Me.turn3sum.Name = "turn3sum"
        Me.turn3sum.Size = New System.Drawing.Size(54, 46)
        Me.turn3sum.TabIndex = 39
        Me.turn3sum.TabStop = False
        '
        'turn2sum
        '
        Me.turn2sum.Location = New System.Drawing.Point(6, 67)
        Me.turn2sum.Name = "turn2sum"
        Me.turn2sum.Size = New System.Drawing.Size(54, 46)
        Me.turn2sum.TabIndex = 38
        Me.turn2sum.TabStop = False
        '
        'turn1sum
        '
        Me.turn1sum.Location = New System.Drawing.Point(6, 9)
        Me.turn1sum.Name = "turn1sum"
        Me.turn1sum.Size = New System.Drawing.Size(54, 46)
        Me.turn1sum.TabIndex = 37
        Me.turn1sum.TabStop = False
        '
        'turn5die2
        '
        Me.turn5die2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn5die2.Location = New System.Drawing.Point(64, 251)
        Me.turn5die2.Name = "turn5die2"
        Me.turn5die2.Size = New System.Drawing.Size(52, 52)
        Me.turn5die2.TabIndex = 43
        Me.turn5die2.TabStop = False
        '
        'turn1die1
        '
        Me.turn1die1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn1die1.Location = New System.Drawing.Point(6, 19)
        Me.turn1die1.Name = "turn1die1"
        Me.turn1die1.Size = New System.Drawing.Size(52, 52)
        Me.turn1die1.TabIndex = 34
        Me.turn1die1.TabStop = False
        '
        'turn5die1
        '
        Me.turn5die1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn5die1.Location = New System.Drawing.Point(6, 251)
        Me.turn5die1.Name = "turn5die1"
        Me.turn5die1.Size = New System.Drawing.Size(52, 52)
        Me.turn5die1.TabIndex = 42
        Me.turn5die1.TabStop = False
        '
        'turn1die2
        '
        Me.turn1die2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn1die2.Location = New System.Drawing.Point(64, 19)
        Me.turn1die2.Name = "turn1die2"
        Me.turn1die2.Size = New System.Drawing.Size(52, 52)
        Me.turn1die2.TabIndex = 35
        Me.turn1die2.TabStop = False
        '
        'turn4die2
        '
        Me.turn4die2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn4die2.Location = New System.Drawing.Point(64, 193)
        Me.turn4die2.Name = "turn4die2"
        Me.turn4die2.Size = New System.Drawing.Size(52, 52)
        Me.turn4die2.TabIndex = 41
        Me.turn4die2.TabStop = False
        '
        'turn2die1
        '
        Me.turn2die1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn2die1.Location = New System.Drawing.Point(6, 77)
        Me.turn2die1.Name = "turn2die1"
        Me.turn2die1.Size = New System.Drawing.Size(52, 52)
        Me.turn2die1.TabIndex = 36
        Me.turn2die1.TabStop = False
        '
        'turn4die1
        '
        Me.turn4die1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn4die1.Location = New System.Drawing.Point(6, 193)
        Me.turn4die1.Name = "turn4die1"
        Me.turn4die1.Size = New System.Drawing.Size(52, 52)
        Me.turn4die1.TabIndex = 40
        Me.turn4die1.TabStop = False
        '
        'turn2die2
        '
        Me.turn2die2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn2die2.Location = New System.Drawing.Point(64, 77)
        Me.turn2die2.Name = "turn2die2"
        Me.turn2die2.Size = New System.Drawing.Size(52, 52)
        Me.turn2die2.TabIndex = 37
        Me.turn2die2.TabStop = False
        '
        'turn3die2
        '
        Me.turn3die2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn3die2.Location = New System.Drawing.Point(64, 135)
        Me.turn3die2.Name = "turn3die2"
        Me.turn3die2.Size = New System.Drawing.Size(52, 52)
        Me.turn3die2.TabIndex = 39
        Me.turn3die2.TabStop = False
        '
        'turn3die1
        '
        Me.turn3die1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.turn3die1.Location = New System.Drawing.Point(6, 135)
        Me.turn3die1.Name = "turn3die1"
        Me.turn3die1.Size = New System.Drawing.Size(52, 52)
        Me.turn3die1.TabIndex = 38
        Me.turn3die1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.PictureBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(0, 399)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(842, 168)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Active"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.card11
        Me.PictureBox9.Location = New System.Drawing.Point(735, 19)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox9.TabIndex = 37
        Me.PictureBox9.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.card3
        Me.PictureBox1.Location = New System.Drawing.Point(654, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'RollDice
        '
        Me.RollDice.Location = New System.Drawing.Point(361, 331)
        Me.RollDice.Name = "RollDice"
        Me.RollDice.Size = New System.Drawing.Size(107, 62)
        Me.RollDice.TabIndex = 35
        Me.RollDice.Text = "Roll"
        Me.RollDice.UseVisualStyleBackColor = True
        '
        'DiceBoard
        '
        Me.DiceBoard.BackColor = System.Drawing.Color.Transparent
        Me.DiceBoard.Controls.Add(Me.Die2)
        Me.DiceBoard.Controls.Add(Me.Die1)
        Me.DiceBoard.Location = New System.Drawing.Point(302, 104)
        Me.DiceBoard.Name = "DiceBoard"
        Me.DiceBoard.Size = New System.Drawing.Size(226, 158)
        Me.DiceBoard.TabIndex = 36
        '
        'Die2
        '
        Me.Die2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Die2.Location = New System.Drawing.Point(146, 58)
        Me.Die2.Name = "Die2"
        Me.Die2.Size = New System.Drawing.Size(52, 52)
        Me.Die2.TabIndex = 50
        Me.Die2.TabStop = False
        '
        'Die1
        '
        Me.Die1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Die1.Location = New System.Drawing.Point(29, 58)
        Me.Die1.Name = "Die1"
        Me.Die1.Size = New System.Drawing.Size(52, 52)
        Me.Die1.TabIndex = 49
        Me.Die1.TabStop = False
        '
        'inicard3
        '
        Me.inicard3.BackColor = System.Drawing.Color.Transparent
        Me.inicard3.Location = New System.Drawing.Point(0, 60)
        Me.inicard3.Name = "inicard3"
        Me.inicard3.Size = New System.Drawing.Size(75, 95)
        Me.inicard3.TabIndex = 34
        Me.inicard3.TabStop = False
        '
        'inicard4
        '
        Me.inicard4.BackColor = System.Drawing.Color.Transparent
        Me.inicard4.Location = New System.Drawing.Point(0, 90)
        Me.inicard4.Name = "inicard4"
        Me.inicard4.Size = New System.Drawing.Size(75, 95)
        Me.inicard4.TabIndex = 43
        Me.inicard4.TabStop = False
        '
        'inicard5
        '
        Me.inicard5.BackColor = System.Drawing.Color.Transparent
        Me.inicard5.Location = New System.Drawing.Point(0, 120)
        Me.inicard5.Name = "inicard5"
        Me.inicard5.Size = New System.Drawing.Size(75, 95)
        Me.inicard5.TabIndex = 44
        Me.inicard5.TabStop = False
        '
        'inicard6
        '
        Me.inicard6.BackColor = System.Drawing.Color.Transparent
        Me.inicard6.Location = New System.Drawing.Point(0, 150)
        Me.inicard6.Name = "inicard6"
        Me.inicard6.Size = New System.Drawing.Size(75, 95)
        Me.inicard6.TabIndex = 42
        Me.inicard6.TabStop = False
        '
        'inicard7
        '
        Me.inicard7.BackColor = System.Drawing.Color.Transparent
        Me.inicard7.Location = New System.Drawing.Point(0, 180)
        Me.inicard7.Name = "inicard7"
        Me.inicard7.Size = New System.Drawing.Size(75, 95)
        Me.inicard7.TabIndex = 41
        Me.inicard7.TabStop = False
        '
        'inicard8
        '
        Me.inicard8.BackColor = System.Drawing.Color.Transparent
        Me.inicard8.Location = New System.Drawing.Point(0, 210)
        Me.inicard8.Name = "inicard8"
        Me.inicard8.Size = New System.Drawing.Size(75, 95)
        Me.inicard8.TabIndex = 40
        Me.inicard8.TabStop = False
        '
        'inicard9
        '
        Me.inicard9.BackColor = System.Drawing.Color.Transparent
        Me.inicard9.Location = New System.Drawing.Point(0, 240)
        Me.inicard9.Name = "inicard9"
        Me.inicard9.Size = New System.Drawing.Size(75, 95)
        Me.inicard9.TabIndex = 39
        Me.inicard9.TabStop = False
        '
        'inicard10
        '
        Me.inicard10.BackColor = System.Drawing.Color.Transparent
        Me.inicard10.Location = New System.Drawing.Point(0, 270)
        Me.inicard10.Name = "inicard10"
        Me.inicard10.Size = New System.Drawing.Size(75, 95)
        Me.inicard10.TabIndex = 38
        Me.inicard10.TabStop = False
        '
        'inicard11
        '
        Me.inicard11.BackColor = System.Drawing.Color.Transparent
        Me.inicard11.Location = New System.Drawing.Point(0, 300)
        Me.inicard11.Name = "inicard11"
        Me.inicard11.Size = New System.Drawing.Size(75, 95)
        Me.inicard11.TabIndex = 37
        Me.inicard11.TabStop = False
        '
        'playingcard7
        '
        Me.playingcard7.Location = New System.Drawing.Point(573, 19)
        Me.playingcard7.Name = "playingcard7"
        Me.playingcard7.Size = New System.Drawing.Size(75, 95)
        Me.playingcard7.TabIndex = 32
        Me.playingcard7.TabStop = False
        '
        'ArrangeDiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.board
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(842, 567)
        Me.Controls.Add(Me.inicard11)
        Me.Controls.Add(Me.inicard10)
        Me.Controls.Add(Me.inicard9)
        Me.Controls.Add(Me.inicard8)
        Me.Controls.Add(Me.inicard7)
        Me.Controls.Add(Me.inicard6)
        Me.Controls.Add(Me.inicard5)
        Me.Controls.Add(Me.inicard4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.recordPanel)
        Me.Controls.Add(Me.DiceBoard)
        Me.Controls.Add(Me.RollDice)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.inicard3)
        Me.MaximumSize = New System.Drawing.Size(858, 605)
        Me.MinimumSize = New System.Drawing.Size(858, 605)
        Me.Name = "ArrangeDiceForm"
        Me.Text = "Form1"
        Me.recordPanel.ResumeLayout(False)
        Me.recordPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.turn5sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn4sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn3sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn2sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn1sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn5die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn1die1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn5die1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn1die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn4die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn2die1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn4die1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn2die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn3die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.turn3die1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DiceBoard.ResumeLayout(False)
        CType(Me.Die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Die1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inicard11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playingcard7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents recordPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents betamount As System.Windows.Forms.TextBox
    Friend WithEvents myAccountLabel As System.Windows.Forms.Label
    Friend WithEvents player_money As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents turn5die2 As System.Windows.Forms.PictureBox
    Friend WithEvents turn1die1 As System.Windows.Forms.PictureBox
    Friend WithEvents turn5die1 As System.Windows.Forms.PictureBox
    Friend WithEvents turn1die2 As System.Windows.Forms.PictureBox
    Friend WithEvents turn4die2 As System.Windows.Forms.PictureBox
    Friend WithEvents turn2die1 As System.Windows.Forms.PictureBox
    Friend WithEvents turn4die1 As System.Windows.Forms.PictureBox
    Friend WithEvents turn2die2 As System.Windows.Forms.PictureBox
    Friend WithEvents turn3die2 As System.Windows.Forms.PictureBox
    Friend WithEvents turn3die1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RollDice As System.Windows.Forms.Button
    Friend WithEvents DiceBoard As System.Windows.Forms.Panel
    Friend WithEvents Die2 As System.Windows.Forms.PictureBox
    Friend WithEvents Die1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents turn5sum As System.Windows.Forms.PictureBox
    Friend WithEvents turn4sum As System.Windows.Forms.PictureBox
    Friend WithEvents turn3sum As System.Windows.Forms.PictureBox
    Friend WithEvents turn2sum As System.Windows.Forms.PictureBox
    Friend WithEvents turn1sum As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents inicard3 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard4 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard5 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard6 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard7 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard8 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard9 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard10 As System.Windows.Forms.PictureBox
    Friend WithEvents inicard11 As System.Windows.Forms.PictureBox
    Friend WithEvents playingcard7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox

End Class
