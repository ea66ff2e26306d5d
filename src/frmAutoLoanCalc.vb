Partial Public Class frmAutoLoanCalc
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Const MaximumLoanAllowed As Integer = 25000

    Private Sub frmAutoLoanCalc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Assign MaximumLoanAllowed to the LoanAmount NumericUpDown Maximum
        nudLoanAmount.Maximum = MaximumLoanAllowed

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        'Reset form to initial state
        nudLoanAmount.Value = 0
        ' Five is the rate box minimum; a lower value would throw.
        nudRate.Value = 5
        radFiveYears.Checked = True
        txtMonthlyPayment.Text = "$0.00"

    End Sub

    ''' <summary>
    ''' Starts at 60 to match the five-year option checked in the designer.
    ''' </summary>
    Dim gdblMonths As Double = 60 'Declare global variable to hold months for 5 years

    Private Sub radTwoYears_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTwoYears.CheckedChanged

        'If customer selects 2 year radiobutton, set number of months to 24
        gdblMonths = 24

    End Sub

    Private Sub radFiveYears_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFiveYears.CheckedChanged

        'If customer selects 5 year radiobutton, set number of months to 60 
        gdblMonths = 60

    End Sub

    Private Sub radSixYears_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSixYears.CheckedChanged

        'If customer selects 6 year  radiobutton, set number of months to 72
        gdblMonths = 72

    End Sub


    ''' <summary>
    ''' The amount is negated so Pmt returns a positive payment, due at month end. For example,
    ''' 10000 at 6% over 60 months uses a monthly rate of 0.005 and pays about $193.33. The rate
    ''' stays between 5 and 15, so the monthly rate is never zero.
    ''' </summary>
    Private Sub btnComputePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComputePayment.Click

        Dim dblLoanAmount As Double 'Declare variable to hold loan amount
        Dim dblMonthlyRate As Double 'Declare variable to hold monthly rate
        Dim dblPayment As Double 'Declare variable to hold monthly payment
        Dim strPayment As String 'Declare variable to hold formatted monthly payment

        'Retrieve amount borrowed and convert to double
        dblLoanAmount = CDbl(nudLoanAmount.Value)

        'Retrieve annunal rate, convert it to double, then divide by 1200 
        '(100%, and 12 months)
        dblMonthlyRate = (CDbl(nudRate.Value) / 100) / 12

        'Proceed as long as months has some value and loan is at most MaximumLoanAllowed
        If gdblMonths >= 0 And dblLoanAmount <= MaximumLoanAllowed Then

            'Compute payment
            dblPayment = Pmt(dblMonthlyRate, gdblMonths, -dblLoanAmount, 0, DueDate.EndOfPeriod)

            'Format number to money
            strPayment = Format(dblPayment, "Currency")

            'Display formatted number
            txtMonthlyPayment.Text = strPayment

        End If

    End Sub
End Class
