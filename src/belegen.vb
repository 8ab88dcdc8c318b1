''' <summary>
''' Fills the calculator form's coefficient fields and its covariance matrix for one of three
''' outcomes. The model set is chosen by the category picked in that outcome's combo box. Every
''' result is written to the form; this class keeps only the text of the last selection. calculator
''' here is the form's default instance. If the form on screen was created with New, these reads and
''' writes reach a different object and the visible form is not updated.
''' </summary>
Public Class belegen
    ''' <summary>
    ''' Shared by all three Werte_belegen subs and overwritten on each call. It only ever holds the
    ''' most recent selection, whichever outcome that came from.
    ''' </summary>
    Dim no_auswahl As String

    ''' <summary>
    ''' Model for the combined outcome, chosen from ComboBox3: seven coefficients and a 7 x 7
    ''' matrix. On success, every wert_ field this model uses and matrix rows and columns 1 to 7 are
    ''' overwritten. On failure nothing is loaded, earlier values stay in place, and fehler is set
    ''' to 1.
    ''' </summary>
    Sub Werte_belegen_comb()
        ' With nothing selected, SelectedItem is Nothing and ToString on it would throw, so the
        ' empty case is handled first and sent to the Else branch.
        If calculator.ComboBox3.SelectedItem IsNot Nothing Then
            ' ToString on the selected item gives the text that the Select Case below compares.
            ' For plain string items that text is the entry itself. For any other item type, its
            ' ToString result must equal one of the Case strings, or the call ends in Case Else.
            ' The text goes into the shared no_auswahl field, but only the Select Case right below
            ' reads it, so a value another sub left there never affects this match.
            no_auswahl = calculator.ComboBox3.SelectedItem.ToString
            ' Disabled before the match so that every outcome except "exact" leaves the
            ' exact-value field off, including an unrecognised item. Only the "exact" branch turns
            ' it back on. The no-selection branch never gets here, so it leaves the field's state
            ' as it was.
            calculator.comb_no.Enabled = False
            ' Matching is on the item text, so each Case string must equal the combo box entry
            ' character for character, including the ≤ or ≥ sign and the space after it. An entry
            ' renamed on the form without the same change here falls into Case Else.
            Select Case no_auswahl
                ' "exact" is the only branch whose loader has no category suffix,
                ' belegen_kovarianz_comb_no. The Case strings are all different, so at most one
                ' branch runs per call, and their order does not change which branch is taken.
                Case "exact"
                    ' Each branch pairs one covariance loader with its own coefficient set. The
                    ' two must be changed together, since a matrix from one category does not
                    ' describe the coefficients of another.
                    belegen_kovarianz_comb_no()
                    ' Seven values are set in each branch, one per row of the 7 x 7 matrix. Adding
                    ' or removing a term means resizing the loaders as well.
                    calculator.wert_no = 0.02037
                    ' Werte_belegen_gen also writes wert_alter and wert_infekt, so a later gen
                    ' load replaces them. No other sub here writes wert_interaktion, so it keeps
                    ' this model's value until the next comb load. Example: comb "exact" followed
                    ' by gen "exact" leaves wert_interaktion at 2.3405 and sets wert_alter to
                    ' -0.03965.
                    calculator.wert_alter = -0.01632
                    ' Werte_belegen_pneu also writes wert_wheezing and wert_schnupfen, so a later
                    ' pneu load replaces both numbers set in this branch.
                    calculator.wert_wheezing = 0.65785
                    calculator.wert_interaktion = 2.3405
                    calculator.wert_schnupfen = 0.72701
                    calculator.wert_infekt = -0.43847
                    ' Every branch except Case Else, in all three Werte_belegen subs, sets wert_no
                    ' and wert_konstante. These two fields therefore hold the numbers of the last
                    ' successful load, whichever outcome it was for.
                    calculator.wert_konstante = -0.79432
                    ' The one step that differs from the category branches. Without it the
                    ' exact-value field stays disabled from the reset before the match.
                    calculator.comb_no.Enabled = True
                ' The category branches differ from "exact" only in the loader they call and the
                ' seven numbers they set. Each leaves comb_no disabled from the reset above.
                ' Example: picking "≤ 10" loads belegen_kovarianz_comb_no_kg10, sets wert_no to
                ' -0.90538, and comb_no stays disabled.
                Case "≤ 10"
                    belegen_kovarianz_comb_no_kg10()
                    calculator.wert_no = -0.90538
                    calculator.wert_alter = -0.019
                    calculator.wert_wheezing = 0.83132
                    calculator.wert_interaktion = 2.39589
                    calculator.wert_schnupfen = 0.84626
                    calculator.wert_infekt = -0.50753
                    calculator.wert_konstante = -0.0956
                ' Loader names ending in kg10 and kg16 are called from the two ≤ branches, and
                ' names ending in gg30 to gg80 from the ≥ branches. That pattern holds in all
                ' three Werte_belegen subs, but the link between a Case text and its loader exists
                ' only in the branch itself.
                Case "≤ 16"
                    belegen_kovarianz_comb_no_kg16()
                    calculator.wert_no = -0.63722
                    calculator.wert_alter = -0.01769
                    calculator.wert_wheezing = 0.81748
                    calculator.wert_interaktion = 2.40439
                    calculator.wert_schnupfen = 0.80916
                    calculator.wert_infekt = -0.51499
                    calculator.wert_konstante = -0.00151
                ' The ≥ branches run from 30 to 80 in steps of 10, and each calls the loader whose
                ' suffix carries the same number. For example, "≥ 30" calls
                ' belegen_kovarianz_comb_no_gg30. A combo box entry with no matching Case here,
                ' such as "≥ 90", falls into Case Else and loads nothing.
                Case "≥ 30"
                    belegen_kovarianz_comb_no_gg30()
                    calculator.wert_no = 0.46713
                    calculator.wert_alter = -0.01669
                    calculator.wert_wheezing = 0.79096
                    calculator.wert_interaktion = 2.32968
                    calculator.wert_schnupfen = 0.78794
                    calculator.wert_infekt = -0.46841
                    calculator.wert_konstante = -0.42043
                ' Inside a branch, the loader writes only matrix cells and the assignments write
                ' only wert_ fields. Swapping the two steps would therefore give the same result;
                ' what matters is that both come from the same category.
                Case "≥ 40"
                    belegen_kovarianz_comb_no_gg40()
                    calculator.wert_no = 0.89742
                    calculator.wert_alter = -0.01638
                    calculator.wert_wheezing = 0.74167
                    calculator.wert_interaktion = 2.32333
                    calculator.wert_schnupfen = 0.76068
                    calculator.wert_infekt = -0.46415
                    calculator.wert_konstante = -0.43261
                Case "≥ 50"
                    belegen_kovarianz_comb_no_gg50()
                    calculator.wert_no = 1.06976
                    calculator.wert_alter = -0.01564
                    calculator.wert_wheezing = 0.74924
                    calculator.wert_interaktion = 2.28607
                    calculator.wert_schnupfen = 0.82768
                    calculator.wert_infekt = -0.43065
                    calculator.wert_konstante = -0.48537
                Case "≥ 60"
                    belegen_kovarianz_comb_no_gg60()
                    calculator.wert_no = 1.39746
                    calculator.wert_alter = -0.01548
                    calculator.wert_wheezing = 0.70031
                    calculator.wert_interaktion = 2.28308
                    calculator.wert_schnupfen = 0.8447
                    calculator.wert_infekt = -0.46489
                    calculator.wert_konstante = -0.45448
                Case "≥ 70"
                    belegen_kovarianz_comb_no_gg70()
                    calculator.wert_no = 1.32372
                    calculator.wert_alter = -0.0154
                    calculator.wert_wheezing = 0.71516
                    calculator.wert_interaktion = 2.35674
                    calculator.wert_schnupfen = 0.82678
                    calculator.wert_infekt = -0.46638
                    calculator.wert_konstante = -0.42188
                ' "≥ 80" is the last category listed. Any other text goes to Case Else, including
                ' the same number with the other sign, "<=" typed in place of "≤", or a missing
                ' space.
                Case "≥ 80"
                    belegen_kovarianz_comb_no_gg80()
                    calculator.wert_no = 2.08712
                    calculator.wert_alter = -0.0144
                    calculator.wert_wheezing = 0.70978
                    calculator.wert_interaktion = 2.36497
                    calculator.wert_schnupfen = 0.82061
                    calculator.wert_infekt = -0.44037
                    calculator.wert_konstante = -0.47352
                ' An item that is none of the listed categories is treated like an empty
                ' selection. The user is sent back to the combo box, the error flag is raised, and
                ' no coefficients or matrix are loaded.
                Case Else
                    ' Focus moves before the message box so that, once the modal box is closed,
                    ' the user is on the field that still needs a value.
                    calculator.ComboBox3.Focus()
                    ' MsgBox with only a prompt shows a single OK button and waits until the user
                    ' closes it. Its return value is not used, and fehler is set only after the
                    ' box has been dismissed.
                    MsgBox("select no-value")
                    ' This class only ever sets the flag to 1 and nothing here clears it. A flag
                    ' raised by an earlier call therefore remains until other code resets it.
                    calculator.fehler = 1
            End Select
        Else
            ' Same handling as Case Else, reached when no item is selected at all.
            calculator.ComboBox3.Focus()
            MsgBox("select no-value")
            ' After a failed call, the matrix and the wert_ fields can still hold a complete
            ' earlier model, or a mix left by several outcomes. The values alone therefore do not
            ' show that this call loaded nothing; only fehler records it.
            calculator.fehler = 1
        End If
    End Sub

    ''' <summary>
    ''' Model for the pneu outcome, chosen from ComboBox2: four coefficients (wert_no,
    ''' wert_wheezing, wert_schnupfen, wert_konstante) and a 4 x 4 matrix. wert_alter,
    ''' wert_interaktion, wert_infekt, wert_medikamente and wert_husten are not touched, so they
    ''' keep whatever an earlier call left in them. Only the four fields set here belong to this
    ''' model.
    ''' </summary>
    Sub Werte_belegen_pneu()
        ' The check and the error path follow Werte_belegen_comb, with ComboBox2 and pneu_no in
        ' place of ComboBox3 and comb_no. All three subs show the same "select no-value" text, so
        ' the message alone does not say which of the three boxes needs a value.
        If calculator.ComboBox2.SelectedItem IsNot Nothing Then
            ' Replaces the shared no_auswahl value, which may still hold the text of a selection
            ' made for another outcome.
            no_auswahl = calculator.ComboBox2.SelectedItem.ToString
            ' Same pattern as the combined model: pneu_no is switched off first and switched back
            ' on only in the "exact" branch.
            calculator.pneu_no.Enabled = False
            ' The Case strings here are the same nine texts as in Werte_belegen_comb. An entry
            ' renamed in ComboBox2 but not here falls into Case Else, even if the combined model
            ' still matches it.
            Select Case no_auswahl
                Case "exact"
                    ' Only matrix rows and columns 1 to 4 are written. Entries beyond that keep
                    ' values from a larger model loaded earlier, such as rows and columns 5 to 7
                    ' from the combined model. Code reading this model must stop at index 4.
                    belegen_kovarianz_pneu_no()
                    ' Four values per branch, one per row of the 4 x 4 matrix. The loader and this
                    ' block must keep the same count.
                    calculator.wert_no = 0.01769
                    ' These assignments replace any wert_wheezing and wert_schnupfen a comb load
                    ' left. Example: comb "exact" followed by pneu "exact" gives wert_wheezing
                    ' 0.81586 and wert_schnupfen 1.28094, while wert_alter stays at the comb value
                    ' -0.01632.
                    calculator.wert_wheezing = 0.81586
                    calculator.wert_schnupfen = 1.28094
                    calculator.wert_konstante = -1.84834
                    ' Only this branch turns pneu_no back on. A category entry or an unrecognised
                    ' entry leaves pneu_no disabled from the reset before the match. A call with
                    ' nothing selected never reaches that reset, so the field keeps its earlier
                    ' state.
                    calculator.pneu_no.Enabled = True
                ' "≤ 10" pairs with belegen_kovarianz_pneu_no_kg10. Like every pneu loader, it
                ' writes only the 4 x 4 block, so rows 5 to 7 keep whatever a comb or gen load put
                ' there.
                Case "≤ 10"
                    belegen_kovarianz_pneu_no_kg10()
                    calculator.wert_no = -0.57155
                    calculator.wert_wheezing = 0.96736
                    calculator.wert_schnupfen = 1.43028
                    calculator.wert_konstante = -1.38829
                Case "≤ 16"
                    belegen_kovarianz_pneu_no_kg16()
                    calculator.wert_no = -0.45217
                    calculator.wert_wheezing = 0.96204
                    calculator.wert_schnupfen = 1.39761
                    calculator.wert_konstante = -1.27315
                ' The ≥ branches each call the pneu loader with the same suffix. For example, "≥
                ' 60" calls belegen_kovarianz_pneu_no_gg60 and sets wert_no to 1.18665; the loader
                ' and its four numbers must be changed together.
                Case "≥ 30"
                    belegen_kovarianz_pneu_no_gg30()
                    calculator.wert_no = 0.52015
                    calculator.wert_wheezing = 0.93181
                    calculator.wert_schnupfen = 1.32737
                    calculator.wert_konstante = -1.55681
                Case "≥ 40"
                    belegen_kovarianz_pneu_no_gg40()
                    calculator.wert_no = 0.85728
                    calculator.wert_wheezing = 0.87887
                    calculator.wert_schnupfen = 1.33319
                    calculator.wert_konstante = -1.54628
                Case "≥ 50"
                    belegen_kovarianz_pneu_no_gg50()
                    calculator.wert_no = 1.02382
                    calculator.wert_wheezing = 0.90451
                    calculator.wert_schnupfen = 1.38384
                    calculator.wert_konstante = -1.558
                Case "≥ 60"
                    belegen_kovarianz_pneu_no_gg60()
                    calculator.wert_no = 1.18665
                    calculator.wert_wheezing = 0.85049
                    calculator.wert_schnupfen = 1.37303
                    calculator.wert_konstante = -1.51075
                Case "≥ 70"
                    belegen_kovarianz_pneu_no_gg70()
                    calculator.wert_no = 1.094
                    calculator.wert_wheezing = 0.87445
                    calculator.wert_schnupfen = 1.36867
                    calculator.wert_konstante = -1.49776
                ' "≥ 80" is the last category. Its loader, belegen_kovarianz_pneu_no_gg80, and the
                ' four numbers below are the only place in this sub where that entry's model is
                ' defined.
                Case "≥ 80"
                    belegen_kovarianz_pneu_no_gg80()
                    calculator.wert_no = 1.83619
                    calculator.wert_wheezing = 0.86298
                    calculator.wert_schnupfen = 1.34043
                    calculator.wert_konstante = -1.50099
                ' Unknown item text takes the same error path as an empty selection; nothing is
                ' loaded.
                Case Else
                    ' Focus goes to ComboBox2 only, since this sub checks no other box. An empty
                    ' ComboBox3 or ComboBox1 is reported only when its own sub runs.
                    calculator.ComboBox2.Focus()
                    MsgBox("select no-value")
                    calculator.fehler = 1
            End Select
        Else
            ' No selection: back to ComboBox2 with the error flag raised and all earlier model
            ' values left untouched.
            calculator.ComboBox2.Focus()
            MsgBox("select no-value")
            calculator.fehler = 1
        End If
    End Sub


    ''' <summary>
    ''' Model for the gen outcome, chosen from ComboBox1: six coefficients and a 6 x 6 matrix. It is
    ''' the only sub here that sets wert_medikamente and wert_husten. It leaves wert_wheezing,
    ''' wert_schnupfen and wert_interaktion at their previous values.
    ''' </summary>
    Sub Werte_belegen_gen()
        ' Same structure as the other two subs, here reading ComboBox1 and switching gen_no. A
        ' selection in one of the other two boxes does not affect what this sub loads.
        If calculator.ComboBox1.SelectedItem IsNot Nothing Then
            ' Overwrites the shared no_auswahl with this box's text.
            no_auswahl = calculator.ComboBox1.SelectedItem.ToString
            ' gen_no is switched off for every result and back on only for "exact".
            calculator.gen_no.Enabled = False
            ' The nine Case strings are spelled as in the other two subs, so all three combo boxes
            ' must offer identical entry texts to reach the same categories.
            Select Case no_auswahl
                Case "exact"
                    ' Only rows and columns 1 to 6 are written; row and column 7 keep whatever the
                    ' combined model put there earlier.
                    belegen_kovarianz_gen_no()
                    ' Six values per branch, matching the six rows of the matrix loaded just
                    ' before.
                    calculator.wert_no = 0.03003
                    ' wert_alter and wert_infekt replace values from an earlier comb load.
                    ' Example: comb "≥ 30" followed by gen "≥ 30" changes wert_alter from -0.01669
                    ' to -0.04044 and wert_infekt from -0.46841 to -1.21812.
                    calculator.wert_alter = -0.03965
                    ' No other sub in this class writes wert_medikamente or wert_husten, so they
                    ' hold gen values until the next successful gen load.
                    calculator.wert_medikamente = 1.57542
                    calculator.wert_infekt = -1.30589
                    calculator.wert_husten = -1.04042
                    calculator.wert_konstante = 1.51472
                    ' Only "exact" turns gen_no on again. Every category branch and Case Else
                    ' leave it disabled from the reset above.
                    calculator.gen_no.Enabled = True
                ' "≤ 10" pairs with belegen_kovarianz_gen_no_kg10. Like the other gen loaders, it
                ' fills the 6 x 6 block and leaves row and column 7 as they were.
                Case "≤ 10"
                    belegen_kovarianz_gen_no_kg10()
                    calculator.wert_no = -0.95766
                    calculator.wert_alter = -0.04149
                    calculator.wert_medikamente = 1.86619
                    calculator.wert_infekt = -1.25124
                    calculator.wert_husten = -0.98025
                    calculator.wert_konstante = 2.44856
                Case "≤ 16"
                    belegen_kovarianz_gen_no_kg16()
                    calculator.wert_no = -1.04678
                    calculator.wert_alter = -0.03909
                    calculator.wert_medikamente = 1.73715
                    calculator.wert_infekt = -1.2319
                    calculator.wert_husten = -1.13835
                    calculator.wert_konstante = 2.73864
                ' Each ≥ branch calls the gen loader with the same number in its suffix. For
                ' example, "≥ 30" calls belegen_kovarianz_gen_no_gg30 and sets wert_no to 0.56715.
                Case "≥ 30"
                    belegen_kovarianz_gen_no_gg30()
                    calculator.wert_no = 0.56715
                    calculator.wert_alter = -0.04044
                    calculator.wert_medikamente = 1.66317
                    calculator.wert_infekt = -1.21812
                    calculator.wert_husten = -1.0461
                    calculator.wert_konstante = 2.13859
                Case "≥ 40"
                    belegen_kovarianz_gen_no_gg40()
                    calculator.wert_no = 1.02722
                    calculator.wert_alter = -0.04005
                    calculator.wert_medikamente = 1.6219
                    calculator.wert_infekt = -1.23638
                    calculator.wert_husten = -1.04514
                    calculator.wert_konstante = 2.08558
                Case "≥ 50"
                    belegen_kovarianz_gen_no_gg50()
                    calculator.wert_no = 1.53218
                    calculator.wert_alter = -0.03751
                    calculator.wert_medikamente = 1.68419
                    calculator.wert_infekt = -1.2737
                    calculator.wert_husten = -1.01732
                    calculator.wert_konstante = 1.95163
                Case "≥ 60"
                    belegen_kovarianz_gen_no_gg60()
                    calculator.wert_no = 1.91311
                    calculator.wert_alter = -0.03984
                    calculator.wert_medikamente = 1.69922
                    calculator.wert_infekt = -1.39731
                    calculator.wert_husten = -0.89787
                    calculator.wert_konstante = 2.06244
                Case "≥ 70"
                    belegen_kovarianz_gen_no_gg70()
                    calculator.wert_no = 1.88802
                    calculator.wert_alter = -0.03784
                    calculator.wert_medikamente = 1.6434
                    calculator.wert_infekt = -1.29194
                    calculator.wert_husten = -0.98862
                    calculator.wert_konstante = 2.09237
                ' "≥ 80" calls belegen_kovarianz_gen_no_gg80, then sets the six gen coefficients
                ' below, in the same order as every other branch of this sub.
                Case "≥ 80"
                    belegen_kovarianz_gen_no_gg80()
                    calculator.wert_no = 20.82156
                    calculator.wert_alter = -0.03948
                    calculator.wert_medikamente = 1.58891
                    calculator.wert_infekt = -1.21036
                    calculator.wert_husten = -1.04642
                    calculator.wert_konstante = 2.19339
                ' Unknown item text: same error path as an empty selection.
                Case Else
                    ' Focus returns to ComboBox1, the box this sub reads. Nothing is written to
                    ' the matrix or to any wert_ field on this path.
                    calculator.ComboBox1.Focus()
                    MsgBox("select no-value")
                    calculator.fehler = 1
            End Select
        Else
            ' No selection: focus returns to ComboBox1 and the error flag is raised; coefficients
            ' and matrix keep their previous contents.
            calculator.ComboBox1.Focus()
            MsgBox("select no-value")
            ' Raising fehler here does not undo a successful load made earlier by
            ' Werte_belegen_comb or Werte_belegen_pneu. Their values stay in the shared fields
            ' alongside the raised flag.
            calculator.fehler = 1
        End If
    End Sub

    ''' <summary>
    ''' Covariance for the combined model, "exact" category, 7 x 7. Indices start at 1; index 0 is
    ''' never written by these loaders. The lower triangle is written first, then the same numbers
    ''' go into the upper triangle.
    ''' </summary>
    Sub belegen_kovarianz_comb_no()
        ' Each row is written from column 1 up to and including its diagonal cell, 1 + 2 + ... + 7
        ' = 28 cells. In this class the call comes from the "exact" branch of Werte_belegen_comb,
        ' which then sets wert_no to 0.02037.
        calculator.matrix(1, 1) = 0.124817207979
        calculator.matrix(2, 1) = -0.000472697191
        calculator.matrix(2, 2) = 0.000025496038
        calculator.matrix(3, 1) = -0.001904586539
        calculator.matrix(3, 2) = -0.00000154169
        calculator.matrix(3, 3) = 0.000044281935
        calculator.matrix(4, 1) = -0.008710567495
        calculator.matrix(4, 2) = -0.000170759841
        calculator.matrix(4, 3) = -0.000144843927
        calculator.matrix(4, 4) = 0.047704758069
        calculator.matrix(5, 1) = -0.004181828626
        calculator.matrix(5, 2) = 0.00013753001
        calculator.matrix(5, 3) = 0.000070325267
        calculator.matrix(5, 4) = -0.003212635424
        calculator.matrix(5, 5) = 0.590043809545
        calculator.matrix(6, 1) = -0.02357511859
        calculator.matrix(6, 2) = -0.000159001809
        calculator.matrix(6, 3) = 0.000241289952
        calculator.matrix(6, 4) = -0.002814035328
        calculator.matrix(6, 5) = -0.03120618261
        calculator.matrix(6, 6) = 0.051706482628
        calculator.matrix(7, 1) = -0.018109936777
        calculator.matrix(7, 2) = 0.000033492355
        calculator.matrix(7, 3) = 0.000069627891
        calculator.matrix(7, 4) = -0.006314056159
        calculator.matrix(7, 5) = -0.00235453097
        calculator.matrix(7, 6) = -0.001215240465
        calculator.matrix(7, 7) = 0.050150439099

        ' Mirror of the block above: matrix(i, j) receives the value already given to matrix(j,
        ' i), so the matrix is symmetric. For example, matrix(1, 2) = matrix(2, 1) =
        ' -0.000472697191. The diagonal is written a second time with the same values. An entry
        ' edited in one block has to be edited in the other, or the two halves disagree.
        calculator.matrix(1, 1) = 0.124817207979
        calculator.matrix(1, 2) = -0.000472697191
        calculator.matrix(2, 2) = 0.000025496038
        calculator.matrix(1, 3) = -0.001904586539
        calculator.matrix(2, 3) = -0.00000154169
        calculator.matrix(3, 3) = 0.000044281935
        calculator.matrix(1, 4) = -0.008710567495
        calculator.matrix(2, 4) = -0.000170759841
        calculator.matrix(3, 4) = -0.000144843927
        calculator.matrix(4, 4) = 0.047704758069
        calculator.matrix(1, 5) = -0.004181828626
        calculator.matrix(2, 5) = 0.00013753001
        calculator.matrix(3, 5) = 0.000070325267
        calculator.matrix(4, 5) = -0.003212635424
        ' This second write stores the same 0.590043809545 as the lower block, so it changes
        ' nothing. Because it runs later, an edit made only to the first matrix(5, 5) line would
        ' be overwritten here with the old number. Every loader in this class writes each diagonal
        ' cell twice in this way.
        calculator.matrix(5, 5) = 0.590043809545
        calculator.matrix(1, 6) = -0.02357511859
        calculator.matrix(2, 6) = -0.000159001809
        calculator.matrix(3, 6) = 0.000241289952
        calculator.matrix(4, 6) = -0.002814035328
        calculator.matrix(5, 6) = -0.03120618261
        calculator.matrix(6, 6) = 0.051706482628
        calculator.matrix(1, 7) = -0.018109936777
        calculator.matrix(2, 7) = 0.000033492355
        calculator.matrix(3, 7) = 0.000069627891
        calculator.matrix(4, 7) = -0.006314056159
        calculator.matrix(5, 7) = -0.00235453097
        calculator.matrix(6, 7) = -0.001215240465
        ' After this write, every cell with both indices from 1 to 7 is set, 49 in all. No loader
        ' here writes beyond index 7, so a later pneu or gen load replaces only part of this
        ' block.
        calculator.matrix(7, 7) = 0.050150439099
    End Sub

    ''' <summary>
    ''' Combined model, "≥ 30" category, 7 x 7, same layout as the "exact" loader. Paired with the
    ''' coefficients set in the "≥ 30" branch of Werte_belegen_comb.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_gg30()
        ' In this class it is called from the "≥ 30" branch of Werte_belegen_comb, which then sets
        ' wert_no to 0.46713. It is declared without an access modifier and is therefore Public. A
        ' call from elsewhere would change the matrix without setting the matching coefficients.
        calculator.matrix(1, 1) = 0.112735490556
        calculator.matrix(2, 1) = -0.006152792638
        calculator.matrix(2, 2) = 0.057276655539
        calculator.matrix(3, 1) = -0.001860891489
        calculator.matrix(3, 2) = -0.000070479534
        calculator.matrix(3, 3) = 0.000042974478
        calculator.matrix(4, 1) = -0.011467792486
        calculator.matrix(4, 2) = -0.007471077217
        calculator.matrix(4, 3) = -0.00013426726
        calculator.matrix(4, 4) = 0.045507796622
        calculator.matrix(5, 1) = 0.000264712706
        calculator.matrix(5, 2) = 0.002003722367
        calculator.matrix(5, 3) = 0.000009377447
        calculator.matrix(5, 4) = -0.000967524647
        calculator.matrix(5, 5) = 0.581841385471
        calculator.matrix(6, 1) = -0.024304655245
        calculator.matrix(6, 2) = -0.012060356626
        calculator.matrix(6, 3) = 0.000236472285
        calculator.matrix(6, 4) = -0.001490881557
        calculator.matrix(6, 5) = -0.029637681207
        calculator.matrix(6, 6) = 0.050864823191
        calculator.matrix(7, 1) = -0.016746575921
        calculator.matrix(7, 2) = 0.003163396278
        calculator.matrix(7, 3) = 0.000066294039
        calculator.matrix(7, 4) = -0.006639067549
        calculator.matrix(7, 5) = -0.001917983517
        calculator.matrix(7, 6) = -0.001945664893
        calculator.matrix(7, 7) = 0.048522150432

        ' Upper triangle copied from the lower one; both halves must carry identical numbers.
        calculator.matrix(1, 1) = 0.112735490556
        calculator.matrix(1, 2) = -0.006152792638
        calculator.matrix(2, 2) = 0.057276655539
        calculator.matrix(1, 3) = -0.001860891489
        calculator.matrix(2, 3) = -0.000070479534
        calculator.matrix(3, 3) = 0.000042974478
        calculator.matrix(1, 4) = -0.011467792486
        calculator.matrix(2, 4) = -0.007471077217
        calculator.matrix(3, 4) = -0.00013426726
        calculator.matrix(4, 4) = 0.045507796622
        calculator.matrix(1, 5) = 0.000264712706
        calculator.matrix(2, 5) = 0.002003722367
        calculator.matrix(3, 5) = 0.000009377447
        calculator.matrix(4, 5) = -0.000967524647
        calculator.matrix(5, 5) = 0.581841385471
        calculator.matrix(1, 6) = -0.024304655245
        ' Example of the mirror: the lower block set matrix(6, 2) to -0.012060356626, and this
        ' line gives matrix(2, 6) the same value.
        calculator.matrix(2, 6) = -0.012060356626
        calculator.matrix(3, 6) = 0.000236472285
        calculator.matrix(4, 6) = -0.001490881557
        calculator.matrix(5, 6) = -0.029637681207
        calculator.matrix(6, 6) = 0.050864823191
        calculator.matrix(1, 7) = -0.016746575921
        calculator.matrix(2, 7) = 0.003163396278
        calculator.matrix(3, 7) = 0.000066294039
        calculator.matrix(4, 7) = -0.006639067549
        calculator.matrix(5, 7) = -0.001917983517
        calculator.matrix(6, 7) = -0.001945664893
        calculator.matrix(7, 7) = 0.048522150432
    End Sub


    ''' <summary>
    ''' Combined model, "≥ 40" category, 7 x 7. Paired with the "≥ 40" coefficients; lower triangle
    ''' first, then its mirror.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_gg40()
        ' Called from the "≥ 40" branch, paired with wert_no 0.89742. The 28 lower-block writes
        ' fill the same cells in the same order as every other combined-model loader, so only the
        ' numbers differ between categories.
        calculator.matrix(1, 1) = 0.114086691853
        calculator.matrix(2, 1) = -0.004560833433
        calculator.matrix(2, 2) = 0.078915728994
        calculator.matrix(3, 1) = -0.001893937853
        calculator.matrix(3, 2) = -0.00004947327
        calculator.matrix(3, 3) = 0.000043477302
        calculator.matrix(4, 1) = -0.011859352571
        calculator.matrix(4, 2) = -0.008733213396
        calculator.matrix(4, 3) = -0.000139412575
        calculator.matrix(4, 4) = 0.046239034738
        calculator.matrix(5, 1) = -0.000875663516
        calculator.matrix(5, 2) = 0.003522895253
        calculator.matrix(5, 3) = 0.000037279559
        calculator.matrix(5, 4) = -0.001263706213
        calculator.matrix(5, 5) = 0.584923916796
        calculator.matrix(6, 1) = -0.025490856057
        calculator.matrix(6, 2) = -0.00995964671
        calculator.matrix(6, 3) = 0.000234846908
        calculator.matrix(6, 4) = -0.0021561546
        calculator.matrix(6, 5) = -0.030170336868
        calculator.matrix(6, 6) = 0.05056225275
        calculator.matrix(7, 1) = -0.01694595703
        calculator.matrix(7, 2) = 0.001901896444
        calculator.matrix(7, 3) = 0.000072332945
        calculator.matrix(7, 4) = -0.00646539045
        calculator.matrix(7, 5) = -0.0019646011
        calculator.matrix(7, 6) = -0.001552642495
        calculator.matrix(7, 7) = 0.049142947734

        ' Mirror of the lower triangle; keep both halves equal when editing.
        calculator.matrix(1, 1) = 0.114086691853
        calculator.matrix(1, 2) = -0.004560833433
        calculator.matrix(2, 2) = 0.078915728994
        calculator.matrix(1, 3) = -0.001893937853
        calculator.matrix(2, 3) = -0.00004947327
        calculator.matrix(3, 3) = 0.000043477302
        calculator.matrix(1, 4) = -0.011859352571
        calculator.matrix(2, 4) = -0.008733213396
        calculator.matrix(3, 4) = -0.000139412575
        calculator.matrix(4, 4) = 0.046239034738
        calculator.matrix(1, 5) = -0.000875663516
        ' Example: matrix(5, 2) was set to 0.003522895253 above, and matrix(2, 5) receives the
        ' identical value here.
        calculator.matrix(2, 5) = 0.003522895253
        calculator.matrix(3, 5) = 0.000037279559
        calculator.matrix(4, 5) = -0.001263706213
        calculator.matrix(5, 5) = 0.584923916796
        calculator.matrix(1, 6) = -0.025490856057
        calculator.matrix(2, 6) = -0.00995964671
        calculator.matrix(3, 6) = 0.000234846908
        calculator.matrix(4, 6) = -0.0021561546
        calculator.matrix(5, 6) = -0.030170336868
        calculator.matrix(6, 6) = 0.05056225275
        calculator.matrix(1, 7) = -0.01694595703
        calculator.matrix(2, 7) = 0.001901896444
        calculator.matrix(3, 7) = 0.000072332945
        calculator.matrix(4, 7) = -0.00646539045
        calculator.matrix(5, 7) = -0.0019646011
        calculator.matrix(6, 7) = -0.001552642495
        calculator.matrix(7, 7) = 0.049142947734
    End Sub

    ''' <summary>
    ''' Combined model, "≥ 50" category, 7 x 7, paired with the "≥ 50" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_gg50()
        ' Called from the "≥ 50" branch together with wert_no 1.06976. Running it after a pneu or
        ' gen load replaces every cell those loads wrote, since their blocks lie inside rows and
        ' columns 1 to 7.
        calculator.matrix(1, 1) = 0.115029224512
        calculator.matrix(2, 1) = -0.00893240611
        calculator.matrix(2, 2) = 0.101379170814
        calculator.matrix(3, 1) = -0.001899372359
        calculator.matrix(3, 2) = -0.000003137284
        calculator.matrix(3, 3) = 0.000043501276
        calculator.matrix(4, 1) = -0.011535738281
        calculator.matrix(4, 2) = -0.008333878822
        calculator.matrix(4, 3) = -0.00014944188
        calculator.matrix(4, 4) = 0.046122787961
        calculator.matrix(5, 1) = -0.00071622558
        calculator.matrix(5, 2) = 0.000606342503
        calculator.matrix(5, 3) = 0.000049316591
        calculator.matrix(5, 4) = -0.001728586058
        calculator.matrix(5, 5) = 0.584156136123
        calculator.matrix(6, 1) = -0.025723697482
        calculator.matrix(6, 2) = -0.003830308672
        calculator.matrix(6, 3) = 0.000225397582
        calculator.matrix(6, 4) = -0.002892338041
        calculator.matrix(6, 5) = -0.029692963526
        calculator.matrix(6, 6) = 0.049521070229
        calculator.matrix(7, 1) = -0.01715043717
        calculator.matrix(7, 2) = 0.004839674906
        calculator.matrix(7, 3) = 0.000066822157
        calculator.matrix(7, 4) = -0.006604252077
        calculator.matrix(7, 5) = -0.002233630975
        calculator.matrix(7, 6) = -0.001434886685
        calculator.matrix(7, 7) = 0.049267796764

        ' Same numbers transposed into the upper triangle so that matrix(i, j) = matrix(j, i).
        calculator.matrix(1, 1) = 0.115029224512
        calculator.matrix(1, 2) = -0.00893240611
        calculator.matrix(2, 2) = 0.101379170814
        calculator.matrix(1, 3) = -0.001899372359
        calculator.matrix(2, 3) = -0.000003137284
        calculator.matrix(3, 3) = 0.000043501276
        calculator.matrix(1, 4) = -0.011535738281
        calculator.matrix(2, 4) = -0.008333878822
        calculator.matrix(3, 4) = -0.00014944188
        calculator.matrix(4, 4) = 0.046122787961
        calculator.matrix(1, 5) = -0.00071622558
        calculator.matrix(2, 5) = 0.000606342503
        calculator.matrix(3, 5) = 0.000049316591
        calculator.matrix(4, 5) = -0.001728586058
        calculator.matrix(5, 5) = 0.584156136123
        calculator.matrix(1, 6) = -0.025723697482
        calculator.matrix(2, 6) = -0.003830308672
        calculator.matrix(3, 6) = 0.000225397582
        calculator.matrix(4, 6) = -0.002892338041
        calculator.matrix(5, 6) = -0.029692963526
        calculator.matrix(6, 6) = 0.049521070229
        calculator.matrix(1, 7) = -0.01715043717
        ' Example: matrix(7, 2) holds 0.004839674906 from the lower block, and matrix(2, 7) gets
        ' the same number.
        calculator.matrix(2, 7) = 0.004839674906
        calculator.matrix(3, 7) = 0.000066822157
        calculator.matrix(4, 7) = -0.006604252077
        calculator.matrix(5, 7) = -0.002233630975
        calculator.matrix(6, 7) = -0.001434886685
        calculator.matrix(7, 7) = 0.049267796764
    End Sub
    ''' <summary>
    ''' Combined model, "≥ 60" category, 7 x 7, paired with the "≥ 60" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_gg60()
        ' Paired with the "≥ 60" coefficients, starting with wert_no 1.39746. When the user
        ' switches from one combined category to another, nothing is cleared first. Nothing needs
        ' to be, because all 49 cells of the 7 x 7 block are overwritten.
        calculator.matrix(1, 1) = 0.115721592576
        calculator.matrix(2, 1) = -0.005021735651
        calculator.matrix(2, 2) = 0.149359567922
        calculator.matrix(3, 1) = -0.001925591766
        calculator.matrix(3, 2) = -0.000013861846
        calculator.matrix(3, 3) = 0.00004397048
        calculator.matrix(4, 1) = -0.011790156259
        calculator.matrix(4, 2) = -0.013338490917
        calculator.matrix(4, 3) = -0.000144775685
        calculator.matrix(4, 4) = 0.047004637143
        calculator.matrix(5, 1) = -0.000663012209
        calculator.matrix(5, 2) = 0.001480331126
        calculator.matrix(5, 3) = 0.000058458211
        calculator.matrix(5, 4) = -0.003246021434
        calculator.matrix(5, 5) = 0.583891052253
        calculator.matrix(6, 1) = -0.026183982933
        calculator.matrix(6, 2) = -0.001745959121
        calculator.matrix(6, 3) = 0.00022884381
        calculator.matrix(6, 4) = -0.003271347421
        calculator.matrix(6, 5) = -0.02976453806
        calculator.matrix(6, 6) = 0.049795388881
        calculator.matrix(7, 1) = -0.017003034994
        calculator.matrix(7, 2) = 0.000806458733
        calculator.matrix(7, 3) = 0.000071759493
        calculator.matrix(7, 4) = -0.006421996052
        calculator.matrix(7, 5) = -0.001740810144
        calculator.matrix(7, 6) = -0.001350739752
        calculator.matrix(7, 7) = 0.049490699125

        ' Upper triangle mirrored from the block above; an entry changed in one half must be
        ' changed in the other.
        calculator.matrix(1, 1) = 0.115721592576
        calculator.matrix(1, 2) = -0.005021735651
        ' matrix(2, 2) receives 0.149359567922 a second time. The lower-block line and this one
        ' must carry the same number, or the value here wins.
        calculator.matrix(2, 2) = 0.149359567922
        calculator.matrix(1, 3) = -0.001925591766
        calculator.matrix(2, 3) = -0.000013861846
        calculator.matrix(3, 3) = 0.00004397048
        calculator.matrix(1, 4) = -0.011790156259
        calculator.matrix(2, 4) = -0.013338490917
        calculator.matrix(3, 4) = -0.000144775685
        calculator.matrix(4, 4) = 0.047004637143
        calculator.matrix(1, 5) = -0.000663012209
        calculator.matrix(2, 5) = 0.001480331126
        calculator.matrix(3, 5) = 0.000058458211
        calculator.matrix(4, 5) = -0.003246021434
        calculator.matrix(5, 5) = 0.583891052253
        calculator.matrix(1, 6) = -0.026183982933
        calculator.matrix(2, 6) = -0.001745959121
        calculator.matrix(3, 6) = 0.00022884381
        calculator.matrix(4, 6) = -0.003271347421
        calculator.matrix(5, 6) = -0.02976453806
        calculator.matrix(6, 6) = 0.049795388881
        calculator.matrix(1, 7) = -0.017003034994
        calculator.matrix(2, 7) = 0.000806458733
        calculator.matrix(3, 7) = 0.000071759493
        calculator.matrix(4, 7) = -0.006421996052
        calculator.matrix(5, 7) = -0.001740810144
        calculator.matrix(6, 7) = -0.001350739752
        calculator.matrix(7, 7) = 0.049490699125
    End Sub

    ''' <summary>
    ''' Combined model, "≥ 70" category, 7 x 7, paired with the "≥ 70" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_gg70()
        ' Called from the "≥ 70" branch, which sets wert_no to 1.32372 after this call. After a
        ' pneu load, this loader rewrites both the 4 x 4 corner that load replaced and rows 5 to 7
        ' that it left alone.
        calculator.matrix(1, 1) = 0.114045685366
        calculator.matrix(2, 1) = -0.004336807353
        calculator.matrix(2, 2) = 0.196159776597
        calculator.matrix(3, 1) = -0.001901637256
        calculator.matrix(3, 2) = 0.000040564521
        calculator.matrix(3, 3) = 0.000043445723
        calculator.matrix(4, 1) = -0.012076224559
        calculator.matrix(4, 2) = -0.017207184069
        calculator.matrix(4, 3) = -0.000141892498
        calculator.matrix(4, 4) = 0.046731530643
        calculator.matrix(5, 1) = 0.000732662197
        calculator.matrix(5, 2) = 0.006966014468
        calculator.matrix(5, 3) = 0.000022238841
        calculator.matrix(5, 4) = -0.002393973788
        calculator.matrix(5, 5) = 0.583426264285
        calculator.matrix(6, 1) = -0.025675062223
        calculator.matrix(6, 2) = -0.005488228998
        calculator.matrix(6, 3) = 0.000222606112
        calculator.matrix(6, 4) = -0.002731275864
        calculator.matrix(6, 5) = -0.030078215994
        calculator.matrix(6, 6) = 0.049495418831
        calculator.matrix(7, 1) = -0.016754419132
        calculator.matrix(7, 2) = 0.002105026048
        calculator.matrix(7, 3) = 0.000070562048
        calculator.matrix(7, 4) = -0.006379912217
        calculator.matrix(7, 5) = -0.002910576171
        calculator.matrix(7, 6) = -0.001439464023
        calculator.matrix(7, 7) = 0.049051326017

        ' Transposed copy of the lower triangle; the diagonal is rewritten with the same values.
        calculator.matrix(1, 1) = 0.114045685366
        calculator.matrix(1, 2) = -0.004336807353
        calculator.matrix(2, 2) = 0.196159776597
        calculator.matrix(1, 3) = -0.001901637256
        calculator.matrix(2, 3) = 0.000040564521
        calculator.matrix(3, 3) = 0.000043445723
        calculator.matrix(1, 4) = -0.012076224559
        calculator.matrix(2, 4) = -0.017207184069
        calculator.matrix(3, 4) = -0.000141892498
        calculator.matrix(4, 4) = 0.046731530643
        calculator.matrix(1, 5) = 0.000732662197
        calculator.matrix(2, 5) = 0.006966014468
        calculator.matrix(3, 5) = 0.000022238841
        calculator.matrix(4, 5) = -0.002393973788
        calculator.matrix(5, 5) = 0.583426264285
        calculator.matrix(1, 6) = -0.025675062223
        calculator.matrix(2, 6) = -0.005488228998
        calculator.matrix(3, 6) = 0.000222606112
        calculator.matrix(4, 6) = -0.002731275864
        ' Example: matrix(6, 5) is -0.030078215994 in the lower block, and matrix(5, 6) is set to
        ' the same value here.
        calculator.matrix(5, 6) = -0.030078215994
        calculator.matrix(6, 6) = 0.049495418831
        calculator.matrix(1, 7) = -0.016754419132
        calculator.matrix(2, 7) = 0.002105026048
        calculator.matrix(3, 7) = 0.000070562048
        calculator.matrix(4, 7) = -0.006379912217
        calculator.matrix(5, 7) = -0.002910576171
        calculator.matrix(6, 7) = -0.001439464023
        calculator.matrix(7, 7) = 0.049051326017
    End Sub

    ''' <summary>
    ''' Combined model, "≥ 80" category, 7 x 7, paired with the "≥ 80" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_gg80()
        ' Called from the "≥ 80" branch with wert_no 2.08712. It is the last of the ≥ categories
        ' in Werte_belegen_comb and follows the same 28 + 28 write pattern.
        calculator.matrix(1, 1) = 0.116369530585
        calculator.matrix(2, 1) = -0.011536521746
        calculator.matrix(2, 2) = 0.40465117569
        calculator.matrix(3, 1) = -0.001943966941
        calculator.matrix(3, 2) = 0.000188395238
        calculator.matrix(3, 3) = 0.000044299627
        calculator.matrix(4, 1) = -0.011897858855
        calculator.matrix(4, 2) = -0.017478934845
        calculator.matrix(4, 3) = -0.000148175456
        calculator.matrix(4, 4) = 0.046577471448
        calculator.matrix(5, 1) = -0.000055353748
        calculator.matrix(5, 2) = 0.008617364909
        calculator.matrix(5, 3) = 0.000043556196
        calculator.matrix(5, 4) = -0.002700073974
        calculator.matrix(5, 5) = 0.583517026272
        calculator.matrix(6, 1) = -0.02587573115
        calculator.matrix(6, 2) = -0.00536526691
        calculator.matrix(6, 3) = 0.000223526353
        calculator.matrix(6, 4) = -0.00336233188
        calculator.matrix(6, 5) = -0.030265049456
        calculator.matrix(6, 6) = 0.050066323104
        calculator.matrix(7, 1) = -0.017491671575
        calculator.matrix(7, 2) = 0.005895503203
        calculator.matrix(7, 3) = 0.000079626754
        calculator.matrix(7, 4) = -0.006415817153
        calculator.matrix(7, 5) = -0.002564634474
        calculator.matrix(7, 6) = -0.00129055515
        calculator.matrix(7, 7) = 0.049662610948

        ' Mirror of the lower triangle to keep the matrix symmetric.
        calculator.matrix(1, 1) = 0.116369530585
        calculator.matrix(1, 2) = -0.011536521746
        ' matrix(2, 2) is set again to 0.40465117569, the value the lower block gave it, so the
        ' cell does not change.
        calculator.matrix(2, 2) = 0.40465117569
        calculator.matrix(1, 3) = -0.001943966941
        calculator.matrix(2, 3) = 0.000188395238
        calculator.matrix(3, 3) = 0.000044299627
        calculator.matrix(1, 4) = -0.011897858855
        calculator.matrix(2, 4) = -0.017478934845
        calculator.matrix(3, 4) = -0.000148175456
        calculator.matrix(4, 4) = 0.046577471448
        calculator.matrix(1, 5) = -0.000055353748
        calculator.matrix(2, 5) = 0.008617364909
        calculator.matrix(3, 5) = 0.000043556196
        calculator.matrix(4, 5) = -0.002700073974
        calculator.matrix(5, 5) = 0.583517026272
        calculator.matrix(1, 6) = -0.02587573115
        calculator.matrix(2, 6) = -0.00536526691
        calculator.matrix(3, 6) = 0.000223526353
        calculator.matrix(4, 6) = -0.00336233188
        calculator.matrix(5, 6) = -0.030265049456
        calculator.matrix(6, 6) = 0.050066323104
        calculator.matrix(1, 7) = -0.017491671575
        calculator.matrix(2, 7) = 0.005895503203
        calculator.matrix(3, 7) = 0.000079626754
        calculator.matrix(4, 7) = -0.006415817153
        calculator.matrix(5, 7) = -0.002564634474
        calculator.matrix(6, 7) = -0.00129055515
        calculator.matrix(7, 7) = 0.049662610948
    End Sub

    ''' <summary>
    ''' Combined model, "≤ 10" category, 7 x 7, paired with the "≤ 10" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_kg10()
        ' Called from the "≤ 10" branch of Werte_belegen_comb, paired with wert_no -0.90538. The
        ' name ends in kg10 while the matching Case text is "≤ 10"; only that Case branch connects
        ' the two.
        calculator.matrix(1, 1) = 0.122021019124
        calculator.matrix(2, 1) = -0.028618444415
        calculator.matrix(2, 2) = 0.10663099189
        calculator.matrix(3, 1) = -0.001987509656
        calculator.matrix(3, 2) = 0.000320157065
        calculator.matrix(3, 3) = 0.000044392584
        calculator.matrix(4, 1) = -0.012528694203
        calculator.matrix(4, 2) = 0.001159849244
        calculator.matrix(4, 3) = -0.000146699814
        calculator.matrix(4, 4) = 0.044935090457
        calculator.matrix(5, 1) = 0.002802718896
        calculator.matrix(5, 2) = -0.013830037609
        calculator.matrix(5, 3) = -0.000014232412
        calculator.matrix(5, 4) = -0.000097882247
        calculator.matrix(5, 5) = 0.583774345669
        calculator.matrix(6, 1) = -0.027043975619
        calculator.matrix(6, 2) = 0.003238490445
        calculator.matrix(6, 3) = 0.000241914658
        calculator.matrix(6, 4) = -0.00332340211
        calculator.matrix(6, 5) = -0.029864241401
        calculator.matrix(6, 6) = 0.04897220163
        calculator.matrix(7, 1) = -0.017789538948
        calculator.matrix(7, 2) = 0.001974233475
        calculator.matrix(7, 3) = 0.000089339782
        calculator.matrix(7, 4) = -0.005949306866
        calculator.matrix(7, 5) = -0.001263033824
        calculator.matrix(7, 6) = -0.001206826778
        calculator.matrix(7, 7) = 0.04880013721

        ' Upper half copied from the lower half; both must stay identical.
        calculator.matrix(1, 1) = 0.122021019124
        ' Example: matrix(2, 1) was given -0.028618444415 above, and matrix(1, 2) receives the
        ' same value here.
        calculator.matrix(1, 2) = -0.028618444415
        calculator.matrix(2, 2) = 0.10663099189
        calculator.matrix(1, 3) = -0.001987509656
        calculator.matrix(2, 3) = 0.000320157065
        calculator.matrix(3, 3) = 0.000044392584
        calculator.matrix(1, 4) = -0.012528694203
        calculator.matrix(2, 4) = 0.001159849244
        calculator.matrix(3, 4) = -0.000146699814
        calculator.matrix(4, 4) = 0.044935090457
        calculator.matrix(1, 5) = 0.002802718896
        calculator.matrix(2, 5) = -0.013830037609
        calculator.matrix(3, 5) = -0.000014232412
        calculator.matrix(4, 5) = -0.000097882247
        calculator.matrix(5, 5) = 0.583774345669
        calculator.matrix(1, 6) = -0.027043975619
        calculator.matrix(2, 6) = 0.003238490445
        calculator.matrix(3, 6) = 0.000241914658
        calculator.matrix(4, 6) = -0.00332340211
        calculator.matrix(5, 6) = -0.029864241401
        calculator.matrix(6, 6) = 0.04897220163
        calculator.matrix(1, 7) = -0.017789538948
        calculator.matrix(2, 7) = 0.001974233475
        calculator.matrix(3, 7) = 0.000089339782
        calculator.matrix(4, 7) = -0.005949306866
        calculator.matrix(5, 7) = -0.001263033824
        calculator.matrix(6, 7) = -0.001206826778
        calculator.matrix(7, 7) = 0.04880013721
    End Sub

    ''' <summary>
    ''' Combined model, "≤ 16" category, 7 x 7, paired with the "≤ 16" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_comb_no_kg16()
        ' Called from the "≤ 16" branch, paired with wert_no -0.63722. It is the last
        ' combined-model loader in the class; the pneu loaders that follow write only the first
        ' four rows and columns.
        calculator.matrix(1, 1) = 0.128111004958
        calculator.matrix(2, 1) = -0.02667557844
        calculator.matrix(2, 2) = 0.047556814176
        calculator.matrix(3, 1) = -0.001957941737
        calculator.matrix(3, 2) = 0.000128853433
        calculator.matrix(3, 3) = 0.000043535343
        calculator.matrix(4, 1) = -0.013308990813
        calculator.matrix(4, 2) = 0.001823239769
        calculator.matrix(4, 3) = -0.000140172385
        calculator.matrix(4, 4) = 0.045148659743
        calculator.matrix(5, 1) = 0.005647255103
        calculator.matrix(5, 2) = -0.008458688735
        calculator.matrix(5, 3) = -0.000027627843
        calculator.matrix(5, 4) = -0.000392563353
        calculator.matrix(5, 5) = 0.586282317864
        calculator.matrix(6, 1) = -0.028699875545
        calculator.matrix(6, 2) = 0.00498232211
        calculator.matrix(6, 3) = 0.000240723765
        calculator.matrix(6, 4) = -0.003081856916
        calculator.matrix(6, 5) = -0.030663907318
        calculator.matrix(6, 6) = 0.049521690056
        calculator.matrix(7, 1) = -0.0177535097
        calculator.matrix(7, 2) = 0.001977457609
        calculator.matrix(7, 3) = 0.000080352946
        calculator.matrix(7, 4) = -0.006398881944
        calculator.matrix(7, 5) = -0.002339050696
        calculator.matrix(7, 6) = -0.00114060426
        calculator.matrix(7, 7) = 0.049114614783

        ' Transposed copy of the block above.
        calculator.matrix(1, 1) = 0.128111004958
        calculator.matrix(1, 2) = -0.02667557844
        calculator.matrix(2, 2) = 0.047556814176
        calculator.matrix(1, 3) = -0.001957941737
        calculator.matrix(2, 3) = 0.000128853433
        calculator.matrix(3, 3) = 0.000043535343
        calculator.matrix(1, 4) = -0.013308990813
        calculator.matrix(2, 4) = 0.001823239769
        calculator.matrix(3, 4) = -0.000140172385
        calculator.matrix(4, 4) = 0.045148659743
        ' Example: matrix(5, 1) and matrix(1, 5) both end up as 0.005647255103.
        calculator.matrix(1, 5) = 0.005647255103
        calculator.matrix(2, 5) = -0.008458688735
        calculator.matrix(3, 5) = -0.000027627843
        calculator.matrix(4, 5) = -0.000392563353
        calculator.matrix(5, 5) = 0.586282317864
        calculator.matrix(1, 6) = -0.028699875545
        calculator.matrix(2, 6) = 0.00498232211
        calculator.matrix(3, 6) = 0.000240723765
        calculator.matrix(4, 6) = -0.003081856916
        calculator.matrix(5, 6) = -0.030663907318
        calculator.matrix(6, 6) = 0.049521690056
        calculator.matrix(1, 7) = -0.0177535097
        calculator.matrix(2, 7) = 0.001977457609
        calculator.matrix(3, 7) = 0.000080352946
        calculator.matrix(4, 7) = -0.006398881944
        calculator.matrix(5, 7) = -0.002339050696
        calculator.matrix(6, 7) = -0.00114060426
        calculator.matrix(7, 7) = 0.049114614783
    End Sub
    ''' <summary>
    ''' pneu model, "≤ 10" category, 4 x 4. Indices 1 to 4 only; larger indices keep values from
    ''' earlier loads.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_kg10()
        ' Called from the "≤ 10" branch of Werte_belegen_pneu with wert_no -0.57155. Ten
        ' lower-block writes cover the 4 x 4 triangle, 1 + 2 + 3 + 4. Example: after comb "≤ 10"
        ' and then pneu "≤ 10", matrix(1, 1) is 0.03983747796, but matrix(5, 5) still holds the
        ' comb value 0.583774345669.
        calculator.matrix(1, 1) = 0.03983747796
        calculator.matrix(2, 1) = -0.01914404498
        calculator.matrix(2, 2) = 0.13083009668
        calculator.matrix(3, 1) = -0.029733214
        calculator.matrix(3, 2) = 0.00442829612
        calculator.matrix(3, 3) = 0.05563798331
        calculator.matrix(4, 1) = -0.02230194913
        calculator.matrix(4, 2) = 0.00281200964
        calculator.matrix(4, 3) = 0.00028581133
        calculator.matrix(4, 4) = 0.05980426779

        ' Upper triangle mirrored from the lower one, for example matrix(1, 2) = matrix(2, 1) =
        ' -0.01914404498.
        calculator.matrix(1, 1) = 0.03983747796
        calculator.matrix(1, 2) = -0.01914404498
        calculator.matrix(2, 2) = 0.13083009668
        calculator.matrix(1, 3) = -0.029733214
        calculator.matrix(2, 3) = 0.00442829612
        calculator.matrix(3, 3) = 0.05563798331
        calculator.matrix(1, 4) = -0.02230194913
        calculator.matrix(2, 4) = 0.00281200964
        calculator.matrix(3, 4) = 0.00028581133
        ' This last write completes the 16 cells of rows and columns 1 to 4. matrix(1, 5) and
        ' every other cell with an index above 4 are untouched by this loader.
        calculator.matrix(4, 4) = 0.05980426779
    End Sub

    ''' <summary>
    ''' pneu model, "≤ 16" category, 4 x 4, paired with the "≤ 16" coefficients of
    ''' Werte_belegen_pneu.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_kg16()
        ' Called from the "≤ 16" branch with wert_no -0.45217. Like each pneu loader, it makes 20
        ' writes: 10 on and below the diagonal, then 6 above it plus the 4 diagonal cells again.
        calculator.matrix(1, 1) = 0.048313423722
        calculator.matrix(2, 1) = -0.026189534288
        calculator.matrix(2, 2) = 0.059838461882
        calculator.matrix(3, 1) = -0.030325891128
        calculator.matrix(3, 2) = 0.003152697978
        calculator.matrix(3, 3) = 0.055787997631
        calculator.matrix(4, 1) = -0.024290448576
        calculator.matrix(4, 2) = 0.005587932225
        calculator.matrix(4, 3) = 0.0004048613
        calculator.matrix(4, 4) = 0.060582820143

        ' Mirror of the lower triangle; edit both halves together.
        calculator.matrix(1, 1) = 0.048313423722
        calculator.matrix(1, 2) = -0.026189534288
        calculator.matrix(2, 2) = 0.059838461882
        calculator.matrix(1, 3) = -0.030325891128
        calculator.matrix(2, 3) = 0.003152697978
        calculator.matrix(3, 3) = 0.055787997631
        calculator.matrix(1, 4) = -0.024290448576
        ' Example: matrix(4, 2) and matrix(2, 4) both get 0.005587932225.
        calculator.matrix(2, 4) = 0.005587932225
        calculator.matrix(3, 4) = 0.0004048613
        calculator.matrix(4, 4) = 0.060582820143
    End Sub

    ''' <summary>
    ''' pneu model, "exact" category, 4 x 4, paired with the "exact" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no()
        ' The pneu loader without a suffix, called from the "exact" branch of Werte_belegen_pneu
        ' with wert_no 0.01769. That branch is also the one that re-enables pneu_no.
        calculator.matrix(1, 1) = 0.049887036791
        calculator.matrix(2, 1) = -0.000570118791
        calculator.matrix(2, 2) = 0.000026061318
        calculator.matrix(3, 1) = -0.025467691382
        calculator.matrix(3, 2) = -0.00017633678
        calculator.matrix(3, 3) = 0.058789342671
        calculator.matrix(4, 1) = -0.019083517482
        calculator.matrix(4, 2) = -0.000149011278
        calculator.matrix(4, 3) = 0.000731756759
        calculator.matrix(4, 4) = 0.063325469991

        ' Same values transposed into the upper triangle.
        calculator.matrix(1, 1) = 0.049887036791
        calculator.matrix(1, 2) = -0.000570118791
        calculator.matrix(2, 2) = 0.000026061318
        calculator.matrix(1, 3) = -0.025467691382
        calculator.matrix(2, 3) = -0.00017633678
        calculator.matrix(3, 3) = 0.058789342671
        calculator.matrix(1, 4) = -0.019083517482
        calculator.matrix(2, 4) = -0.000149011278
        ' Example: matrix(4, 3) and matrix(3, 4) both hold 0.000731756759 after this line.
        calculator.matrix(3, 4) = 0.000731756759
        calculator.matrix(4, 4) = 0.063325469991

    End Sub

    ''' <summary>
    ''' pneu model, "≥ 30" category, 4 x 4.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_gg30()
        ' Called from the "≥ 30" branch with wert_no 0.52015. After gen "≥ 30" followed by pneu "≥
        ' 30", matrix(1, 1) is 0.038731551296, while matrix(6, 6) keeps the gen value
        ' 0.191813358551 and matrix(7, 7) keeps whatever an earlier comb load wrote.
        calculator.matrix(1, 1) = 0.038731551296
        calculator.matrix(2, 1) = -0.011316771426
        calculator.matrix(2, 2) = 0.072445081997
        calculator.matrix(3, 1) = -0.027874276146
        calculator.matrix(3, 2) = -0.007546148619
        calculator.matrix(3, 3) = 0.056475238169
        calculator.matrix(4, 1) = -0.019454735727
        calculator.matrix(4, 2) = -0.015539199341
        calculator.matrix(4, 3) = 0.001763145085
        calculator.matrix(4, 4) = 0.063462752728

        ' Upper half mirrored from the lower half.
        calculator.matrix(1, 1) = 0.038731551296
        calculator.matrix(1, 2) = -0.011316771426
        calculator.matrix(2, 2) = 0.072445081997
        calculator.matrix(1, 3) = -0.027874276146
        calculator.matrix(2, 3) = -0.007546148619
        calculator.matrix(3, 3) = 0.056475238169
        calculator.matrix(1, 4) = -0.019454735727
        ' Example: matrix(4, 2) was set to -0.015539199341 above, and matrix(2, 4) takes the same
        ' value.
        calculator.matrix(2, 4) = -0.015539199341
        calculator.matrix(3, 4) = 0.001763145085
        calculator.matrix(4, 4) = 0.063462752728
    End Sub

    ''' <summary>
    ''' pneu model, "≥ 40" category, 4 x 4.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_gg40()
        ' Called from the "≥ 40" branch with wert_no 0.85728. After comb "≥ 40" and then pneu "≥
        ' 40", matrix(5, 5) still holds 0.584923916796 and matrix(1, 5) still holds
        ' -0.000875663516 from the comb load.
        calculator.matrix(1, 1) = 0.038048636332
        calculator.matrix(2, 1) = -0.008520141395
        calculator.matrix(2, 2) = 0.096820462352
        calculator.matrix(3, 1) = -0.028307818922
        calculator.matrix(3, 2) = -0.011293693752
        calculator.matrix(3, 3) = 0.057686692856
        calculator.matrix(4, 1) = -0.021202974608
        calculator.matrix(4, 2) = -0.009862255935
        calculator.matrix(4, 3) = 0.001157000015
        calculator.matrix(4, 4) = 0.061897853419

        ' Transposed copy; keeps matrix(i, j) equal to matrix(j, i).
        calculator.matrix(1, 1) = 0.038048636332
        calculator.matrix(1, 2) = -0.008520141395
        calculator.matrix(2, 2) = 0.096820462352
        calculator.matrix(1, 3) = -0.028307818922
        ' Example: matrix(3, 2) and matrix(2, 3) both end up as -0.011293693752.
        calculator.matrix(2, 3) = -0.011293693752
        calculator.matrix(3, 3) = 0.057686692856
        calculator.matrix(1, 4) = -0.021202974608
        calculator.matrix(2, 4) = -0.009862255935
        calculator.matrix(3, 4) = 0.001157000015
        calculator.matrix(4, 4) = 0.061897853419
    End Sub

    ''' <summary>
    ''' pneu model, "≥ 50" category, 4 x 4.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_gg50()
        ' Called from the "≥ 50" branch with wert_no 1.02382. Switching from another pneu category
        ' overwrites all 16 cells of the 4 x 4 corner, so nothing of the previous pneu category
        ' remains within indices 1 to 4.
        calculator.matrix(1, 1) = 0.038439411459
        calculator.matrix(2, 1) = -0.010677824208
        calculator.matrix(2, 2) = 0.123720825436
        calculator.matrix(3, 1) = -0.028703389183
        calculator.matrix(3, 2) = -0.008486629341
        calculator.matrix(3, 3) = 0.05713509144
        calculator.matrix(4, 1) = -0.021840755016
        calculator.matrix(4, 2) = -0.003799763344
        calculator.matrix(4, 3) = 0.000207248608
        calculator.matrix(4, 4) = 0.061071127189


        ' Mirror of the lower triangle.
        calculator.matrix(1, 1) = 0.038439411459
        calculator.matrix(1, 2) = -0.010677824208
        calculator.matrix(2, 2) = 0.123720825436
        calculator.matrix(1, 3) = -0.028703389183
        calculator.matrix(2, 3) = -0.008486629341
        calculator.matrix(3, 3) = 0.05713509144
        ' Example: matrix(4, 1) and matrix(1, 4) both get -0.021840755016.
        calculator.matrix(1, 4) = -0.021840755016
        calculator.matrix(2, 4) = -0.003799763344
        calculator.matrix(3, 4) = 0.000207248608
        calculator.matrix(4, 4) = 0.061071127189
    End Sub

    ''' <summary>
    ''' pneu model, "≥ 60" category, 4 x 4.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_gg60()
        ' Called from the "≥ 60" branch of Werte_belegen_pneu, which sets wert_no to 1.18665 after
        ' this call.
        calculator.matrix(1, 1) = 0.037402214166
        calculator.matrix(2, 1) = -0.005124591762
        calculator.matrix(2, 2) = 0.169359739284
        calculator.matrix(3, 1) = -0.02866517857
        calculator.matrix(3, 2) = -0.017413127648
        calculator.matrix(3, 3) = 0.058365173578
        calculator.matrix(4, 1) = -0.021975256421
        calculator.matrix(4, 2) = -0.005626481519
        calculator.matrix(4, 3) = 0.000503298892
        calculator.matrix(4, 4) = 0.061277451408


        ' Upper triangle copied from the lower one; both halves must match.
        calculator.matrix(1, 1) = 0.037402214166
        calculator.matrix(1, 2) = -0.005124591762
        calculator.matrix(2, 2) = 0.169359739284
        calculator.matrix(1, 3) = -0.02866517857
        ' Example: matrix(3, 2) was given -0.017413127648 above, and matrix(2, 3) receives it
        ' here.
        calculator.matrix(2, 3) = -0.017413127648
        calculator.matrix(3, 3) = 0.058365173578
        calculator.matrix(1, 4) = -0.021975256421
        calculator.matrix(2, 4) = -0.005626481519
        calculator.matrix(3, 4) = 0.000503298892
        calculator.matrix(4, 4) = 0.061277451408
    End Sub

    ''' <summary>
    ''' pneu model, "≥ 70" category, 4 x 4.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_gg70()
        ' Called from the "≥ 70" branch with wert_no 1.094, using the same 20-write layout as the
        ' other pneu loaders.
        calculator.matrix(1, 1) = 0.037060872932
        calculator.matrix(2, 1) = -0.003831333055
        calculator.matrix(2, 2) = 0.18795048156
        calculator.matrix(3, 1) = -0.028683318078
        calculator.matrix(3, 2) = -0.017238147928
        calculator.matrix(3, 3) = 0.057774900078
        calculator.matrix(4, 1) = -0.021860178238
        calculator.matrix(4, 2) = -0.008664137043
        calculator.matrix(4, 3) = 0.000902866427
        calculator.matrix(4, 4) = 0.061198586791

        ' Mirror of the lower triangle.
        calculator.matrix(1, 1) = 0.037060872932
        calculator.matrix(1, 2) = -0.003831333055
        ' matrix(2, 2) is written again with 0.18795048156, the number from the lower block, so
        ' the cell keeps that value.
        calculator.matrix(2, 2) = 0.18795048156
        calculator.matrix(1, 3) = -0.028683318078
        calculator.matrix(2, 3) = -0.017238147928
        calculator.matrix(3, 3) = 0.057774900078
        calculator.matrix(1, 4) = -0.021860178238
        calculator.matrix(2, 4) = -0.008664137043
        calculator.matrix(3, 4) = 0.000902866427
        calculator.matrix(4, 4) = 0.061198586791
    End Sub

    ''' <summary>
    ''' pneu model, "≥ 80" category, 4 x 4.
    ''' </summary>
    Sub belegen_kovarianz_pneu_no_gg80()
        ' Called from the "≥ 80" branch with wert_no 1.83619. It is the last pneu loader; the 6 x
        ' 6 gen loaders follow.
        calculator.matrix(1, 1) = 0.037391440908
        calculator.matrix(2, 1) = -0.004665080415
        calculator.matrix(2, 2) = 0.330757534659
        calculator.matrix(3, 1) = -0.029074454849
        calculator.matrix(3, 2) = -0.014958622421
        calculator.matrix(3, 3) = 0.057896454081
        calculator.matrix(4, 1) = -0.022120339512
        calculator.matrix(4, 2) = -0.00796553648
        calculator.matrix(4, 3) = 0.000155997662
        calculator.matrix(4, 4) = 0.062234166744

        ' Transposed copy of the block above.
        calculator.matrix(1, 1) = 0.037391440908
        calculator.matrix(1, 2) = -0.004665080415
        calculator.matrix(2, 2) = 0.330757534659
        calculator.matrix(1, 3) = -0.029074454849
        calculator.matrix(2, 3) = -0.014958622421
        calculator.matrix(3, 3) = 0.057896454081
        calculator.matrix(1, 4) = -0.022120339512
        calculator.matrix(2, 4) = -0.00796553648
        calculator.matrix(3, 4) = 0.000155997662
        ' After this final write, matrix(4, 4) is 0.062234166744. Every cell with an index of 5 or
        ' more keeps the value from earlier loads.
        calculator.matrix(4, 4) = 0.062234166744
    End Sub

    ''' <summary>
    ''' gen model, "≥ 30" category, 6 x 6. Row and column 7 are not written and keep earlier
    ''' content.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_gg30()
        ' Called from the "≥ 30" branch of Werte_belegen_gen with wert_no 0.56715. It makes 21
        ' lower-block writes and 21 mirror writes, 6 of them on the diagonal. Example: after comb
        ' "≥ 30" then gen "≥ 30", matrix(1, 1) is 0.512099150298, while matrix(7, 7) stays
        ' 0.048522150432 and matrix(1, 7) stays -0.016746575921.
        calculator.matrix(1, 1) = 0.512099150298
        calculator.matrix(2, 1) = -0.03394527868
        calculator.matrix(2, 2) = 0.220227615039
        calculator.matrix(3, 1) = -0.008221934487
        calculator.matrix(3, 2) = -0.000245446509
        calculator.matrix(3, 3) = 0.000176365584
        calculator.matrix(4, 1) = -0.014918040311
        calculator.matrix(4, 2) = -0.027375172381
        calculator.matrix(4, 3) = -0.000385928395
        calculator.matrix(4, 4) = 0.369971299979
        calculator.matrix(5, 1) = -0.096873563578
        calculator.matrix(5, 2) = -0.013659836627
        calculator.matrix(5, 3) = 0.001146562993
        calculator.matrix(5, 4) = -0.00969527072
        calculator.matrix(5, 5) = 0.210480911283
        calculator.matrix(6, 1) = -0.123552703727
        calculator.matrix(6, 2) = -0.01661674542
        calculator.matrix(6, 3) = 0.000707243869
        calculator.matrix(6, 4) = -0.015922514803
        calculator.matrix(6, 5) = -0.032805365859
        calculator.matrix(6, 6) = 0.191813358551

        ' Upper triangle mirrored from the lower one, for example matrix(1, 2) = matrix(2, 1) =
        ' -0.03394527868.
        calculator.matrix(1, 1) = 0.512099150298
        calculator.matrix(1, 2) = -0.03394527868
        calculator.matrix(2, 2) = 0.220227615039
        calculator.matrix(1, 3) = -0.008221934487
        calculator.matrix(2, 3) = -0.000245446509
        calculator.matrix(3, 3) = 0.000176365584
        calculator.matrix(1, 4) = -0.014918040311
        calculator.matrix(2, 4) = -0.027375172381
        calculator.matrix(3, 4) = -0.000385928395
        calculator.matrix(4, 4) = 0.369971299979
        calculator.matrix(1, 5) = -0.096873563578
        calculator.matrix(2, 5) = -0.013659836627
        calculator.matrix(3, 5) = 0.001146562993
        calculator.matrix(4, 5) = -0.00969527072
        calculator.matrix(5, 5) = 0.210480911283
        calculator.matrix(1, 6) = -0.123552703727
        calculator.matrix(2, 6) = -0.01661674542
        calculator.matrix(3, 6) = 0.000707243869
        calculator.matrix(4, 6) = -0.015922514803
        calculator.matrix(5, 6) = -0.032805365859
        ' This last write sets matrix(6, 6) to 0.191813358551. All 36 cells of the 6 x 6 block are
        ' then set, and row and column 7 are left as they were.
        calculator.matrix(6, 6) = 0.191813358551
    End Sub
    ''' <summary>
    ''' gen model, "≥ 40" category, 6 x 6, paired with the "≥ 40" coefficients of Werte_belegen_gen.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_gg40()
        ' Called from the "≥ 40" branch with wert_no 1.02722. A gen load covers the whole 4 x 4
        ' corner a pneu load wrote, so a gen load after a pneu load replaces every pneu cell.
        calculator.matrix(1, 1) = 0.525476777489
        calculator.matrix(2, 1) = -0.025415909835
        calculator.matrix(2, 2) = 0.285794267495
        calculator.matrix(3, 1) = -0.008521740974
        calculator.matrix(3, 2) = -0.000261328981
        calculator.matrix(3, 3) = 0.000182015561
        calculator.matrix(4, 1) = -0.020481495651
        calculator.matrix(4, 2) = -0.017295591453
        calculator.matrix(4, 3) = -0.000286665807
        calculator.matrix(4, 4) = 0.378573998947
        calculator.matrix(5, 1) = -0.099669889025
        calculator.matrix(5, 2) = -0.020089307396
        calculator.matrix(5, 3) = 0.001175692631
        calculator.matrix(5, 4) = -0.010594272881
        calculator.matrix(5, 5) = 0.21571828075
        calculator.matrix(6, 1) = -0.129781803619
        calculator.matrix(6, 2) = -0.018789470511
        calculator.matrix(6, 3) = 0.000768245501
        calculator.matrix(6, 4) = -0.021802974823
        calculator.matrix(6, 5) = -0.030653993016
        calculator.matrix(6, 6) = 0.195686991857

        ' Mirror of the lower triangle; edit both halves together.
        calculator.matrix(1, 1) = 0.525476777489
        calculator.matrix(1, 2) = -0.025415909835
        calculator.matrix(2, 2) = 0.285794267495
        calculator.matrix(1, 3) = -0.008521740974
        calculator.matrix(2, 3) = -0.000261328981
        calculator.matrix(3, 3) = 0.000182015561
        calculator.matrix(1, 4) = -0.020481495651
        calculator.matrix(2, 4) = -0.017295591453
        calculator.matrix(3, 4) = -0.000286665807
        calculator.matrix(4, 4) = 0.378573998947
        ' Example: matrix(5, 1) and matrix(1, 5) both hold -0.099669889025.
        calculator.matrix(1, 5) = -0.099669889025
        calculator.matrix(2, 5) = -0.020089307396
        calculator.matrix(3, 5) = 0.001175692631
        calculator.matrix(4, 5) = -0.010594272881
        calculator.matrix(5, 5) = 0.21571828075
        calculator.matrix(1, 6) = -0.129781803619
        calculator.matrix(2, 6) = -0.018789470511
        calculator.matrix(3, 6) = 0.000768245501
        calculator.matrix(4, 6) = -0.021802974823
        calculator.matrix(5, 6) = -0.030653993016
        calculator.matrix(6, 6) = 0.195686991857
    End Sub

    ''' <summary>
    ''' gen model, "≥ 50" category, 6 x 6.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_gg50()
        ' Called from the "≥ 50" branch with wert_no 1.53218. The cell order matches the other gen
        ' loaders, so a new category can be added by copying one and changing only the numbers.
        calculator.matrix(1, 1) = 0.536079485188
        calculator.matrix(2, 1) = -0.040009830598
        calculator.matrix(2, 2) = 0.415718417311
        calculator.matrix(3, 1) = -0.008653434237
        calculator.matrix(3, 2) = 0.000136693553
        calculator.matrix(3, 3) = 0.000182062803
        calculator.matrix(4, 1) = -0.023141865223
        calculator.matrix(4, 2) = 0.012230396897
        calculator.matrix(4, 3) = -0.000316907778
        calculator.matrix(4, 4) = 0.384358271286
        calculator.matrix(5, 1) = -0.090639631023
        calculator.matrix(5, 2) = -0.042606746788
        calculator.matrix(5, 3) = 0.00097262425
        calculator.matrix(5, 4) = -0.021563037577
        calculator.matrix(5, 5) = 0.220757251714
        calculator.matrix(6, 1) = -0.13750971
        calculator.matrix(6, 2) = -0.011754161563
        calculator.matrix(6, 3) = 0.000896785477
        calculator.matrix(6, 4) = -0.019252903858
        calculator.matrix(6, 5) = -0.031739111507
        calculator.matrix(6, 6) = 0.198868034057

        ' Transposed copy of the block above.
        calculator.matrix(1, 1) = 0.536079485188
        calculator.matrix(1, 2) = -0.040009830598
        calculator.matrix(2, 2) = 0.415718417311
        calculator.matrix(1, 3) = -0.008653434237
        calculator.matrix(2, 3) = 0.000136693553
        calculator.matrix(3, 3) = 0.000182062803
        calculator.matrix(1, 4) = -0.023141865223
        calculator.matrix(2, 4) = 0.012230396897
        calculator.matrix(3, 4) = -0.000316907778
        calculator.matrix(4, 4) = 0.384358271286
        calculator.matrix(1, 5) = -0.090639631023
        calculator.matrix(2, 5) = -0.042606746788
        calculator.matrix(3, 5) = 0.00097262425
        calculator.matrix(4, 5) = -0.021563037577
        calculator.matrix(5, 5) = 0.220757251714
        ' Example: matrix(6, 1) and matrix(1, 6) both get -0.13750971. This literal has fewer
        ' digits than its neighbours but is the same number in both halves.
        calculator.matrix(1, 6) = -0.13750971
        calculator.matrix(2, 6) = -0.011754161563
        calculator.matrix(3, 6) = 0.000896785477
        calculator.matrix(4, 6) = -0.019252903858
        calculator.matrix(5, 6) = -0.031739111507
        calculator.matrix(6, 6) = 0.198868034057
    End Sub

    ''' <summary>
    ''' gen model, "≥ 60" category, 6 x 6.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_gg60()
        ' Called from the "≥ 60" branch of Werte_belegen_gen, which sets wert_no to 1.91311 after
        ' this call.
        calculator.matrix(1, 1) = 0.542388424845
        calculator.matrix(2, 1) = -0.005983931993
        calculator.matrix(2, 2) = 0.66819319388
        calculator.matrix(3, 1) = -0.008775766346
        calculator.matrix(3, 2) = -0.000670624038
        calculator.matrix(3, 3) = 0.00018513497
        calculator.matrix(4, 1) = -0.028502915977
        calculator.matrix(4, 2) = 0.02182098959
        calculator.matrix(4, 3) = -0.000244048861
        calculator.matrix(4, 4) = 0.381397892256
        calculator.matrix(5, 1) = -0.088632054777
        calculator.matrix(5, 2) = -0.093833502546
        calculator.matrix(5, 3) = 0.000982384418
        calculator.matrix(5, 4) = -0.024739421075
        calculator.matrix(5, 5) = 0.230261633673
        calculator.matrix(6, 1) = -0.146661848258
        calculator.matrix(6, 2) = 0.018398820419
        calculator.matrix(6, 3) = 0.000985845893
        calculator.matrix(6, 4) = -0.013982516393
        calculator.matrix(6, 5) = -0.034613017598
        calculator.matrix(6, 6) = 0.20043436737

        ' Upper half copied from the lower half.
        calculator.matrix(1, 1) = 0.542388424845
        calculator.matrix(1, 2) = -0.005983931993
        calculator.matrix(2, 2) = 0.66819319388
        calculator.matrix(1, 3) = -0.008775766346
        calculator.matrix(2, 3) = -0.000670624038
        calculator.matrix(3, 3) = 0.00018513497
        calculator.matrix(1, 4) = -0.028502915977
        calculator.matrix(2, 4) = 0.02182098959
        calculator.matrix(3, 4) = -0.000244048861
        calculator.matrix(4, 4) = 0.381397892256
        calculator.matrix(1, 5) = -0.088632054777
        ' Example: matrix(5, 2) was set to -0.093833502546 above, and matrix(2, 5) receives the
        ' same value.
        calculator.matrix(2, 5) = -0.093833502546
        calculator.matrix(3, 5) = 0.000982384418
        calculator.matrix(4, 5) = -0.024739421075
        calculator.matrix(5, 5) = 0.230261633673
        calculator.matrix(1, 6) = -0.146661848258
        calculator.matrix(2, 6) = 0.018398820419
        calculator.matrix(3, 6) = 0.000985845893
        calculator.matrix(4, 6) = -0.013982516393
        calculator.matrix(5, 6) = -0.034613017598
        calculator.matrix(6, 6) = 0.20043436737
    End Sub

    ''' <summary>
    ''' gen model, "≥ 70" category, 6 x 6.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_gg70()
        ' Called from the "≥ 70" branch with wert_no 1.88802, using the 21 + 21 write layout of
        ' the gen loaders.
        calculator.matrix(1, 1) = 0.52949583344
        calculator.matrix(2, 1) = -0.084802619925
        calculator.matrix(2, 2) = 1.416864552734
        calculator.matrix(3, 1) = -0.008685686943
        calculator.matrix(3, 2) = 0.001533657317
        calculator.matrix(3, 3) = 0.000184089499
        calculator.matrix(4, 1) = -0.022099424644
        calculator.matrix(4, 2) = -0.021870530371
        calculator.matrix(4, 3) = -0.000366638351
        calculator.matrix(4, 4) = 0.369568741842
        calculator.matrix(5, 1) = -0.088302232804
        calculator.matrix(5, 2) = -0.074383778762
        calculator.matrix(5, 3) = 0.000950623036
        calculator.matrix(5, 4) = -0.017814238604
        calculator.matrix(5, 5) = 0.218853080826
        calculator.matrix(6, 1) = -0.135430165336
        calculator.matrix(6, 2) = -0.000815971841
        calculator.matrix(6, 3) = 0.000859239497
        calculator.matrix(6, 4) = -0.013358811995
        calculator.matrix(6, 5) = -0.035080423929
        calculator.matrix(6, 6) = 0.194237575318

        ' Mirror of the lower triangle.
        calculator.matrix(1, 1) = 0.52949583344
        calculator.matrix(1, 2) = -0.084802619925
        ' matrix(2, 2) is written again with 1.416864552734, the number from the lower block, so
        ' the cell is unchanged.
        calculator.matrix(2, 2) = 1.416864552734
        calculator.matrix(1, 3) = -0.008685686943
        calculator.matrix(2, 3) = 0.001533657317
        calculator.matrix(3, 3) = 0.000184089499
        calculator.matrix(1, 4) = -0.022099424644
        calculator.matrix(2, 4) = -0.021870530371
        calculator.matrix(3, 4) = -0.000366638351
        calculator.matrix(4, 4) = 0.369568741842
        calculator.matrix(1, 5) = -0.088302232804
        calculator.matrix(2, 5) = -0.074383778762
        calculator.matrix(3, 5) = 0.000950623036
        calculator.matrix(4, 5) = -0.017814238604
        calculator.matrix(5, 5) = 0.218853080826
        calculator.matrix(1, 6) = -0.135430165336
        calculator.matrix(2, 6) = -0.000815971841
        calculator.matrix(3, 6) = 0.000859239497
        calculator.matrix(4, 6) = -0.013358811995
        calculator.matrix(5, 6) = -0.035080423929
        calculator.matrix(6, 6) = 0.194237575318
    End Sub

    ''' <summary>
    ''' gen model, "≥ 80" category, 6 x 6.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_gg80()
        ' Called from the "≥ 80" branch of Werte_belegen_gen, which sets the six gen coefficients
        ' after this call returns.
        calculator.matrix(1, 1) = 0.532309032769
        calculator.matrix(2, 1) = -0.043559743977
        calculator.matrix(2, 2) = 271553465.884958
        calculator.matrix(3, 1) = -0.008756611356
        calculator.matrix(3, 2) = 0.00096683443
        calculator.matrix(3, 3) = 0.000186052986
        calculator.matrix(4, 1) = -0.033963809425
        calculator.matrix(4, 2) = -0.05727852291
        calculator.matrix(4, 3) = -0.000142060532
        calculator.matrix(4, 4) = 0.372323889635
        calculator.matrix(5, 1) = -0.092779254358
        calculator.matrix(5, 2) = -0.040238146786
        calculator.matrix(5, 3) = 0.000973891352
        calculator.matrix(5, 4) = -0.017072549241
        calculator.matrix(5, 5) = 0.212980007888
        calculator.matrix(6, 1) = -0.13534347107
        calculator.matrix(6, 2) = -0.036427550781
        calculator.matrix(6, 3) = 0.00087093861
        calculator.matrix(6, 4) = -0.011477064781
        calculator.matrix(6, 5) = -0.032144786207
        calculator.matrix(6, 6) = 0.193586055858

        ' Transposed copy; both halves must carry the same numbers.
        calculator.matrix(1, 1) = 0.532309032769
        calculator.matrix(1, 2) = -0.043559743977
        calculator.matrix(2, 2) = 271553465.884958
        calculator.matrix(1, 3) = -0.008756611356
        calculator.matrix(2, 3) = 0.00096683443
        calculator.matrix(3, 3) = 0.000186052986
        calculator.matrix(1, 4) = -0.033963809425
        ' Example: matrix(4, 2) and matrix(2, 4) both end up as -0.05727852291.
        calculator.matrix(2, 4) = -0.05727852291
        calculator.matrix(3, 4) = -0.000142060532
        calculator.matrix(4, 4) = 0.372323889635
        calculator.matrix(1, 5) = -0.092779254358
        calculator.matrix(2, 5) = -0.040238146786
        calculator.matrix(3, 5) = 0.000973891352
        calculator.matrix(4, 5) = -0.017072549241
        calculator.matrix(5, 5) = 0.212980007888
        calculator.matrix(1, 6) = -0.13534347107
        calculator.matrix(2, 6) = -0.036427550781
        calculator.matrix(3, 6) = 0.00087093861
        calculator.matrix(4, 6) = -0.011477064781
        calculator.matrix(5, 6) = -0.032144786207
        calculator.matrix(6, 6) = 0.193586055858
    End Sub

    ''' <summary>
    ''' gen model, "exact" category, 6 x 6, paired with the "exact" coefficients.
    ''' </summary>
    Sub belegen_kovarianz_gen_no()
        ' Called from the "exact" branch of Werte_belegen_gen with wert_no 0.03003; that branch
        ' also re-enables gen_no. The loader's position in the class has no effect, since only the
        ' Case branch decides which loader runs.
        calculator.matrix(1, 1) = 0.590098942714
        calculator.matrix(2, 1) = -0.002678413382
        calculator.matrix(2, 2) = 0.000137898361
        calculator.matrix(3, 1) = -0.008607384856
        calculator.matrix(3, 2) = -0.000006127189
        calculator.matrix(3, 3) = 0.000184302849
        calculator.matrix(4, 1) = -0.042517182289
        calculator.matrix(4, 2) = 0.000245497215
        calculator.matrix(4, 3) = 0.000039785876
        calculator.matrix(4, 4) = 0.406490063546
        calculator.matrix(5, 1) = -0.083315857958
        calculator.matrix(5, 2) = -0.000893697237
        calculator.matrix(5, 3) = 0.001142592481
        calculator.matrix(5, 4) = -0.021088921411
        calculator.matrix(5, 5) = 0.228512065812
        calculator.matrix(6, 1) = -0.129284465983
        calculator.matrix(6, 2) = -0.000466728779
        calculator.matrix(6, 3) = 0.000849086494
        calculator.matrix(6, 4) = -0.021342904892
        calculator.matrix(6, 5) = -0.028212805416
        calculator.matrix(6, 6) = 0.202265924699

        ' Mirror of the lower triangle to keep the matrix symmetric.
        calculator.matrix(1, 1) = 0.590098942714
        calculator.matrix(1, 2) = -0.002678413382
        calculator.matrix(2, 2) = 0.000137898361
        calculator.matrix(1, 3) = -0.008607384856
        calculator.matrix(2, 3) = -0.000006127189
        calculator.matrix(3, 3) = 0.000184302849
        ' Example: matrix(4, 1) was set to -0.042517182289 above, and matrix(1, 4) takes the same
        ' number.
        calculator.matrix(1, 4) = -0.042517182289
        calculator.matrix(2, 4) = 0.000245497215
        calculator.matrix(3, 4) = 0.000039785876
        calculator.matrix(4, 4) = 0.406490063546
        calculator.matrix(1, 5) = -0.083315857958
        calculator.matrix(2, 5) = -0.000893697237
        calculator.matrix(3, 5) = 0.001142592481
        calculator.matrix(4, 5) = -0.021088921411
        calculator.matrix(5, 5) = 0.228512065812
        calculator.matrix(1, 6) = -0.129284465983
        calculator.matrix(2, 6) = -0.000466728779
        calculator.matrix(3, 6) = 0.000849086494
        calculator.matrix(4, 6) = -0.021342904892
        calculator.matrix(5, 6) = -0.028212805416
        calculator.matrix(6, 6) = 0.202265924699
    End Sub

    ''' <summary>
    ''' gen model, "≤ 10" category, 6 x 6.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_kg10()
        ' Called from the "≤ 10" branch of Werte_belegen_gen with wert_no -0.95766. It fills the
        ' same 36 cells as every gen loader.
        calculator.matrix(1, 1) = 0.533676227737
        calculator.matrix(2, 1) = -0.079070096901
        calculator.matrix(2, 2) = 0.349106437413
        calculator.matrix(3, 1) = -0.008515421168
        calculator.matrix(3, 2) = 0.000617159017
        calculator.matrix(3, 3) = 0.00017891629
        calculator.matrix(4, 1) = -0.006596414962
        calculator.matrix(4, 2) = -0.056672381068
        calculator.matrix(4, 3) = -0.000585158788
        calculator.matrix(4, 4) = 0.374547607494
        calculator.matrix(5, 1) = -0.109226637696
        calculator.matrix(5, 2) = 0.025692028542
        calculator.matrix(5, 3) = 0.001222371642
        calculator.matrix(5, 4) = -0.015651396868
        calculator.matrix(5, 5) = 0.213054506742
        calculator.matrix(6, 1) = -0.123754558049
        calculator.matrix(6, 2) = -0.004727173736
        calculator.matrix(6, 3) = 0.000639097146
        calculator.matrix(6, 4) = -0.012664587473
        calculator.matrix(6, 5) = -0.032723763796
        calculator.matrix(6, 6) = 0.190975900853

        ' Upper triangle mirrored from the lower one.
        calculator.matrix(1, 1) = 0.533676227737
        calculator.matrix(1, 2) = -0.079070096901
        calculator.matrix(2, 2) = 0.349106437413
        calculator.matrix(1, 3) = -0.008515421168
        calculator.matrix(2, 3) = 0.000617159017
        calculator.matrix(3, 3) = 0.00017891629
        calculator.matrix(1, 4) = -0.006596414962
        calculator.matrix(2, 4) = -0.056672381068
        calculator.matrix(3, 4) = -0.000585158788
        calculator.matrix(4, 4) = 0.374547607494
        calculator.matrix(1, 5) = -0.109226637696
        ' Example: matrix(5, 2) and matrix(2, 5) both get 0.025692028542.
        calculator.matrix(2, 5) = 0.025692028542
        calculator.matrix(3, 5) = 0.001222371642
        calculator.matrix(4, 5) = -0.015651396868
        calculator.matrix(5, 5) = 0.213054506742
        calculator.matrix(1, 6) = -0.123754558049
        calculator.matrix(2, 6) = -0.004727173736
        calculator.matrix(3, 6) = 0.000639097146
        calculator.matrix(4, 6) = -0.012664587473
        calculator.matrix(5, 6) = -0.032723763796
        calculator.matrix(6, 6) = 0.190975900853
    End Sub

    ''' <summary>
    ''' gen model, "≤ 16" category, 6 x 6.
    ''' </summary>
    Sub belegen_kovarianz_gen_no_kg16()
        ' Called from the "≤ 16" branch with wert_no -1.04678. It is the last loader in the class
        ' and follows the same lower-then-mirror order.
        calculator.matrix(1, 1) = 0.578362579741
        calculator.matrix(2, 1) = -0.111519889635
        calculator.matrix(2, 2) = 0.195896542988
        calculator.matrix(3, 1) = -0.008406780621
        calculator.matrix(3, 2) = 0.00013972008
        calculator.matrix(3, 3) = 0.000178010318
        calculator.matrix(4, 1) = -0.019564055882
        calculator.matrix(4, 2) = -0.012260090254
        calculator.matrix(4, 3) = -0.000329971464
        calculator.matrix(4, 4) = 0.385136259113
        calculator.matrix(5, 1) = -0.111862674214
        calculator.matrix(5, 2) = 0.018203535091
        calculator.matrix(5, 3) = 0.001161202649
        calculator.matrix(5, 4) = -0.008454925789
        calculator.matrix(5, 5) = 0.22095695831
        calculator.matrix(6, 1) = -0.145514565675
        calculator.matrix(6, 2) = 0.033661555809
        calculator.matrix(6, 3) = 0.000613738051
        calculator.matrix(6, 4) = -0.019875833747
        calculator.matrix(6, 5) = -0.032385787537
        calculator.matrix(6, 6) = 0.203374721395

        ' Transposed copy of the block above; change an entry in both places or not at all.
        calculator.matrix(1, 1) = 0.578362579741
        calculator.matrix(1, 2) = -0.111519889635
        calculator.matrix(2, 2) = 0.195896542988
        calculator.matrix(1, 3) = -0.008406780621
        calculator.matrix(2, 3) = 0.00013972008
        calculator.matrix(3, 3) = 0.000178010318
        calculator.matrix(1, 4) = -0.019564055882
        calculator.matrix(2, 4) = -0.012260090254
        calculator.matrix(3, 4) = -0.000329971464
        calculator.matrix(4, 4) = 0.385136259113
        calculator.matrix(1, 5) = -0.111862674214
        calculator.matrix(2, 5) = 0.018203535091
        calculator.matrix(3, 5) = 0.001161202649
        calculator.matrix(4, 5) = -0.008454925789
        calculator.matrix(5, 5) = 0.22095695831
        calculator.matrix(1, 6) = -0.145514565675
        ' Example: matrix(6, 2) was given 0.033661555809 in the lower block, and matrix(2, 6)
        ' receives the same value.
        calculator.matrix(2, 6) = 0.033661555809
        calculator.matrix(3, 6) = 0.000613738051
        calculator.matrix(4, 6) = -0.019875833747
        calculator.matrix(5, 6) = -0.032385787537
        ' This final write leaves matrix(6, 6) at 0.203374721395. Row and column 7 still hold what
        ' the last comb load put there.
        calculator.matrix(6, 6) = 0.203374721395
    End Sub
End Class
