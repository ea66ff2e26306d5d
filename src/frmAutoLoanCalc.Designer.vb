Partial Public Class frmAutoLoanCalc
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblLoanAmount As System.Windows.Forms.Label
    Friend WithEvents nudLoanAmount As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMonthlyPayment As System.Windows.Forms.Label
    Friend WithEvents btnComputePayment As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents grpYearsLoan As System.Windows.Forms.GroupBox
    Friend WithEvents radTwoYears As System.Windows.Forms.RadioButton
    Friend WithEvents radFiveYears As System.Windows.Forms.RadioButton
    Friend WithEvents radSixYears As System.Windows.Forms.RadioButton
    Friend WithEvents txtMonthlyPayment As System.Windows.Forms.TextBox
    Friend WithEvents lblInterest As System.Windows.Forms.Label

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAutoLoanCalc))
        Me.lblLoanAmount = New System.Windows.Forms.Label()
        Me.lblInterest = New System.Windows.Forms.Label()
        Me.lblMonthlyPayment = New System.Windows.Forms.Label()
        Me.txtMonthlyPayment = New System.Windows.Forms.TextBox()
        Me.nudLoanAmount = New System.Windows.Forms.NumericUpDown()
        Me.nudRate = New System.Windows.Forms.NumericUpDown()
        Me.btnComputePayment = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.grpYearsLoan = New System.Windows.Forms.GroupBox()
        Me.radSixYears = New System.Windows.Forms.RadioButton()
        Me.radFiveYears = New System.Windows.Forms.RadioButton()
        Me.radTwoYears = New System.Windows.Forms.RadioButton()
        CType(Me.nudLoanAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpYearsLoan.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLoanAmount
        '
        Me.lblLoanAmount.Location = New System.Drawing.Point(40, 24)
        Me.lblLoanAmount.Name = "lblLoanAmount"
        Me.lblLoanAmount.TabIndex = 0
        Me.lblLoanAmount.Text = "Loan amount:"
        Me.lblLoanAmount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInterest
        '
        Me.lblInterest.Location = New System.Drawing.Point(8, 52)
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Size = New System.Drawing.Size(136, 23)
        Me.lblInterest.TabIndex = 1
        Me.lblInterest.Text = "Current Interset Rate (%):"
        Me.lblInterest.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMonthlyPayment
        '
        Me.lblMonthlyPayment.Location = New System.Drawing.Point(40, 96)
        Me.lblMonthlyPayment.Name = "lblMonthlyPayment"
        Me.lblMonthlyPayment.TabIndex = 2
        Me.lblMonthlyPayment.Text = "Monthly payment:"
        Me.lblMonthlyPayment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMonthlyPayment
        '
        Me.txtMonthlyPayment.BackColor = System.Drawing.Color.AliceBlue
        Me.txtMonthlyPayment.Location = New System.Drawing.Point(144, 96)
        Me.txtMonthlyPayment.Name = "txtMonthlyPayment"
        Me.txtMonthlyPayment.ReadOnly = True
        Me.txtMonthlyPayment.TabIndex = 3
        Me.txtMonthlyPayment.Text = "$0.00"
        Me.txtMonthlyPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudLoanAmount
        '
        Me.nudLoanAmount.BackColor = System.Drawing.Color.AliceBlue
        Me.nudLoanAmount.DecimalPlaces = 2
        Me.nudLoanAmount.Increment = New System.Decimal(New Integer() {5, 0, 0, 131072})
        Me.nudLoanAmount.Location = New System.Drawing.Point(144, 24)
        Me.nudLoanAmount.Name = "nudLoanAmount"
        Me.nudLoanAmount.Size = New System.Drawing.Size(100, 20)
        Me.nudLoanAmount.TabIndex = 0
        Me.nudLoanAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudRate
        '
        Me.nudRate.BackColor = System.Drawing.Color.AliceBlue
        Me.nudRate.DecimalPlaces = 2
        Me.nudRate.Increment = New System.Decimal(New Integer() {5, 0, 0, 131072})
        Me.nudRate.Location = New System.Drawing.Point(144, 52)
        Me.nudRate.Maximum = New System.Decimal(New Integer() {15, 0, 0, 0})
        Me.nudRate.Minimum = New System.Decimal(New Integer() {5, 0, 0, 0})
        Me.nudRate.Name = "nudRate"
        Me.nudRate.Size = New System.Drawing.Size(64, 20)
        Me.nudRate.TabIndex = 1
        Me.nudRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRate.Value = New System.Decimal(New Integer() {5, 0, 0, 0})
        '
        'btnComputePayment
        '
        Me.btnComputePayment.Location = New System.Drawing.Point(72, 136)
        Me.btnComputePayment.Name = "btnComputePayment"
        Me.btnComputePayment.Size = New System.Drawing.Size(75, 32)
        Me.btnComputePayment.TabIndex = 3
        Me.btnComputePayment.Text = "Compute Payment"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(208, 136)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 32)
        Me.btnReset.TabIndex = 4
        Me.btnReset.Text = "Reset"
        '
        'grpYearsLoan
        '
        Me.grpYearsLoan.Controls.Add(Me.radSixYears)
        Me.grpYearsLoan.Controls.Add(Me.radFiveYears)
        Me.grpYearsLoan.Controls.Add(Me.radTwoYears)
        Me.grpYearsLoan.Location = New System.Drawing.Point(256, 24)
        Me.grpYearsLoan.Name = "grpYearsLoan"
        Me.grpYearsLoan.Size = New System.Drawing.Size(96, 96)
        Me.grpYearsLoan.TabIndex = 2
        Me.grpYearsLoan.TabStop = False
        Me.grpYearsLoan.Text = "Years in Loan"
        '
        'radSixYears
        '
        Me.radSixYears.Location = New System.Drawing.Point(8, 64)
        Me.radSixYears.Name = "radSixYears"
        Me.radSixYears.Size = New System.Drawing.Size(80, 24)
        Me.radSixYears.TabIndex = 2
        Me.radSixYears.Text = "6 years"
        '
        'radFiveYears
        '
        Me.radFiveYears.Checked = True
        Me.radFiveYears.Location = New System.Drawing.Point(8, 40)
        Me.radFiveYears.Name = "radFiveYears"
        Me.radFiveYears.Size = New System.Drawing.Size(80, 24)
        Me.radFiveYears.TabIndex = 1
        Me.radFiveYears.TabStop = True
        Me.radFiveYears.Text = "5 years"
        '
        'radTwoYears
        '
        Me.radTwoYears.Location = New System.Drawing.Point(8, 16)
        Me.radTwoYears.Name = "radTwoYears"
        Me.radTwoYears.Size = New System.Drawing.Size(80, 24)
        Me.radTwoYears.TabIndex = 0
        Me.radTwoYears.Text = "2 years"
        '
        'frmAutoLoanCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(352, 182)
        Me.Controls.Add(Me.grpYearsLoan)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnComputePayment)
        Me.Controls.Add(Me.nudRate)
        Me.Controls.Add(Me.nudLoanAmount)
        Me.Controls.Add(Me.txtMonthlyPayment)
        Me.Controls.Add(Me.lblMonthlyPayment)
        Me.Controls.Add(Me.lblInterest)
        Me.Controls.Add(Me.lblLoanAmount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAutoLoanCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Automobile Loan Calculator"
        CType(Me.nudLoanAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpYearsLoan.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
