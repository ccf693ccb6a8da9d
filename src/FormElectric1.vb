Partial Public Class FormElectric1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButtonwvpf3ph As System.Windows.Forms.RadioButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Caption that each amperage mode handler sets to SINGLE PHASE or THREE PHASE, matching the
    ''' checked mode.
    ''' </summary>
    Friend WithEvents Labelphase As System.Windows.Forms.Label
    ''' <summary>
    ''' Phase caption on the horsepower tab. The RadioButton1, RadioButton2 and RadioButton3
    ''' handlers set it, and so does TabHorsepower_Click.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Power factor input for the horsepower tab. Button4_Click reads it only in the single-phase
    ''' and three-phase branches, and the direct-current handler hides it.
    ''' </summary>
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents AboutJobHelperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Prints the form using the printer settings that the two print menu items point their dialogs
    ''' at before showing them.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The page chosen here is the printer settings' own, so the next Print uses it.
        PageSetupDialog1.PageSettings = PrintForm1.PrinterSettings.DefaultPageSettings
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The print dialog opens on PrintForm1's printer settings. Print runs only when the dialog
        ' returns OK, so cancelling prints nothing.
        PrintDialog1.PrinterSettings = PrintForm1.PrinterSettings
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintForm1.Print()
        End If
    End Sub

    Private Sub AboutJobHelperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutJobHelperToolStripMenuItem.Click
        ' The title and version come from the application's assembly information, so this box
        ' follows the project settings with no code change.
        MessageBox.Show(My.Application.Info.Title & " version " & My.Application.Info.Version.ToString(), "About Job Helper")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Starts the calculator as a separate process, found by its file name. The form does not
        ' wait for it to exit.
        Process.Start("calc.exe")
    End Sub

    ''' <summary>
    ''' Computes direct-current amperage into TextBox4, either from horsepower, volts and efficiency
    ''' or from kilowatts and volts, depending on which of RadioButtonHP and RadioButtonKW is
    ''' checked. The two checks are separate If blocks rather than a chain, so with neither button
    ''' checked the button writes nothing.
    ''' </summary>
    Private Sub BtnDCAcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDCAcalc.Click

        ' All inputs are Decimal, so the arithmetic stays in Decimal and a zero divisor throws
        ' rather than giving infinity.
        Dim Amps, Volts, Eff, Hp As Decimal

        If RadioButtonHP.Checked = True Then
            ' Label1 is set here as well as in the CheckedChanged handler, so the caption matches
            ' the branch that produced the result.
            Label1.Text = "Horsepower"
            Try
                ' Assigning text to Decimal converts it implicitly with the current culture. Empty or
                ' non-numeric text throws and is caught below.
                Hp = TextBox2.Text
                Volts = TextBox1.Text
                Eff = TextBox3.Text

                ' This uses 746 watts per horsepower. Decimal division by zero throws, so zero volts or
                ' efficiency ends in the message. For example, 10 hp at 40 V and 0.96 gives 7460 /
                ' 38.4 ≈ 194.27 A.
                Amps = (Hp * 746) / (Volts * Eff)
                ' The Decimal is turned into text without rounding, so the box shows as many
                ' digits as the Decimal quotient carries.
                TextBox4.Text = Amps
            Catch ex As Exception
                MessageBox.Show(" This needs to be a Numeric Value")
            End Try
        End If

        If RadiobuttonKW.Checked = True Then


            Dim KW As Decimal

            Try
                Label1.Text = "Kilowatts"

                KW = TextBox2.Text
                ' Kilowatt mode reads only TextBox2 and TextBox1, so the hidden efficiency box has
                ' no effect. Zero volts makes the Decimal division below throw into the same
                ' message as non-numeric text.
                Volts = TextBox1.Text
                ' For example, 5 kW at 200 V gives 5000 / 200 = 25 A.
                Amps = (KW * 1000) / Volts
                TextBox4.Text = Amps
            Catch ex As Exception
                MessageBox.Show(" This needs to be a Numeric Value")
            End Try
        End If

    End Sub

    Private Sub RadioButtonHP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHP.CheckedChanged

        ' Every CheckedChanged handler acts only when its button becomes checked, because the
        ' event also fires on the button that loses the check.
        If RadioButtonHP.Checked = True Then
            Label1.Text = "Horsepower"
            Lbleff.Visible = True
            TextBox3.Visible = True
            TextBox3.Text = "0.96"
            TextBox3.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Kilowatt mode hides the efficiency box because its formula never reads it. The hidden box is
    ''' still filled with 0.96, the same value the horsepower handler and the reset button put
    ''' there.
    ''' </summary>
    Private Sub RadiobuttonKW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadiobuttonKW.CheckedChanged

        If RadiobuttonKW.Checked = True Then

            Label1.Text = "Kilowatts"
            Lbleff.Visible = False
            TextBox3.Visible = False
            TextBox3.Text = "0.96"
            TextBox3.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Resets the direct-current inputs and result. The zero left in TextBox1 makes the next
    ''' calculation end in the message until a voltage is entered.
    ''' </summary>
    Private Sub BtnDCAreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDCAreset.Click

        TextBox1.Text = "0"
        TextBox2.Text = "0"
        ' Efficiency resets to 0.96 rather than 0 so the next horsepower calculation does not
        ' divide by zero.
        TextBox3.Text = "0.96"
        TextBox4.Text = "0"


    End Sub

    ''' <summary>
    ''' Computes amperage into TextBox5. It reads volts from TextBox8, a load in TextBox7 whose unit
    ''' depends on the mode, power factor from TextBox6 and, for horsepower, efficiency from
    ''' TextBox31. Eight radio buttons pick single or three phase and watts, horsepower, kilowatts
    ''' or kVA. Their CheckedChanged handlers relabel Label3 and show only the boxes the chosen
    ''' branch reads. Each branch shows its own numbered message, so the text tells which branch
    ''' failed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Watts ----single phase
        Dim Amps As Single
        Dim Hp, Eff As Decimal
        Dim Kw, Pf As Decimal
        Dim Watts As Decimal
        Dim Kva As Decimal
        Dim Volts As Decimal
        ' The three-phase branches keep their divisor here as Decimal, where 1.73 would leave it a
        ' Double, so in every branch below a zero divisor raises an exception and ends in the
        ' message, as text that fails to convert does.
        Dim WattsPerAmp As Decimal

        ' When no mode button is checked, this falls back to the single-phase watts calculation,
        ' so the button always gives a result instead of doing nothing.
        If RadioButtonWVpf.Checked = True OrElse Not (RadioButtonHPvPF.Checked OrElse RadioButtonKWvPF.Checked OrElse RadioButtonKVAv.Checked OrElse RadioButtonwvpf3ph.Checked OrElse RadioButtonHPvPF3ph.Checked OrElse RadioButtonKWvPF3ph.Checked OrElse RadioButtonKVAv3ph.Checked) Then
            Try
                ' Every branch reads volts from TextBox8 and the load from TextBox7. The mode
                ' handlers relabel that second box through Label3 as watts, horsepower, kilowatts
                ' or kVA.
                Volts = TextBox8.Text
                Pf = TextBox6.Text
                Watts = TextBox7.Text

                ' For example, 1200 W at 120 V and a power factor of .96 gives 1200 / 115.2 ≈ 10.42 A.
                Amps = Watts / (Volts * Pf)
                ' Amps is Single, so the Decimal quotient is narrowed on assignment. This box
                ' therefore shows about seven significant digits rather than the full Decimal
                ' result.
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers1")
            End Try
        ElseIf RadioButtonHPvPF.Checked = True Then
            Try
                Volts = TextBox8.Text
                Pf = TextBox6.Text
                Eff = TextBox31.Text
                Hp = TextBox7.Text
                ' Efficiency comes from TextBox31, which only the horsepower modes show. For
                ' example, 10 hp at 240 V with an efficiency and power factor of .96 gives 7460 /
                ' 221.184 ≈ 33.73 A.
                Amps = (Hp * 746) / (Volts * Eff * Pf)
                TextBox5.Text = Amps

            Catch ex As Exception
                MessageBox.Show("Please check your number2s")
            End Try
        ElseIf RadioButtonKWvPF.Checked = True Then
            Try
                Volts = TextBox8.Text
                Pf = TextBox6.Text
                Kw = TextBox7.Text
                ' For example, 5 kW at 240 V and .96 gives 5000 / 230.4 ≈ 21.70 A.
                Amps = (Kw * 1000) / (Volts * Pf)
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers3")
            End Try
        ElseIf RadioButtonKVAv.Checked = True Then
            Try
                Volts = TextBox8.Text
                Kva = TextBox7.Text
                ' Only TextBox8 and TextBox7 are read in kVA mode, so the boxes hidden by that
                ' mode do not affect the result.
                Amps = (Kva * 1000) / Volts
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers4")
            End Try
        ElseIf RadioButtonwvpf3ph.Checked = True Then
            Try
                Volts = TextBox8.Text
                Pf = TextBox6.Text
                Watts = TextBox7.Text
                ' 1.73 approximates the square root of 3 for three-phase loads. For example, 10000
                ' W at 480 and .96 gives 10000 / (460.8 × 1.73) ≈ 12.54 A.
                WattsPerAmp = (Volts * Pf) * 1.73
                Amps = Watts / WattsPerAmp
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers5")
            End Try
        ElseIf RadioButtonHPvPF3ph.Checked = True Then
            Try
                Volts = TextBox8.Text
                Pf = TextBox6.Text
                Eff = TextBox31.Text
                Hp = TextBox7.Text
                ' For example, 10 hp at 480 V with an efficiency and a power factor of 0.96 gives
                ' 7460 / 765.3 ≈ 9.75 A.
                WattsPerAmp = (Volts * Eff * Pf) * 1.73
                Amps = (Hp * 746) / WattsPerAmp
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers6")
            End Try
        ElseIf RadioButtonKWvPF3ph.Checked = True Then
            Try
                Volts = TextBox8.Text
                Pf = TextBox6.Text
                Kw = TextBox7.Text
                ' For example, 15 kW at 480 V and .96 gives 15000 / 797.184 ≈ 18.82 A.
                WattsPerAmp = (Volts * Pf) * 1.73
                Amps = (Kw * 1000) / WattsPerAmp
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers7")
            End Try
        ElseIf RadioButtonKVAv3ph.Checked = True Then
            Try
                Volts = TextBox8.Text
                Kva = TextBox7.Text
                ' For example, 50 kVA at 480 gives 50000 / 830.4 ≈ 60.21 A.
                WattsPerAmp = Volts * 1.73
                Amps = (Kva * 1000) / WattsPerAmp
                TextBox5.Text = Amps
            Catch ex As Exception
                MessageBox.Show("Please check your numbers8")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each of the eight mode handlers sets the state of all four of TextBox6, Label4, Label18 and
    ''' TextBox31, as well as Label3 and Labelphase. The screen after a switch therefore does not
    ''' depend on which mode was checked before.
    ''' </summary>
    Private Sub RadioButtonWVpf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWVpf.CheckedChanged
        If RadioButtonWVpf.Checked = True Then
            TextBox31.Enabled = False
            TextBox31.Visible = False
            TextBox6.Enabled = True

            TextBox6.Visible = True
            ' Only the two watts handlers put .96 back into the power factor box. The horsepower
            ' and kilowatt modes keep whatever it holds, and the kVA modes hide it.
            TextBox6.Text = ".96"
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "PowerFactor"
            Label3.Text = "Watts"
            Label18.Enabled = False
            Label18.Visible = False
            Labelphase.Text = "SINGLE PHASE"


        End If
    End Sub

    ''' <summary>
    ''' Horsepower is the only mode that shows Label18 and TextBox31, because only the horsepower
    ''' branches of Button2_Click read the efficiency. The box is refilled with .96 each time this
    ''' mode is chosen.
    ''' </summary>
    Private Sub RadioButtonHPvPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHPvPF.CheckedChanged
        If RadioButtonHPvPF.Checked = True Then
            TextBox6.Enabled = True
            TextBox6.Visible = True
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "PowerFactor"
            Label3.Text = "HorsePower"
            Label18.Enabled = True
            Label18.Visible = True
            TextBox31.Enabled = True
            TextBox31.Visible = True
            TextBox31.Text = ".96"
            Labelphase.Text = "SINGLE PHASE"


        End If
    End Sub

    ''' <summary>
    ''' Kilowatt mode reads power factor but not efficiency, so TextBox31 and its label are hidden
    ''' while TextBox6 stays visible.
    ''' </summary>
    Private Sub RadioButtonKWvPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKWvPF.CheckedChanged
        If RadioButtonKWvPF.Checked = True Then
            TextBox6.Enabled = True
            TextBox6.Visible = True
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "PowerFactor"
            Label3.Text = "Kilowatts"
            Label18.Enabled = False
            Label18.Visible = False
            TextBox31.Enabled = False
            TextBox31.Visible = False
            Labelphase.Text = "SINGLE PHASE"


        End If
    End Sub

    ''' <summary>
    ''' kVA mode reads neither TextBox6 nor TextBox31, so both are hidden along with their labels.
    ''' </summary>
    Private Sub RadioButtonKVAv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKVAv.CheckedChanged
        If RadioButtonKVAv.Checked = True Then
            TextBox6.Enabled = False
            TextBox6.Visible = False
            Label4.Enabled = False
            Label4.Visible = False
            Label3.Text = "KVA"
            Label18.Enabled = False
            Label18.Visible = False
            TextBox31.Enabled = False
            TextBox31.Visible = False
            Labelphase.Text = "SINGLE PHASE"

        End If
    End Sub

    ''' <summary>
    ''' The kVA handlers hide TextBox6. This handler shows it again and restores the
    ''' .96 value that the watts branch divides by.
    ''' </summary>
    Private Sub RadioButtonwvpf3ph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonwvpf3ph.CheckedChanged
        If RadioButtonwvpf3ph.Checked = True Then
            TextBox6.Enabled = True
            TextBox6.Visible = True
            TextBox6.Text = ".96"
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "PowerFactor"
            Label3.Text = "Watts"
            Label18.Enabled = False
            Label18.Visible = False
            TextBox31.Enabled = False
            TextBox31.Visible = False
            Labelphase.Text = "THREE PHASE"


        End If
    End Sub

    ''' <summary>
    ''' Shows the same controls as single-phase horsepower mode, and only Labelphase differs.
    ''' Button2_Click applies the 1.73 factor in its own branch.
    ''' </summary>
    Private Sub RadioButtonHPvPF3ph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHPvPF3ph.CheckedChanged
        If RadioButtonHPvPF3ph.Checked = True Then
            TextBox6.Enabled = True
            TextBox6.Visible = True
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "PowerFactor"
            Label3.Text = "HorsePower"
            Label18.Enabled = True
            Label18.Visible = True
            TextBox31.Enabled = True
            TextBox31.Visible = True
            TextBox31.Text = ".96"
            Labelphase.Text = "THREE PHASE"


        End If
    End Sub

    ''' <summary>
    ''' Shows the same controls as single-phase kilowatt mode, apart from the three-phase caption.
    ''' </summary>
    Private Sub RadioButtonKWvPF3ph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKWvPF3ph.CheckedChanged
        If RadioButtonKWvPF3ph.Checked = True Then
            TextBox6.Enabled = True
            TextBox6.Visible = True
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "PowerFactor"
            Label3.Text = "Kilowatts"
            Label18.Enabled = False
            Label18.Visible = False
            TextBox31.Enabled = False
            TextBox31.Visible = False
            Labelphase.Text = "THREE PHASE"


        End If
    End Sub
    Private Sub RadioButtonKVAv3ph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKVAv3ph.CheckedChanged
        If RadioButtonKVAv3ph.Checked = True Then
            TextBox6.Enabled = False
            TextBox6.Visible = False
            Label4.Enabled = False
            Label4.Visible = False
            Label3.Text = "KVA"
            Label18.Enabled = False
            Label18.Visible = False
            TextBox31.Enabled = False
            TextBox31.Visible = False
            Labelphase.Text = "THREE PHASE"

        End If
    End Sub

    ''' <summary>
    ''' Clears the amperage tab. TextBox31 is set to 0 even while hidden. In a horsepower mode that
    ''' zero efficiency makes Button2_Click's division throw and show its message until a value is
    ''' entered.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox5.Text = "0"
        ' TextBox6 resets to 0.96 rather than 0 because the watts branches divide by it.
        TextBox6.Text = "0.96"
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        TextBox31.Text = "0"
    End Sub

    ''' <summary>
    ''' Direct current has no power factor, so TextBox32 and its label are hidden. The
    ''' direct-current branch of Button4_Click never reads TextBox32.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Label28.Text = "DIRECT CURRENT"
            Label31.Enabled = False
            Label31.Visible = False
            TextBox32.Enabled = False
            TextBox32.Visible = False


        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Label28.Text = "SINGLE PHASE"
            Label31.Enabled = True
            Label31.Visible = True
            TextBox32.Enabled = True
            TextBox32.Visible = True


        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            Label28.Text = "THREE PHASE"
            Label31.Enabled = True
            Label31.Visible = True
            TextBox32.Enabled = True
            TextBox32.Visible = True


        End If
    End Sub

    ''' <summary>
    ''' This restores the three-phase caption when the tab is clicked while RadioButton3 is checked.
    ''' </summary>
    Private Sub TabHorsepower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabHorsepower.Click
        If RadioButton3.Checked = True Then
            Label28.Text = "THREE PHASE"
        End If
    End Sub

    ''' <summary>
    ''' Converts electrical input to horsepower in TextBox12. It multiplies volts (TextBox11), amps
    ''' (TextBox9) and efficiency (TextBox10), then the power factor in TextBox32 for alternating
    ''' current, and 1.73 more for three phase. The result is divided by 746 watts per horsepower.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim Hp, Amps, Eff, Watts, Pf, Volts As Decimal

        ' With no phase button checked, this falls back to the direct-current formula.
        If RadioButton1.Checked = True OrElse Not (RadioButton2.Checked OrElse RadioButton3.Checked) Then
            Try

                Volts = TextBox11.Text
                Amps = TextBox9.Text
                ' Efficiency is used as a multiplier, so 90 percent must be entered as 0.9.
                Eff = TextBox10.Text

                ' The divisor 746 is constant, so only text that fails to convert reaches the
                ' Catch, and an empty box counts as such. For example, 240 V × 20 A × 0.9 = 4320
                ' W, about 5.79 hp.
                Watts = Volts * Amps * Eff

                Hp = Watts / 746

                TextBox12.Text = Hp
            Catch ex As Exception
                MessageBox.Show("Please check your Numbers")
            End Try

        ElseIf RadioButton2.Checked = True Then


            Try

                Volts = TextBox11.Text
                Amps = TextBox9.Text
                Eff = TextBox10.Text
                Pf = TextBox32.Text

                ' For example, 240 V, 20 A, 0.9 and 0.96 give 4147.2 W, about 5.56 hp.
                Watts = Volts * Amps * Eff * Pf

                Hp = Watts / 746

                TextBox12.Text = Hp
            Catch ex As Exception
                MessageBox.Show("Please check your Numbers")
            End Try

        ElseIf RadioButton3.Checked = True Then


            Try
                Volts = TextBox11.Text
                Amps = TextBox9.Text
                Eff = TextBox10.Text
                Pf = TextBox32.Text

                ' The 1.73 literal is Double, so the product is computed in Double and converted
                ' back to Decimal on assignment. For example, 480 × 20 × 0.9 × 0.96 × 1.73 ≈ 14347
                ' W, about 19.23 hp.
                Watts = (Volts * Amps * Eff * Pf) * 1.73

                Hp = Watts / 746

                TextBox12.Text = Hp
            Catch ex As Exception
                MessageBox.Show("Please check your Numbers")
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Resets the horsepower inputs and result. The power factor in TextBox32 keeps its current
    ''' value.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        TextBox9.Text = "0"
        TextBox10.Text = "0"
        TextBox11.Text = "0"
        TextBox12.Text = "0"
    End Sub

    ''' <summary>
    ''' No power factor or phase choice is read here, so 120 V at 15 A gives 1800 W whatever the
    ''' other settings are.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try

            Dim Amps, Volts, Watts As Decimal
            Volts = TextBox14.Text
            Amps = TextBox13.Text

            ' Watts are volts times amperes. With no division, only text that fails to convert
            ' reaches the Catch.
            Watts = Volts * Amps
            TextBox15.Text = Watts
        Catch ex As Exception
            MessageBox.Show("Please check your Numbers")
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox14.Text = "0"
        TextBox13.Text = "0"
        TextBox15.Text = "0"

    End Sub

    ''' <summary>
    ''' On the kilowatt tab, direct current hides the power factor box TextBox29, which
    ''' Button14_Click then does not read.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            Label32.Text = "DIRECT CURRENT"
            label99.Visible = False
            TextBox29.Visible = False
            TextBox29.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Single and three phase both show the power factor box, and only Label32 differs.
    ''' Button14_Click applies the 1.73 factor itself.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            Label32.Text = "SINGLE PHASE"
            label99.Visible = True
            TextBox29.Visible = True
            TextBox29.Enabled = True
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            Label32.Text = "THREE PHASE"
            label99.Visible = True
            TextBox29.Visible = True
            TextBox29.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the kilowatt inputs and result, including the power factor box even while it is
    ''' hidden.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox30.Text = "0"
        TextBox29.Text = "0"
        TextBox28.Text = "0"
        TextBox27.Text = "0"

    End Sub

    ''' <summary>
    ''' Computes kilowatts into TextBox27 from volts (TextBox30), amps (TextBox28) and, for
    ''' alternating current, power factor (TextBox29). If none of RadioButton6, RadioButton5 and
    ''' RadioButton4 is checked, KW keeps its default of 0 and 0 is written.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Dim Volts, Pf, Amps, KW As Decimal

        Try
            Volts = TextBox30.Text
            Amps = TextBox28.Text

            ' Direct current has no power factor, so TextBox29 is hidden and not read.
            If RadioButton6.Checked = True Then
                ' For example, 120 V at 10 A gives 1.2 kW.
                KW = (Volts * Amps) / 1000
            ElseIf RadioButton5.Checked = True Then
                Pf = TextBox29.Text
                ' For example, 240 V, 20 A and 0.96 give 4.608 kW.
                KW = (Volts * Amps * Pf) / 1000
            ElseIf RadioButton4.Checked = True Then
                Pf = TextBox29.Text
                ' The Double 1.73 makes this product a Double before it is converted back to
                ' Decimal. For example, 480 V, 20 A and 0.96 give 9216 × 1.73 / 1000 ≈ 15.94 kW.
                KW = (Volts * Amps * Pf * 1.73) / 1000
            End If
            TextBox27.Text = KW
        Catch ex As Exception
            MessageBox.Show("Please check your Numbers")
        End Try
    End Sub

    ''' <summary>
    ''' Computes kVA into TextBox19 from volts (TextBox18) and amps (TextBox17), with no power
    ''' factor. With neither RadioButton8 nor RadioButton7 checked, KVA stays 0 and 0 is shown.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim Volts, Amps, KVA As Decimal

        Try
            Volts = TextBox18.Text
            Amps = TextBox17.Text

            If RadioButton8.Checked = True Then
                ' For example, 240 V at 50 A gives 12 kVA.
                KVA = (Volts * Amps) / 1000
            ElseIf RadioButton7.Checked = True Then
                ' For example, 480 V at 100 A gives 48000 × 1.73 / 1000 = 83.04 kVA.
                KVA = (Volts * Amps * 1.73) / 1000
            End If
            TextBox19.Text = KVA
        Catch ex As Exception
            MessageBox.Show("Please check your Numbers")
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox18.Text = "0"
        TextBox17.Text = "0"
        TextBox19.Text = "0"
    End Sub

    ''' <summary>
    ''' This handler only changes the caption. Button8_Click chooses the formula from whichever
    ''' button is checked.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            Label26.Text = "SINGLE PHASE"
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            Label26.Text = "THREE PHASE"
        End If
    End Sub

    ''' <summary>
    ''' Ohm's-law mode reuses the two boxes as voltage and amperage and hides the third box,
    ''' TextBox16.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            LabelVolts2.Text = "Voltage"
            LabelAmps2.Text = "Amperage"
            LabelReact2.Visible = False
            TextBox16.Visible = False
            TextBox16.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This mode reads the same two boxes as resistance and a single reactance, so the third box
    ''' stays hidden.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            LabelVolts2.Text = "Resistance"
            LabelAmps2.Text = "Reactance"
            LabelReact2.Visible = False
            TextBox16.Visible = False
            TextBox16.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This is the only mode that shows TextBox16, and the only one in which Button10_Click reads
    ''' it, as capacitive reactance.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            LabelVolts2.Text = "Resistance"
            LabelAmps2.Text = "Inductive Reactance"
            LabelReact2.Text = "Capacitive Reactance"
            LabelReact2.Visible = True
            TextBox16.Visible = True
            TextBox16.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Writes impedance into TextBox22. The ^ operator works in Double and Math.Sqrt returns
    ''' Double, so both reactance modes compute in Double and convert back to Decimal, while
    ''' Ohm's-law mode stays in Decimal. With no mode checked, Impedance stays 0.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim Volts, Amps, Resistance, Reactance, Capacitive, Impedance As Decimal

        Try
            If RadioButton11.Checked = True Then
                Volts = TextBox21.Text
                Amps = TextBox20.Text
                ' For example, 120 V at 10 A gives 12 ohms. Zero amperes throws in the Decimal
                ' division and shows the message.
                Impedance = Volts / Amps
            ElseIf RadioButton10.Checked = True Then
                Resistance = TextBox21.Text
                Reactance = TextBox20.Text
                ' For example, a resistance of 3 and a reactance of 4 give the square root of 25,
                ' which is 5.
                Impedance = Math.Sqrt(Resistance ^ 2 + Reactance ^ 2)
            ElseIf RadioButton9.Checked = True Then
                Resistance = TextBox21.Text
                Reactance = TextBox20.Text
                Capacitive = TextBox16.Text
                ' The net reactance is squared, so its sign does not matter. A resistance of 3
                ' with 10 inductive and 6 capacitive gives the square root of 9 + 16, which is 5,
                ' and swapping the two reactances gives the same result.
                Impedance = Math.Sqrt(Resistance ^ 2 + (Reactance - Capacitive) ^ 2)
            End If
            TextBox22.Text = Impedance
        Catch ex As Exception
            MessageBox.Show("Please check your Numbers")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the impedance inputs and result, including TextBox16 even while it is hidden.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox21.Text = "0"
        TextBox20.Text = "0"
        TextBox16.Text = "0"
        TextBox22.Text = "0"
    End Sub

    ''' <summary>
    ''' Only the caption changes. Button12_Click picks the formula, and in inductive mode TextBox25
    ''' is read as henries.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            LabelInduc.Text = "Inductance"
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            LabelInduc.Text = "Capacitance"
        End If
    End Sub

    ''' <summary>
    ''' Writes reactance into TextBox23 from frequency (TextBox26) and inductance or capacitance
    ''' (TextBox25). Math.PI makes both formulas Double before the result is converted back to
    ''' Decimal. With neither button checked, React stays 0.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Dim Freq, Induc, React As Decimal

        Try
            Freq = TextBox26.Text
            Induc = TextBox25.Text

            ' In capacitive mode TextBox25 holds farads. A zero there or in the frequency gives an
            ' infinite Double, which does not convert to Decimal and ends in the message.
            If RadioButton13.Checked = True Then
                ' For example, 60 Hz and 0.1 H give 2π × 60 × 0.1 ≈ 37.70 ohms.
                React = 2 * Math.PI * Freq * Induc
            ElseIf RadioButton14.Checked = True Then
                ' For example, 60 Hz and 0.0001 F give 1 / 0.0377 ≈ 26.53 ohms.
                React = 1 / (2 * Math.PI * Freq * Induc)
            End If
            TextBox23.Text = React
        Catch ex As Exception
            MessageBox.Show("Please check your Numbers")
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TextBox26.Text = "0"
        TextBox25.Text = "0"
        TextBox23.Text = "0"
    End Sub

End Class
