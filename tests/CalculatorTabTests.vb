''' <summary>
''' Tests the calculator tabs of FormElectric1. Each test opens its own window through OpenWindow,
''' which Using then disposes. It selects a tab, picks a mode with a radio button, fills the input
''' boxes and clicks the tab's calculate or reset button through Click. Click returns the text of
''' each message box it dismissed, so Assert.Empty means no message came, and a one-element array
''' means exactly that one message came. Numeric results are compared after Rounded takes them to
''' two decimals. Boxes keep their text between loop passes, so each pass writes its inputs anew.
''' </summary>
Public Class CalculatorTabTests

    <Fact>
    Public Sub DcAmperesKilowattModeAndOneMessageForALetter()
        Using form = OpenWindow()
            ' TextBox1 holds the volts and TextBox2 the kilowatts here: 5 × 1000 / 200 gives the
            ' expected 25, compared as text, so it must show with no decimals.
            form.TextBox1.Text = "200"
            form.TextBox2.Text = "5"
            Assert.Empty(Click(form.BtnDCAcalc))
            Assert.Equal("25", form.TextBox4.Text)

            ' The expected message must match exactly, leading space included, and only one window
            ' may open for the letter.
            form.TextBox1.Text = "x"
            Assert.Equal({" This needs to be a Numeric Value"}, Click(form.BtnDCAcalc))
        End Using
    End Sub

    <Fact>
    Public Sub DcAmperesHorsepowerMode()
        Using form = OpenWindow()
            ' TextBox3 is left as the window opened it, and the expected value works out as 10 ×
            ' 746 / (40 × 0.96) = 194.27, so that box acts as a 0.96 efficiency.
            form.RadioButtonHP.Checked = True
            Assert.Equal("Horsepower", form.Label1.Text)
            Assert.True(form.TextBox3.Visible)
            form.TextBox2.Text = "10"
            form.TextBox1.Text = "40"
            Assert.Empty(Click(form.BtnDCAcalc))
            Assert.Equal(194.27D, Rounded(form.TextBox4))
        End Using
    End Sub

    <Fact>
    Public Sub AcAmperesEightModes()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabACamps
            ' Each horsepower and kilowatt mode follows a kVA mode, which hides the power factor box.
            Dim modes = {Tuple.Create(form.RadioButtonWVpf, "1200", 2.6D, "Watts", "SINGLE PHASE"),
                         Tuple.Create(form.RadioButtonKVAv, "50", 104.17D, "KVA", "SINGLE PHASE"),
                         Tuple.Create(form.RadioButtonHPvPF, "10", 16.86D, "HorsePower", "SINGLE PHASE"),
                         Tuple.Create(form.RadioButtonKVAv3ph, "50", 60.21D, "KVA", "THREE PHASE"),
                         Tuple.Create(form.RadioButtonKWvPF, "10", 21.7D, "Kilowatts", "SINGLE PHASE"),
                         Tuple.Create(form.RadioButtonwvpf3ph, "10000", 12.54D, "Watts", "THREE PHASE"),
                         Tuple.Create(form.RadioButtonKVAv, "50", 104.17D, "KVA", "SINGLE PHASE"),
                         Tuple.Create(form.RadioButtonHPvPF3ph, "10", 9.75D, "HorsePower", "THREE PHASE"),
                         Tuple.Create(form.RadioButtonKVAv3ph, "50", 60.21D, "KVA", "THREE PHASE"),
                         Tuple.Create(form.RadioButtonKWvPF3ph, "20", 25.09D, "Kilowatts", "THREE PHASE")}
            ' Tuple items are the radio button, the power typed, the expected amperes, the Label3
            ' caption and the phase caption. At 480 V with 0.96 in both boxes: 1200 / (480 × 0.96)
            ' = 2.60, 50000 / 480 = 104.17 and 10 × 746 / (480 × 0.96 × 0.96) = 16.86. The
            ' three-phase rows match a factor of 1.73, e.g. 50000 / (480 × 1.73) = 60.21.
            For Each mode In modes
                mode.Item1.Checked = True
                Assert.Equal(mode.Item4, form.Label3.Text)
                Assert.Equal(mode.Item5, form.Labelphase.Text)
                ' The power factor box and its label hide only in the kVA modes, and TextBox31
                ' shows only in the horsepower modes.
                Assert.Equal(mode.Item4 <> "KVA", form.TextBox6.Visible)
                Assert.Equal(mode.Item4 <> "KVA", form.Label4.Visible)
                Assert.Equal(mode.Item4 = "HorsePower", form.TextBox31.Visible)
                form.TextBox8.Text = "480"
                ' Hidden boxes are filled too, and the expected results show that the kVA modes
                ' ignore the power factor and only the horsepower modes use TextBox31.
                form.TextBox6.Text = ".96"
                form.TextBox31.Text = ".96"
                form.TextBox7.Text = mode.Item2
                Assert.Empty(Click(form.Button2))
                Assert.Equal(mode.Item3, Rounded(form.TextBox5))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AcAmperesCalculateAfterResetShowsTheMessage()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabACamps
            ' Reset first leaves the tab's boxes at the values EachResetClearsItsTab expects.
            ' Calculating on those must show this exact message and leave the result at "0".
            Click(form.Button1)
            Assert.Equal({"Please check your numbers1"}, Click(form.Button2))
            Assert.Equal("0", form.TextBox5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AcAmperesKvaModeAndResetLeaveTheDcEfficiencyBox()
        Using form = OpenWindow()
            ' DC horsepower mode shows TextBox3. The AC tab's kVA modes then hide that tab's power
            ' factor box and its reset rewrites its boxes, and neither may hide or change the DC
            ' efficiency box.
            form.RadioButtonHP.Checked = True
            form.CalculatorTabs.SelectedTab = form.TabACamps
            form.RadioButtonKVAv.Checked = True
            form.RadioButtonKVAv3ph.Checked = True
            Click(form.Button1)
            form.CalculatorTabs.SelectedTab = form.TabDCamps
            Assert.True(form.TextBox3.Visible)
            Assert.Equal("0.96", form.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HorsePowerThreeModes()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabHorsepower
            Dim modes = {Tuple.Create(form.RadioButton1, 11.58D, "DIRECT CURRENT"),
                         Tuple.Create(form.RadioButton2, 11.12D, "SINGLE PHASE"),
                         Tuple.Create(form.RadioButton3, 19.24D, "THREE PHASE")}
            ' With 480 V, 20 A, 0.9 and 0.96: DC gives 480 × 20 × 0.9 / 746 = 11.58, single phase
            ' also multiplies by 0.96 for 11.12, and three phase also multiplies by 1.73 for
            ' 19.24. TextBox32 shows only for the AC modes.
            For Each mode In modes
                mode.Item1.Checked = True
                Assert.Equal(mode.Item3, form.Label28.Text)
                Assert.Equal(mode.Item1 IsNot form.RadioButton1, form.TextBox32.Visible)
                form.TextBox11.Text = "480"
                form.TextBox9.Text = "20"
                form.TextBox10.Text = "0.9"
                form.TextBox32.Text = "0.96"
                Assert.Empty(Click(form.Button4))
                Assert.Equal(mode.Item2, Rounded(form.TextBox12))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Wattage()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabWatts
            form.TextBox14.Text = "120"
            form.TextBox13.Text = "10"
            Assert.Empty(Click(form.Button6))
            ' 120 × 10 = 1200, compared as text, so it must show with no decimals.
            Assert.Equal("1200", form.TextBox15.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KilowattsModeButtons()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabKW
            ' Direct current hides the power factor box TextBox29, and both AC modes show it
            ' again.
            form.RadioButton6.Checked = True
            Assert.Equal("DIRECT CURRENT", form.Label32.Text)
            Assert.False(form.TextBox29.Visible)
            form.RadioButton5.Checked = True
            Assert.Equal("SINGLE PHASE", form.Label32.Text)
            Assert.True(form.TextBox29.Visible)
            form.RadioButton4.Checked = True
            Assert.Equal("THREE PHASE", form.Label32.Text)
            Assert.True(form.TextBox29.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub KilowattsThreeModes()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabKW
            Dim modes = {Tuple.Create(form.RadioButton6, "240", 4.8D),
                         Tuple.Create(form.RadioButton5, "240", 4.32D),
                         Tuple.Create(form.RadioButton4, "480", 14.95D)}
            ' With 20 A: 240 × 20 / 1000 = 4.8 for DC, times 0.9 gives 4.32 for single phase, and
            ' 480 × 20 × 0.9 × 1.73 / 1000 = 14.95 for three phase.
            For Each mode In modes
                mode.Item1.Checked = True
                form.TextBox30.Text = mode.Item2
                form.TextBox29.Text = "0.9"
                form.TextBox28.Text = "20"
                Assert.Empty(Click(form.Button14))
                Assert.Equal(mode.Item3, Rounded(form.TextBox27))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub KilowattsReadsThePowerFactorOnlyOnAlternatingCurrent()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabKW
            form.RadioButton6.Checked = True
            form.TextBox30.Text = "240"
            ' In DC mode the letter in the hidden power factor box is not read, so no message
            ' comes. Single phase then reads it and shows the message once.
            form.TextBox29.Text = "x"
            form.TextBox28.Text = "20"
            Assert.Empty(Click(form.Button14))
            Assert.Equal(4.8D, Rounded(form.TextBox27))
            form.RadioButton5.Checked = True
            Assert.Equal({"Please check your Numbers"}, Click(form.Button14))
        End Using
    End Sub

    <Fact>
    Public Sub KilovoltAmperesTwoModesAndCaption()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabKVA
            Dim modes = {Tuple.Create(form.RadioButton8, "240", 12D, "SINGLE PHASE"),
                         Tuple.Create(form.RadioButton7, "480", 41.52D, "THREE PHASE")}
            ' 240 × 50 / 1000 = 12 for single phase, and 480 × 50 × 1.73 / 1000 = 41.52 for three
            ' phase.
            For Each mode In modes
                mode.Item1.Checked = True
                Assert.Equal(mode.Item4, form.Label26.Text)
                form.TextBox18.Text = mode.Item2
                form.TextBox17.Text = "50"
                Assert.Empty(Click(form.Button8))
                Assert.Equal(mode.Item3, Rounded(form.TextBox19))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ImpedanceThreeModesAndLabels()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabImpedance
            Dim modes = {Tuple.Create(form.RadioButton11, {"120", "4", "0"}, "30", "Voltage Amperage "),
                         Tuple.Create(form.RadioButton10, {"3", "4", "0"}, "5", "Resistance Reactance "),
                         Tuple.Create(form.RadioButton9, {"3", "10", "6"}, "5", "Resistance Inductive Reactance Capacitive Reactance")}
            ' Expected results: 120 / 4 = 30, √(3² + 4²) = 5, and √(3² + (10 − 6)²) = 5. They are
            ' compared as text, so they must show without decimals.
            For Each mode In modes
                mode.Item1.Checked = True
                ' The third label is joined only when both it and TextBox16 are visible, so the
                ' two-box modes end in a trailing space, as in "Voltage" & " " & "Amperage" & " "
                ' & "".
                Assert.Equal(mode.Item4, form.LabelVolts2.Text & " " & form.LabelAmps2.Text & " " &
                             If(form.TextBox16.Visible AndAlso form.LabelReact2.Visible, form.LabelReact2.Text, ""))
                form.TextBox21.Text = mode.Item2(0)
                form.TextBox20.Text = mode.Item2(1)
                form.TextBox16.Text = mode.Item2(2)
                Assert.Empty(Click(form.Button10))
                Assert.Equal(mode.Item3, form.TextBox22.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ReactanceTwoModesAndLabel()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabReactance
            Dim modes = {Tuple.Create(form.RadioButton14, "0.0001", 26.53D, "Capacitance"),
                         Tuple.Create(form.RadioButton13, "0.1", 37.7D, "Inductance")}
            ' At 60 Hz: 1 / (2π × 60 × 0.0001) = 26.53 for capacitance, and 2π × 60 × 0.1 = 37.70
            ' for inductance.
            For Each mode In modes
                mode.Item1.Checked = True
                Assert.Equal(mode.Item4, form.LabelInduc.Text)
                form.TextBox26.Text = "60"
                form.TextBox25.Text = mode.Item2
                Assert.Empty(Click(form.Button12))
                Assert.Equal(mode.Item3, Rounded(form.TextBox23))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ImpedanceAndReactanceShowTheMessageForALetterOrAZeroDivisor()
        Using form = OpenWindow()
            form.CalculatorTabs.SelectedTab = form.TabImpedance
            ' Only the first box is filled, so the others still hold what the window opened with,
            ' and one message must come.
            form.TextBox21.Text = "120"
            Assert.Equal({"Please check your Numbers"}, Click(form.Button10))
            form.CalculatorTabs.SelectedTab = form.TabReactance
            form.RadioButton14.Checked = True
            ' The frequency box is left as the window opened it, so the capacitance calculation
            ' divides by that value.
            form.TextBox25.Text = "0.0001"
            Assert.Equal({"Please check your Numbers"}, Click(form.Button12))
            ' A letter in the frequency box must also give exactly one message.
            form.TextBox26.Text = "x"
            Assert.Equal({"Please check your Numbers"}, Click(form.Button12))
        End Using
    End Sub

    <Fact>
    Public Sub EachResetClearsItsTab()
        Using form = OpenWindow()
            Dim tabs = {Tuple.Create(form.TabDCamps, form.BtnDCAreset, {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4}, {"0", "0", "0.96", "0"}),
                        Tuple.Create(form.TabACamps, form.Button1, {form.TextBox5, form.TextBox6, form.TextBox7, form.TextBox8, form.TextBox31}, {"0", "0.96", "0", "0", "0"}),
                        Tuple.Create(form.TabHorsepower, form.Button3, {form.TextBox9, form.TextBox10, form.TextBox11, form.TextBox12}, {"0", "0", "0", "0"}),
                        Tuple.Create(form.TabWatts, form.Button5, {form.TextBox13, form.TextBox14, form.TextBox15}, {"0", "0", "0"}),
                        Tuple.Create(form.TabKW, form.Button13, {form.TextBox27, form.TextBox28, form.TextBox29, form.TextBox30}, {"0", "0", "0", "0"}),
                        Tuple.Create(form.TabKVA, form.Button7, {form.TextBox17, form.TextBox18, form.TextBox19}, {"0", "0", "0"}),
                        Tuple.Create(form.TabImpedance, form.Button9, {form.TextBox16, form.TextBox20, form.TextBox21, form.TextBox22}, {"0", "0", "0", "0"}),
                        Tuple.Create(form.TabReactance, form.Button11, {form.TextBox23, form.TextBox25, form.TextBox26}, {"0", "0", "0"})}
            ' Each row holds a tab, its reset button, its boxes and what reset leaves in them, in
            ' that order. The DC and AC resets put 0.96 back in TextBox3 and TextBox6, and every
            ' other box gets "0".
            For Each page In tabs
                form.CalculatorTabs.SelectedTab = page.Item1
                For Each box In page.Item3
                    ' Writing "7" first ensures that each expected value comes from the reset and
                    ' not from the starting text.
                    box.Text = "7"
                Next
                Click(page.Item2)
                Assert.Equal(page.Item4, page.Item3.Select(Function(box) box.Text).ToArray())
            Next
        End Using
    End Sub
End Class
