<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Each test goes through frmMain as the program opens it, with the unit system stored first.
Public Class FormTests

    ''' <summary>
    ''' The unit system is written to the shared settings before frmMain is built, because each test
    ''' checks the window's start state against the stored value; Show then raises the form's load
    ''' handling. The tests share these settings and the open-form list, which is why they run one
    ''' at a time.
    ''' </summary>
    Private Shared Function Open(ByVal system As String) As frmMain
        bmi.Default.system = system
        Dim f As New frmMain
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' PerformClick runs the calculate handler synchronously, so the result box already holds the
    ''' new text when it is read.
    ''' </summary>
    Private Shared Function Calculate(ByVal f As frmMain, ByVal weight As String, ByVal height As String) As String
        f.txtWeight.Text = weight
        f.txtHeight.Text = height
        f.cmdCalculate.PerformClick()
        Return f.txtResult.Text
    End Function

    ''' <summary>
    ''' Single throws unless exactly one open form of type T exists, so a menu item that opened no
    ''' window, or two, fails the test; the closed form is returned so its labels can be checked.
    ''' </summary>
    Private Shared Function FindAndClose(Of T As Form)() As T
        Dim found = Application.OpenForms.OfType(Of T)().Single()
        found.Close()
        Return found
    End Function

    <Fact>
    Public Sub StartOpensMainWindow()
        ' The built program runs as its own process under mono, with its error output captured.
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BMITester.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardError = True})
        ' A running window keeps the process alive, so ending within five seconds counts as
        ' failure and the captured error text becomes the message; a process still running is
        ' killed.
        Dim ended = p.WaitForExit(5000)
        If Not ended Then p.Kill()
        Assert.False(ended, p.StandardError.ReadToEnd())

        Using f = Open("metric")
            Assert.Equal({"File", "Help"}, f.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text))
            Assert.Equal({"Metric", "Imperial"}, f.mnuISystem.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text))
            Assert.Equal({"BMI-Tester help", "Contact", "-", "Info"}, f.mnuHelp.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text))
            Assert.True(f.txtWeight.Visible And f.txtHeight.Visible And f.txtResult.Visible)
            ' Both pictures must carry a 210 by 50 image.
            Assert.Equal(New Size(210, 50), f.PictureBox1.Image.Size)
            Assert.Equal(New Size(210, 50), f.PictureBox2.Image.Size)
            Assert.NotNull(f.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateInMetric()
        Using f = Open("metric")
            ' 70 / 1.75² = 70 / 3.0625 = 22.857, shown as "22.86".
            Assert.Equal("22.86", Calculate(f, "70", "1.75"))
            Assert.Equal("Normal", f.lblResult.Text)
            Assert.Equal(Color.Green, f.grpResult.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateInImperial()
        Using f = Open("imperial")
            ' 154 × 703 / 69² = 108262 / 4761 = 22.739, shown as "22.74".
            Assert.Equal("22.74", Calculate(f, "154", "69"))
            Assert.Equal("Normal", f.lblResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WrongInputShowsErrorAndClearsBothInputs()
        Using f = Open("metric")
            Dim caption As String = Nothing
            ' The error box blocks inside PerformClick, so this timer fires from the box's own
            ' message loop, takes any open form other than f as the box, records its caption and
            ' closes it.
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o IsNot f)
                                        If box IsNot Nothing Then caption = box.Text : box.Close() : closer.Stop()
                                    End Sub
            closer.Start()
            Calculate(f, "seventy", "1.75")
            Assert.Equal("Error", caption)
            ' Both inputs are expected to be emptied, not only the field that held the bad text.
            Assert.Equal("", f.txtWeight.Text)
            Assert.Equal("", f.txtHeight.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        'Run as the program runs it; a second tick means Exit left the window open.
        Dim f = Open("metric")
        ' Application.Run returns only when f closes: if Exit works, the first tick ends the loop;
        ' otherwise a second tick closes f so the test ends instead of hanging.
        Dim ticks = 0
        Dim clicker As New Timer With {.Interval = 100}
        AddHandler clicker.Tick, Sub()
                                     ticks += 1
                                     If ticks = 1 Then f.mnuIExit.PerformClick() Else f.Close()
                                 End Sub
        clicker.Start()
        Application.Run(f)
        clicker.Stop()
        Assert.Equal(1, ticks)
        Assert.Empty(Application.OpenForms)
    End Sub

    'The rounded value decides the band; a zero height gives Infinity or NaN, which fall to Obese.
    <Theory>
    <InlineData(50, 1.75, "Underweight", "Red")>
    <InlineData(18.5, 1, "Normal", "Green")>
    <InlineData(24.996, 1, "Overweight", "Yellow")>
    <InlineData(30, 1, "Obese", "Red")>
    <InlineData(70, 0, "Obese", "Red")>
    Public Sub BandsFollowTheRoundedValue(ByVal w As Double, ByVal h As Double, ByVal band As String, ByVal colour As String)
        ' The band and colour are read from shared values that each calculation overwrites. 50 /
        ' 1.75² = 16.33 gives Underweight, and 24.996 becomes 25.00 once rounded, giving
        ' Overweight.
        rekenfunctie.metricCalc(w, h)
        Assert.Equal(band, rekenfunctie.sres)
        Assert.Equal(Color.FromName(colour), rekenfunctie.color)
        ' Dividing by 703 cancels the imperial factor, so the same band is expected; the rounding
        ' has to absorb the tiny floating-point drift.
        rekenfunctie.ImperCalc(w / 703, h)
        Assert.Equal(band, rekenfunctie.sres)
        Assert.Equal(Color.FromName(colour), rekenfunctie.color)
    End Sub

    <Theory>
    <InlineData("imperial", False, "lb", "in")>
    <InlineData("metric", True, "kg", "m")>
    <InlineData("", False, "lb", "in")>
    Public Sub StartsInTheStoredSystem(ByVal stored As String, ByVal metric As Boolean, ByVal weightUnit As String, ByVal heightUnit As String)
        ' An empty stored value starts in imperial, just as "imperial" does. Label3 shows the
        ' weight unit and Label4 the height unit.
        Using f = Open(stored)
            Assert.Equal(metric, f.mnuIMetric.Checked)
            Assert.Equal(Not metric, f.mnuIImperial.Checked)
            Assert.Equal(weightUnit, f.Label3.Text)
            Assert.Equal(heightUnit, f.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingSetsUnitsChecksStoreAndCalculation()
        Using f = Open("metric")
            ' Each switch must change the unit labels, the check marks, the stored setting and the
            ' formula used.
            f.mnuIImperial.PerformClick()
            Assert.Equal({"lb", "in"}, {f.Label3.Text, f.Label4.Text})
            Assert.True(f.mnuIImperial.Checked And Not f.mnuIMetric.Checked)
            Assert.Equal("imperial", bmi.Default.system)
            Assert.Equal("22.74", Calculate(f, "154", "69"))

            f.mnuIMetric.PerformClick()
            Assert.Equal({"kg", "m"}, {f.Label3.Text, f.Label4.Text})
            Assert.True(f.mnuIMetric.Checked And Not f.mnuIImperial.Checked)
            Assert.Equal("metric", bmi.Default.system)
            Assert.Equal("22.86", Calculate(f, "70", "1.75"))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchIsRememberedOnDisk()
        Using f = Open("metric")
            f.mnuIImperial.PerformClick()
        End Using
        ' Reload discards in-memory values and rereads the saved ones, so this proves the switch
        ' was written to disk.
        bmi.Default.Reload()
        Assert.Equal("imperial", bmi.Default.system)
        ' Built directly rather than through Open, so the reloaded setting is not overwritten.
        Using again As New frmMain
            again.Show()
            Assert.True(again.mnuIImperial.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub HelpItemOpensHelpWindow()
        Using f = Open("metric")
            f.mnuIBTHelp.PerformClick()
            Dim help = FindAndClose(Of frmBTHelp)()
            ' The help text must name the menu path and the Obese threshold.
            Assert.Contains("File > System", help.lblHelp.Text)
            Assert.Contains("Obese: 30", help.lblHelp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InfoItemOpensInfoWindow()
        Using f = Open("metric")
            f.mnuIInfo.PerformClick()
            Dim info = FindAndClose(Of frmInfo)()
            Assert.Contains("BMI-Tester", info.lblInfo.Text)
            Assert.Contains("3.1", info.lblInfo.Text)
        End Using
    End Sub
End Class
