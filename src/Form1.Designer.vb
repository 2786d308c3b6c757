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
        Me.btnCalculate_ProfitCalculator = New System.Windows.Forms.Button()
        Me.txtRevenueGoal = New System.Windows.Forms.TextBox()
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblProfitMargin = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblNetProfit = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblAdvertisingCost = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNumberOfCustomers = New System.Windows.Forms.Label()
        Me.lblNumberOfLeads = New System.Windows.Forms.Label()
        Me.txtAvgSalesPrice = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCostPerLead = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtConversionRate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblRevenueGoal = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCPO = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCTR = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCR = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblROI = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblCPC = New System.Windows.Forms.Label()
        Me.txtAdViews = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAdClicks = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtOrdersFromAds = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtRevenueFromAds = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnCalculate_ROICalculator = New System.Windows.Forms.Button()
        Me.txtAdSpend = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblYourTotalProfitFromInterest = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblHowMuchMoneyYouWillInvest = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblAnnualContributionTotal = New System.Windows.Forms.Label()
        Me.lblSuggestedMonthlyContribution = New System.Windows.Forms.Label()
        Me.txtStartingBalance = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTimeToGrow = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAnnualInterestRate = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnCalculate_SavingsCalculator = New System.Windows.Forms.Button()
        Me.txtSavingsGoal = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalculate_ProfitCalculator
        '
        Me.btnCalculate_ProfitCalculator.BackColor = System.Drawing.Color.LightGreen
        Me.btnCalculate_ProfitCalculator.Location = New System.Drawing.Point(294, 202)
        Me.btnCalculate_ProfitCalculator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCalculate_ProfitCalculator.Name = "btnCalculate_ProfitCalculator"
        Me.btnCalculate_ProfitCalculator.Size = New System.Drawing.Size(133, 36)
        Me.btnCalculate_ProfitCalculator.TabIndex = 4
        Me.btnCalculate_ProfitCalculator.Text = "CALCULATE"
        Me.btnCalculate_ProfitCalculator.UseVisualStyleBackColor = False
        '
        'txtRevenueGoal
        '
        Me.txtRevenueGoal.Location = New System.Drawing.Point(386, 32)
        Me.txtRevenueGoal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRevenueGoal.Name = "txtRevenueGoal"
        Me.txtRevenueGoal.Size = New System.Drawing.Size(107, 25)
        Me.txtRevenueGoal.TabIndex = 0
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
        Me.pnlMain.Controls.Add(Me.TabControl1)
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(181, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(728, 510)
        Me.pnlMain.TabIndex = 441
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(495, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 17)
        Me.Label8.TabIndex = 32
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblProfitMargin)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblNetProfit)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblAdvertisingCost)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblNumberOfCustomers)
        Me.GroupBox1.Controls.Add(Me.lblNumberOfLeads)
        Me.GroupBox1.Location = New System.Drawing.Point(184, 257)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(353, 206)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'lblProfitMargin
        '
        Me.lblProfitMargin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfitMargin.Location = New System.Drawing.Point(195, 166)
        Me.lblProfitMargin.Name = "lblProfitMargin"
        Me.lblProfitMargin.Size = New System.Drawing.Size(119, 20)
        Me.lblProfitMargin.TabIndex = 41
        Me.lblProfitMargin.Text = "0%"
        Me.lblProfitMargin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 17)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Profit Margin:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Net Profit:"
        '
        'lblNetProfit
        '
        Me.lblNetProfit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetProfit.Location = New System.Drawing.Point(195, 133)
        Me.lblNetProfit.Name = "lblNetProfit"
        Me.lblNetProfit.Size = New System.Drawing.Size(119, 20)
        Me.lblNetProfit.TabIndex = 39
        Me.lblNetProfit.Text = "$0"
        Me.lblNetProfit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 17)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Advertising Cost:"
        '
        'lblAdvertisingCost
        '
        Me.lblAdvertisingCost.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdvertisingCost.Location = New System.Drawing.Point(195, 100)
        Me.lblAdvertisingCost.Name = "lblAdvertisingCost"
        Me.lblAdvertisingCost.Size = New System.Drawing.Size(119, 20)
        Me.lblAdvertisingCost.TabIndex = 37
        Me.lblAdvertisingCost.Text = "$0"
        Me.lblAdvertisingCost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(34, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 17)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Number Of Customers:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 17)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Number Of Visitors:"
        '
        'lblNumberOfCustomers
        '
        Me.lblNumberOfCustomers.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfCustomers.Location = New System.Drawing.Point(195, 67)
        Me.lblNumberOfCustomers.Name = "lblNumberOfCustomers"
        Me.lblNumberOfCustomers.Size = New System.Drawing.Size(119, 20)
        Me.lblNumberOfCustomers.TabIndex = 35
        Me.lblNumberOfCustomers.Text = "0"
        Me.lblNumberOfCustomers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumberOfLeads
        '
        Me.lblNumberOfLeads.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfLeads.Location = New System.Drawing.Point(195, 34)
        Me.lblNumberOfLeads.Name = "lblNumberOfLeads"
        Me.lblNumberOfLeads.Size = New System.Drawing.Size(119, 20)
        Me.lblNumberOfLeads.TabIndex = 33
        Me.lblNumberOfLeads.Text = "0"
        Me.lblNumberOfLeads.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAvgSalesPrice
        '
        Me.txtAvgSalesPrice.Location = New System.Drawing.Point(386, 70)
        Me.txtAvgSalesPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAvgSalesPrice.Name = "txtAvgSalesPrice"
        Me.txtAvgSalesPrice.Size = New System.Drawing.Size(107, 25)
        Me.txtAvgSalesPrice.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(222, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 17)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Average Sales Price:"
        '
        'txtCostPerLead
        '
        Me.txtCostPerLead.Location = New System.Drawing.Point(386, 146)
        Me.txtCostPerLead.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCostPerLead.Name = "txtCostPerLead"
        Me.txtCostPerLead.Size = New System.Drawing.Size(107, 25)
        Me.txtCostPerLead.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(222, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 17)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Cost Per Click:"
        '
        'txtConversionRate
        '
        Me.txtConversionRate.Location = New System.Drawing.Point(386, 108)
        Me.txtConversionRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtConversionRate.Name = "txtConversionRate"
        Me.txtConversionRate.Size = New System.Drawing.Size(107, 25)
        Me.txtConversionRate.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(222, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Conversion Rate:"
        '
        'lblRevenueGoal
        '
        Me.lblRevenueGoal.AutoSize = True
        Me.lblRevenueGoal.Location = New System.Drawing.Point(222, 36)
        Me.lblRevenueGoal.Name = "lblRevenueGoal"
        Me.lblRevenueGoal.Size = New System.Drawing.Size(104, 17)
        Me.lblRevenueGoal.TabIndex = 11
        Me.lblRevenueGoal.Text = "Revenue Goal:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(728, 510)
        Me.TabControl1.TabIndex = 33
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.lblRevenueGoal)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtRevenueGoal)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btnCalculate_ProfitCalculator)
        Me.TabPage1.Controls.Add(Me.txtAvgSalesPrice)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtConversionRate)
        Me.TabPage1.Controls.Add(Me.txtCostPerLead)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(720, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Profit Calculator   "
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.txtAdViews)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtAdClicks)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtOrdersFromAds)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.txtRevenueFromAds)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.btnCalculate_ROICalculator)
        Me.TabPage2.Controls.Add(Me.txtAdSpend)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(720, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   ROI Calculator   "
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.txtStartingBalance)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.txtTimeToGrow)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.txtAnnualInterestRate)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.btnCalculate_SavingsCalculator)
        Me.TabPage3.Controls.Add(Me.txtSavingsGoal)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(720, 480)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   Savings Calculator   "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(46, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 17)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Advertising Metrics"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lblCPO)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.lblCTR)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.lblCR)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.lblROI)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.lblCPC)
        Me.GroupBox2.Location = New System.Drawing.Point(342, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(332, 304)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Performance Metrics"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 17)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Cost per Click (CPC):"
        '
        'lblCPO
        '
        Me.lblCPO.AutoSize = True
        Me.lblCPO.Location = New System.Drawing.Point(254, 145)
        Me.lblCPO.Name = "lblCPO"
        Me.lblCPO.Size = New System.Drawing.Size(44, 17)
        Me.lblCPO.TabIndex = 30
        Me.lblCPO.Text = "$0.00"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 241)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 17)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Conversion Rate:"
        '
        'lblCTR
        '
        Me.lblCTR.AutoSize = True
        Me.lblCTR.Location = New System.Drawing.Point(254, 193)
        Me.lblCTR.Name = "lblCTR"
        Me.lblCTR.Size = New System.Drawing.Size(29, 17)
        Me.lblCTR.TabIndex = 29
        Me.lblCTR.Text = "0%"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(25, 193)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(182, 17)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Click Through Rate (CTR):"
        '
        'lblCR
        '
        Me.lblCR.AutoSize = True
        Me.lblCR.Location = New System.Drawing.Point(254, 241)
        Me.lblCR.Name = "lblCR"
        Me.lblCR.Size = New System.Drawing.Size(29, 17)
        Me.lblCR.TabIndex = 28
        Me.lblCR.Text = "0%"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 17)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Cost per Order:"
        '
        'lblROI
        '
        Me.lblROI.AutoSize = True
        Me.lblROI.Location = New System.Drawing.Point(254, 97)
        Me.lblROI.Name = "lblROI"
        Me.lblROI.Size = New System.Drawing.Size(29, 17)
        Me.lblROI.TabIndex = 27
        Me.lblROI.Text = "0%"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(191, 17)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Return on Investment (ROI):"
        '
        'lblCPC
        '
        Me.lblCPC.AutoSize = True
        Me.lblCPC.Location = New System.Drawing.Point(254, 49)
        Me.lblCPC.Name = "lblCPC"
        Me.lblCPC.Size = New System.Drawing.Size(44, 17)
        Me.lblCPC.TabIndex = 26
        Me.lblCPC.Text = "$0.00"
        '
        'txtAdViews
        '
        Me.txtAdViews.Location = New System.Drawing.Point(192, 161)
        Me.txtAdViews.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAdViews.Name = "txtAdViews"
        Me.txtAdViews.Size = New System.Drawing.Size(107, 25)
        Me.txtAdViews.TabIndex = 34
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(46, 165)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 17)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Ad Views:"
        '
        'txtAdClicks
        '
        Me.txtAdClicks.Location = New System.Drawing.Point(192, 209)
        Me.txtAdClicks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAdClicks.Name = "txtAdClicks"
        Me.txtAdClicks.Size = New System.Drawing.Size(107, 25)
        Me.txtAdClicks.TabIndex = 35
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(46, 213)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 17)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Ad Clicks:"
        '
        'txtOrdersFromAds
        '
        Me.txtOrdersFromAds.Location = New System.Drawing.Point(192, 257)
        Me.txtOrdersFromAds.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOrdersFromAds.Name = "txtOrdersFromAds"
        Me.txtOrdersFromAds.Size = New System.Drawing.Size(107, 25)
        Me.txtOrdersFromAds.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(46, 261)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 17)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Orders from Ads:"
        '
        'txtRevenueFromAds
        '
        Me.txtRevenueFromAds.Location = New System.Drawing.Point(192, 305)
        Me.txtRevenueFromAds.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRevenueFromAds.Name = "txtRevenueFromAds"
        Me.txtRevenueFromAds.Size = New System.Drawing.Size(107, 25)
        Me.txtRevenueFromAds.TabIndex = 37
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(46, 309)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(132, 17)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Revenue from Ads:"
        '
        'btnCalculate_ROICalculator
        '
        Me.btnCalculate_ROICalculator.BackColor = System.Drawing.Color.LightGreen
        Me.btnCalculate_ROICalculator.Location = New System.Drawing.Point(110, 373)
        Me.btnCalculate_ROICalculator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCalculate_ROICalculator.Name = "btnCalculate_ROICalculator"
        Me.btnCalculate_ROICalculator.Size = New System.Drawing.Size(133, 36)
        Me.btnCalculate_ROICalculator.TabIndex = 38
        Me.btnCalculate_ROICalculator.Text = "CALCULATE"
        Me.btnCalculate_ROICalculator.UseVisualStyleBackColor = False
        '
        'txtAdSpend
        '
        Me.txtAdSpend.Location = New System.Drawing.Point(192, 113)
        Me.txtAdSpend.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAdSpend.Name = "txtAdSpend"
        Me.txtAdSpend.Size = New System.Drawing.Size(107, 25)
        Me.txtAdSpend.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(46, 117)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 17)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Ad Spend:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.lblYourTotalProfitFromInterest)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.lblHowMuchMoneyYouWillInvest)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.lblAnnualContributionTotal)
        Me.GroupBox3.Controls.Add(Me.lblSuggestedMonthlyContribution)
        Me.GroupBox3.Location = New System.Drawing.Point(154, 277)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(413, 176)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(30, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(204, 17)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Your Total Profit From Interest:"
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
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(30, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(224, 17)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "How Much Money You Will Invest:"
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
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(30, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(204, 17)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Your Annual Total Contribution:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(30, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(217, 17)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Suggested Monthly Contribution:"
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
        Me.txtStartingBalance.Location = New System.Drawing.Point(386, 72)
        Me.txtStartingBalance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStartingBalance.Name = "txtStartingBalance"
        Me.txtStartingBalance.Size = New System.Drawing.Size(107, 25)
        Me.txtStartingBalance.TabIndex = 33
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(222, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(115, 17)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Starting Amount:"
        '
        'txtTimeToGrow
        '
        Me.txtTimeToGrow.Location = New System.Drawing.Point(386, 160)
        Me.txtTimeToGrow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTimeToGrow.Name = "txtTimeToGrow"
        Me.txtTimeToGrow.Size = New System.Drawing.Size(107, 25)
        Me.txtTimeToGrow.TabIndex = 35
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(222, 164)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(105, 17)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Years To Save:"
        '
        'txtAnnualInterestRate
        '
        Me.txtAnnualInterestRate.Location = New System.Drawing.Point(386, 116)
        Me.txtAnnualInterestRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnnualInterestRate.Name = "txtAnnualInterestRate"
        Me.txtAnnualInterestRate.Size = New System.Drawing.Size(107, 25)
        Me.txtAnnualInterestRate.TabIndex = 34
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(222, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 17)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Interest Rate:"
        '
        'btnCalculate_SavingsCalculator
        '
        Me.btnCalculate_SavingsCalculator.BackColor = System.Drawing.Color.LightGreen
        Me.btnCalculate_SavingsCalculator.Location = New System.Drawing.Point(294, 218)
        Me.btnCalculate_SavingsCalculator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCalculate_SavingsCalculator.Name = "btnCalculate_SavingsCalculator"
        Me.btnCalculate_SavingsCalculator.Size = New System.Drawing.Size(133, 36)
        Me.btnCalculate_SavingsCalculator.TabIndex = 36
        Me.btnCalculate_SavingsCalculator.Text = "CALCULATE"
        Me.btnCalculate_SavingsCalculator.UseVisualStyleBackColor = False
        '
        'txtSavingsGoal
        '
        Me.txtSavingsGoal.Location = New System.Drawing.Point(386, 28)
        Me.txtSavingsGoal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSavingsGoal.Name = "txtSavingsGoal"
        Me.txtSavingsGoal.Size = New System.Drawing.Size(107, 25)
        Me.txtSavingsGoal.TabIndex = 32
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(222, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 17)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = "Savings Goal:"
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
        Me.Text = "Finance Equalizer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalculate_ProfitCalculator As Button
    Friend WithEvents txtRevenueGoal As TextBox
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
    Friend WithEvents txtAvgSalesPrice As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCostPerLead As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtConversionRate As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lblRevenueGoal As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblNumberOfCustomers As Label
    Friend WithEvents lblNumberOfLeads As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblNetProfit As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblAdvertisingCost As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblProfitMargin As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents lblCPO As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents lblCTR As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents lblCR As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents lblROI As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents lblCPC As Label
    Friend WithEvents txtAdViews As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txtAdClicks As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents txtOrdersFromAds As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtRevenueFromAds As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents btnCalculate_ROICalculator As Button
    Friend WithEvents txtAdSpend As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label21 As Label
    Friend WithEvents lblYourTotalProfitFromInterest As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents lblHowMuchMoneyYouWillInvest As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents lblAnnualContributionTotal As Label
    Friend WithEvents lblSuggestedMonthlyContribution As Label
    Friend WithEvents txtStartingBalance As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents txtTimeToGrow As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents txtAnnualInterestRate As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents btnCalculate_SavingsCalculator As Button
    Friend WithEvents txtSavingsGoal As TextBox
    Friend WithEvents Label28 As Label
End Class
