' Runs the Universal tab's commission calculation and handles two of its sale-price buttons. Each
' button rewrites the price text, which fires that box's TextChanged handler, which calls
' CalcUniversal to fill the earned and leftover boxes.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Universal Tab"
    Private Sub btnUC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUC.Click
        ClearField(txtUSalePrice, False)
    End Sub

    Private Sub btnUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUP.Click
        IncrementField(txtUSalePrice, False, False)
    End Sub

    Public Sub CalcUniversal()
        If Me.Visible = False Then Exit Sub
        ' ''''''''''''' Universal ''''''''''''''''''''''''

        If txtUSalePrice.Text = "" Or txtUCMSNPercent.Text = "" Or txtUCMSNStatic.Text = "" Then Exit Sub
        ' Val stops at the first comma, so "1,000.00" tests as 1 here; this test only needs to
        ' know whether the price is positive.
        If Val(System.Text.RegularExpressions.Regex.Replace(txtUSalePrice.Text, "[^0-9\.,\%]", "")) > 0 Then
            'Clean up entries
            txtUSalePrice.Text = System.Text.RegularExpressions.Regex.Replace(txtUSalePrice.Text, "[^0-9\.,\%]", "")
            txtUCMSNPercent.Text = System.Text.RegularExpressions.Regex.Replace(txtUCMSNPercent.Text, "[^0-9\.,\%]", "")
            txtUCMSNStatic.Text = System.Text.RegularExpressions.Regex.Replace(txtUCMSNStatic.Text, "[^0-9\.,\%]", "")
            txtUCMSNEarned.Text = System.Text.RegularExpressions.Regex.Replace(txtUCMSNEarned.Text, "[^0-9\.,\%]", "")
            txtULeftover.Text = System.Text.RegularExpressions.Regex.Replace(txtULeftover.Text, "[^0-9\.,\%]", "")

            Dim totsale, totpre As Double 'variable to put values into
            Dim percent, lessprice, lessstatic As Double 'variable to put values into

            ' Commas and percent signs are stripped before Val, so "10.00%" gives 10, and the N2
            ' round trip leaves the value rounded to two decimals.
            totsale = Val(System.Text.RegularExpressions.Regex.Replace(txtUSalePrice.Text, "[^0-9\.]", "")).ToString("N2")
            percent = Val(System.Text.RegularExpressions.Regex.Replace(txtUCMSNPercent.Text, "[^0-9\.]", "")).ToString("N2")
            lessstatic = Val(System.Text.RegularExpressions.Regex.Replace(txtUCMSNStatic.Text, "[^0-9\.]", "")).ToString("N2")

            If Val(System.Text.RegularExpressions.Regex.Replace(txtUCMSNPercent.Text, "[^0-9\.,]", "")) > 0 Then
                ' The defaults of 100.00 at 10.00% plus 0.00 give 10.00; a fixed amount of 2.00
                ' would give 12.00.
                totpre = ((totsale * (percent / 100)) + lessstatic)
            Else
                totpre = lessstatic
            End If

            ' Only the percentage is taken out, so 100.00 at 10% leaves 90.00 whatever the fixed
            ' amount is.
            lessprice = (totsale - (totsale * (percent / 100)))

            If lessprice < 0 Then lessprice = 0
            txtUCMSNEarned.Text = totpre.ToString("N2")
            txtULeftover.Text = lessprice.ToString("N2")
        Else
            ' A zero price earns just the fixed amount, copied exactly as typed.
            txtUCMSNEarned.Text = txtUCMSNStatic.Text
            txtULeftover.Text = "0.00"
        End If

    End Sub

#End Region

End Class
