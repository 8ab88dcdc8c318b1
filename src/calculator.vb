''' <summary>
''' Turns the inputs for three asthma models, called gen, pneu and comb, into a probability, a
''' delta-method interval and a colour band on this form. Each calculate button follows the same
''' order. It first resets shared state with initialisieren and has beleg load that model's values.
''' It then copies the form inputs into the eingabe_* fields and into vektor, and calls
''' rechne.p_asthma, rechne.Konfidenzintervall and, after setting n,
''' rechne.Konfidenzintervall_Wilson. Afterwards the handlers read p, KI_u, KI_o and matrix from
''' this form's public fields, so the reset must come first and n must be set before the Wilson
''' call. Any change to a model's inputs calls its init_erg routine, which blanks that model's
''' results; the combo box handlers write the loaded coefficients into the control captions.
''' </summary>
Public Class calculator
    Dim beleg As New belegen
    Dim rechne As New rechnen
    ''' <summary>
    ''' Per-model counts that a calculate handler copies into n just before
    ''' Konfidenzintervall_Wilson: n_gen for gen, n_pneu for pneu and n_comb for comb.
    ''' </summary>
    Const n_gen As Integer = 129
    Const n_pneu As Integer = 369
    Const n_comb As Integer = 472
    Const n_sputum As Integer = 122
    ''' <summary>
    ''' Checked right after each beleg lookup in the calculate handlers; a value of 1 makes the
    ''' handler return before it reads inputs or shows results. Within this class only
    ''' initialisieren sets it, back to 0.
    ''' </summary>
    Public fehler As Integer

    ''' <summary>
    ''' p, KI_u and KI_o are read after the rechne calls and are used on a 0 to 100 percent scale:
    ''' the labels print them with % and form the no-asthma figures as 100 minus each.
    ''' </summary>
    Public n As Integer
    Public p As Double
    Public KI_u As Double
    Public KI_o As Double
    Public KI_u_wilson As Double
    Public KI_o_wilson As Double

    ''' <summary>
    ''' wert_* hold the per-predictor values shown in the captions by the combo box handlers;
    ''' eingabe_* hold the inputs of the current calculation, where each checkbox contributes 0 or
    ''' 1.
    ''' </summary>
    Public wert_konstante As Double
    Public wert_no As Double
    Public wert_alter As Double
    Public wert_wheezing As Double
    Public wert_interaktion As Double
    Public wert_schnupfen As Double
    Public wert_infekt As Double
    Public wert_medikamente As Double
    Public wert_husten As Double
    Public eingabe_konstante As Double
    Public eingabe_no As Double
    Public eingabe_alter As Double
    Public eingabe_wheezing As Double
    Public eingabe_interaktion As Double
    Public eingabe_schnupfen As Double
    Public eingabe_infekt As Double
    Public eingabe_medikamente As Double
    Public eingabe_husten As Double

    ''' <summary>
    ''' vektor is filled from index 1: slot 1 holds the constant 1, and the inputs follow in the
    ''' model's order. vektor_länge is the count of filled slots, which is 6, 4 or 7. Kontrolle
    ''' reads the diagonal of matrix.
    ''' </summary>
    Public vektor_länge As Integer
    Public vektor(10) As Double
    Public matrix(10, 10) As Double
    ''' <summary>
    ''' Loop counters for initialisieren, kept as fields rather than locals.
    ''' </summary>
    Dim k, l As Integer
    Dim _vektor_zwischen As Integer

    ''' <summary>
    ''' Must run before each calculation: every eingabe_* starts at 0, so an unchecked box
    ''' contributes 0, and fehler starts at 0, so an earlier error value doesn't stop this run.
    ''' </summary>
    Public Sub initialisieren()
        fehler = 0
        wert_konstante = 0
        wert_no = 0
        wert_alter = 0
        wert_wheezing = 0
        wert_interaktion = 0
        wert_schnupfen = 0
        wert_infekt = 0
        wert_medikamente = 0
        wert_husten = 0
        eingabe_konstante = 0
        eingabe_no = 0
        eingabe_alter = 0
        eingabe_wheezing = 0
        eingabe_interaktion = 0
        eingabe_schnupfen = 0
        eingabe_infekt = 0
        eingabe_medikamente = 0
        eingabe_husten = 0
        vektor_länge = 0

        ' k and l each count up by one until they reach 10. vektor is zeroed at k before k
        ' advances, and the inner loop then zeroes row k of matrix for columns 0 to 9.
        k = 0
        Do While k <> 10
            vektor(k) = 0
            k = k + 1
            l = 0
            Do While l <> 10
                matrix(k, l) = 0
                l = l + 1
            Loop
        Loop

    End Sub

    ''' <summary>
    ''' Resets the gen result panel to its placeholder text and grey background and hides both
    ''' interval labels, so results from earlier inputs are not left showing.
    ''' </summary>
    Private Sub init_erg1()
        Label4.Text = "p asthma"
        Label4.BackColor = Color.LightGray
        Label5.Text = "p no asthma"
        Label30.Visible = False
        Label40.Visible = False
    End Sub

    ''' <summary>
    ''' Same reset for the pneu model's result labels.
    ''' </summary>
    Private Sub init_erg2()
        Label6.Text = "p asthma"
        Label6.BackColor = Color.LightGray
        Label7.Text = "p no asthma"
        Label31.Visible = False
        Label41.Visible = False
    End Sub

    ''' <summary>
    ''' Same reset for the comb model's result labels.
    ''' </summary>
    Private Sub init_erg3()
        Label_8.Text = "p asthma"
        Label_8.BackColor = Color.LightGray
        Label_9.Text = "p no asthma"
        Label32.Visible = False
        Label42.Visible = False
    End Sub

    ''' <summary>
    ''' Colours a result label by p in percent: 90 or more is OrangeRed, 80 up to 90 is light red,
    ''' 10 or less is light green, above 10 up to 20 is a paler green, and anything between 20 and
    ''' 80 is yellow. For example, p = 85 fails the 90 test and gets RGB 255,128,128, while p = 15
    ''' passes the 20 test but not the 10 test and gets 192,255,192. The parameter has no declared
    ''' type, so BackColor is resolved at run time.
    ''' </summary>
    Private Sub Farbe(ByVal label)
        If p >= 80 Then
            If p >= 90 Then
                label.BackColor = Color.OrangeRed
            Else
                label.BackColor = Color.FromArgb(255, 128, 128)
            End If
        Else
            If p <= 20 Then
                If p <= 10 Then
                    label.BackColor = Color.FromArgb(128, 255, 128)
                Else
                    label.BackColor = Color.FromArgb(192, 255, 192)
                End If
            Else
                label.BackColor = Color.Yellow
            End If
        End If

    End Sub

    ''' <summary>
    ''' Calculates the gen model from FENO, age and three checkboxes. Unchecked boxes keep the 0 set
    ''' by initialisieren.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        initialisieren()
        beleg.Werte_belegen_gen()

        If fehler = 1 Then
            Exit Sub
        End If

        ' When the FENO control is disabled, the value 1 is used instead of reading the control.
        If gen_no.Enabled = False Then
            eingabe_no = 1
        Else
            eingabe_no = Convert.ToDouble(gen_no.Value)
        End If

        eingabe_alter = Convert.ToDouble(gen_age.Value)


        If CheckBox1.Checked = True Then eingabe_medikamente = 1
        If CheckBox2.Checked = True Then eingabe_infekt = 1
        If CheckBox3.Checked = True Then eingabe_husten = 1

        ' Order is constant, FENO, age, medication, infection, cough; vektor_länge = 6 marks the
        ' last filled slot.
        vektor(1) = 1 : vektor(2) = eingabe_no : vektor(3) = eingabe_alter : vektor(4) = eingabe_medikamente
        vektor(5) = eingabe_infekt : vektor(6) = eingabe_husten : vektor_länge = 6


        ' n is assigned only between the delta-method call and the Wilson call, right where the
        ' Wilson call needs it.
        rechne.p_asthma()
        rechne.Konfidenzintervall()
        n = n_gen
        rechne.Konfidenzintervall_Wilson()

        ' "##0.0" gives one decimal: p = 37.24 prints as 37.2%, and the complement 62.76 prints as
        ' 62.8%.
        Label4.Text = "p asthma " & Format(p, "##0.0") & "% "
        Label5.Text = "p no asthma " & Format(100 - p, "##0.0") & "%"

        ' The delta-method bounds are shown only when both lie inside 0 to 100; otherwise both
        ' labels stay hidden. The no-asthma interval mirrors the bounds, so KI_u = 12.3 and KI_o =
        ' 34.5 give [12.3% 34.5%] for asthma and [65.5% 87.7%] for no asthma.
        If KI_u < 0 Or KI_o > 100 Then
            Label30.Visible = False
            Label40.Visible = False
        Else
            Label30.Visible = True
            Label40.Visible = True

            Label30.Text = "δ-Methode [" & Format(KI_u, "##0.0") & "% " & Format(KI_o, "##0.0") & "%]"

            Label40.Text = "δ-Methode [" & Format(100 - KI_o, "##0.0") & "% " & Format(100 - KI_u, "##0.0") & "%]"

        End If

        ' Colouring and the matrix readout run after the labels are written and use the same p and
        ' matrix.
        Farbe(Label4)
        Kontrolle()
    End Sub

    ''' <summary>
    ''' Calculates the pneu model from FENO and two checkboxes, with vektor_länge = 4 and n_pneu for
    ''' the Wilson step; otherwise it follows the same steps as Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        initialisieren()
        beleg.Werte_belegen_pneu()

        If fehler = 1 Then
            Exit Sub
        End If

        If pneu_no.Enabled = False Then
            eingabe_no = 1
        Else
            eingabe_no = Convert.ToDouble(pneu_no.Value)
        End If

        If CheckBox5.Checked = True Then eingabe_wheezing = 1
        If CheckBox6.Checked = True Then eingabe_schnupfen = 1


        ' Order is constant, FENO, wheezing, allergic rhinitis.
        vektor(1) = 1 : vektor(2) = eingabe_no : vektor(3) = eingabe_wheezing : vektor(4) = eingabe_schnupfen : vektor_länge = 4

        rechne.p_asthma()
        rechne.Konfidenzintervall()
        n = n_pneu
        rechne.Konfidenzintervall_Wilson()

        Label6.Text = "p asthma " & Format(p, "##0.0") & "%"
        Label7.Text = "p no asthma " & Format(100 - p, "##0.0") & "%"

        If KI_u < 0 Or KI_o > 100 Then
            Label31.Visible = False
            Label41.Visible = False
        Else
            Label31.Visible = True
            Label41.Visible = True

            Label31.Text = "δ-Methode [" & Format(KI_u, "##0.0") & "% " & Format(KI_o, "##0.0") & "%]"

            Label41.Text = "δ-Methode [" & Format(100 - KI_o, "##0.0") & "% " & Format(100 - KI_u, "##0.0") & "%]"
        End If

        Farbe(Label6)
        Kontrolle()
    End Sub

    ''' <summary>
    ''' Calculates the comb model from FENO, age and four checkboxes, with vektor_länge = 7 and
    ''' n_comb for the Wilson step.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        initialisieren()
        beleg.Werte_belegen_comb()

        If fehler = 1 Then
            Exit Sub
        End If

        If comb_no.Enabled = False Then
            eingabe_no = 1
        Else
            eingabe_no = Convert.ToDouble(comb_no.Value)
        End If

        eingabe_alter = Convert.ToDouble(comb_age.Value)

        If CheckBox8.Checked = True Then eingabe_wheezing = 1
        ' CheckBox9 stands for rhinitis together with medication, so it turns on both the
        ' interaction and the rhinitis inputs, while CheckBox10 turns on rhinitis alone. The Click
        ' and KeyPress handlers keep the two boxes from being checked together.
        If CheckBox9.Checked = True Then
            eingabe_interaktion = 1
            eingabe_schnupfen = 1
        End If
        If CheckBox10.Checked = True Then eingabe_schnupfen = 1
        If CheckBox11.Checked = True Then eingabe_infekt = 1

        ' Order is constant, FENO, age, wheezing, interaction, rhinitis, infection.
        vektor(1) = 1 : vektor(2) = eingabe_no : vektor(3) = eingabe_alter
        vektor(4) = eingabe_wheezing : vektor(5) = eingabe_interaktion
        vektor(6) = eingabe_schnupfen : vektor(7) = eingabe_infekt : vektor_länge = 7

        rechne.p_asthma()
        rechne.Konfidenzintervall()
        n = n_comb
        rechne.Konfidenzintervall_Wilson()

        Label_8.Text = "p asthma " & Format(p, "##0.0") & "%"
        Label_9.Text = "p no asthma " & Format(100 - p, "##0.0") & "%"

        If KI_u < 0 Or KI_o > 100 Then
            Label32.Visible = False
            Label42.Visible = False
        Else
            Label32.Visible = True
            Label42.Visible = True

            Label32.Text = "δ-Methode [" & Format(KI_u, "##0.0") & "% " & Format(KI_o, "##0.0") & "%]"

            Label42.Text = "δ-Methode [" & Format(100 - KI_o, "##0.0") & "% " & Format(100 - KI_u, "##0.0") & "%]"
        End If

        Farbe(Label_8)
        Kontrolle()
    End Sub

    ''' <summary>
    ''' Prints the square roots of matrix diagonal entries 1 to 7 with three decimals. All seven are
    ''' printed whatever vektor_länge is, so for the 4- and 6-input models the higher entries show
    ''' whatever initialisieren and the rechne calls left there.
    ''' </summary>
    Private Sub Kontrolle()
        Label20.Text = Format(Math.Sqrt(matrix(1, 1)), "0.000")
        Label21.Text = Format(Math.Sqrt(matrix(2, 2)), "0.000")
        Label22.Text = Format(Math.Sqrt(matrix(3, 3)), "0.000")
        Label23.Text = Format(Math.Sqrt(matrix(4, 4)), "0.000")
        Label24.Text = Format(Math.Sqrt(matrix(5, 5)), "0.000")
        Label25.Text = Format(Math.Sqrt(matrix(6, 6)), "0.000")
        Label26.Text = Format(Math.Sqrt(matrix(7, 7)), "0.000")

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Any change to a gen input clears the shown gen result through init_erg1; the CheckBox2 and
    ''' CheckBox3 handlers below do the same.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        init_erg1()
    End Sub

    ''' <summary>
    ''' Any other character key toggles the box too; the space bar is left to the box itself, which
    ''' toggles it when the key is released.
    ''' </summary>
    Private Sub CheckBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox1.KeyPress

        If e.KeyChar = " "c Then Exit Sub
        If CheckBox1.Checked = True Then
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        init_erg1()
    End Sub

    ''' <summary>
    ''' Uses the same key handling as CheckBox1, and so do the KeyPress handlers for boxes 3, 5, 6,
    ''' 8 and 11.
    ''' </summary>
    Private Sub CheckBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox2.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox2.Checked = True Then
            CheckBox2.Checked = False
        Else
            CheckBox2.Checked = True
        End If

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        init_erg1()
    End Sub

    Private Sub CheckBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox3.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox3.Checked = True Then
            CheckBox3.Checked = False
        Else
            CheckBox3.Checked = True
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        init_erg2()
    End Sub

    Private Sub CheckBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox5.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox5.Checked = True Then
            CheckBox5.Checked = False
        Else
            CheckBox5.Checked = True
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        init_erg2()
    End Sub

    Private Sub CheckBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox6.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox6.Checked = True Then
            CheckBox6.Checked = False
        Else
            CheckBox6.Checked = True
        End If

    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        init_erg3()
    End Sub

    Private Sub CheckBox8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox8.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox8.Checked = True Then
            CheckBox8.Checked = False
        Else
            CheckBox8.Checked = True
        End If

    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        init_erg3()
    End Sub

    ''' <summary>
    ''' Checking CheckBox9 unchecks and disables CheckBox10; unchecking CheckBox9 enables CheckBox10
    ''' again. Setting Checked from code raises CheckedChanged but not Click, so this handler and
    ''' CheckBox10_Click don't trigger each other.
    ''' </summary>
    Private Sub CheckBox9_Click(sender As Object, e As EventArgs) Handles CheckBox9.Click
        If CheckBox9.Checked = True Then
            CheckBox10.Checked = False
            CheckBox10.Enabled = False
        Else
            CheckBox10.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A key toggle has to repeat the exclusive-box update here, because setting Checked from code
    ''' does not raise the Click handler.
    ''' </summary>
    Private Sub CheckBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox9.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox9.Checked = True Then
            CheckBox9.Checked = False
            CheckBox10.Enabled = True
        Else
            CheckBox9.Checked = True
            CheckBox10.Checked = False
            CheckBox10.Enabled = False
        End If

    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        init_erg3()
    End Sub

    ''' <summary>
    ''' Mirror of CheckBox9_Click: checking CheckBox10 unchecks and disables CheckBox9, and
    ''' unchecking it enables CheckBox9 again.
    ''' </summary>
    Private Sub CheckBox10_Click(sender As Object, e As EventArgs) Handles CheckBox10.Click
        If CheckBox10.Checked = True Then
            CheckBox9.Checked = False
            CheckBox9.Enabled = False
        Else
            CheckBox9.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Keyboard mirror of CheckBox10_Click, needed for the same reason as in CheckBox9_KeyPress.
    ''' </summary>
    Private Sub CheckBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox10.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox10.Checked = True Then
            CheckBox10.Checked = False
            CheckBox9.Enabled = True
        Else
            CheckBox10.Checked = True
            CheckBox9.Checked = False
            CheckBox9.Enabled = False
        End If

    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        init_erg3()
    End Sub

    Private Sub CheckBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CheckBox11.KeyPress
        If e.KeyChar = " "c Then Exit Sub
        If CheckBox11.Checked = True Then
            CheckBox11.Checked = False
        Else
            CheckBox11.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Hover help: the explanation label is visible only while the pointer is over the caption
    ''' label.
    ''' </summary>
    Private Sub Label1_MouseHover(sender As Object, e As EventArgs) Handles Label1.MouseHover
        Label_no1.Visible = True
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label_no1.Visible = False
    End Sub

    Private Sub Label2_MouseHover(sender As Object, e As EventArgs) Handles Label2.MouseHover
        Label_age1.Visible = True
    End Sub

    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Label_age1.Visible = False
    End Sub

    Private Sub Label10_MouseHover(sender As Object, e As EventArgs) Handles Label10.MouseHover
        Label_no2.Visible = True
    End Sub

    Private Sub Label10_MouseLeave(sender As Object, e As EventArgs) Handles Label10.MouseLeave
        Label_no2.Visible = False
    End Sub

    Private Sub Label14_MouseHover(sender As Object, e As EventArgs) Handles Label14.MouseHover
        Label_age2.Visible = True
    End Sub

    Private Sub Label14_MouseLeave(sender As Object, e As EventArgs) Handles Label14.MouseLeave
        Label_age2.Visible = False
    End Sub

    Private Sub Label15_MouseHover(sender As Object, e As EventArgs) Handles Label15.MouseHover
        Label_no3.Visible = True
    End Sub

    Private Sub Label15_MouseLeave(sender As Object, e As EventArgs) Handles Label15.MouseLeave
        Label_no3.Visible = False
    End Sub

    ''' <summary>
    ''' Changing an age or FENO value also clears that model's shown result.
    ''' </summary>
    Private Sub gen_age_ValueChanged(sender As Object, e As EventArgs) Handles gen_age.ValueChanged
        init_erg1()
    End Sub

    Private Sub comb_age_ValueChanged(sender As Object, e As EventArgs) Handles comb_age.ValueChanged
        init_erg3()
    End Sub

    Private Sub gen_no_ValueChanged(sender As Object, e As EventArgs) Handles gen_no.ValueChanged
        init_erg1()
    End Sub

    Private Sub comb_no_ValueChanged(sender As Object, e As EventArgs) Handles comb_no.ValueChanged
        init_erg3()
    End Sub

    Private Sub pneu_no_ValueChanged(sender As Object, e As EventArgs) Handles pneu_no.ValueChanged
        init_erg2()
    End Sub

    ''' <summary>
    ''' While the pointer is over the picture, two info labels replace a third; leaving the picture
    ''' swaps them back.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(sender As Object, e As EventArgs) Handles PictureBox1.MouseHover
        Label_info.Visible = True
        Label_info2.Visible = True
        Label_info3.Visible = False
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        Label_info.Visible = False
        Label_info2.Visible = False
        Label_info3.Visible = True
    End Sub

    ''' <summary>
    ''' When an item is selected, this calls beleg.Werte_belegen_gen and writes the current wert_*
    ''' values into the gen captions with three decimals. With no item selected, only the result
    ''' panel is reset.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        init_erg1()
        If ComboBox1.SelectedItem IsNot Nothing Then
            beleg.Werte_belegen_gen()
            Label1.Text = "FENO value (" & Format(wert_no, "##0.000") & ")"
            Label2.Text = "age (" & Format(wert_alter, "##0.000") & ")"
            CheckBox1.Text = "medication (" & Format(wert_medikamente, "##0.000") & ")"
            CheckBox2.Text = "infection (" & Format(wert_infekt, "##0.000") & ")"
            CheckBox3.Text = "cough (" & Format(wert_husten, "##0.000") & ")"
            CheckBox4.Text = "constant (" & Format(wert_konstante, "##0.000") & ")"

        End If

    End Sub

    ''' <summary>
    ''' Same for pneu: captions for FENO, wheezing, rhinitis and the constant.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2.TextChanged
        init_erg2()
        If ComboBox2.SelectedItem IsNot Nothing Then
            beleg.Werte_belegen_pneu()
            Label10.Text = "FENO value (" & Format(wert_no, "##0.000") & ")"
            CheckBox5.Text = "wheezing (" & Format(wert_wheezing, "##0.000") & ")"
            CheckBox6.Text = "allergic rhinitis (" & Format(wert_schnupfen, "##0.000") & ")"
            CheckBox7.Text = "constant (" & Format(wert_konstante, "##0.000") & ")"

        End If

    End Sub

    ''' <summary>
    ''' For comb, the CheckBox9 caption shows the rhinitis and interaction values side by side,
    ''' since that box turns on both terms.
    ''' </summary>
    Private Sub ComboBox3_TextChanged(sender As Object, e As EventArgs) Handles ComboBox3.TextChanged
        init_erg3()
        If ComboBox3.SelectedItem IsNot Nothing Then
            beleg.Werte_belegen_comb()
            Label15.Text = "FENO value (" & Format(wert_no, "##0.000") & ")"
            Label14.Text = "age (" & Format(wert_alter, "##0.000") & ")"
            CheckBox8.Text = "wheezing (" & Format(wert_wheezing, "##0.000") & ")"
            CheckBox9.Text = "allergic rhinitis and medication (" & Format(wert_schnupfen, "##0.000") & " + " & Format(wert_interaktion, "##0.000") & ")"
            CheckBox10.Text = "allergic rhinitis (" & Format(wert_schnupfen, "##0.000") & ")"
            CheckBox11.Text = "infection (" & Format(wert_infekt, "##0.000") & ")"
            CheckBox12.Text = "constant (" & Format(wert_konstante, "##0.000") & ")"

        End If

    End Sub
End Class
