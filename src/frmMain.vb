''' <summary>
''' Main window that converts a weight and a height into a result, in metric or imperial units, and
''' remembers the chosen unit system in the bmi.Default setting. On load the stored system picks
''' metric() or imperial(). Each of these sets the unit captions, checks one menu item and unchecks
''' the other, and then passes a one-letter code to schrijf, which saves the choice. When Calculate
''' is clicked, the checked state of mnuIMetric decides which rekenfunctie routine runs, and its
''' res, sres and color members are then copied into the result controls.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any stored value other than exactly "metric" falls through to imperial.
        If bmi.Default.system = "metric" Then
            mnuIMetric.Checked = True
            metric()
        Else
            mnuIImperial.Checked = True
            imperial()
        End If
    End Sub
    Sub metric()
        Label3.Text = "kg"
        Label4.Text = "m"
        mnuIMetric.Checked = True
        ' Exactly one unit item is left checked, and cmdCalculate_Click reads that state to choose
        ' the formula.
        mnuIImperial.Checked = False

        ' The choice is saved on every switch, including the one made at startup.
        schrijf("m")
    End Sub
    Sub imperial()
        Label3.Text = "lb"
        Label4.Text = "in"
        mnuIMetric.Checked = False
        mnuIImperial.Checked = True

        schrijf("i")
    End Sub
    Private Sub mnuIImperial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIImperial.Click
        imperial()
    End Sub
    Private Sub mnuIMetric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIMetric.Click
        metric()
    End Sub
    'Save to settings'
    Sub schrijf(ByVal system As String)
        ' Any code other than "m" or "i" leaves the setting unchanged, but Save still runs.
        If system = "m" Then
            bmi.Default.system = "metric"
        ElseIf system = "i" Then
            bmi.Default.system = "imperial"
        End If
        bmi.Default.Save()
    End Sub
    'Calculate BMI value'
    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        Try
            Dim gewicht As Double
            Dim hoogte As Double

            ' CDbl throws on non-numeric text, which sends control to the Catch.
            gewicht = CDbl(txtWeight.Text)
            hoogte = CDbl(txtHeight.Text)

            If mnuIMetric.Checked = True Then
                rekenfunctie.metricCalc(gewicht, hoogte)
            Else
                rekenfunctie.ImperCalc(gewicht, hoogte)
            End If

            ' These members are read only after the calculation call, so they hold the values that
            ' call produced.
            txtResult.Text = CStr(rekenfunctie.res)
            lblResult.Text = rekenfunctie.sres
            grpResult.BackColor = rekenfunctie.color

        Catch ex As Exception      'Input error
            MessageBox.Show("Input Error: Wrong input format", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Both boxes are cleared whichever one was wrong, and any exception thrown by the
            ' calculation lands here too.
            txtHeight.Clear()
            txtWeight.Clear()
        End Try
    End Sub
    'Select exit from menu'
    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        Application.Exit()
    End Sub
    'Open help window'
    Private Sub mnuIBTHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIBTHelp.Click
        ' Each click opens a new modeless window, so several can be open at once.
        Dim hv As New frmBTHelp
        hv.Show()
    End Sub
    'Open mail program'
    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        System.Diagnostics.Process.Start("mailto:info@calmeno.eu?subject=BMI-Tester")
    End Sub
    'Open a info window'
    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim inf As New frmInfo
        inf.Show()
    End Sub
    'Open a webpage'
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.calmeno.eu")
    End Sub
End Class
