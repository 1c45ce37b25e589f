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
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtSavingsGoal = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.picBottomAd = New System.Windows.Forms.PictureBox()
        Me.picRightAd = New System.Windows.Forms.PictureBox()
        Me.picLeftAd = New System.Windows.Forms.PictureBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblYourTotalProfitFromInterest = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblHowMuchMoneyYouWillInvest = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAnnualContributionTotal = New System.Windows.Forms.Label()
        Me.lblSuggestedMonthlyContribution = New System.Windows.Forms.Label()
        Me.txtStartingBalance = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTimeToGrow = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAnnualInterestRate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSavingsGoal = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.LightGreen
        Me.btnCalculate.Location = New System.Drawing.Point(298, 244)
        Me.btnCalculate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(133, 36)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "CALCULATE"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'txtSavingsGoal
        '
        Me.txtSavingsGoal.Location = New System.Drawing.Point(390, 54)
        Me.txtSavingsGoal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSavingsGoal.Name = "txtSavingsGoal"
        Me.txtSavingsGoal.Size = New System.Drawing.Size(107, 25)
        Me.txtSavingsGoal.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1089, 24)
        Me.MenuStrip1.TabIndex = 413
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'picBottomAd
        '
        Me.picBottomAd.Location = New System.Drawing.Point(181, 545)
        Me.picBottomAd.Name = "picBottomAd"
        Me.picBottomAd.Size = New System.Drawing.Size(728, 90)
        Me.picBottomAd.TabIndex = 438
        Me.picBottomAd.TabStop = False
        '
        'picRightAd
        '
        Me.picRightAd.Location = New System.Drawing.Point(919, 35)
        Me.picRightAd.Name = "picRightAd"
        Me.picRightAd.Size = New System.Drawing.Size(160, 600)
        Me.picRightAd.TabIndex = 439
        Me.picRightAd.TabStop = False
        '
        'picLeftAd
        '
        Me.picLeftAd.Location = New System.Drawing.Point(11, 35)
        Me.picLeftAd.Name = "picLeftAd"
        Me.picLeftAd.Size = New System.Drawing.Size(160, 600)
        Me.picLeftAd.TabIndex = 440
        Me.picLeftAd.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.txtStartingBalance)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtTimeToGrow)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtAnnualInterestRate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.btnCalculate)
        Me.pnlMain.Controls.Add(Me.txtSavingsGoal)
        Me.pnlMain.Controls.Add(Me.lblSavingsGoal)
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(181, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(728, 510)
        Me.pnlMain.TabIndex = 441
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblYourTotalProfitFromInterest)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblHowMuchMoneyYouWillInvest)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblAnnualContributionTotal)
        Me.GroupBox1.Controls.Add(Me.lblSuggestedMonthlyContribution)
        Me.GroupBox1.Location = New System.Drawing.Point(158, 303)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(413, 176)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(30, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(204, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Your Total Profit From Interest:"
        '
        'lblYourTotalProfitFromInterest
        '
        Me.lblYourTotalProfitFromInterest.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourTotalProfitFromInterest.Location = New System.Drawing.Point(260, 133)
        Me.lblYourTotalProfitFromInterest.Name = "lblYourTotalProfitFromInterest"
        Me.lblYourTotalProfitFromInterest.Size = New System.Drawing.Size(119, 20)
        Me.lblYourTotalProfitFromInterest.TabIndex = 39
        Me.lblYourTotalProfitFromInterest.Text = "$0"
        Me.lblYourTotalProfitFromInterest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(30, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 17)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "How Much Money You Will Invest:"
        '
        'lblHowMuchMoneyYouWillInvest
        '
        Me.lblHowMuchMoneyYouWillInvest.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHowMuchMoneyYouWillInvest.Location = New System.Drawing.Point(260, 100)
        Me.lblHowMuchMoneyYouWillInvest.Name = "lblHowMuchMoneyYouWillInvest"
        Me.lblHowMuchMoneyYouWillInvest.Size = New System.Drawing.Size(119, 20)
        Me.lblHowMuchMoneyYouWillInvest.TabIndex = 37
        Me.lblHowMuchMoneyYouWillInvest.Text = "$0"
        Me.lblHowMuchMoneyYouWillInvest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(30, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(204, 17)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Your Annual Total Contribution:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 17)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Suggested Monthly Contribution:"
        '
        'lblAnnualContributionTotal
        '
        Me.lblAnnualContributionTotal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnnualContributionTotal.Location = New System.Drawing.Point(260, 67)
        Me.lblAnnualContributionTotal.Name = "lblAnnualContributionTotal"
        Me.lblAnnualContributionTotal.Size = New System.Drawing.Size(119, 20)
        Me.lblAnnualContributionTotal.TabIndex = 35
        Me.lblAnnualContributionTotal.Text = "$0"
        Me.lblAnnualContributionTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSuggestedMonthlyContribution
        '
        Me.lblSuggestedMonthlyContribution.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuggestedMonthlyContribution.Location = New System.Drawing.Point(260, 34)
        Me.lblSuggestedMonthlyContribution.Name = "lblSuggestedMonthlyContribution"
        Me.lblSuggestedMonthlyContribution.Size = New System.Drawing.Size(119, 20)
        Me.lblSuggestedMonthlyContribution.TabIndex = 33
        Me.lblSuggestedMonthlyContribution.Text = "$0"
        Me.lblSuggestedMonthlyContribution.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStartingBalance
        '
        Me.txtStartingBalance.Location = New System.Drawing.Point(390, 98)
        Me.txtStartingBalance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStartingBalance.Name = "txtStartingBalance"
        Me.txtStartingBalance.Size = New System.Drawing.Size(107, 25)
        Me.txtStartingBalance.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(226, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 17)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Starting Amount:"
        '
        'txtTimeToGrow
        '
        Me.txtTimeToGrow.Location = New System.Drawing.Point(390, 186)
        Me.txtTimeToGrow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTimeToGrow.Name = "txtTimeToGrow"
        Me.txtTimeToGrow.Size = New System.Drawing.Size(107, 25)
        Me.txtTimeToGrow.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(226, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 17)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Years To Save:"
        '
        'txtAnnualInterestRate
        '
        Me.txtAnnualInterestRate.Location = New System.Drawing.Point(390, 142)
        Me.txtAnnualInterestRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnnualInterestRate.Name = "txtAnnualInterestRate"
        Me.txtAnnualInterestRate.Size = New System.Drawing.Size(107, 25)
        Me.txtAnnualInterestRate.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(226, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Interest Rate:"
        '
        'lblSavingsGoal
        '
        Me.lblSavingsGoal.AutoSize = True
        Me.lblSavingsGoal.Location = New System.Drawing.Point(226, 58)
        Me.lblSavingsGoal.Name = "lblSavingsGoal"
        Me.lblSavingsGoal.Size = New System.Drawing.Size(98, 17)
        Me.lblSavingsGoal.TabIndex = 11
        Me.lblSavingsGoal.Text = "Savings Goal:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1089, 645)
        Me.Controls.Add(Me.picLeftAd)
        Me.Controls.Add(Me.picRightAd)
        Me.Controls.Add(Me.picBottomAd)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Savings Calculator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalculate As Button
    Friend WithEvents txtSavingsGoal As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents picBottomAd As PictureBox
    Friend WithEvents picRightAd As PictureBox
    Friend WithEvents picLeftAd As PictureBox
    Friend WithEvents pnlMain As Panel
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtStartingBalance As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtTimeToGrow As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtAnnualInterestRate As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lblSavingsGoal As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblAnnualContributionTotal As Label
    Friend WithEvents lblSuggestedMonthlyContribution As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblYourTotalProfitFromInterest As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblHowMuchMoneyYouWillInvest As Label
End Class
