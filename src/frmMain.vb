' Computes commissions for the form's R and A fields and supplies the field editing, persistence
' and link opening that the Universal calculator shares. Every TextChanged on an input box calls
' its tab's Calc method, which strips stray characters, parses the numbers and writes the result
' boxes. The plus, minus and clear buttons only rewrite an input's text through IncrementField,
' DecreaseField or ClearField, and they rely on that TextChanged hookup for the recalculation. The
' R and A percent boxes are normalized on Leave by adding a percent sign and capping at 100.00%,
' while the Universal percent box only gets the sign. Input texts are stored in My.Settings when
' the form closes and are loaded back at startup only if the save checkbox was checked then; menu
' items open catalog pages through the shell.
Imports System.Text.RegularExpressions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Earned is the first percentage of the sale, minus the fixed amount, times the second
    ''' percentage; a zero in either percentage or a negative result gives 0.00.
    ''' </summary>
    Public Sub CalcRealEstate()
        If Me.Visible = False Then
            Exit Sub
        End If

        ' The fixed-amount box is not required here; an empty one parses as 0 through Val.
        If txtRSalePrice.Text = "" Or txtRCMSNPercent.Text = "" Or txtRCMSNPercent2.Text = "" Then
            Exit Sub
        End If

        Dim dblCMSN As Double
        Dim dblSale As Double
        Dim dblPercent As Double
        Dim dblStatic As Double
        Dim dblPercent2 As Double

        ' Commas are kept for this positivity test only, so Val reads "400,000.00" as 400, which
        ' is still positive.
        If Val(Regex.Replace(txtRSalePrice.Text, "[^0-9\.,\%]", "")) > 0 Then
            ' Writing cleaned text back fires that box's TextChanged whenever the text changes, so
            ' this method can run again, nested, on the cleaned values before this call continues.
            txtRSalePrice.Text = Regex.Replace(txtRSalePrice.Text, "[^0-9\.,\%]", "")
            txtRCMSNPercent.Text = Regex.Replace(txtRCMSNPercent.Text, "[^0-9\.,\%]", "")
            txtRCMSNStatic.Text = Regex.Replace(txtRCMSNStatic.Text, "[^0-9\.,\%]", "")
            txtRCMSNEarned.Text = Regex.Replace(txtRCMSNEarned.Text, "[^0-9\.,\%]", "")
            txtRCMSNPercent2.Text = Regex.Replace(txtRCMSNPercent2.Text, "[^0-9\.,\%]", "")

            ' Commas are removed before Val here, so "400,000.00" parses as 400000 and the N2
            ' round trip rounds it to two decimals.
            dblSale = Val(Regex.Replace(txtRSalePrice.Text, "[^0-9\.]", "")).ToString("N2")

            dblPercent = Val(Regex.Replace(txtRCMSNPercent.Text, "[^0-9\.]", "")).ToString("N2")
            dblPercent2 = Val(Regex.Replace(txtRCMSNPercent2.Text, "[^0-9\.]", "")).ToString("N2")
            dblStatic = Val(Regex.Replace(txtRCMSNStatic.Text, "[^0-9\.]", "")).ToString("N2")

            If Val(Regex.Replace(txtRCMSNPercent.Text, "[^0-9\.,]", "")) > 0 Then
                If Val(Regex.Replace(txtRCMSNPercent2.Text, "[^0-9\.,]", "")) > 0 Then
                    ' With the defaults, 400,000 × 3% = 12,000, minus 250 gives 11,750, and 11,750
                    ' × 50% = 5,875.00.
                    dblCMSN = ((dblSale * (dblPercent / 100)) - dblStatic) * (dblPercent2 / 100)
                Else
                    dblCMSN = 0
                End If
            Else
                dblCMSN = 0
            End If

            ' A fixed amount larger than the percentage share would make the commission negative,
            ' so it is shown as 0.00 instead.
            If dblCMSN < 0 Then
                dblCMSN = 0
            End If
            txtRCMSNEarned.Text = dblCMSN.ToString("N2")

        Else
            ' For a zero price only the earned box is reset; the input boxes are left uncleaned.
            txtRCMSNEarned.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' The first percentage's share and the fixed amount are taken off the sale to get a net. The
    ''' second percentage of that net is the commission, and the rest of the net is the leftover.
    ''' </summary>
    Public Sub CalcAffMarketing()
        If Me.Visible = False Then
            Exit Sub
        End If

        If txtASalePrice.Text = "" Or txtACMSNPercent.Text = "" Or txtACMSNPercent2.Text = "" Then
            Exit Sub
        End If

        Dim dblCMSN As Double
        Dim dblSale As Double
        Dim dblPercent As Double
        Dim dblStatic As Double
        Dim dblPercent2 As Double

        Dim dblLeftover As Double


        If Val(Regex.Replace(txtASalePrice.Text, "[^0-9\.,\%]", "")) > 0 Then
            txtASalePrice.Text = Regex.Replace(txtASalePrice.Text, "[^0-9\.,\%]", "")
            txtACMSNPercent.Text = Regex.Replace(txtACMSNPercent.Text, "[^0-9\.,\%]", "")
            txtACMSNStatic.Text = Regex.Replace(txtACMSNStatic.Text, "[^0-9\.,\%]", "")
            txtACMSNEarned.Text = Regex.Replace(txtACMSNEarned.Text, "[^0-9\.,\%]", "")
            txtACMSNPercent2.Text = Regex.Replace(txtACMSNPercent2.Text, "[^0-9\.,\%]", "")

            dblSale = Val(Regex.Replace(txtASalePrice.Text, "[^0-9\.]", "")).ToString("N2")

            dblPercent = Val(Regex.Replace(txtACMSNPercent.Text, "[^0-9\.]", "")).ToString("N2")
            dblPercent2 = Val(Regex.Replace(txtACMSNPercent2.Text, "[^0-9\.]", "")).ToString("N2")
            dblStatic = Val(Regex.Replace(txtACMSNStatic.Text, "[^0-9\.]", "")).ToString("N2")

            ' Unlike CalcRealEstate, this tests that the first percentage is under 100 rather than
            ' above 0, so 0% still computes a commission on the whole sale less the fixed amount.
            If Val(Regex.Replace(txtACMSNPercent.Text, "[^0-9\.,]", "")) < 100 Then
                If Val(Regex.Replace(txtACMSNPercent2.Text, "[^0-9\.,]", "")) > 0 Then
                    ' With the defaults, 50 × 7.5% = 3.75, so the net is 50 − 3.75 − 1 = 45.25;
                    ' the commission is 45.25 × 65% = 29.41 and the leftover is 15.84.
                    dblCMSN = ((dblSale - (dblSale * (dblPercent / 100)) - dblStatic)) * (dblPercent2 / 100)
                    dblLeftover = (dblSale - (dblSale * (dblPercent / 100)) - dblStatic) - dblCMSN
                Else
                    ' dblLeftover keeps its initial 0 on these paths, so the leftover box shows
                    ' 0.00 as well.
                    dblCMSN = 0
                End If
            Else
                dblCMSN = 0
            End If

            ' Only the commission is clamped. The leftover is written as computed, so a fixed
            ' amount above the net shows a negative leftover.
            If dblCMSN < 0 Then
                dblCMSN = 0
            End If
            txtACMSNEarned.Text = dblCMSN.ToString("N2")
            txtALeftover.Text = dblLeftover.ToString("N2")
        Else
            ' The leftover box is not touched on this path and keeps its previous text.
            txtACMSNEarned.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Resets a box to zero in plain or percent form; where the box has a TextChanged handler, the
    ''' tab then recalculates.
    ''' </summary>
    Public Sub ClearField(ByRef txtField As TextBox, Optional ByVal fAsPercent As Boolean = False)
        If fAsPercent = True Then
            txtField.Text = "0.00%"
        Else
            txtField.Text = "0.00"
        End If

    End Sub

    Public Sub DecreaseField(ByRef txtField As TextBox, Optional ByVal fAsPercent As Boolean = False)

        ' Commas are dropped along with other stray characters, so "400,000.00" becomes
        ' "400000.00" and the Val calls below read it whole.
        txtField.Text = Regex.Replace(txtField.Text, "[^0-9\.\%]", "")
        ' A value below 1, such as 0.50, is reset to zero first: written as -0.50, it would lose its
        ' minus sign to the tab's recalculation, which strips stray characters.
        If Val(txtField.Text.Replace("%", "")) < 1 Then
            If fAsPercent = True Then
                txtField.Text = "0.00%"
            Else
                txtField.Text = "0.00"
            End If
        End If

        ' Only positive values are decreased.
        If Val(txtField.Text.Replace("%", "")) > 0 Then
            If fAsPercent = True Then
                ' P2 multiplies by 100, so the stepped value is divided by 100 first: "10.00%"
                ' gives 10, then 9, then 0.09, shown as "9.00%".
                txtField.Text = ((Val(txtField.Text.Replace("%", "")) - 1) / 100).ToString("P2")
            Else
                ' Plain values step by 1 and get their group separators back, so "400000.00"
                ' becomes "399,999.00".
                txtField.Text = (Val(txtField.Text) - 1).ToString("N2")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds 1 to a box's value. With fLimit100, a value already at or above 100 is set to exactly
    ''' 100 instead of being raised.
    ''' </summary>
    Public Sub IncrementField(ByRef txtField As TextBox, Optional ByVal fAsPercent As Boolean = False, Optional ByVal fLimit100 As Boolean = False)

        Dim fAtLimit As Boolean

        txtField.Text = Regex.Replace(txtField.Text, "[^0-9\.\%]", "")

        ' The limit is checked before adding, so 99.50 still steps to 100.50, and the next click
        ' brings it back to 100.00.
        If fLimit100 = True AndAlso Val(txtField.Text.Replace("%", "")) >= 100 Then
            fAtLimit = True
        End If

        If fAtLimit = False Then
            If fAsPercent = True Then
                ' The same divide-by-100 scaling as in DecreaseField applies: "10.00%" becomes 11,
                ' then 0.11, shown as "11.00%".
                txtField.Text = ((Val(txtField.Text.Replace("%", "")) + 1) / 100).ToString("P2")
            Else
                txtField.Text = (Val(txtField.Text) + 1).ToString("N2")
            End If
        Else
            If fAsPercent = True Then
                ' Val("1") formatted with P2 is "100.00%", the percent form of the cap.
                txtField.Text = Val("1").ToString("P2")
            Else
                txtField.Text = Val("100").ToString("N2")
            End If
        End If

        If Val(txtField.Text.Replace("%", "")) < 0 Then
            If fAsPercent = True Then
                txtField.Text = "0.00%"
            Else
                txtField.Text = "0.00"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each button handler below only rewrites its box's text; the recalculation comes from that
    ''' box's TextChanged handler.
    ''' </summary>
    Private Sub btnUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUM.Click
        Call DecreaseField(Me.txtUSalePrice)
    End Sub

    Private Sub btnUP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUP2.Click
        Call IncrementField(Me.txtUCMSNPercent, True)
    End Sub

    Private Sub btnUM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUM2.Click
        Call DecreaseField(Me.txtUCMSNPercent, True)
    End Sub

    Private Sub btnUC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUC2.Click
        Call ClearField(Me.txtUCMSNPercent, True)
    End Sub

    Private Sub btnUP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUP3.Click
        Call IncrementField(Me.txtUCMSNStatic)
    End Sub

    Private Sub btnUM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUM3.Click
        Call DecreaseField(Me.txtUCMSNStatic)
    End Sub

    Private Sub btnUC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUC3.Click
        Call ClearField(Me.txtUCMSNStatic)
    End Sub

    ''' <summary>
    ''' Input texts are stored whatever the checkbox says; the checkbox only decides whether
    ''' RestoreSettings loads them back.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveSettings()
    End Sub

    Private Sub frmMain_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked

    End Sub

    ''' <summary>
    ''' Each assignment fires its box's TextChanged, so all three calculators refresh from these
    ''' defaults. The earned and leftover boxes are never set directly here, and the save checkbox
    ''' is left as it is.
    ''' </summary>
    Public Sub ResetValues()
        txtUCMSNPercent.Text = "10.00%"
        txtUSalePrice.Text = "100.00"
        txtUCMSNStatic.Text = "0.00"

        txtRSalePrice.Text = "400,000.00"
        txtRCMSNPercent.Text = "3.00%"
        txtRCMSNPercent2.Text = "50.00%"
        txtRCMSNStatic.Text = "250.00"

        txtASalePrice.Text = "50.00"
        txtACMSNPercent.Text = "7.50%"
        txtACMSNPercent2.Text = "65.00%"
        txtACMSNStatic.Text = "1.00"
    End Sub
    ''' <summary>
    ''' Stores the checkbox state and the eleven input texts exactly as they are shown, including
    ''' percent signs and group separators.
    ''' </summary>
    Public Sub SaveSettings()

        My.Settings.SaveSettings = checkSaveValues.Checked
        My.Settings.UPercent1 = txtUCMSNPercent.Text
        My.Settings.USale = txtUSalePrice.Text
        My.Settings.UStatic = txtUCMSNStatic.Text

        My.Settings.RSale = txtRSalePrice.Text
        My.Settings.RPercent1 = txtRCMSNPercent.Text
        My.Settings.RPercent2 = txtRCMSNPercent2.Text
        My.Settings.RStatic = txtRCMSNStatic.Text

        My.Settings.ASale = txtASalePrice.Text
        My.Settings.APercent1 = txtACMSNPercent.Text
        My.Settings.APercent2 = txtACMSNPercent2.Text
        My.Settings.AStatic = txtACMSNStatic.Text
    End Sub

    Public Sub RestoreSettings()
        ' An empty stored flag is turned into False before the checkbox reads it.
        If My.Settings.SaveSettings = "" Then
            My.Settings.SaveSettings = False
        End If
        checkSaveValues.Checked = My.Settings.SaveSettings
        ' Restored texts reach the calculators through each box's TextChanged, just like typed
        ' input.
        If My.Settings.SaveSettings = True Then
            txtUCMSNPercent.Text = My.Settings.UPercent1
            txtUSalePrice.Text = My.Settings.USale
            txtUCMSNStatic.Text = My.Settings.UStatic

            txtRSalePrice.Text = My.Settings.RSale
            txtRCMSNPercent.Text = My.Settings.RPercent1
            txtRCMSNPercent2.Text = My.Settings.RPercent2
            txtRCMSNStatic.Text = My.Settings.RStatic

            txtASalePrice.Text = My.Settings.ASale
            txtACMSNPercent.Text = My.Settings.APercent1
            txtACMSNPercent2.Text = My.Settings.APercent2
            txtACMSNStatic.Text = My.Settings.AStatic

        End If

    End Sub


    ''' <summary>
    ''' Restoring on Load puts any saved inputs in place before the user can edit them.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RestoreSettings()
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        ResetValues()
    End Sub

    Private Sub txtUSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSalePrice.TextChanged
        CalcUniversal()
    End Sub

    ''' <summary>
    ''' Only a missing percent sign is added. Unlike the R and A percent boxes, there is no cleanup
    ''' and no 100% cap, so CalcUniversal can receive percents above 100.
    ''' </summary>
    Private Sub txtUCMSNPercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUCMSNPercent.Leave
        If txtUCMSNPercent.Text.EndsWith("%") = False Then
            txtUCMSNPercent.Text = txtUCMSNPercent.Text & "%"
        End If
    End Sub

    Private Sub txtUCMSNPercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUCMSNPercent.TextChanged
        CalcUniversal()
    End Sub

    Private Sub txtUCMSNStatic_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUCMSNStatic.TextChanged
        CalcUniversal()
    End Sub

    Private Sub txtUCMSNEarned_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUCMSNEarned.TextChanged

    End Sub

    Private Sub txtULeftover_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtULeftover.TextChanged

    End Sub

    Private Sub btnRP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRP.Click
        Call IncrementField(Me.txtRSalePrice)
    End Sub

    Private Sub btnRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRM.Click
        Call DecreaseField(Me.txtRSalePrice)
    End Sub

    Private Sub btnRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRC.Click
        Call ClearField(Me.txtRSalePrice)
    End Sub

    ''' <summary>
    ''' Stray characters are removed, a missing percent sign is added, and anything at or above 100
    ''' becomes "100.00%", so "150" turns into "150%" and then into "100.00%".
    ''' </summary>
    Private Sub txtRCMSNPercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCMSNPercent.Leave
        txtRCMSNPercent.Text = Regex.Replace(txtRCMSNPercent.Text, "[^0-9\.,\%]", "")
        If txtRCMSNPercent.Text.EndsWith("%") = False Then
            txtRCMSNPercent.Text = txtRCMSNPercent.Text & "%"
        End If
        If Val(txtRCMSNPercent.Text.Replace("%", "")) >= 100 Then
            txtRCMSNPercent.Text = Val("1").ToString("P2")
        End If
    End Sub

    Private Sub txtRCMSNPercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCMSNPercent.TextChanged
        CalcRealEstate()
    End Sub

    Private Sub btnRC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRC2.Click
        Call ClearField(Me.txtRCMSNPercent, True)
    End Sub

    Private Sub btnRP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRP2.Click
        Call IncrementField(Me.txtRCMSNPercent, True, True)
    End Sub

    Private Sub btnRM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRM2.Click
        Call DecreaseField(Me.txtRCMSNPercent, True)
    End Sub

    Private Sub txtRCMSNStatic_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCMSNStatic.TextChanged
        CalcRealEstate()
    End Sub

    Private Sub btnRC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRC3.Click
        Call ClearField(Me.txtRCMSNStatic)
    End Sub

    Private Sub btnRP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRP3.Click
        Call IncrementField(Me.txtRCMSNStatic)
    End Sub

    Private Sub btnRM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRM3.Click
        Call DecreaseField(Me.txtRCMSNStatic)
    End Sub

    Private Sub btnRC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRC4.Click
        Call ClearField(Me.txtRCMSNPercent2, True)
    End Sub

    Private Sub btnRP4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRP4.Click
        Call IncrementField(Me.txtRCMSNPercent2, True, True)
    End Sub

    Private Sub btnRM4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRM4.Click
        Call DecreaseField(Me.txtRCMSNPercent2, True)
    End Sub

    Private Sub btnAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAC.Click
        Call ClearField(Me.txtASalePrice)
    End Sub

    Private Sub btnAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAP.Click
        Call IncrementField(Me.txtASalePrice)
    End Sub

    Private Sub btnAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAM.Click
        Call DecreaseField(Me.txtASalePrice)
    End Sub

    Private Sub btnAC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAC2.Click
        Call ClearField(Me.txtACMSNPercent, True)
    End Sub

    Private Sub btnAP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAP2.Click
        Call IncrementField(Me.txtACMSNPercent, True, True)
    End Sub

    Private Sub btnAM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAM2.Click
        Call DecreaseField(Me.txtACMSNPercent, True)
    End Sub

    Private Sub btnAC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAC3.Click
        Call ClearField(Me.txtACMSNStatic)
    End Sub

    Private Sub btnAP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAP3.Click
        Call IncrementField(Me.txtACMSNStatic)
    End Sub

    Private Sub btnAM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAM3.Click
        Call DecreaseField(Me.txtACMSNStatic)
    End Sub

    Private Sub btnAC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAC4.Click
        Call ClearField(Me.txtACMSNPercent2, True)
    End Sub

    Private Sub btnAP4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAP4.Click
        Call IncrementField(Me.txtACMSNPercent2, True, True)
    End Sub

    Private Sub btnAM4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAM4.Click
        Call DecreaseField(Me.txtACMSNPercent2, True)
    End Sub

    Private Sub txtRSalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSalePrice.TextChanged
        CalcRealEstate()
    End Sub

    ''' <summary>
    ''' This applies the same cleanup, percent sign and 100.00% cap as txtRCMSNPercent_Leave.
    ''' </summary>
    Private Sub txtRCMSNPercent2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCMSNPercent2.Leave
        txtRCMSNPercent2.Text = Regex.Replace(txtRCMSNPercent2.Text, "[^0-9\.,\%]", "")
        If txtRCMSNPercent2.Text.EndsWith("%") = False Then
            txtRCMSNPercent2.Text = txtRCMSNPercent2.Text & "%"
        End If
        If Val(txtRCMSNPercent2.Text.Replace("%", "")) >= 100 Then
            txtRCMSNPercent2.Text = Val("1").ToString("P2")
        End If
    End Sub

    Private Sub txtRCMSNPercent2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCMSNPercent2.TextChanged
        CalcRealEstate()
    End Sub

    ''' <summary>
    ''' This applies the same normalization as the R percent boxes, capping the second affiliate
    ''' percentage at 100.00%.
    ''' </summary>
    Private Sub txtACMSNPercent2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtACMSNPercent2.Leave
        txtACMSNPercent2.Text = Regex.Replace(txtACMSNPercent2.Text, "[^0-9\.,\%]", "")
        If txtACMSNPercent2.Text.EndsWith("%") = False Then
            txtACMSNPercent2.Text = txtACMSNPercent2.Text & "%"
        End If
        If Val(txtACMSNPercent2.Text.Replace("%", "")) >= 100 Then
            txtACMSNPercent2.Text = Val("1").ToString("P2")
        End If
    End Sub

    Private Sub txtACMSNPercent2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACMSNPercent2.TextChanged
        CalcAffMarketing()
    End Sub

    Private Sub txtASalePrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtASalePrice.TextChanged
        CalcAffMarketing()
    End Sub

    ''' <summary>
    ''' A first percentage capped at 100.00% here then fails CalcAffMarketing's under-100 test, so
    ''' the commission becomes 0.00.
    ''' </summary>
    Private Sub txtACMSNPercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtACMSNPercent.Leave
        txtACMSNPercent.Text = Regex.Replace(txtACMSNPercent.Text, "[^0-9\.,\%]", "")
        If txtACMSNPercent.Text.EndsWith("%") = False Then
            txtACMSNPercent.Text = txtACMSNPercent.Text & "%"
        End If
        If Val(txtACMSNPercent.Text.Replace("%", "")) >= 100 Then
            txtACMSNPercent.Text = Val("1").ToString("P2")
        End If
    End Sub

    Private Sub txtACMSNPercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACMSNPercent.TextChanged
        CalcAffMarketing()
    End Sub

    Private Sub txtACMSNStatic_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACMSNStatic.TextChanged
        CalcAffMarketing()
    End Sub

    ''' <summary>
    ''' Each category menu item passes a fixed category word to LaunchZRCat.
    ''' </summary>
    Private Sub ComputersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        LaunchZRCat("computing")
    End Sub
    ''' <summary>
    ''' Hands the address to the shell, which opens it in the default browser. The category text is
    ''' appended unchanged between slashes, so "money" gives the site's root address followed by
    ''' "money/".
    ''' </summary>
    Public Sub LaunchZRCat(ByVal sCat As String)
        ' Initialize the start information of the process.
        Dim myProcessStartInfo As New System.Diagnostics.ProcessStartInfo
        myProcessStartInfo.Verb = "open"
        myProcessStartInfo.WindowStyle = ProcessWindowStyle.Hidden
        myProcessStartInfo.FileName = "http://www.catalog-site.example/" & sCat & "/"
        myProcessStartInfo.UseShellExecute = True
        ' Start the process.
        System.Diagnostics.Process.Start(myProcessStartInfo)

    End Sub

    Private Sub MoneyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        LaunchZRCat("money")
    End Sub

    Private Sub MarketingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        LaunchZRCat("marketing")
    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        LaunchZRCat("home")
    End Sub

    Private Sub HealthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        LaunchZRCat("health")
    End Sub

    Private Sub EntertainmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        LaunchZRCat("fun")
    End Sub

    Private Sub SportsAndRecreationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        LaunchZRCat("sports")
    End Sub

    Private Sub SocietyAndCultureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        LaunchZRCat("society")
    End Sub

    Private Sub BusinessToBusinessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        LaunchZRCat("businesstobusiness")
    End Sub

    ''' <summary>
    ''' Opens the site's root page the same way LaunchZRCat opens a category page.
    ''' </summary>
    Private Sub Copyright2007EvteVioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copyright2007EvteVioToolStripMenuItem.Click
        ' Initialize the start information of the process.
        Dim myProcessStartInfo As New System.Diagnostics.ProcessStartInfo
        myProcessStartInfo.Verb = "open"
        myProcessStartInfo.WindowStyle = ProcessWindowStyle.Hidden
        myProcessStartInfo.FileName = "http://www.catalog-site.example/"
        myProcessStartInfo.UseShellExecute = True
        ' Start the process.
        System.Diagnostics.Process.Start(myProcessStartInfo)
    End Sub


    ''' <summary>
    ''' Closing the form fires FormClosing, so SaveSettings runs on this path too.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class

Namespace My.Resources

    ''' <summary>
    ''' Provides strongly typed access to the resources embedded in this assembly.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' This stays Nothing until ResourceManager is first read, and the manager is cached after
        ''' that.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' While this is Nothing, lookups fall back to the thread's current UI culture.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is built on first use from the resources embedded in this module's
                ' own assembly.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ZenCommissionCalc.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace
