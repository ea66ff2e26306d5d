''' <summary>
''' Tests the automobile loan calculator window by working its controls as a user would. Each test
''' opens a fresh, shown form through OpenForm, looks up controls by name with Find, sets inputs,
''' clicks buttons with PerformClick and compares the payment box with a dollar string. Each form is
''' disposed when its Using block ends.
''' </summary>
Public Class frmAutoLoanCalcTests

    Private Function OpenForm() As frmAutoLoanCalc
        ' Currency text depends on the thread culture, so fixing en-US keeps the dollar strings
        ' below stable on any machine.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim form As New frmAutoLoanCalc()
        form.Show()
        Return form
    End Function

    Private Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        ' The search covers nested containers. An unknown name gives an empty array, so index 0
        ' throws, and a control of another type fails the CType.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub StartOpensTheWindowAndAllowsTheMaximumLoan()
        Using form As frmAutoLoanCalc = OpenForm()
            Assert.True(form.Visible)
            Assert.Equal("Automobile Loan Calculator", form.Text)
            Assert.Equal(25000D, Find(Of NumericUpDown)(form, "nudLoanAmount").Maximum)
        End Using
    End Sub

    ''' <summary>
    ''' The expected values fit the standard loan formula: 6% is 0.005 a month, so 24 months gives
    ''' 10000*0.005/(1-1.005^-24) ≈ 443.21.
    ''' </summary>
    <Theory>
    <InlineData("radTwoYears", "$443.21")>
    <InlineData("radSixYears", "$165.73")>
    <InlineData("radFiveYears", "$193.33")>
    Public Sub ComputePaymentUsesTheChosenTerm(ByVal term As String, ByVal expected As String)
        Using form As frmAutoLoanCalc = OpenForm()
            Find(Of NumericUpDown)(form, "nudLoanAmount").Value = 10000D
            Find(Of NumericUpDown)(form, "nudRate").Value = 6D
            Find(Of RadioButton)(form, term).Checked = True
            Find(Of Button)(form, "btnComputePayment").PerformClick()
            Assert.Equal(expected, Find(Of TextBox)(form, "txtMonthlyPayment").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetRestoresTheStartingValuesAndTerm()
        Using form As frmAutoLoanCalc = OpenForm()
            Find(Of NumericUpDown)(form, "nudLoanAmount").Value = 10000D
            Find(Of NumericUpDown)(form, "nudRate").Value = 6D
            Find(Of RadioButton)(form, "radTwoYears").Checked = True
            Find(Of Button)(form, "btnComputePayment").PerformClick()

            ' A payment was computed first, so the "$0.00" check shows that Reset clears a real
            ' result.
            Find(Of Button)(form, "btnReset").PerformClick()
            Assert.Equal(0D, Find(Of NumericUpDown)(form, "nudLoanAmount").Value)
            Assert.Equal(5D, Find(Of NumericUpDown)(form, "nudRate").Value)
            Assert.True(Find(Of RadioButton)(form, "radFiveYears").Checked)
            Assert.Equal("$0.00", Find(Of TextBox)(form, "txtMonthlyPayment").Text)

            ' The reset term is the one the next payment uses: 10000 at 5% over 60 months.
            Find(Of NumericUpDown)(form, "nudLoanAmount").Value = 10000D
            Find(Of Button)(form, "btnComputePayment").PerformClick()
            Assert.Equal("$188.71", Find(Of TextBox)(form, "txtMonthlyPayment").Text)
        End Using
    End Sub

End Class
