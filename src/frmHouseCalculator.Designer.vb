<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHouseCalculator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHouseCalculator))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblMessage = New System.Windows.Forms.ToolStripStatusLabel
        Me.tcMain = New System.Windows.Forms.TabControl
        Me.tpEnterYourData = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtStateTaxRate = New System.Windows.Forms.TextBox
        Me.txtFederalTaxRate = New System.Windows.Forms.TextBox
        Me.txtOpportunityCost = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboRate = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rad15 = New System.Windows.Forms.RadioButton
        Me.rad30 = New System.Windows.Forms.RadioButton
        Me.txtLoanPoints = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtRentCost = New System.Windows.Forms.TextBox
        Me.txtEstdAppreciation = New System.Windows.Forms.TextBox
        Me.txtDownPayment = New System.Windows.Forms.TextBox
        Me.txtHousePrice = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tpCostEstimates = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.lblTotalBills = New System.Windows.Forms.Label
        Me.lblSewer = New System.Windows.Forms.Label
        Me.lblGarbageAndWater = New System.Windows.Forms.Label
        Me.lblHomeInsurance = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblTotalPITI = New System.Windows.Forms.Label
        Me.lblMortgageInsurance = New System.Windows.Forms.Label
        Me.lblPropertyTaxes = New System.Windows.Forms.Label
        Me.lblPaymentAndInterest = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblLoanAmount = New System.Windows.Forms.Label
        Me.lblFundingFee = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblTotalClosingCosts = New System.Windows.Forms.Label
        Me.lblPrepaidInterest = New System.Windows.Forms.Label
        Me.lblRecordingFees = New System.Windows.Forms.Label
        Me.lblTitleInsurance = New System.Windows.Forms.Label
        Me.lblNotaryFees = New System.Windows.Forms.Label
        Me.lblProcessingFee = New System.Windows.Forms.Label
        Me.lblHazardInsurance = New System.Windows.Forms.Label
        Me.lblCreditReportFee = New System.Windows.Forms.Label
        Me.lblAppraisalFee = New System.Windows.Forms.Label
        Me.lblLoanOriginationFee = New System.Windows.Forms.Label
        Me.lblDownPayment = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tpAnalysisAndResults = New System.Windows.Forms.TabPage
        Me.lblTrackBarValue = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.TrackBar = New System.Windows.Forms.TrackBar
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.lblCumulativeGainLoss = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblMontlyGainLoss = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.lblMaintenance = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lblOpportunityCostMP = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.lblTotalCosts = New System.Windows.Forms.Label
        Me.lblOpportunityCostDP = New System.Windows.Forms.Label
        Me.lblMonthlyBills = New System.Windows.Forms.Label
        Me.lblPITI = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lblEquityAppreciation = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblTotalBenefits = New System.Windows.Forms.Label
        Me.lblRentExpense = New System.Windows.Forms.Label
        Me.lblTaxSavings = New System.Windows.Forms.Label
        Me.lblHouseAppreciation = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.tcMain.SuspendLayout()
        Me.tpEnterYourData.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpCostEstimates.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tpAnalysisAndResults.SuspendLayout()
        CType(Me.TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 473)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(709, 23)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip"
        '
        'lblMessage
        '
        Me.lblMessage.Image = CType(resources.GetObject("lblMessage.Image"), System.Drawing.Image)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(380, 18)
        Me.lblMessage.Text = "Please type your House, Mortgage, and Personal Data"
        '
        'tcMain
        '
        Me.tcMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcMain.Controls.Add(Me.tpEnterYourData)
        Me.tcMain.Controls.Add(Me.tpCostEstimates)
        Me.tcMain.Controls.Add(Me.tpAnalysisAndResults)
        Me.tcMain.Location = New System.Drawing.Point(0, -1)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(709, 471)
        Me.tcMain.TabIndex = 1
        '
        'tpEnterYourData
        '
        Me.tpEnterYourData.Controls.Add(Me.PictureBox1)
        Me.tpEnterYourData.Controls.Add(Me.GroupBox3)
        Me.tpEnterYourData.Controls.Add(Me.GroupBox2)
        Me.tpEnterYourData.Controls.Add(Me.GroupBox1)
        Me.tpEnterYourData.Location = New System.Drawing.Point(4, 25)
        Me.tpEnterYourData.Name = "tpEnterYourData"
        Me.tpEnterYourData.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEnterYourData.Size = New System.Drawing.Size(701, 442)
        Me.tpEnterYourData.TabIndex = 0
        Me.tpEnterYourData.Text = "Step 1: Enter Your Data"
        Me.tpEnterYourData.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(38, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(188, 203)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox3.Controls.Add(Me.txtStateTaxRate)
        Me.GroupBox3.Controls.Add(Me.txtFederalTaxRate)
        Me.GroupBox3.Controls.Add(Me.txtOpportunityCost)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(316, 316)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(305, 112)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Personal Data"
        '
        'txtStateTaxRate
        '
        Me.txtStateTaxRate.Location = New System.Drawing.Point(182, 77)
        Me.txtStateTaxRate.Name = "txtStateTaxRate"
        Me.txtStateTaxRate.Size = New System.Drawing.Size(45, 22)
        Me.txtStateTaxRate.TabIndex = 6
        Me.txtStateTaxRate.Text = "9"
        Me.txtStateTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFederalTaxRate
        '
        Me.txtFederalTaxRate.Location = New System.Drawing.Point(182, 50)
        Me.txtFederalTaxRate.Name = "txtFederalTaxRate"
        Me.txtFederalTaxRate.Size = New System.Drawing.Size(45, 22)
        Me.txtFederalTaxRate.TabIndex = 5
        Me.txtFederalTaxRate.Text = "25"
        Me.txtFederalTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOpportunityCost
        '
        Me.txtOpportunityCost.Location = New System.Drawing.Point(182, 25)
        Me.txtOpportunityCost.Name = "txtOpportunityCost"
        Me.txtOpportunityCost.Size = New System.Drawing.Size(45, 22)
        Me.txtOpportunityCost.TabIndex = 4
        Me.txtOpportunityCost.Text = "8"
        Me.txtOpportunityCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "State Tax Rate %"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Federal Tax Rate %"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(32, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Opportunity Cost %"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox2.Controls.Add(Me.cboRate)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.txtLoanPoints)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(316, 169)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(305, 131)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mortgage Data"
        '
        'cboRate
        '
        Me.cboRate.FormattingEnabled = True
        Me.cboRate.Location = New System.Drawing.Point(182, 65)
        Me.cboRate.Name = "cboRate"
        Me.cboRate.Size = New System.Drawing.Size(83, 24)
        Me.cboRate.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rad15)
        Me.GroupBox4.Controls.Add(Me.rad30)
        Me.GroupBox4.Location = New System.Drawing.Point(35, 28)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(264, 35)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Loan Years"
        '
        'rad15
        '
        Me.rad15.AutoSize = True
        Me.rad15.Location = New System.Drawing.Point(202, 13)
        Me.rad15.Name = "rad15"
        Me.rad15.Size = New System.Drawing.Size(45, 21)
        Me.rad15.TabIndex = 7
        Me.rad15.Text = "15"
        Me.rad15.UseVisualStyleBackColor = True
        '
        'rad30
        '
        Me.rad30.AutoSize = True
        Me.rad30.Checked = True
        Me.rad30.Location = New System.Drawing.Point(147, 13)
        Me.rad30.Name = "rad30"
        Me.rad30.Size = New System.Drawing.Size(45, 21)
        Me.rad30.TabIndex = 6
        Me.rad30.TabStop = True
        Me.rad30.Text = "30"
        Me.rad30.UseVisualStyleBackColor = True
        '
        'txtLoanPoints
        '
        Me.txtLoanPoints.Location = New System.Drawing.Point(182, 96)
        Me.txtLoanPoints.Name = "txtLoanPoints"
        Me.txtLoanPoints.ReadOnly = True
        Me.txtLoanPoints.Size = New System.Drawing.Size(45, 22)
        Me.txtLoanPoints.TabIndex = 6
        Me.txtLoanPoints.TabStop = False
        Me.txtLoanPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Loan Points"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Loan Interest Rate"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox1.Controls.Add(Me.txtRentCost)
        Me.GroupBox1.Controls.Add(Me.txtEstdAppreciation)
        Me.GroupBox1.Controls.Add(Me.txtDownPayment)
        Me.GroupBox1.Controls.Add(Me.txtHousePrice)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(316, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 137)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "House Data"
        '
        'txtRentCost
        '
        Me.txtRentCost.Location = New System.Drawing.Point(182, 105)
        Me.txtRentCost.Name = "txtRentCost"
        Me.txtRentCost.Size = New System.Drawing.Size(100, 22)
        Me.txtRentCost.TabIndex = 7
        Me.txtRentCost.Text = "1800"
        Me.txtRentCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEstdAppreciation
        '
        Me.txtEstdAppreciation.Location = New System.Drawing.Point(182, 77)
        Me.txtEstdAppreciation.Name = "txtEstdAppreciation"
        Me.txtEstdAppreciation.Size = New System.Drawing.Size(45, 22)
        Me.txtEstdAppreciation.TabIndex = 6
        Me.txtEstdAppreciation.Text = "5"
        Me.txtEstdAppreciation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDownPayment
        '
        Me.txtDownPayment.Location = New System.Drawing.Point(182, 50)
        Me.txtDownPayment.Name = "txtDownPayment"
        Me.txtDownPayment.Size = New System.Drawing.Size(100, 22)
        Me.txtDownPayment.TabIndex = 5
        Me.txtDownPayment.Text = "100000"
        Me.txtDownPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHousePrice
        '
        Me.txtHousePrice.Location = New System.Drawing.Point(182, 25)
        Me.txtHousePrice.Name = "txtHousePrice"
        Me.txtHousePrice.Size = New System.Drawing.Size(100, 22)
        Me.txtHousePrice.TabIndex = 4
        Me.txtHousePrice.Text = "500000"
        Me.txtHousePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Rent Cost"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Estd. Appreciation %"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Down Payment"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "House Price"
        '
        'tpCostEstimates
        '
        Me.tpCostEstimates.Controls.Add(Me.GroupBox8)
        Me.tpCostEstimates.Controls.Add(Me.GroupBox7)
        Me.tpCostEstimates.Controls.Add(Me.GroupBox6)
        Me.tpCostEstimates.Controls.Add(Me.GroupBox5)
        Me.tpCostEstimates.Location = New System.Drawing.Point(4, 25)
        Me.tpCostEstimates.Name = "tpCostEstimates"
        Me.tpCostEstimates.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCostEstimates.Size = New System.Drawing.Size(701, 442)
        Me.tpCostEstimates.TabIndex = 1
        Me.tpCostEstimates.Text = "Step 2: Cost Estimates"
        Me.tpCostEstimates.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox8.Controls.Add(Me.lblTotalBills)
        Me.GroupBox8.Controls.Add(Me.lblSewer)
        Me.GroupBox8.Controls.Add(Me.lblGarbageAndWater)
        Me.GroupBox8.Controls.Add(Me.lblHomeInsurance)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Location = New System.Drawing.Point(18, 263)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(318, 140)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Estimated Monthly Bills"
        '
        'lblTotalBills
        '
        Me.lblTotalBills.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTotalBills.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalBills.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalBills.Location = New System.Drawing.Point(188, 111)
        Me.lblTotalBills.Name = "lblTotalBills"
        Me.lblTotalBills.Size = New System.Drawing.Size(111, 19)
        Me.lblTotalBills.TabIndex = 22
        Me.lblTotalBills.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSewer
        '
        Me.lblSewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSewer.Location = New System.Drawing.Point(188, 82)
        Me.lblSewer.Name = "lblSewer"
        Me.lblSewer.Size = New System.Drawing.Size(111, 19)
        Me.lblSewer.TabIndex = 13
        Me.lblSewer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGarbageAndWater
        '
        Me.lblGarbageAndWater.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGarbageAndWater.Location = New System.Drawing.Point(188, 53)
        Me.lblGarbageAndWater.Name = "lblGarbageAndWater"
        Me.lblGarbageAndWater.Size = New System.Drawing.Size(111, 19)
        Me.lblGarbageAndWater.TabIndex = 12
        Me.lblGarbageAndWater.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHomeInsurance
        '
        Me.lblHomeInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHomeInsurance.Location = New System.Drawing.Point(188, 28)
        Me.lblHomeInsurance.Name = "lblHomeInsurance"
        Me.lblHomeInsurance.Size = New System.Drawing.Size(111, 19)
        Me.lblHomeInsurance.TabIndex = 11
        Me.lblHomeInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(32, 111)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 17)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "Total Bills"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(32, 82)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(47, 17)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Sewer"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(32, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(134, 17)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Garbage and Water"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(32, 28)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(111, 17)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Home Insurance"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox7.Controls.Add(Me.lblTotalPITI)
        Me.GroupBox7.Controls.Add(Me.lblMortgageInsurance)
        Me.GroupBox7.Controls.Add(Me.lblPropertyTaxes)
        Me.GroupBox7.Controls.Add(Me.lblPaymentAndInterest)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Location = New System.Drawing.Point(18, 111)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(318, 140)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Monthly PITI Costs"
        '
        'lblTotalPITI
        '
        Me.lblTotalPITI.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTotalPITI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalPITI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPITI.Location = New System.Drawing.Point(188, 111)
        Me.lblTotalPITI.Name = "lblTotalPITI"
        Me.lblTotalPITI.Size = New System.Drawing.Size(111, 19)
        Me.lblTotalPITI.TabIndex = 22
        Me.lblTotalPITI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMortgageInsurance
        '
        Me.lblMortgageInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMortgageInsurance.Location = New System.Drawing.Point(188, 82)
        Me.lblMortgageInsurance.Name = "lblMortgageInsurance"
        Me.lblMortgageInsurance.Size = New System.Drawing.Size(111, 19)
        Me.lblMortgageInsurance.TabIndex = 13
        Me.lblMortgageInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPropertyTaxes
        '
        Me.lblPropertyTaxes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPropertyTaxes.Location = New System.Drawing.Point(188, 53)
        Me.lblPropertyTaxes.Name = "lblPropertyTaxes"
        Me.lblPropertyTaxes.Size = New System.Drawing.Size(111, 19)
        Me.lblPropertyTaxes.TabIndex = 12
        Me.lblPropertyTaxes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPaymentAndInterest
        '
        Me.lblPaymentAndInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPaymentAndInterest.Location = New System.Drawing.Point(188, 28)
        Me.lblPaymentAndInterest.Name = "lblPaymentAndInterest"
        Me.lblPaymentAndInterest.Size = New System.Drawing.Size(111, 19)
        Me.lblPaymentAndInterest.TabIndex = 11
        Me.lblPaymentAndInterest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(32, 111)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(78, 17)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Total PITI"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(32, 82)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(134, 17)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Mortgage Insurance"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(32, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 17)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Property Taxes"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(32, 28)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(142, 17)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Payment and Interest"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox6.Controls.Add(Me.lblLoanAmount)
        Me.GroupBox6.Controls.Add(Me.lblFundingFee)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Location = New System.Drawing.Point(18, 14)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(318, 86)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Loan Amount"
        '
        'lblLoanAmount
        '
        Me.lblLoanAmount.BackColor = System.Drawing.Color.FloralWhite
        Me.lblLoanAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoanAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoanAmount.Location = New System.Drawing.Point(188, 55)
        Me.lblLoanAmount.Name = "lblLoanAmount"
        Me.lblLoanAmount.Size = New System.Drawing.Size(111, 19)
        Me.lblLoanAmount.TabIndex = 22
        Me.lblLoanAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFundingFee
        '
        Me.lblFundingFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFundingFee.Location = New System.Drawing.Point(188, 28)
        Me.lblFundingFee.Name = "lblFundingFee"
        Me.lblFundingFee.Size = New System.Drawing.Size(111, 19)
        Me.lblFundingFee.TabIndex = 11
        Me.lblFundingFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(32, 55)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(103, 17)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "Loan Amount"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(32, 28)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(87, 17)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Funding Fee"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox5.Controls.Add(Me.lblTotalClosingCosts)
        Me.GroupBox5.Controls.Add(Me.lblPrepaidInterest)
        Me.GroupBox5.Controls.Add(Me.lblRecordingFees)
        Me.GroupBox5.Controls.Add(Me.lblTitleInsurance)
        Me.GroupBox5.Controls.Add(Me.lblNotaryFees)
        Me.GroupBox5.Controls.Add(Me.lblProcessingFee)
        Me.GroupBox5.Controls.Add(Me.lblHazardInsurance)
        Me.GroupBox5.Controls.Add(Me.lblCreditReportFee)
        Me.GroupBox5.Controls.Add(Me.lblAppraisalFee)
        Me.GroupBox5.Controls.Add(Me.lblLoanOriginationFee)
        Me.GroupBox5.Controls.Add(Me.lblDownPayment)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(356, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(318, 387)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Estimated Closing Costs"
        '
        'lblTotalClosingCosts
        '
        Me.lblTotalClosingCosts.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTotalClosingCosts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalClosingCosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalClosingCosts.Location = New System.Drawing.Point(188, 322)
        Me.lblTotalClosingCosts.Name = "lblTotalClosingCosts"
        Me.lblTotalClosingCosts.Size = New System.Drawing.Size(111, 19)
        Me.lblTotalClosingCosts.TabIndex = 22
        Me.lblTotalClosingCosts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrepaidInterest
        '
        Me.lblPrepaidInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrepaidInterest.Location = New System.Drawing.Point(188, 270)
        Me.lblPrepaidInterest.Name = "lblPrepaidInterest"
        Me.lblPrepaidInterest.Size = New System.Drawing.Size(111, 19)
        Me.lblPrepaidInterest.TabIndex = 20
        Me.lblPrepaidInterest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRecordingFees
        '
        Me.lblRecordingFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRecordingFees.Location = New System.Drawing.Point(188, 245)
        Me.lblRecordingFees.Name = "lblRecordingFees"
        Me.lblRecordingFees.Size = New System.Drawing.Size(111, 19)
        Me.lblRecordingFees.TabIndex = 19
        Me.lblRecordingFees.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitleInsurance
        '
        Me.lblTitleInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitleInsurance.Location = New System.Drawing.Point(188, 215)
        Me.lblTitleInsurance.Name = "lblTitleInsurance"
        Me.lblTitleInsurance.Size = New System.Drawing.Size(111, 19)
        Me.lblTitleInsurance.TabIndex = 18
        Me.lblTitleInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNotaryFees
        '
        Me.lblNotaryFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNotaryFees.Location = New System.Drawing.Point(188, 190)
        Me.lblNotaryFees.Name = "lblNotaryFees"
        Me.lblNotaryFees.Size = New System.Drawing.Size(111, 19)
        Me.lblNotaryFees.TabIndex = 17
        Me.lblNotaryFees.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcessingFee
        '
        Me.lblProcessingFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProcessingFee.Location = New System.Drawing.Point(188, 161)
        Me.lblProcessingFee.Name = "lblProcessingFee"
        Me.lblProcessingFee.Size = New System.Drawing.Size(111, 19)
        Me.lblProcessingFee.TabIndex = 16
        Me.lblProcessingFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHazardInsurance
        '
        Me.lblHazardInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHazardInsurance.Location = New System.Drawing.Point(188, 136)
        Me.lblHazardInsurance.Name = "lblHazardInsurance"
        Me.lblHazardInsurance.Size = New System.Drawing.Size(111, 19)
        Me.lblHazardInsurance.TabIndex = 15
        Me.lblHazardInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCreditReportFee
        '
        Me.lblCreditReportFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditReportFee.Location = New System.Drawing.Point(188, 107)
        Me.lblCreditReportFee.Name = "lblCreditReportFee"
        Me.lblCreditReportFee.Size = New System.Drawing.Size(111, 19)
        Me.lblCreditReportFee.TabIndex = 14
        Me.lblCreditReportFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAppraisalFee
        '
        Me.lblAppraisalFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAppraisalFee.Location = New System.Drawing.Point(188, 82)
        Me.lblAppraisalFee.Name = "lblAppraisalFee"
        Me.lblAppraisalFee.Size = New System.Drawing.Size(111, 19)
        Me.lblAppraisalFee.TabIndex = 13
        Me.lblAppraisalFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLoanOriginationFee
        '
        Me.lblLoanOriginationFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoanOriginationFee.Location = New System.Drawing.Point(188, 53)
        Me.lblLoanOriginationFee.Name = "lblLoanOriginationFee"
        Me.lblLoanOriginationFee.Size = New System.Drawing.Size(111, 19)
        Me.lblLoanOriginationFee.TabIndex = 12
        Me.lblLoanOriginationFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDownPayment
        '
        Me.lblDownPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDownPayment.Location = New System.Drawing.Point(188, 28)
        Me.lblDownPayment.Name = "lblDownPayment"
        Me.lblDownPayment.Size = New System.Drawing.Size(111, 19)
        Me.lblDownPayment.TabIndex = 11
        Me.lblDownPayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(32, 322)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(148, 17)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Total Closing Costs"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(32, 272)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 17)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Prepaid Interest"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(32, 245)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 17)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Recording Fees"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(32, 218)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 17)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Title Insurance"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(32, 191)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Notary Fees"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(32, 164)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 17)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Processing Fees"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(32, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 17)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Hazard Insurance"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(32, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 17)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Credit Report Fee"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(32, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 17)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Appraisal Fee"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(141, 17)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Loan Origination Fee"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(32, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 17)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Down Payment"
        '
        'tpAnalysisAndResults
        '
        Me.tpAnalysisAndResults.Controls.Add(Me.lblTrackBarValue)
        Me.tpAnalysisAndResults.Controls.Add(Me.Label76)
        Me.tpAnalysisAndResults.Controls.Add(Me.TrackBar)
        Me.tpAnalysisAndResults.Controls.Add(Me.GroupBox12)
        Me.tpAnalysisAndResults.Controls.Add(Me.GroupBox11)
        Me.tpAnalysisAndResults.Controls.Add(Me.GroupBox10)
        Me.tpAnalysisAndResults.Controls.Add(Me.GroupBox9)
        Me.tpAnalysisAndResults.Location = New System.Drawing.Point(4, 25)
        Me.tpAnalysisAndResults.Name = "tpAnalysisAndResults"
        Me.tpAnalysisAndResults.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAnalysisAndResults.Size = New System.Drawing.Size(701, 442)
        Me.tpAnalysisAndResults.TabIndex = 2
        Me.tpAnalysisAndResults.Text = "Step 3: Analysis and Results"
        Me.tpAnalysisAndResults.UseVisualStyleBackColor = True
        '
        'lblTrackBarValue
        '
        Me.lblTrackBarValue.AutoSize = True
        Me.lblTrackBarValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackBarValue.Location = New System.Drawing.Point(423, 23)
        Me.lblTrackBarValue.Name = "lblTrackBarValue"
        Me.lblTrackBarValue.Size = New System.Drawing.Size(214, 18)
        Me.lblTrackBarValue.TabIndex = 10
        Me.lblTrackBarValue.Text = "Years to keep this house: 1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(8, 23)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(318, 17)
        Me.Label76.TabIndex = 9
        Me.Label76.Text = "How many years do you plan to keep this house?"
        '
        'TrackBar
        '
        Me.TrackBar.AutoSize = False
        Me.TrackBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar.Location = New System.Drawing.Point(8, 43)
        Me.TrackBar.Maximum = 30
        Me.TrackBar.Minimum = 1
        Me.TrackBar.Name = "TrackBar"
        Me.TrackBar.Size = New System.Drawing.Size(648, 56)
        Me.TrackBar.TabIndex = 8
        Me.TrackBar.Value = 1
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lblCumulativeGainLoss)
        Me.GroupBox12.Location = New System.Drawing.Point(338, 355)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(318, 98)
        Me.GroupBox12.TabIndex = 7
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Cumulative Gain/Loss"
        '
        'lblCumulativeGainLoss
        '
        Me.lblCumulativeGainLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCumulativeGainLoss.Location = New System.Drawing.Point(68, 41)
        Me.lblCumulativeGainLoss.Name = "lblCumulativeGainLoss"
        Me.lblCumulativeGainLoss.Size = New System.Drawing.Size(169, 36)
        Me.lblCumulativeGainLoss.TabIndex = 23
        Me.lblCumulativeGainLoss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblMontlyGainLoss)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 352)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(318, 98)
        Me.GroupBox11.TabIndex = 6
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Monthly Gain/Loss"
        '
        'lblMontlyGainLoss
        '
        Me.lblMontlyGainLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontlyGainLoss.Location = New System.Drawing.Point(68, 41)
        Me.lblMontlyGainLoss.Name = "lblMontlyGainLoss"
        Me.lblMontlyGainLoss.Size = New System.Drawing.Size(169, 36)
        Me.lblMontlyGainLoss.TabIndex = 23
        Me.lblMontlyGainLoss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox10.Controls.Add(Me.lblMaintenance)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.lblOpportunityCostMP)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.lblTotalCosts)
        Me.GroupBox10.Controls.Add(Me.lblOpportunityCostDP)
        Me.GroupBox10.Controls.Add(Me.lblMonthlyBills)
        Me.GroupBox10.Controls.Add(Me.lblPITI)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Location = New System.Drawing.Point(338, 119)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(318, 227)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Estimated Monthly Costs"
        '
        'lblMaintenance
        '
        Me.lblMaintenance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaintenance.Location = New System.Drawing.Point(187, 139)
        Me.lblMaintenance.Name = "lblMaintenance"
        Me.lblMaintenance.Size = New System.Drawing.Size(111, 19)
        Me.lblMaintenance.TabIndex = 26
        Me.lblMaintenance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(31, 139)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(89, 17)
        Me.Label73.TabIndex = 25
        Me.Label73.Text = "Maintenance"
        '
        'lblOpportunityCostMP
        '
        Me.lblOpportunityCostMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOpportunityCostMP.Location = New System.Drawing.Point(187, 110)
        Me.lblOpportunityCostMP.Name = "lblOpportunityCostMP"
        Me.lblOpportunityCostMP.Size = New System.Drawing.Size(111, 19)
        Me.lblOpportunityCostMP.TabIndex = 24
        Me.lblOpportunityCostMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(31, 110)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(138, 17)
        Me.Label63.TabIndex = 23
        Me.Label63.Text = "Opportunity Cost MP"
        '
        'lblTotalCosts
        '
        Me.lblTotalCosts.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTotalCosts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalCosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCosts.Location = New System.Drawing.Point(187, 178)
        Me.lblTotalCosts.Name = "lblTotalCosts"
        Me.lblTotalCosts.Size = New System.Drawing.Size(111, 19)
        Me.lblTotalCosts.TabIndex = 22
        Me.lblTotalCosts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpportunityCostDP
        '
        Me.lblOpportunityCostDP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOpportunityCostDP.Location = New System.Drawing.Point(188, 82)
        Me.lblOpportunityCostDP.Name = "lblOpportunityCostDP"
        Me.lblOpportunityCostDP.Size = New System.Drawing.Size(111, 19)
        Me.lblOpportunityCostDP.TabIndex = 13
        Me.lblOpportunityCostDP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonthlyBills
        '
        Me.lblMonthlyBills.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMonthlyBills.Location = New System.Drawing.Point(188, 53)
        Me.lblMonthlyBills.Name = "lblMonthlyBills"
        Me.lblMonthlyBills.Size = New System.Drawing.Size(111, 19)
        Me.lblMonthlyBills.TabIndex = 12
        Me.lblMonthlyBills.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPITI
        '
        Me.lblPITI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPITI.Location = New System.Drawing.Point(188, 28)
        Me.lblPITI.Name = "lblPITI"
        Me.lblPITI.Size = New System.Drawing.Size(111, 19)
        Me.lblPITI.TabIndex = 11
        Me.lblPITI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(31, 178)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(90, 17)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "Total Costs"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(32, 82)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(137, 17)
        Me.Label69.TabIndex = 2
        Me.Label69.Text = "Opportunity Cost DP"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(32, 55)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(86, 17)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Monthly Bills"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(32, 28)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 17)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "PITI"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox9.Controls.Add(Me.lblEquityAppreciation)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.lblTotalBenefits)
        Me.GroupBox9.Controls.Add(Me.lblRentExpense)
        Me.GroupBox9.Controls.Add(Me.lblTaxSavings)
        Me.GroupBox9.Controls.Add(Me.lblHouseAppreciation)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 119)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(318, 227)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Estimated Monthly Benefits"
        '
        'lblEquityAppreciation
        '
        Me.lblEquityAppreciation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEquityAppreciation.Location = New System.Drawing.Point(187, 110)
        Me.lblEquityAppreciation.Name = "lblEquityAppreciation"
        Me.lblEquityAppreciation.Size = New System.Drawing.Size(111, 19)
        Me.lblEquityAppreciation.TabIndex = 24
        Me.lblEquityAppreciation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(31, 110)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(130, 17)
        Me.Label61.TabIndex = 23
        Me.Label61.Text = "Equity Appreciation"
        '
        'lblTotalBenefits
        '
        Me.lblTotalBenefits.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTotalBenefits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalBenefits.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalBenefits.Location = New System.Drawing.Point(187, 178)
        Me.lblTotalBenefits.Name = "lblTotalBenefits"
        Me.lblTotalBenefits.Size = New System.Drawing.Size(111, 19)
        Me.lblTotalBenefits.TabIndex = 22
        Me.lblTotalBenefits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentExpense
        '
        Me.lblRentExpense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRentExpense.Location = New System.Drawing.Point(188, 82)
        Me.lblRentExpense.Name = "lblRentExpense"
        Me.lblRentExpense.Size = New System.Drawing.Size(111, 19)
        Me.lblRentExpense.TabIndex = 13
        Me.lblRentExpense.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaxSavings
        '
        Me.lblTaxSavings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxSavings.Location = New System.Drawing.Point(188, 53)
        Me.lblTaxSavings.Name = "lblTaxSavings"
        Me.lblTaxSavings.Size = New System.Drawing.Size(111, 19)
        Me.lblTaxSavings.TabIndex = 12
        Me.lblTaxSavings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHouseAppreciation
        '
        Me.lblHouseAppreciation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHouseAppreciation.Location = New System.Drawing.Point(188, 28)
        Me.lblHouseAppreciation.Name = "lblHouseAppreciation"
        Me.lblHouseAppreciation.Size = New System.Drawing.Size(111, 19)
        Me.lblHouseAppreciation.TabIndex = 11
        Me.lblHouseAppreciation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(31, 178)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(109, 17)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "Total Benefits"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(32, 82)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(96, 17)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Rent Expense"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(32, 55)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(85, 17)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Tax Savings"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(32, 28)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(132, 17)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "House Appreciation"
        '
        'frmHouseCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 496)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "frmHouseCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "House Calculator Version 1.0"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.tcMain.ResumeLayout(False)
        Me.tpEnterYourData.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpCostEstimates.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tpAnalysisAndResults.ResumeLayout(False)
        Me.tpAnalysisAndResults.PerformLayout()
        CType(Me.TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents tpEnterYourData As System.Windows.Forms.TabPage
    Friend WithEvents tpCostEstimates As System.Windows.Forms.TabPage
    Friend WithEvents lblMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tpAnalysisAndResults As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLoanPoints As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRentCost As System.Windows.Forms.TextBox
    Friend WithEvents txtEstdAppreciation As System.Windows.Forms.TextBox
    Friend WithEvents txtDownPayment As System.Windows.Forms.TextBox
    Friend WithEvents txtHousePrice As System.Windows.Forms.TextBox
    Friend WithEvents rad15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStateTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtFederalTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtOpportunityCost As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rad30 As System.Windows.Forms.RadioButton
    Friend WithEvents cboRate As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblTotalClosingCosts As System.Windows.Forms.Label
    Friend WithEvents lblPrepaidInterest As System.Windows.Forms.Label
    Friend WithEvents lblRecordingFees As System.Windows.Forms.Label
    Friend WithEvents lblTitleInsurance As System.Windows.Forms.Label
    Friend WithEvents lblNotaryFees As System.Windows.Forms.Label
    Friend WithEvents lblProcessingFee As System.Windows.Forms.Label
    Friend WithEvents lblHazardInsurance As System.Windows.Forms.Label
    Friend WithEvents lblCreditReportFee As System.Windows.Forms.Label
    Friend WithEvents lblAppraisalFee As System.Windows.Forms.Label
    Friend WithEvents lblLoanOriginationFee As System.Windows.Forms.Label
    Friend WithEvents lblDownPayment As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTotalBills As System.Windows.Forms.Label
    Friend WithEvents lblSewer As System.Windows.Forms.Label
    Friend WithEvents lblGarbageAndWater As System.Windows.Forms.Label
    Friend WithEvents lblHomeInsurance As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTotalPITI As System.Windows.Forms.Label
    Friend WithEvents lblMortgageInsurance As System.Windows.Forms.Label
    Friend WithEvents lblPropertyTaxes As System.Windows.Forms.Label
    Friend WithEvents lblPaymentAndInterest As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLoanAmount As System.Windows.Forms.Label
    Friend WithEvents lblFundingFee As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMaintenance As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblOpportunityCostMP As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lblTotalCosts As System.Windows.Forms.Label
    Friend WithEvents lblOpportunityCostDP As System.Windows.Forms.Label
    Friend WithEvents lblMonthlyBills As System.Windows.Forms.Label
    Friend WithEvents lblPITI As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblEquityAppreciation As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblTotalBenefits As System.Windows.Forms.Label
    Friend WithEvents lblRentExpense As System.Windows.Forms.Label
    Friend WithEvents lblTaxSavings As System.Windows.Forms.Label
    Friend WithEvents lblHouseAppreciation As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCumulativeGainLoss As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMontlyGainLoss As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents lblTrackBarValue As System.Windows.Forms.Label

End Class
