<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblWinnings = New System.Windows.Forms.Label()
        Me.txtWinnings = New System.Windows.Forms.TextBox()
        Me.lblScoresX3 = New System.Windows.Forms.Label()
        Me.lblScoresX2 = New System.Windows.Forms.Label()
        Me.lblScoresX1 = New System.Windows.Forms.Label()
        Me.pbarSpin = New System.Windows.Forms.ProgressBar()
        Me.btnSpin = New System.Windows.Forms.Button()
        Me.txtSpin3 = New System.Windows.Forms.TextBox()
        Me.txtSpin2 = New System.Windows.Forms.TextBox()
        Me.txtSpin1 = New System.Windows.Forms.TextBox()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnInit = New System.Windows.Forms.Button()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.lblYourMoney = New System.Windows.Forms.Label()
        Me.txtYourPoints = New System.Windows.Forms.TextBox()
        Me.txtWithdraw = New System.Windows.Forms.TextBox()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.btnWithdraw = New System.Windows.Forms.Button()
        Me.btnDeposit = New System.Windows.Forms.Button()
        Me.lblCurBal = New System.Windows.Forms.Label()
        Me.txtCurBal = New System.Windows.Forms.TextBox()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCopyright)
        Me.GroupBox1.Controls.Add(Me.lblWinnings)
        Me.GroupBox1.Controls.Add(Me.txtWinnings)
        Me.GroupBox1.Controls.Add(Me.lblScoresX3)
        Me.GroupBox1.Controls.Add(Me.lblScoresX2)
        Me.GroupBox1.Controls.Add(Me.lblScoresX1)
        Me.GroupBox1.Controls.Add(Me.pbarSpin)
        Me.GroupBox1.Controls.Add(Me.btnSpin)
        Me.GroupBox1.Controls.Add(Me.txtSpin3)
        Me.GroupBox1.Controls.Add(Me.txtSpin2)
        Me.GroupBox1.Controls.Add(Me.txtSpin1)
        Me.GroupBox1.Controls.Add(Me.btnHelp)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 256)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Slots Machine"
        '
        'lblWinnings
        '
        Me.lblWinnings.AutoSize = True
        Me.lblWinnings.Location = New System.Drawing.Point(19, 114)
        Me.lblWinnings.Name = "lblWinnings"
        Me.lblWinnings.Size = New System.Drawing.Size(54, 13)
        Me.lblWinnings.TabIndex = 10
        Me.lblWinnings.Text = "Winnings:"
        '
        'txtWinnings
        '
        Me.txtWinnings.Enabled = False
        Me.txtWinnings.Location = New System.Drawing.Point(74, 111)
        Me.txtWinnings.Name = "txtWinnings"
        Me.txtWinnings.ReadOnly = True
        Me.txtWinnings.Size = New System.Drawing.Size(90, 20)
        Me.txtWinnings.TabIndex = 9
        '
        'lblScoresX3
        '
        Me.lblScoresX3.AutoSize = True
        Me.lblScoresX3.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblScoresX3.Location = New System.Drawing.Point(318, 81)
        Me.lblScoresX3.Name = "lblScoresX3"
        Me.lblScoresX3.Size = New System.Drawing.Size(77, 90)
        Me.lblScoresX3.TabIndex = 8
        Me.lblScoresX3.Text = "[x3] 10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x3] 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x3] 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x3] 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x3] 500" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x3] 2000!"
        '
        'lblScoresX2
        '
        Me.lblScoresX2.AutoSize = True
        Me.lblScoresX2.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblScoresX2.Location = New System.Drawing.Point(244, 81)
        Me.lblScoresX2.Name = "lblScoresX2"
        Me.lblScoresX2.Size = New System.Drawing.Size(63, 90)
        Me.lblScoresX2.TabIndex = 7
        Me.lblScoresX2.Text = "[x2] 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x2] 10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x2] 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x2] 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x2] 100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[x2] 500"
        '
        'lblScoresX1
        '
        Me.lblScoresX1.AutoSize = True
        Me.lblScoresX1.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblScoresX1.Location = New System.Drawing.Point(170, 81)
        Me.lblScoresX1.Name = "lblScoresX1"
        Me.lblScoresX1.Size = New System.Drawing.Size(70, 90)
        Me.lblScoresX1.TabIndex = 6
        Me.lblScoresX1.Text = "a --> 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b --> 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c --> 10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d --> 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e --> 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "f --> 100"
        '
        'pbarSpin
        '
        Me.pbarSpin.Location = New System.Drawing.Point(20, 81)
        Me.pbarSpin.MarqueeAnimationSpeed = 1000
        Me.pbarSpin.Name = "pbarSpin"
        Me.pbarSpin.Size = New System.Drawing.Size(144, 23)
        Me.pbarSpin.Step = 100
        Me.pbarSpin.TabIndex = 5
        '
        'btnSpin
        '
        Me.btnSpin.BackColor = System.Drawing.SystemColors.Control
        Me.btnSpin.Enabled = False
        Me.btnSpin.Font = New System.Drawing.Font("Prestige Elite Std", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpin.Location = New System.Drawing.Point(170, 30)
        Me.btnSpin.Name = "btnSpin"
        Me.btnSpin.Size = New System.Drawing.Size(220, 44)
        Me.btnSpin.TabIndex = 4
        Me.btnSpin.Text = "&SPIN!"
        Me.btnSpin.UseVisualStyleBackColor = False
        '
        'txtSpin3
        '
        Me.txtSpin3.Enabled = False
        Me.txtSpin3.Font = New System.Drawing.Font("Lucida Console", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpin3.Location = New System.Drawing.Point(120, 30)
        Me.txtSpin3.Name = "txtSpin3"
        Me.txtSpin3.ReadOnly = True
        Me.txtSpin3.Size = New System.Drawing.Size(44, 44)
        Me.txtSpin3.TabIndex = 3
        Me.txtSpin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpin2
        '
        Me.txtSpin2.Enabled = False
        Me.txtSpin2.Font = New System.Drawing.Font("Lucida Console", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpin2.Location = New System.Drawing.Point(70, 30)
        Me.txtSpin2.Name = "txtSpin2"
        Me.txtSpin2.ReadOnly = True
        Me.txtSpin2.Size = New System.Drawing.Size(44, 44)
        Me.txtSpin2.TabIndex = 2
        Me.txtSpin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpin1
        '
        Me.txtSpin1.Enabled = False
        Me.txtSpin1.Font = New System.Drawing.Font("Lucida Console", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpin1.Location = New System.Drawing.Point(20, 30)
        Me.txtSpin1.Name = "txtSpin1"
        Me.txtSpin1.ReadOnly = True
        Me.txtSpin1.Size = New System.Drawing.Size(44, 44)
        Me.txtSpin1.TabIndex = 1
        Me.txtSpin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(315, 227)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 23)
        Me.btnHelp.TabIndex = 0
        Me.btnHelp.Text = "&Help!"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnInit)
        Me.GroupBox2.Controls.Add(Me.lblMemo)
        Me.GroupBox2.Controls.Add(Me.lblYourMoney)
        Me.GroupBox2.Controls.Add(Me.txtYourPoints)
        Me.GroupBox2.Controls.Add(Me.txtWithdraw)
        Me.GroupBox2.Controls.Add(Me.txtDeposit)
        Me.GroupBox2.Controls.Add(Me.btnWithdraw)
        Me.GroupBox2.Controls.Add(Me.btnDeposit)
        Me.GroupBox2.Controls.Add(Me.lblCurBal)
        Me.GroupBox2.Controls.Add(Me.txtCurBal)
        Me.GroupBox2.Location = New System.Drawing.Point(402, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 256)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Casino Points"
        '
        'btnInit
        '
        Me.btnInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnInit.Location = New System.Drawing.Point(7, 175)
        Me.btnInit.Name = "btnInit"
        Me.btnInit.Size = New System.Drawing.Size(167, 75)
        Me.btnInit.TabIndex = 9
        Me.btnInit.Text = "Press Here To Create" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A Casino Player Account"
        Me.btnInit.UseVisualStyleBackColor = True
        '
        'lblMemo
        '
        Me.lblMemo.AutoSize = True
        Me.lblMemo.Location = New System.Drawing.Point(5, 158)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(172, 13)
        Me.lblMemo.TabIndex = 8
        Me.lblMemo.Text = "Remember: One spin costs 100pts!"
        '
        'lblYourMoney
        '
        Me.lblYourMoney.AutoSize = True
        Me.lblYourMoney.Location = New System.Drawing.Point(59, 115)
        Me.lblYourMoney.Name = "lblYourMoney"
        Me.lblYourMoney.Size = New System.Drawing.Size(61, 13)
        Me.lblYourMoney.TabIndex = 7
        Me.lblYourMoney.Text = "Your Points"
        Me.lblYourMoney.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtYourPoints
        '
        Me.txtYourPoints.Enabled = False
        Me.txtYourPoints.Location = New System.Drawing.Point(6, 131)
        Me.txtYourPoints.Name = "txtYourPoints"
        Me.txtYourPoints.ReadOnly = True
        Me.txtYourPoints.Size = New System.Drawing.Size(168, 20)
        Me.txtYourPoints.TabIndex = 6
        Me.txtYourPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWithdraw
        '
        Me.txtWithdraw.Enabled = False
        Me.txtWithdraw.Location = New System.Drawing.Point(87, 87)
        Me.txtWithdraw.Name = "txtWithdraw"
        Me.txtWithdraw.Size = New System.Drawing.Size(87, 20)
        Me.txtWithdraw.TabIndex = 5
        '
        'txtDeposit
        '
        Me.txtDeposit.Enabled = False
        Me.txtDeposit.Location = New System.Drawing.Point(87, 58)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDeposit.Size = New System.Drawing.Size(87, 20)
        Me.txtDeposit.TabIndex = 4
        '
        'btnWithdraw
        '
        Me.btnWithdraw.Enabled = False
        Me.btnWithdraw.Location = New System.Drawing.Point(6, 85)
        Me.btnWithdraw.Name = "btnWithdraw"
        Me.btnWithdraw.Size = New System.Drawing.Size(75, 23)
        Me.btnWithdraw.TabIndex = 3
        Me.btnWithdraw.Text = "&Withdraw"
        Me.btnWithdraw.UseVisualStyleBackColor = True
        '
        'btnDeposit
        '
        Me.btnDeposit.Enabled = False
        Me.btnDeposit.Location = New System.Drawing.Point(6, 56)
        Me.btnDeposit.Name = "btnDeposit"
        Me.btnDeposit.Size = New System.Drawing.Size(75, 23)
        Me.btnDeposit.TabIndex = 2
        Me.btnDeposit.Text = "&Deposit"
        Me.btnDeposit.UseVisualStyleBackColor = True
        '
        'lblCurBal
        '
        Me.lblCurBal.AutoSize = True
        Me.lblCurBal.Location = New System.Drawing.Point(50, 14)
        Me.lblCurBal.Name = "lblCurBal"
        Me.lblCurBal.Size = New System.Drawing.Size(83, 13)
        Me.lblCurBal.TabIndex = 1
        Me.lblCurBal.Text = "Current Balance"
        Me.lblCurBal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCurBal
        '
        Me.txtCurBal.Enabled = False
        Me.txtCurBal.Location = New System.Drawing.Point(6, 30)
        Me.txtCurBal.Name = "txtCurBal"
        Me.txtCurBal.ReadOnly = True
        Me.txtCurBal.Size = New System.Drawing.Size(168, 20)
        Me.txtCurBal.TabIndex = 0
        Me.txtCurBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCopyright.Location = New System.Drawing.Point(6, 224)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(259, 26)
        Me.lblCopyright.TabIndex = 11
        Me.lblCopyright.Text = "This piece of software is protected by the MIT Licence." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "© 2018 Sam Carter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 261)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 300)
        Me.MinimumSize = New System.Drawing.Size(600, 300)
        Me.Name = "Form1"
        Me.Text = "SlotsMachine V1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnHelp As Button
    Friend WithEvents btnSpin As Button
    Friend WithEvents txtSpin3 As TextBox
    Friend WithEvents txtSpin2 As TextBox
    Friend WithEvents txtSpin1 As TextBox
    Friend WithEvents pbarSpin As ProgressBar
    Friend WithEvents lblScoresX3 As Label
    Friend WithEvents lblScoresX2 As Label
    Friend WithEvents lblScoresX1 As Label
    Friend WithEvents txtWinnings As TextBox
    Friend WithEvents lblWinnings As Label
    Friend WithEvents lblMemo As Label
    Friend WithEvents lblYourMoney As Label
    Friend WithEvents txtYourPoints As TextBox
    Friend WithEvents txtWithdraw As TextBox
    Friend WithEvents txtDeposit As TextBox
    Friend WithEvents btnWithdraw As Button
    Friend WithEvents btnDeposit As Button
    Friend WithEvents lblCurBal As Label
    Friend WithEvents txtCurBal As TextBox
    Friend WithEvents btnInit As Button
    Friend WithEvents lblCopyright As Label
End Class
