' Runs a three-tab finance window: profit planning from a revenue goal, ad-campaign metrics, and
' the monthly deposit needed to reach a savings goal. On load, settings come from a RESX file
' beside the working directory: the title, company name, which of three ad pictures to show and
' their links. The window is then laid out around the chosen ads and the input boxes are refilled
' from a settings file in the shared program-data folder. Each Calculate button checks its boxes
' with IsNumeric, saves every input box, computes, and writes formatted results in which a
' trailing zero-cents part is stripped. Closing the window also saves the inputs.
Imports System.IO
Imports System.Reflection
Imports System.Resources

Public Class Form1

    Dim blnZalnezoMachine As Boolean
    ''' <summary>
    ''' Click targets for the three ad pictures, read from the RESX at load and opened by the
    ''' picture click handlers.
    ''' </summary>
    Dim strGLOBAL_BottomAdLink As String
    Dim strGLOBAL_LeftAdLink As String
    Dim strGLOBAL_RightAdLink As String
    ''' <summary>
    ''' Kept from load so the About dialog can show it.
    ''' </summary>
    Dim strCompanyName As String

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Settings.txt lives in this folder under the all-users application data path, so it must
        ' exist before SaveSettings or RestoreSettings touch it.
        strProgramDataFolder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Finance Equalizer"
        If Not Directory.Exists(strProgramDataFolder) Then
            Directory.CreateDirectory(strProgramDataFolder)
        End If

        blnZalnezoMachine = Directory.Exists("C:\Users\devuser\Documents\Visual Studio 2017\Projects\SampleProject")

        Dim strSoftwareName As String
        Dim blnInsertBottomAd As Boolean
        Dim blnInsertLeftAd As Boolean
        Dim blnInsertRightAd As Boolean
        Dim objReader As ResXResourceSet

        ' Both names are resolved against the current working directory, not the executable's
        ' folder.
        If File.Exists("Resources.resx") Then
            objReader = New ResXResourceSet("Resources.resx")

            strSoftwareName = objReader.GetString("txtName")
            strCompanyName = objReader.GetString("txtCompanyName")
            ' GetObject returns Object, and it is converted here to Boolean; a key absent from the
            ' RESX gives Nothing, which becomes False and hides that ad.
            blnInsertBottomAd = objReader.GetObject("chkInsertBottomAd")
            strGLOBAL_BottomAdLink = objReader.GetString("txtAdLink728x90")
            blnInsertLeftAd = objReader.GetObject("chkInsertLeftAd")
            blnInsertRightAd = objReader.GetObject("chkInsertRightAd")
            strGLOBAL_LeftAdLink = objReader.GetString("txtAdLink160x600_LEFT")
            strGLOBAL_RightAdLink = objReader.GetString("txtAdLink160x600_RIGHT")

            Text = strSoftwareName
        Else
            MsgBox("Required RESX file is missing. The software will close.", vbOKOnly, "Error")
            KillApp()
        End If

        If blnInsertBottomAd = True Then
            picBottomAd.Visible = True
            ' The True argument makes the lookup ignore case in the resource key.
            picBottomAd.Image = objReader.GetObject("bottom_png", True)
        Else
            picBottomAd.Visible = False
        End If

        If blnInsertLeftAd = True Then
            picLeftAd.Visible = True
            picLeftAd.Image = objReader.GetObject("left_png", True)
        Else
            picLeftAd.Visible = False
        End If

        If blnInsertRightAd = True Then
            picRightAd.Visible = True
            picRightAd.Image = objReader.GetObject("right_png", True)
        Else
            picRightAd.Visible = False
        End If

        ' Each combination of the three ad flags gets its own placement and window size; when all
        ' three ads are shown, no branch matches and the designer's layout stands as is.
        If blnInsertLeftAd = False And blnInsertRightAd = False And blnInsertBottomAd = False Then
            pnlMain.Top = 30
            pnlMain.Left = 0
            Width = pnlMain.Width
            ' With no ads the window shrinks to the panel, plus a fixed 68 in height.
            Height = pnlMain.Height + 68

        ElseIf blnInsertLeftAd = False And blnInsertRightAd = False And blnInsertBottomAd = True Then
            pnlMain.Left = 0
            picBottomAd.Left = 10
            Width = picBottomAd.Width + 35

        ElseIf blnInsertLeftAd = True And blnInsertRightAd = False And blnInsertBottomAd = True Then
            Width = picRightAd.Left + 15

        ElseIf blnInsertLeftAd = True And blnInsertRightAd = False And blnInsertBottomAd = False Then
            pnlMain.Top = 50
            Width = picRightAd.Left
            Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf blnInsertLeftAd = False And blnInsertRightAd = True And blnInsertBottomAd = False Then
            pnlMain.Top = 50
            pnlMain.Left = 0
            ' The right ad is moved to sit 15 past the panel's right edge, and the width adds the
            ' same gaps around it.
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 15
            Width = pnlMain.Width + 15 + picRightAd.Width + 15 + 10
            Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf blnInsertLeftAd = False And blnInsertRightAd = True And blnInsertBottomAd = True Then
            pnlMain.Left = 10
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 10
            picBottomAd.Left = 10
            Width = picBottomAd.Width + 15 + picRightAd.Width + 15 + 15

        ElseIf blnInsertLeftAd = True And blnInsertRightAd = True And blnInsertBottomAd = False Then
            pnlMain.Top = 50
        End If


        ' Result labels show a dash until their calculator first runs; RestoreSettings below
        ' refills only the inputs, never these.
        lblAnnualContributionTotal.Text = "-"
        lblSuggestedMonthlyContribution.Text = "-"
        lblHowMuchMoneyYouWillInvest.Text = "-"
        lblYourTotalProfitFromInterest.Text = "-"
        lblROI.Text = "-"
        lblCPC.Text = "-"
        lblCPO.Text = "-"
        lblCR.Text = "-"
        lblCTR.Text = "-"
        lblNumberOfCustomers.Text = "-"
        lblNumberOfLeads.Text = "-"
        lblAdvertisingCost.Text = "-"
        lblNetProfit.Text = "-"
        lblProfitMargin.Text = "-"

        RestoreSettings()

    End Sub

    Private Sub btnCalculate_ProfitCalculator_Click(sender As Object, e As EventArgs) Handles btnCalculate_ProfitCalculator.Click

        ' Checks stop at the first bad box and focus it. None of them tests the range, so zero and
        ' negative values reach the arithmetic.
        If IsNumeric(txtRevenueGoal.Text) = False Then
            MsgBox("Please enter a valid number for Revenue Goal", vbOKOnly, Text)
            txtRevenueGoal.Focus()
            Exit Sub
        End If
        If IsNumeric(txtAvgSalesPrice.Text) = False Then
            MsgBox("Please enter a valid number for Average Sales Price", vbOKOnly, Text)
            txtAvgSalesPrice.Focus()
            Exit Sub
        End If
        If IsNumeric(txtCostPerLead.Text) = False Then
            MsgBox("Please enter a valid number for Cost Per Lead", vbOKOnly, Text)
            txtCostPerLead.Focus()
            Exit Sub
        End If
        If IsNumeric(txtConversionRate.Text) = False Then
            MsgBox("Please enter a valid number for Conversion Rate", vbOKOnly, Text)
            txtConversionRate.Focus()
            Exit Sub
        End If

        Dim RevenueGoal As Integer
        Dim AvgSalesPrice As Double
        Dim ConversionRate As Double
        Dim CostPerLead As Double
        Dim intNumberOfLeadsNeed As Integer
        Dim intNumberOfCustomers As Integer
        Dim decAdvertisingCost As Decimal
        Dim decNetProfit As Decimal
        Dim intProfitMargin As Integer

        ' Inputs are saved before the math, so they persist even when the calculation then fails
        ' into the Catch.
        SaveSettings()

        Try


            ' Text converts implicitly to each variable's type; as an Integer, a fractional
            ' revenue goal is rounded to whole dollars, for example 1000.5 becomes 1000.
            RevenueGoal = Me.txtRevenueGoal.Text
            AvgSalesPrice = Me.txtAvgSalesPrice.Text
            ConversionRate = Me.txtConversionRate.Text
            CostPerLead = Me.txtCostPerLead.Text

            ' The Double quotient is rounded to a whole customer count. Example: goal 10,000 at
            ' price 250 gives 40. A price of 0 gives Infinity, whose conversion to Integer throws
            ' into the Catch.
            intNumberOfCustomers = (RevenueGoal / AvgSalesPrice)
            ' The conversion rate is taken as a percent: 40 customers at a rate of 2 need 40 / 2 *
            ' 100 = 2,000 leads.
            intNumberOfLeadsNeed = (intNumberOfCustomers / ConversionRate) * 100
            ' Continuing the example, 2,000 leads at 1.5 each cost 3,000.00, which leaves a net
            ' profit of 7,000.
            decAdvertisingCost = Math.Round(intNumberOfLeadsNeed * CostPerLead, 2)
            decNetProfit = (RevenueGoal - decAdvertisingCost)
            ' Rounded to 2 places but stored in an Integer, so the margin is a whole percent:
            ' 7,000 / 10,000 * 100 = 70.
            intProfitMargin = Math.Round((decNetProfit / RevenueGoal) * 100, 2)

            Me.lblNumberOfLeads.Text = String.Format("{0:n0}", intNumberOfLeadsNeed)
            Me.lblNumberOfCustomers.Text = String.Format("{0:n0}", intNumberOfCustomers)
            Me.lblAdvertisingCost.Text = "$" & String.Format("{0:n}", decAdvertisingCost)
            Me.lblNetProfit.Text = "$" & String.Format("{0:n}", decNetProfit)
            Me.lblProfitMargin.Text = String.Format("{0:n0}", intProfitMargin) & "%"
            ' Removing the decimal separator followed by "00" hides zero cents, so "$3,000.00"
            ' shows as "$3,000" while "$3,000.50" is left unchanged.
            Me.lblAdvertisingCost.Text = Replace(Me.lblAdvertisingCost.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
            Me.lblNetProfit.Text = Replace(Me.lblNetProfit.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")

        Catch ex As Exception
            MsgBox("An error has occured, please enter valid numbers.", vbOKOnly + vbCritical, Text)
        End Try

    End Sub

    ' The input boxes whose text is kept between runs, in the order of the lines of Settings.txt.
    Private Function SettingsBoxes() As TextBox()
        Return {txtRevenueGoal, txtAvgSalesPrice, txtConversionRate, txtCostPerLead, txtAdSpend, txtAdViews, txtAdClicks, txtOrdersFromAds, txtRevenueFromAds, txtSavingsGoal, txtStartingBalance, txtAnnualInterestRate, txtTimeToGrow}
    End Function

    Private Sub SaveSettings()

        ' Writes one line per box, in SettingsBoxes order, and replaces any earlier file.
        File.WriteAllLines(strProgramDataFolder & "\Settings.txt", SettingsBoxes().Select(Function(txtBox) txtBox.Text))

    End Sub
    Private Sub RestoreSettings()

        ' A first start has no settings file yet and keeps the empty boxes.
        If File.Exists(strProgramDataFolder & "\Settings.txt") Then
            ' Line i goes back into box i. This relies on the file holding at least one line per
            ' box, which SaveSettings always writes.
            Dim strLines() As String = File.ReadAllLines(strProgramDataFolder & "\Settings.txt")
            Dim txtBoxes() As TextBox = SettingsBoxes()
            For i = 0 To txtBoxes.Length - 1
                txtBoxes(i).Text = strLines(i)
            Next
        End If

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Saving here keeps inputs that were typed but never calculated.
        SaveSettings()
        KillApp()

    End Sub

    Private Sub PicLeftAd_Click(sender As Object, e As EventArgs) Handles picLeftAd.Click
        ' Process.Start hands the link text to the shell, which opens it with its default handler.
        System.Diagnostics.Process.Start(strGLOBAL_LeftAdLink)
    End Sub

    Private Sub PicBottomAd_Click(sender As Object, e As EventArgs) Handles picBottomAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_BottomAdLink)
    End Sub

    Private Sub PicRightAd_Click(sender As Object, e As EventArgs) Handles picRightAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_RightAdLink)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim New_frmAbout = New frmAbout
        New_frmAbout.strCompanyName = strCompanyName
        ' The window title, set at load from the RESX name, is used as the software name.
        New_frmAbout.strSoftwareName = Text
        New_frmAbout.ShowDialog()
    End Sub


    Public Sub ExtractFileFromResource(ByVal resourceName As String, ByVal strDestinationFilename As String)

        ' Copies an embedded manifest resource byte for byte into the destination file;
        ' FileMode.Create overwrites any existing file there.
        Using resource As Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
            Using file As New FileStream(strDestinationFilename, FileMode.Create, FileAccess.Write)
                resource.CopyTo(file)
            End Using
        End Using

    End Sub

    Private Sub btnCalculate_ROICalculator_Click(sender As Object, e As EventArgs) Handles btnCalculate_ROICalculator.Click

        If IsNumeric(txtAdSpend.Text) = False Then
            MsgBox("Please enter a valid number for Ad Spend", vbOKOnly, Text)
            txtAdSpend.Focus()
            Exit Sub
        End If
        If IsNumeric(txtAdViews.Text) = False Then
            MsgBox("Please enter a valid number for Ad Views", vbOKOnly, Text)
            txtAdViews.Focus()
            Exit Sub
        End If
        If IsNumeric(txtAdClicks.Text) = False Then
            MsgBox("Please enter a valid number for Ad Clicks", vbOKOnly, Text)
            txtAdClicks.Focus()
            Exit Sub
        End If
        If IsNumeric(txtOrdersFromAds.Text) = False Then
            MsgBox("Please enter a valid number for Orders from Ads", vbOKOnly, Text)
            txtOrdersFromAds.Focus()
            Exit Sub
        End If
        If IsNumeric(txtRevenueFromAds.Text) = False Then
            MsgBox("Please enter a valid number for Revenue from Ads", vbOKOnly, Text)
            txtRevenueFromAds.Focus()
            Exit Sub
        End If

        SaveSettings()

        ' Amounts keep their cents (CDbl); CInt rounds each count to a whole number. "/" is
        ' floating-point, so zero clicks yields Infinity or NaN text rather than an exception. This
        ' handler has no Try, so a count outside Integer range raises out of it.
        lblCPC.Text = "$" & String.Format("{0:n}", Math.Round(CDbl(txtAdSpend.Text) / CInt(txtAdClicks.Text), 2))

        If InStr(lblCPC.Text, ".") > 0 And InStr(lblCPC.Text, ".") = Len(lblCPC.Text) - 1 Then
            lblCPC.Text = lblCPC.Text & "0"
        End If
        ' ROI is the gain over spend as a percent, rounded to a whole number. Example: spend 500
        ' and revenue 1,500 give 200, formatted "200.00%" and trimmed to "200%" below.
        lblROI.Text = String.Format("{0:n}", Math.Round((CDbl(txtRevenueFromAds.Text) - CDbl(txtAdSpend.Text)) / CDbl(txtAdSpend.Text) * 100, 0)) & "%"

        ' Cost per order works like cost per click: spend 500 over 20 orders is 25.00, which shows
        ' as "$25".
        lblCPO.Text = "$" & String.Format("{0:n}", Math.Round(CDbl(txtAdSpend.Text) / CInt(txtOrdersFromAds.Text), 2))

        If InStr(lblCPO.Text, ".") > 0 And InStr(lblCPO.Text, ".") = Len(lblCPO.Text) - 1 Then
            lblCPO.Text = lblCPO.Text & "0"
        End If

        ' Click-through rate is clicks over views and conversion rate is orders over clicks, both
        ' as percents to 2 places. Example: 50 clicks from 2,000 views gives "2.50%".
        lblCTR.Text = String.Format("{0:n}", Math.Round(CInt(txtAdClicks.Text) / CInt(txtAdViews.Text) * 100, 2)) & "%"
        lblCR.Text = String.Format("{0:n}", Math.Round(CInt(txtOrdersFromAds.Text) / CInt(txtAdClicks.Text) * 100, 2)) & "%"

        ' Every result drops a trailing zero-cents part the same way as in the profit calculator.
        lblCPC.Text = Replace(lblCPC.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
        lblROI.Text = Replace(lblROI.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
        lblCPO.Text = Replace(lblCPO.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
        lblCTR.Text = Replace(lblCTR.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
        lblCR.Text = Replace(lblCR.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")

    End Sub

    Private Sub btnCalculate_SavingsCalculator_Click(sender As Object, e As EventArgs) Handles btnCalculate_SavingsCalculator.Click

        If IsNumeric(txtSavingsGoal.Text) = False Then
            MsgBox("Please enter a valid number for Savings Goal", vbOKOnly, Text)
            txtSavingsGoal.Focus()
            Exit Sub
        End If
        If IsNumeric(txtStartingBalance.Text) = False Then
            MsgBox("Please enter a valid number for Starting Balance", vbOKOnly, Text)
            txtStartingBalance.Focus()
            Exit Sub
        End If
        If IsNumeric(txtTimeToGrow.Text) = False Then
            MsgBox("Please enter a valid number for Time to Grow", vbOKOnly, Text)
            txtTimeToGrow.Focus()
            Exit Sub
        End If
        If IsNumeric(txtAnnualInterestRate.Text) = False Then
            MsgBox("Please enter a valid number for Annual Interest Rate", vbOKOnly, Text)
            txtAnnualInterestRate.Focus()
            Exit Sub
        End If

        Dim decStartingAmount As Decimal
        Dim decAnnualInterestRate As Decimal
        Dim intYearsToSave As Integer
        Dim intNumberOfPayments As Integer
        Dim decRecurringPaymentPerMonth As Decimal
        Dim decFutureValue As Decimal

        SaveSettings()

        Try

            ' Converts implicitly, the same way as the other inputs, into a Decimal that keeps the
            ' cents.
            decStartingAmount = txtStartingBalance.Text
            ' The rate in percent as a fraction: 5.25 becomes 0.0525.
            decAnnualInterestRate = CDec(txtAnnualInterestRate.Text) / 100
            ' CInt rounds fractional years, so 2.5 becomes 2 under banker's rounding. Payments are
            ' whole months, at 12 per year.
            intYearsToSave = CInt(txtTimeToGrow.Text)
            intNumberOfPayments = intYearsToSave * 12
            decFutureValue = CDec(txtSavingsGoal.Text)
            ' Monthly payment from the annuity future-value formula, with r = annual rate / 12 and
            ' n = months: r*(FV - PV*(1+r)^n)/((1+r)^n - 1). Example: goal 12,000, start 0, 12%, 1
            ' year gives r 0.01, (1.01)^12 ≈ 1.1268, payment ≈ 946.19. Math.Pow makes the result
            ' Double. At a 0% rate the payment is the goal less the start, spread over the months.
            ' 0 years divides by zero, which lands in the Catch.
            If decAnnualInterestRate = 0 Then
                decRecurringPaymentPerMonth = (decFutureValue - decStartingAmount) / intNumberOfPayments
            Else
                decRecurringPaymentPerMonth = decAnnualInterestRate / 12 * (decFutureValue - decStartingAmount * Math.Pow(1 + decAnnualInterestRate / 12, intNumberOfPayments)) / (Math.Pow(1 + decAnnualInterestRate / 12, intNumberOfPayments) - 1)
            End If
            ' Rounding happens before the totals below, so they are built from the monthly amount
            ' the user sees. A starting balance that already grows past the goal gives a negative
            ' payment, which is shown as is.
            decRecurringPaymentPerMonth = Math.Round(decRecurringPaymentPerMonth, 2)

            lblSuggestedMonthlyContribution.Text = "$" & String.Format("{0:n}", decRecurringPaymentPerMonth)
            ' The yearly figure is simply twelve rounded payments; in the 12,000 example, 946.19 *
            ' 12 = 11,354.28.
            lblAnnualContributionTotal.Text = "$" & String.Format("{0:n}", decRecurringPaymentPerMonth * 12)
            lblHowMuchMoneyYouWillInvest.Text = "$" & String.Format("{0:n}", decRecurringPaymentPerMonth * intNumberOfPayments + decStartingAmount)
            ' Interest earned is the goal less everything deposited: 12,000 - 11,354.28 = 645.72
            ' in the example.
            lblYourTotalProfitFromInterest.Text = "$" & String.Format("{0:n}", decFutureValue - (decRecurringPaymentPerMonth * intNumberOfPayments + decStartingAmount))

            ' Trims zero cents from these results the same way as in the other calculators.
            lblSuggestedMonthlyContribution.Text = Replace(lblSuggestedMonthlyContribution.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
            lblAnnualContributionTotal.Text = Replace(lblAnnualContributionTotal.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
            lblHowMuchMoneyYouWillInvest.Text = Replace(lblHowMuchMoneyYouWillInvest.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")
            lblYourTotalProfitFromInterest.Text = Replace(lblYourTotalProfitFromInterest.Text, NumberFormatInfo.CurrentInfo.NumberDecimalSeparator & "00", "")

        Catch ex As Exception
            MsgBox("An error has occured, please enter valid numbers.", vbOKOnly + vbCritical, Text)
        End Try

    End Sub

End Class
