<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a shown frmMain as a user would: types into its boxes, presses its buttons and moves
''' focus, then reads the result boxes.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    Private f As New frmMain

    Public Sub New()
        ' The culture is fixed so that "," groups thousands and "." marks decimals, as in
        ' "200,000.00" and "2,940.00", in both the typed values and the expected results.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        f.Show()
    End Sub

    ''' <summary>
    ''' This runs after each test on whatever form f holds at that point, which may be a form the
    ''' save test created. Unticking happens before Close.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Unticked, the box keeps this form's values away from the next test's form.
        Check().Checked = False
        f.Close()
        f.Dispose()
    End Sub

    Private Function T(ByVal name As String) As TextBox
        ' Find searches nested containers, so boxes that sit on tab pages are found. Index 0
        ' throws if no control named "txt" plus the name exists.
        Return CType(f.Controls.Find("txt" & name, True)(0), TextBox)
    End Function

    Private Function Check() As CheckBox
        Return CType(f.Controls.Find("checkSaveValues", True)(0), CheckBox)
    End Function

    Private Sub Press(ByVal name As String)
        CType(f.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    Private Sub Type(ByVal ParamArray nameValuePairs As String())
        ' Names sit at even indices and values at odd ones, and they are set in the order given.
        ' An odd count throws on the last missing value.
        For i As Integer = 0 To nameValuePairs.Length - 1 Step 2
            T(nameValuePairs(i)).Text = nameValuePairs(i + 1)
        Next
    End Sub

    Private Sub TypeAndLeave(ByVal name As String, ByVal value As String)
        ' The box takes focus before its text is set. Focus then moves to USalePrice, so the box
        ' loses focus and the form's leave handling runs. Passing USalePrice itself would not move
        ' focus.
        f.ActiveControl = T(name)
        T(name).Text = value
        f.ActiveControl = T("USalePrice")
    End Sub

    <Fact>
    Public Sub Universal_EarnedIsPercentOfPricePlusFee_LeftoverIsPriceLessPercent()
        ' 10% of 200 is 20, plus the 5.00 fee gives 25.00. The leftover is 200 minus 20, which is
        ' 180.00.
        Type("USalePrice", "200.00", "UCMSNPercent", "10.00%", "UCMSNStatic", "5.00")
        Assert.Equal("25.00", T("UCMSNEarned").Text)
        Assert.Equal("180.00", T("ULeftover").Text)
    End Sub

    <Fact>
    Public Sub Universal_ZeroPercentGivesFee_AboveHundredStopsLeftoverAtZero()
        Type("USalePrice", "200.00", "UCMSNStatic", "5.00", "UCMSNPercent", "0.00%")
        Assert.Equal("5.00", T("UCMSNEarned").Text)
        Assert.Equal("200.00", T("ULeftover").Text)
        ' At 150% the commission is 300 plus 5, which is 305.00. The leftover 200 − 300 is
        ' negative, and the form shows 0.00.
        Type("UCMSNPercent", "150%")
        Assert.Equal("305.00", T("UCMSNEarned").Text)
        Assert.Equal("0.00", T("ULeftover").Text)
    End Sub

    <Fact>
    Public Sub Universal_ZeroPriceCopiesFee_EmptyFieldKeepsResults()
        Type("UCMSNStatic", "7.50", "USalePrice", "0")
        Assert.Equal("7.50", T("UCMSNEarned").Text)
        Assert.Equal("0.00", T("ULeftover").Text)
        ' An empty fee leaves both results as they were, even though the price changed.
        Type("UCMSNStatic", "", "USalePrice", "200.00")
        Assert.Equal("7.50", T("UCMSNEarned").Text)
        Assert.Equal("0.00", T("ULeftover").Text)
    End Sub

    <Fact>
    Public Sub RealEstate_OfficeShareLessFeesTimesAgentShare()
        ' 2.5% of 200,000 is 5,000. Less the 100 fee that is 4,900, and 60% of it is 2,940.00.
        Type("RSalePrice", "200,000.00", "RCMSNPercent", "2.50%", "RCMSNStatic", "100.00", "RCMSNPercent2", "60.00%")
        Assert.Equal("2,940.00", T("RCMSNEarned").Text)
    End Sub

    <Fact>
    Public Sub RealEstate_NegativeZeroShareOrZeroPriceGiveZero()
        ' The fee is larger than the office share here, and the result is 0.00 rather than a
        ' negative amount.
        Type("RCMSNStatic", "20,000.00")
        Assert.Equal("0.00", T("RCMSNEarned").Text)
        Type("RCMSNStatic", "250.00", "RCMSNPercent", "0%")
        Assert.Equal("0.00", T("RCMSNEarned").Text)
        Type("RCMSNPercent", "3.00%", "RCMSNPercent2", "0%")
        Assert.Equal("0.00", T("RCMSNEarned").Text)
        Type("RCMSNPercent2", "50.00%")
        ' With this formula, 5,875.00 fits a starting price of 400,000: (12,000 − 250) × 50%.
        Assert.Equal("5,875.00", T("RCMSNEarned").Text)
        Type("RSalePrice", "0")
        Assert.Equal("0.00", T("RCMSNEarned").Text)
    End Sub

    <Fact>
    Public Sub Affiliate_AgentCommissionAndPublisherShare()
        ' 100 less 10% is 90, and less the 1.00 fee it is 89. 60% of 89 is 53.40 for the agent,
        ' and the other 40% is 35.60.
        Type("ASalePrice", "100.00", "ACMSNPercent", "10.00%", "ACMSNStatic", "1.00", "ACMSNPercent2", "60.00%")
        Assert.Equal("53.40", T("ACMSNEarned").Text)
        Assert.Equal("35.60", T("ALeftover").Text)
    End Sub

    <Fact>
    Public Sub Affiliate_ProcessorRateOfHundredGivesZero()
        Type("ACMSNPercent", "100%")
        Assert.Equal("0.00", T("ACMSNEarned").Text)
        Assert.Equal("0.00", T("ALeftover").Text)
    End Sub

    <Fact>
    Public Sub Buttons_StepClearAndRecalculateEveryField()
        ' field, button suffix, percent field, capped at 100%, result box
        Dim fields As Object()() = {
            New Object() {"USalePrice", "U", False, False, "UCMSNEarned"},
            New Object() {"UCMSNPercent", "U2", True, False, "UCMSNEarned"},
            New Object() {"UCMSNStatic", "U3", False, False, "UCMSNEarned"},
            New Object() {"RSalePrice", "R", False, False, "RCMSNEarned"},
            New Object() {"RCMSNPercent", "R2", True, True, "RCMSNEarned"},
            New Object() {"RCMSNStatic", "R3", False, False, "RCMSNEarned"},
            New Object() {"RCMSNPercent2", "R4", True, True, "RCMSNEarned"},
            New Object() {"ASalePrice", "A", False, False, "ACMSNEarned"},
            New Object() {"ACMSNPercent", "A2", True, True, "ACMSNEarned"},
            New Object() {"ACMSNStatic", "A3", False, False, "ACMSNEarned"},
            New Object() {"ACMSNPercent2", "A4", True, True, "ACMSNEarned"}}
        For Each fld As Object() In fields
            Dim box As TextBox = T(CStr(fld(0)))
            ' The first letter picks the tab. The rest is the button's number suffix: "R2" plus
            ' step "P" gives button "btnRP2".
            Dim tab As String = CStr(fld(1)).Substring(0, 1)
            Dim number As String = CStr(fld(1)).Substring(1)
            Dim sign As String = If(CBool(fld(2)), "%", "")
            Dim result As TextBox = T(CStr(fld(4)))
            ' A button on a tab that is not shown does not click.
            CType(f.Controls.Find("tabMain", True)(0), TabControl).SelectedIndex = "URA".IndexOf(tab)
            ' Each step is a start value, a button and the expected text. P adds 1 and M subtracts
            ' 1 without going below zero, so 0.50 becomes 0.00. C sets 0.00. P at 100 stays at 100
            ' only on fields flagged as capped.
            Dim steps As String()() = {
                New String() {"10.00", "P", "11.00"}, New String() {"11.00", "M", "10.00"},
                New String() {"10.00", "C", "0.00"}, New String() {"0.50", "M", "0.00"},
                New String() {"100.00", "P", If(CBool(fld(3)), "100.00", "101.00")}}
            For Each s As String() In steps
                box.Text = s(0) & sign
                ' The result is blanked first, so a non-empty result after the press shows the
                ' button also recalculated.
                result.Text = ""
                Press("btn" & tab & s(1) & number)
                Assert.Equal(s(2) & sign, box.Text)
                Assert.NotEqual("", result.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub LeavingPercentField_CleansAndCapsOnRealEstateAndAffiliate_OnlySignsOnUniversal()
        For Each name As String In New String() {"RCMSNPercent", "RCMSNPercent2", "ACMSNPercent", "ACMSNPercent2"}
            ' Only the digits of "abc12x" are kept, giving "12%". The value "150" is capped and
            ' formatted as "100.00%". The Universal percent box only gains the sign, without a
            ' cap.
            TypeAndLeave(name, "abc12x")
            Assert.Equal("12%", T(name).Text)
            TypeAndLeave(name, "150")
            Assert.Equal("100.00%", T(name).Text)
        Next
        TypeAndLeave("UCMSNPercent", "150")
        Assert.Equal("150%", T("UCMSNPercent").Text)
    End Sub

    <Fact>
    Public Sub Reset_PutsEveryTabBackToItsExample()
        Dim resultNames As String() = {"UCMSNEarned", "ULeftover", "RCMSNEarned", "ACMSNEarned", "ALeftover"}
        Dim example As String() = {"10.00", "90.00", "5,875.00", "29.41", "15.84"}
        ' A freshly shown form already holds the example results.
        Assert.Equal(example, Array.ConvertAll(resultNames, Function(n) T(n).Text))
        ' Every input on every tab is changed so that Reset must restore all three tabs.
        Type("UCMSNPercent", "20%", "USalePrice", "200.00", "UCMSNStatic", "1.00",
             "RSalePrice", "300,000.00", "RCMSNPercent", "4%", "RCMSNPercent2", "40%", "RCMSNStatic", "500.00",
             "ASalePrice", "60.00", "ACMSNPercent", "5%", "ACMSNPercent2", "50%", "ACMSNStatic", "2.00")
        Press("cmdReset")
        Assert.Equal(example, Array.ConvertAll(resultNames, Function(n) T(n).Text))
    End Sub

    <Fact>
    Public Sub SaveRates_TickedBoxKeepsValuesForNextForm_UntickedDoesNot()
        Check().Checked = True
        Type("USalePrice", "250.00", "RCMSNPercent", "4.00%", "ACMSNStatic", "2.00")
        Dim fileMenu As ToolStripMenuItem = CType(f.Controls.Find("MenuStrip1", True)(0), MenuStrip).Items("ToolStripMenuItem1")
        ' The form is closed through the File menu's close item. The next frmMain then shows
        ' whether the ticked values came back.
        fileMenu.DropDownItems("CloseToolStripMenuItem").PerformClick()
        f = New frmMain
        f.Show()
        Assert.True(Check().Checked)
        Assert.Equal("250.00", T("USalePrice").Text)
        Assert.Equal("4.00%", T("RCMSNPercent").Text)
        Assert.Equal("2.00", T("ACMSNStatic").Text)
        ' After unticking and closing, the next form starts at the 100.00 example price instead of
        ' the saved 250.00.
        Check().Checked = False
        f.Close()
        f = New frmMain
        f.Show()
        Assert.False(Check().Checked)
        Assert.Equal("100.00", T("USalePrice").Text)
    End Sub
End Class
