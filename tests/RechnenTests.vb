''' <summary>
''' Checks results for the three settings. Each test sets a category, inputs and check boxes on the
''' shared form, presses that setting's Calculate button, and compares the p and complement labels,
''' the background colour, the δ-method interval labels and the Wilson bounds the form stores. The
''' colour bands are tested by calling the private Farbe through reflection with a chosen p. The
''' Wilson bounds are compared rounded to two decimal places.
''' </summary>
Public Class RechnenTests
    <Fact>
    Sub General_practice_exact_FENO_gives_p_Wilson_and_hides_an_interval_above_100()
        Dim f = Zeigen()
        f.ComboBox1.SelectedItem = "exact"
        f.gen_no.Value = 25
        f.gen_age.Value = 40
        f.CheckBox1.Checked = True
        f.Button1.PerformClick()
        ' The general-practice result text ends in a space.
        Assert.Equal("p asthma 90.5% ", f.Label4.Text)
        Assert.Equal("p no asthma 9.5%", f.Label5.Text)
        Assert.Equal(Color.OrangeRed, f.Label4.BackColor)
        ' The name says the δ-method upper bound passes 100 here, so both interval labels stay
        ' hidden.
        Assert.False(f.Label30.Visible)
        Assert.False(f.Label40.Visible)
        Assert.Equal(84.22, f.KI_u_wilson, 2)
        Assert.Equal(94.46, f.KI_o_wilson, 2)
    End Sub

    <Fact>
    Sub Pneumologist_category_gives_p_delta_method_and_Wilson_intervals()
        Dim f = Zeigen()
        f.ComboBox2.SelectedItem = "≤ 10"
        f.CheckBox5.Checked = True
        f.CheckBox6.Checked = True
        f.Button2.PerformClick()
        Assert.Equal("p asthma 60.8%", f.Label6.Text)
        Assert.Equal("p no asthma 39.2%", f.Label7.Text)
        Assert.True(f.Label31.Visible)
        Assert.Equal("δ-Methode [42.2% 79.4%]", f.Label31.Text)
        ' The complement label mirrors the interval: 100 − 79.4 = 20.6 and 100 − 42.2 = 57.8.
        Assert.Equal("δ-Methode [20.6% 57.8%]", f.Label41.Text)
        Assert.Equal(Color.Yellow, f.Label6.BackColor)
        Assert.Equal(55.71, f.KI_u_wilson, 2)
        Assert.Equal(65.62, f.KI_o_wilson, 2)
    End Sub

    <Fact>
    Sub Combined_exact_FENO_with_age_and_infection_gives_p_and_both_intervals()
        Dim f = Zeigen()
        f.ComboBox3.SelectedItem = "exact"
        f.comb_no.Value = 5
        f.comb_age.Value = 86
        f.CheckBox11.Checked = True
        f.Button3.PerformClick()
        Assert.Equal("p asthma 7.3%", f.Label_8.Text)
        Assert.Equal("p no asthma 92.7%", f.Label_9.Text)
        Assert.Equal("δ-Methode [2.3% 12.4%]", f.Label32.Text)
        ' Mirrored in the same way: 100 − 12.4 = 87.6 and 100 − 2.3 = 97.7.
        Assert.Equal("δ-Methode [87.6% 97.7%]", f.Label42.Text)
        Assert.Equal(Color.FromArgb(128, 255, 128), f.Label_8.BackColor)
        Assert.Equal(5.32, f.KI_u_wilson, 2)
        Assert.Equal(10.06, f.KI_o_wilson, 2)
    End Sub

    <Fact>
    Sub Farbe_bands_meet_at_90_80_20_and_10()
        Dim f = Zeigen()
        ' Farbe reads the form's p and colours the label it is given.
        Dim farbe = GetType(calculator).GetMethod("Farbe", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim hellrot = Color.FromArgb(255, 128, 128), hellgrün = Color.FromArgb(192, 255, 192), grün = Color.FromArgb(128, 255, 128)
        ' At 90 the colour is already orange-red and at 80 already light red, so those bands
        ' include their lower edge. 20.0 is light green and 10.0 green, so the lower bands include
        ' their upper edge, and yellow covers only values above 20 and below 80.
        For Each fall In {Tuple.Create(90.0, Color.OrangeRed), Tuple.Create(89.9, hellrot), Tuple.Create(80.0, hellrot),
                          Tuple.Create(79.9, Color.Yellow), Tuple.Create(20.1, Color.Yellow), Tuple.Create(20.0, hellgrün),
                          Tuple.Create(10.1, hellgrün), Tuple.Create(10.0, grün)}
            f.p = fall.Item1
            farbe.Invoke(f, {f.Label4})
            Assert.Equal(fall.Item2, f.Label4.BackColor)
        Next
    End Sub

    <Fact>
    Sub Interval_below_0_is_hidden_too()
        Dim f = Zeigen()
        f.ComboBox1.SelectedItem = "≤ 10"
        f.gen_age.Value = 86
        f.CheckBox2.Checked = True
        f.Button1.PerformClick()
        Assert.Equal("p asthma 3.5% ", f.Label4.Text)
        ' The hidden labels follow from the stored bound falling below 0.
        Assert.True(f.KI_u < 0)
        Assert.False(f.Label30.Visible)
        Assert.False(f.Label40.Visible)
    End Sub

    <Fact>
    Sub Category_counts_FENO_as_1_while_exact_uses_the_value()
        Dim f = Zeigen()
        f.ComboBox2.SelectedItem = "exact"
        f.pneu_no.Value = 40
        f.Button2.PerformClick()
        Assert.Equal("p asthma 24.2%", f.Label6.Text)
        ' pneu_no keeps 40, yet p changes, so category mode does not use the box's value.
        f.ComboBox2.SelectedItem = "≥ 30"
        f.Button2.PerformClick()
        Assert.Equal(40D, f.pneu_no.Value)
        Assert.Equal("p asthma 26.2%", f.Label6.Text)
    End Sub

    <Fact>
    Sub Rhinitis_with_medication_adds_rhinitis_and_interaction()
        Dim f = Zeigen()
        f.ComboBox3.SelectedItem = "≤ 10"
        f.comb_age.Value = 18
        f.CheckBox9.Checked = True
        f.Button3.PerformClick()
        Assert.Equal("p asthma 87.0%", f.Label_8.Text)
        f.CheckBox9.Checked = False
        ' Rhinitis with medication gives a different p from rhinitis alone; per the test's name it
        ' adds both the rhinitis and the interaction terms.
        f.CheckBox10.Checked = True
        f.Button3.PerformClick()
        Assert.Equal("p asthma 37.8%", f.Label_8.Text)
    End Sub
End Class
