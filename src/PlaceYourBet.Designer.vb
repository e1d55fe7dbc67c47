<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlaceYourBet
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Bet5 = New System.Windows.Forms.Button()
        Me.Bet10 = New System.Windows.Forms.Button()
        Me.Bet25 = New System.Windows.Forms.Button()
        Me.Bet50 = New System.Windows.Forms.Button()
        Me.ClearBet = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MinusBet5 = New System.Windows.Forms.Button()
        Me.MinusBet10 = New System.Windows.Forms.Button()
        Me.MinusBet25 = New System.Windows.Forms.Button()
        Me.MinusBet50 = New System.Windows.Forms.Button()
        Me.ConfirmBet = New System.Windows.Forms.Button()
        Me.goldamount = New System.Windows.Forms.TextBox()
        Me.betamount = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Bet5, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Bet10, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Bet25, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Bet50, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ClearBet, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MinusBet5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MinusBet10, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MinusBet25, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MinusBet50, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ConfirmBet, 4, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(532, 225)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Bet5
        '
        Me.Bet5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bet5.Location = New System.Drawing.Point(3, 115)
        Me.Bet5.Name = "Bet5"
        Me.Bet5.Size = New System.Drawing.Size(100, 50)
        Me.Bet5.TabIndex = 4
        Me.Bet5.Text = "Bet 5"
        Me.Bet5.UseVisualStyleBackColor = True
        '
        'Bet10
        '
        Me.Bet10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bet10.Location = New System.Drawing.Point(109, 115)
        Me.Bet10.Name = "Bet10"
        Me.Bet10.Size = New System.Drawing.Size(100, 50)
        Me.Bet10.TabIndex = 5
        Me.Bet10.Text = "Bet 10"
        Me.Bet10.UseVisualStyleBackColor = True
        '
        'Bet25
        '
        Me.Bet25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bet25.Location = New System.Drawing.Point(215, 115)
        Me.Bet25.Name = "Bet25"
        Me.Bet25.Size = New System.Drawing.Size(100, 50)
        Me.Bet25.TabIndex = 6
        Me.Bet25.Text = "Bet 25"
        Me.Bet25.UseVisualStyleBackColor = True
        '
        'Bet50
        '
        Me.Bet50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bet50.Location = New System.Drawing.Point(321, 115)
        Me.Bet50.Name = "Bet50"
        Me.Bet50.Size = New System.Drawing.Size(100, 50)
        Me.Bet50.TabIndex = 7
        Me.Bet50.Text = "Bet 50"
        Me.Bet50.UseVisualStyleBackColor = True
        '
        'ClearBet
        '
        Me.ClearBet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClearBet.Location = New System.Drawing.Point(427, 115)
        Me.ClearBet.Name = "ClearBet"
        Me.ClearBet.Size = New System.Drawing.Size(102, 50)
        Me.ClearBet.TabIndex = 8
        Me.ClearBet.Text = "Clear"
        Me.ClearBet.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(215, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(100, 44)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 44)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Tell me how much your willing to wager??" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MinusBet5
        '
        Me.MinusBet5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MinusBet5.Location = New System.Drawing.Point(3, 171)
        Me.MinusBet5.Name = "MinusBet5"
        Me.MinusBet5.Size = New System.Drawing.Size(100, 51)
        Me.MinusBet5.TabIndex = 10
        Me.MinusBet5.Text = "Subtract 5"
        Me.MinusBet5.UseVisualStyleBackColor = True
        '
        'MinusBet10
        '
        Me.MinusBet10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MinusBet10.Location = New System.Drawing.Point(109, 171)
        Me.MinusBet10.Name = "MinusBet10"
        Me.MinusBet10.Size = New System.Drawing.Size(100, 51)
        Me.MinusBet10.TabIndex = 11
        Me.MinusBet10.Text = "Subtract 10"
        Me.MinusBet10.UseVisualStyleBackColor = True
        '
        'MinusBet25
        '
        Me.MinusBet25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MinusBet25.Location = New System.Drawing.Point(215, 171)
        Me.MinusBet25.Name = "MinusBet25"
        Me.MinusBet25.Size = New System.Drawing.Size(100, 51)
        Me.MinusBet25.TabIndex = 12
        Me.MinusBet25.Text = "Subtract 25"
        Me.MinusBet25.UseVisualStyleBackColor = True
        '
        'MinusBet50
        '
        Me.MinusBet50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MinusBet50.Location = New System.Drawing.Point(321, 171)
        Me.MinusBet50.Name = "MinusBet50"
        Me.MinusBet50.Size = New System.Drawing.Size(100, 51)
        Me.MinusBet50.TabIndex = 13
        Me.MinusBet50.Text = "Subtract 50"
        Me.MinusBet50.UseVisualStyleBackColor = True
        '
        'ConfirmBet
        '
        Me.ConfirmBet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfirmBet.Location = New System.Drawing.Point(427, 171)
        Me.ConfirmBet.Name = "ConfirmBet"
        Me.ConfirmBet.Size = New System.Drawing.Size(102, 51)
        Me.ConfirmBet.TabIndex = 14
        Me.ConfirmBet.Text = "Confirm"
        Me.ConfirmBet.UseVisualStyleBackColor = True
        '
        'goldamount
        '
        Me.goldamount.Location = New System.Drawing.Point(427, 0)
        Me.goldamount.Name = "goldamount"
        Me.goldamount.Size = New System.Drawing.Size(105, 20)
        Me.goldamount.TabIndex = 1
        Me.goldamount.Text = "20"
        '
        'betamount
        '
        Me.betamount.Location = New System.Drawing.Point(0, 0)
        Me.betamount.Name = "betamount"
        Me.betamount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.betamount.Size = New System.Drawing.Size(103, 20)
        Me.betamount.TabIndex = 2
        Me.betamount.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(369, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Money"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(119, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Bet Amount"
        '
        'PlaceYourBet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 225)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.betamount)
        Me.Controls.Add(Me.goldamount)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PlaceYourBet"
        Me.Text = "PlaceYourBet"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Bet5 As System.Windows.Forms.Button
    Friend WithEvents Bet10 As System.Windows.Forms.Button
    Friend WithEvents Bet25 As System.Windows.Forms.Button
    Friend WithEvents Bet50 As System.Windows.Forms.Button
    Friend WithEvents ClearBet As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MinusBet5 As System.Windows.Forms.Button
    Friend WithEvents MinusBet10 As System.Windows.Forms.Button
    Friend WithEvents MinusBet25 As System.Windows.Forms.Button
    Friend WithEvents MinusBet50 As System.Windows.Forms.Button
    Friend WithEvents ConfirmBet As System.Windows.Forms.Button
    Friend WithEvents goldamount As System.Windows.Forms.TextBox
    Friend WithEvents betamount As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
