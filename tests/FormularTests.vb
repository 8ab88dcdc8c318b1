''' <summary>
''' Drives the calculator form through Zeigen as a user would: it sets combo boxes and numeric
''' inputs, raises click, key and mouse events, and then checks label texts, colours, visibility,
''' enablement and focus. Every test works on the same shown default instance. Zeigen only resets
''' the check boxes, so each test sets the combo boxes and values it relies on. Geleert checks, one
''' change at a time, that editing an input clears the result of that setting. The exit test cancels
''' the close so that the form stays up for the other tests.
''' </summary>
Public Class FormularTests
    <Fact>
    Sub Picking_a_category_shows_its_coefficients_and_turns_the_FENO_box_on_only_for_exact()
        Dim f = Zeigen()
        ' Picking a category on the pneumologist setting writes that category's coefficients into
        ' the label and check box texts and disables the numeric FENO box, which has no use
        ' without "exact".
        f.ComboBox2.SelectedItem = "≥ 30"
        Assert.Equal("FENO value (0.520)", f.Label10.Text)
        Assert.Equal("allergic rhinitis (1.327)", f.CheckBox6.Text)
        Assert.Equal("constant (-1.557)", f.CheckBox7.Text)
        Assert.False(f.pneu_no.Enabled)
        ' "exact" on the general-practice setting swaps Label1 to its own coefficient and enables
        ' gen_no for typing the value.
        f.ComboBox1.SelectedItem = "exact"
        Assert.Equal("FENO value (0.030)", f.Label1.Text)
        Assert.True(f.gen_no.Enabled)
    End Sub

    <Fact>
    Sub Calculate_without_a_category_asks_for_one_and_shows_no_result()
        Dim f = Zeigen()
        ' An index of -1 clears any category an earlier test left on the combined setting.
        f.ComboBox3.SelectedIndex = -1
        Dim meldung As String = Nothing
        ' PerformClick does not return while the modal message box is open. A Windows Forms Timer
        ' ticks through the message loop that the dialog runs, so the tick can read and close the
        ' dialog from inside the click.
        Dim uhr As New Timer With {.Interval = 200}
        AddHandler uhr.Tick, Sub()
                                 For Each offen As Form In Application.OpenForms
                                     If offen IsNot f Then
                                         ' The dialog's text is not exposed, so every private
                                         ' instance field is read and the strings are joined;
                                         ' fields that are not strings become Nothing and join as
                                         ' empty entries.
                                         meldung = String.Join("|", offen.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Select(Function(feld) TryCast(feld.GetValue(offen), String)))
                                         offen.Close()
                                         ' Stopping at the first foreign form keeps the timer from
                                         ' closing any form opened later.
                                         uhr.Stop()
                                         Exit For
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        f.Button3.PerformClick()
        ' After the dialog closes, the calculation must have moved focus to the combo box and left
        ' the result label in its empty state.
        Assert.Contains("select no-value", meldung)
        Assert.Same(f.ComboBox3, f.ActiveControl)
        Assert.Equal("p asthma", f.Label_8.Text)
        Assert.False(f.Label32.Visible)
    End Sub

    <Fact>
    Sub Changing_any_input_clears_that_settings_result()
        Dim f = Zeigen()
        ' Categories and values are set so that every Calculate press gives a result for Geleert
        ' to clear.
        f.ComboBox1.SelectedItem = "≥ 30" : f.ComboBox2.SelectedItem = "≥ 30" : f.ComboBox3.SelectedItem = "exact"
        f.gen_age.Value = 40 : f.comb_age.Value = 40 : f.gen_no.Value = 20 : f.pneu_no.Value = 20 : f.comb_no.Value = 20
        ' Each group gives one setting's button, result label and interval label, followed by
        ' every input of that setting that must clear them.
        Geleert(f.Button1, f.Label4, f.Label30,
                Sub() f.CheckBox1.Checked = Not f.CheckBox1.Checked, Sub() f.CheckBox2.Checked = Not f.CheckBox2.Checked,
                Sub() f.CheckBox3.Checked = Not f.CheckBox3.Checked, Sub() f.gen_age.Value = 41, Sub() f.gen_no.Value = 41,
                Sub() f.ComboBox1.SelectedItem = "≥ 40")
        Geleert(f.Button2, f.Label6, f.Label31,
                Sub() f.CheckBox5.Checked = Not f.CheckBox5.Checked, Sub() f.CheckBox6.Checked = Not f.CheckBox6.Checked,
                Sub() f.pneu_no.Value = 41, Sub() f.ComboBox2.SelectedItem = "≥ 40")
        Geleert(f.Button3, f.Label_8, f.Label32,
                Sub() f.CheckBox8.Checked = Not f.CheckBox8.Checked, Sub() f.CheckBox9.Checked = Not f.CheckBox9.Checked,
                Sub() f.CheckBox10.Checked = Not f.CheckBox10.Checked, Sub() f.CheckBox11.Checked = Not f.CheckBox11.Checked,
                Sub() f.comb_age.Value = 41, Sub() f.comb_no.Value = 41, Sub() f.ComboBox3.SelectedItem = "≥ 40")
    End Sub

    ''' <summary>
    ''' Before each change it recalculates, so that every change is checked against a fresh result.
    ''' A cleared result means the bare "p asthma" text, a light grey background and a hidden
    ''' interval. Toggling with Not works from either checked state.
    ''' </summary>
    Private Sub Geleert(knopf As Button, anzeige As Label, intervall As Label, ParamArray änderungen() As Action)
        For Each änderung In änderungen
            knopf.PerformClick()
            Assert.StartsWith("p asthma ", anzeige.Text)
            ' Shown as well where these inputs give an interval outside 0..100.
            intervall.Visible = True
            änderung()
            Assert.Equal("p asthma", anzeige.Text)
            Assert.Equal(Color.LightGray, anzeige.BackColor)
            Assert.False(intervall.Visible)
        Next
    End Sub

    <Fact>
    Sub Combined_rhinitis_options_exclude_each_other_by_click_and_by_key()
        Dim f = Zeigen()
        ' The exclusion follows user events, so the click goes through OnClick, which also toggles
        ' Checked.
        Ausloesen(f.CheckBox9, "Click", EventArgs.Empty)
        Assert.True(f.CheckBox9.Checked)
        Assert.False(f.CheckBox10.Enabled)
        Ausloesen(f.CheckBox9, "Click", EventArgs.Empty)
        Assert.True(f.CheckBox10.Enabled)
        Ausloesen(f.CheckBox10, "Click", EventArgs.Empty)
        Assert.True(f.CheckBox10.Checked)
        Assert.False(f.CheckBox9.Enabled)
        Ausloesen(f.CheckBox10, "Click", EventArgs.Empty)
        Assert.True(f.CheckBox9.Enabled)
        ' Any character key toggles the box and the exclusion in the same way as a click does.
        Ausloesen(f.CheckBox10, "KeyPress", New KeyPressEventArgs("x"c))
        Assert.True(f.CheckBox10.Checked)
        Assert.False(f.CheckBox9.Enabled)
        Ausloesen(f.CheckBox10, "KeyPress", New KeyPressEventArgs("x"c))
        Assert.False(f.CheckBox10.Checked)
        Assert.True(f.CheckBox9.Enabled)
        ' Setting Checked directly raises no user event, so CheckBox9 stays enabled. A key on
        ' CheckBox9 must then check it and also uncheck and disable CheckBox10.
        f.CheckBox10.Checked = True
        Ausloesen(f.CheckBox9, "KeyPress", New KeyPressEventArgs("x"c))
        Assert.True(f.CheckBox9.Checked)
        Assert.False(f.CheckBox10.Checked)
        Assert.False(f.CheckBox10.Enabled)
        Ausloesen(f.CheckBox9, "KeyPress", New KeyPressEventArgs("x"c))
        Assert.False(f.CheckBox9.Checked)
        Assert.True(f.CheckBox10.Enabled)
        ' The full KeyDown, KeyPress, KeyUp sequence must leave the box checked exactly once.
        Leertaste(f.CheckBox9)
        Assert.True(f.CheckBox9.Checked)
        Assert.False(f.CheckBox10.Enabled)
    End Sub

    <Fact>
    Sub Any_key_toggles_a_check_box()
        Dim f = Zeigen()
        ' CheckBox9 and CheckBox10 are left out here because the test above covers their
        ' exclusion.
        For Each box In {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox5, f.CheckBox6, f.CheckBox8, f.CheckBox11}
            Ausloesen(box, "KeyPress", New KeyPressEventArgs("a"c))
            Assert.True(box.Checked, box.Name)
            Ausloesen(box, "KeyPress", New KeyPressEventArgs("7"c))
            Assert.False(box.Checked, box.Name)
            Leertaste(box)
            Assert.True(box.Checked, box.Name)
        Next
    End Sub

    <Fact>
    Sub Resting_on_a_label_or_the_logo_shows_its_hint_and_leaving_hides_it()
        Dim f = Zeigen()
        ' Each pair is a label and the hint it shows while the pointer rests on it.
        For Each paar In {({f.Label1, f.Label_no1}), ({f.Label2, f.Label_age1}), ({f.Label10, f.Label_no2}), ({f.Label14, f.Label_age2}), ({f.Label15, f.Label_no3})}
            Ausloesen(paar(0), "MouseHover", EventArgs.Empty)
            Assert.True(paar(1).Visible, paar(0).Name)
            Ausloesen(paar(0), "MouseLeave", EventArgs.Empty)
            Assert.False(paar(1).Visible, paar(0).Name)
        Next
        ' Hovering on the logo shows Label_info and Label_info2 and hides Label_info3; leaving
        ' turns all three back.
        Ausloesen(f.PictureBox1, "MouseHover", EventArgs.Empty)
        Assert.True(f.Label_info.Visible)
        Assert.True(f.Label_info2.Visible)
        Assert.Contains("asthma", f.Label_info2.Text)
        Assert.False(f.Label_info3.Visible)
        Ausloesen(f.PictureBox1, "MouseLeave", EventArgs.Empty)
        Assert.False(f.Label_info.Visible)
        Assert.False(f.Label_info2.Visible)
        Assert.True(f.Label_info3.Visible)
    End Sub

    ''' <summary>
    ''' The form refuses the close that Application.Exit asks of it, so the other tests keep it.
    ''' </summary>
    <Fact>
    Sub Exit_asks_the_application_to_end()
        Dim f = Zeigen()
        Dim grund As CloseReason = CloseReason.None
        ' The handler records why the close was asked for and cancels it.
        Dim halten As FormClosingEventHandler = Sub(sender, e)
                                                    grund = e.CloseReason
                                                    e.Cancel = True
                                                End Sub
        ' The handler is removed in Finally so that later closes of the shared form are not
        ' cancelled.
        AddHandler f.FormClosing, halten
        Try
            f.Button4.PerformClick()
        Finally
            RemoveHandler f.FormClosing, halten
        End Try
        ' ApplicationExitCall shows that Button4 went through Application.Exit rather than closing
        ' only the form.
        Assert.Equal(CloseReason.ApplicationExitCall, grund)
        Assert.True(f.Visible)
    End Sub
End Class
