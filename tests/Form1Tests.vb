' Drives Form1 as the program does: shown, its boxes filled by name, its tab selected and its
' buttons clicked. Form1_FormClosing ends the process, so no test closes a Form1.
Public Class Form1Tests

    ''' <summary>
    ''' ShowForm1 makes this folder the working directory by default, so Form1 reads the
    ''' Resources.resx that was deployed beside the test assembly.
    ''' </summary>
    Private Shared ReadOnly strOutputFolder As String = AppDomain.CurrentDomain.BaseDirectory
    Private Shared ReadOnly strSettingsFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Finance Equalizer", "Settings.txt")

    ' Opens a Form1 that reads Resources.resx from strFolder, the program's working directory.
    Private Shared Function ShowForm1(Optional strFolder As String = Nothing) As Form1
        ' The working directory is process-wide, so it stays in effect for later tests until
        ' another ShowForm1 changes it.
        Directory.SetCurrentDirectory(If(strFolder, strOutputFolder))
        Dim frm As New Form1
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Find(frm As Form, strName As String) As Control
        ' Searches nested containers too, so controls on tab pages are found. Index 0 throws when
        ' no control has the name, so a misspelled name fails the test at once.
        Return frm.Controls.Find(strName, True)(0)
    End Function

    ' Fills the boxes (name, text, name, text, ...), selects the tab that holds the button and
    ' clicks it; returns what each dialog that the click opened said, closing the dialog.
    Private Shared Function Calculate(frm As Form, strButton As String, ParamArray strBoxes() As String) As List(Of String)
        ' Names and texts are read in pairs. With an odd count, the last name has no text and
        ' strBoxes(i + 1) throws.
        For i = 0 To strBoxes.Length - 1 Step 2
            Find(frm, strBoxes(i)).Text = strBoxes(i + 1)
        Next
        Dim btn As Button = Find(frm, strButton)
        ' Expects the button to sit directly on a TabPage inside the TabControl. Selecting that
        ' page matters because PerformClick raises Click only when the button can be selected, and
        ' a button on a hidden page cannot.
        CType(btn.Parent.Parent, TabControl).SelectedTab = btn.Parent
        Return CloseDialogs(AddressOf btn.PerformClick)
    End Function

    ' Runs the action; a Timer closes each modal dialog that it opens, after noting its caption,
    ' its message (Mono's MessageBox draws it from a field) and the text of its controls.
    Private Shared Function CloseDialogs(action As Action) As List(Of String)
        Dim said As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, and a modal dialog's own message loop
        ' keeps pumping those ticks while action is still blocked inside ShowDialog.
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick,
            Sub()
                ' ToList takes a snapshot because Close changes OpenForms during the loop. Only
                ' modal forms are closed, so Form1 stays open.
                For Each dlg In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                    said.Add(dlg.Text)
                    ' Where this private field does not exist, the lookup gives Nothing, and only
                    ' the caption and the control texts are recorded.
                    Dim msg = dlg.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If msg IsNot Nothing Then said.Add(msg.GetValue(dlg))
                    ' For frmAbout, this is how its label texts reach the About test.
                    said.AddRange(dlg.Controls.Cast(Of Control).Select(Function(c) c.Text))
                    dlg.Close()
                Next
            End Sub
        tmr.Start()
        action()
        ' Stopping once the action returns keeps later ticks from closing other dialogs. A click
        ' that opens no dialog gives an empty list.
        tmr.Stop()
        Return said
    End Function

    Private Shared Function Texts(frm As Form, ParamArray strNames() As String) As String()
        ' Texts come back in the order of the names, so they compare directly with an expected
        ' array.
        Return strNames.Select(Function(n) Find(frm, n).Text).ToArray()
    End Function

    <Fact>
    Public Sub Start_TakesTitleFromSettingsFileAndShowsNoResults()
        Dim frm = ShowForm1()

        Assert.Equal("Finance Equalizer", frm.Text)
        Assert.All(Texts(frm, "lblNumberOfLeads", "lblProfitMargin", "lblCPC", "lblROI", "lblSuggestedMonthlyContribution"), Sub(t) Assert.Equal("-", t))
        ' No ads: the window shrinks to the panel.
        Assert.False(Find(frm, "picBottomAd").Visible Or Find(frm, "picLeftAd").Visible Or Find(frm, "picRightAd").Visible)
        Assert.Equal(0, Find(frm, "pnlMain").Left)
        Assert.Equal(728, frm.Width)
    End Sub

    <Fact>
    Public Sub ProfitCalculator_ShowsResultsAndKeepsThemOnANonNumericField()
        Dim frm = ShowForm1()
        Dim strResults = {"lblNumberOfLeads", "lblNumberOfCustomers", "lblAdvertisingCost", "lblNetProfit", "lblProfitMargin"}

        ' Worked: 10000 / 50 gives 200 customers, and 200 / 2% gives 10,000 leads. Then 10,000 ×
        ' 0.5 gives $5,000 cost, which leaves $5,000 net, or a 50% margin.
        Calculate(frm, "btnCalculate_ProfitCalculator", "txtRevenueGoal", "10000", "txtAvgSalesPrice", "50", "txtConversionRate", "2", "txtCostPerLead", "0.5")
        Assert.Equal({"10,000", "200", "$5,000", "$5,000", "50%"}, Texts(frm, strResults))

        ' Only the named boxes are refilled, so the average price and cost per lead keep their
        ' earlier values.
        Dim said = Calculate(frm, "btnCalculate_ProfitCalculator", "txtRevenueGoal", "20000", "txtConversionRate", "two")
        Assert.Contains("Please enter a valid number for Conversion Rate", said)
        Assert.Equal({"10,000", "200", "$5,000", "$5,000", "50%"}, Texts(frm, strResults))

        ' Only the zero cents go where the dot groups thousands.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Form1 runs on this thread, so the culture governs both parsing and formatting: "0,5"
        ' parses as 0.5 here.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Calculate(frm, "btnCalculate_ProfitCalculator", "txtRevenueGoal", "10000", "txtConversionRate", "2", "txtCostPerLead", "0,5")
            Assert.Equal({"$5.000", "$5.000"}, Texts(frm, "lblAdvertisingCost", "lblNetProfit"))
        Finally
            ' Restored in Finally so that later tests run under the original culture even when an
            ' assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ROICalculator_ShowsRatiosAndRejectsANonNumericField()
        Dim frm = ShowForm1()

        ' Worked: 500 / 50 gives $10 CPC, and (1500 − 500) / 500 gives 200% ROI. Also 500 / 4
        ' gives $125 CPO, 50 / 2000 gives 2.50% CTR and 4 / 50 gives 8% CR.
        Calculate(frm, "btnCalculate_ROICalculator", "txtAdSpend", "500", "txtAdViews", "2000", "txtAdClicks", "50", "txtOrdersFromAds", "4", "txtRevenueFromAds", "1500")
        Assert.Equal({"$10", "200%", "$125", "2.50%", "8%"}, Texts(frm, "lblCPC", "lblROI", "lblCPO", "lblCTR", "lblCR"))

        ' An empty box counts as not a number.
        Dim said = Calculate(frm, "btnCalculate_ROICalculator", "txtAdViews", "")
        Assert.Contains("Please enter a valid number for Ad Views", said)
    End Sub

    <Fact>
    Public Sub SavingsCalculator_ShowsMonthlyContributionAndReportsZeroYears()
        Dim frm = ShowForm1()
        Dim strResults = {"lblSuggestedMonthlyContribution", "lblAnnualContributionTotal", "lblHowMuchMoneyYouWillInvest", "lblYourTotalProfitFromInterest"}

        Calculate(frm, "btnCalculate_SavingsCalculator", "txtSavingsGoal", "12000", "txtStartingBalance", "0", "txtAnnualInterestRate", "12", "txtTimeToGrow", "1")
        ' Worked: 12 × 946.19 = 11,354.28 invested, and 12,000 − 11,354.28 leaves $645.72 earned
        ' as interest.
        Assert.Equal({"$946.19", "$11,354.28", "$11,354.28", "$645.72"}, Texts(frm, strResults))

        ' A fractional rate is used as it is, not rounded to 5%.
        Calculate(frm, "btnCalculate_SavingsCalculator", "txtAnnualInterestRate", "5.25")
        Assert.Equal("$976.17", Find(frm, "lblSuggestedMonthlyContribution").Text)

        Dim said = Calculate(frm, "btnCalculate_SavingsCalculator", "txtTimeToGrow", "0")
        Assert.Contains("An error has occured, please enter valid numbers.", said)
        Assert.Equal("$976.17", Find(frm, "lblSuggestedMonthlyContribution").Text)
    End Sub

    <Fact>
    Public Sub About_ShowsSoftwareAndCompanyNames()
        Dim frm = ShowForm1()
        Dim mnuHelp As ToolStripMenuItem = CType(Find(frm, "MenuStrip1"), MenuStrip).Items("HelpToolStripMenuItem")
        Dim mnuAbout = mnuHelp.DropDownItems("AboutToolStripMenuItem")

        ' The About box is modal, so CloseDialogs records its caption and label texts and then
        ' closes it.
        Dim said = CloseDialogs(AddressOf mnuAbout.PerformClick)

        Assert.Contains("Finance Equalizer", said)
        Assert.Contains("Your Company Name", said)
    End Sub

    <Fact>
    Public Sub Ads_ShowTheChosenAdBesideThePanelAndStartItsLink()
        ' A fresh folder per run keeps the marker file from an earlier run from passing the test.
        Dim strFolder = Path.Combine(Path.GetTempPath(), "fe-ads-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Dim strLink = Path.Combine(strFolder, "open-ad")
        ' A shell script that creates the marker file when it runs, so starting the ad link can be
        ' detected. It needs sh and chmod.
        File.WriteAllText(strLink, "#!/bin/sh" & vbLf & "touch """ & strLink & ".clicked""" & vbLf)
        Process.Start("chmod", "+x """ & strLink & """").WaitForExit()
        ' Written into the folder that ShowForm1 makes the working directory, under the keys that
        ' Form1 reads.
        Using writer As New Resources.ResXResourceWriter(Path.Combine(strFolder, "Resources.resx"))
            writer.AddResource("txtName", "Ads Test")
            writer.AddResource("chkInsertRightAd", True)
            writer.AddResource("txtAdLink160x600_RIGHT", strLink)
            ' An odd 16×60 size lets the test tell that the picture came from this resource.
            writer.AddResource("right_png", New Bitmap(16, 60, Imaging.PixelFormat.Format32bppArgb))
        End Using

        Dim frm = ShowForm1(strFolder)

        Assert.Equal("Ads Test", frm.Text)
        Dim picRightAd As PictureBox = Find(frm, "picRightAd")
        Assert.True(picRightAd.Visible)
        Assert.Equal(New Size(16, 60), picRightAd.Image.Size)
        Assert.False(Find(frm, "picBottomAd").Visible Or Find(frm, "picLeftAd").Visible)
        ' The right ad moves beside the panel, and the window narrows to hold both.
        Assert.Equal(728 + 15, picRightAd.Left)
        Assert.Equal(728 + 15 + 160 + 15 + 10, frm.Width)

        ' OnClick is protected and PictureBox has no PerformClick, so reflection raises Click
        ' directly.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(picRightAd, {EventArgs.Empty})
        ' Starting the link runs in another process, so the test polls up to ten seconds for the
        ' marker.
        Dim dtmWaitUntil = Now.AddSeconds(10)
        Do Until File.Exists(strLink & ".clicked") Or Now > dtmWaitUntil
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(strLink & ".clicked"))
    End Sub

    <Fact>
    Public Sub Settings_InputsOfTheThreeTabsReachANewForm1()
        ' Deleting the settings file means whatever the new form shows can only have come from
        ' this form.
        File.Delete(strSettingsFile)
        Dim frm = ShowForm1()
        ' These tabs' buttons are never clicked, so the next assertion shows that one calculation
        ' saves the inputs of all three tabs.
        Find(frm, "txtAdSpend").Text = "500"
        Find(frm, "txtTimeToGrow").Text = "3"

        Calculate(frm, "btnCalculate_ProfitCalculator", "txtRevenueGoal", "10000", "txtAvgSalesPrice", "50", "txtConversionRate", "2", "txtCostPerLead", "0.5")

        ' The second Form1 reads the settings back, and the boxes keep the raw text, such as
        ' "10000" without separators.
        Assert.Equal({"10000", "0.5", "500", "3"}, Texts(ShowForm1(), "txtRevenueGoal", "txtCostPerLead", "txtAdSpend", "txtTimeToGrow"))
    End Sub

    <Fact>
    Public Sub Settings_AFirstStartHasEmptyBoxes()
        File.Delete(strSettingsFile)

        Assert.All(Texts(ShowForm1(), "txtRevenueGoal", "txtAdSpend", "txtTimeToGrow"), Sub(t) Assert.Equal("", t))
    End Sub

    <Fact>
    Public Sub ExtractFileFromResource_WritesTheResourceBytesToAFile()
        Dim strFile = Path.GetTempFileName()
        Dim expected As New MemoryStream
        ' The expected bytes come straight from the manifest stream, copied into memory before the
        ' extraction.
        GetType(Form1).Assembly.GetManifestResourceStream("Finance_Equalizer.Form1.resources").CopyTo(expected)

        ' The form is never shown, so the method runs without Form1_Load.
        Call New Form1().ExtractFileFromResource("Finance_Equalizer.Form1.resources", strFile)

        Assert.Equal(expected.ToArray(), File.ReadAllBytes(strFile))
    End Sub

End Class
