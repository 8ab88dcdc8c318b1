''' <summary>
''' Computes the result fields of the calculator form from the coefficients, inputs, vektor and
''' matrix that the CALCULATE handlers and belegen have set. Like belegen, it reads and writes the
''' form's default instance. p, KI_u, KI_o, KI_u_wilson and KI_o_wilson are percentages.
''' </summary>
Public Class rechnen
    ''' <summary>
    ''' Normal quantile for a two-sided 95% interval.
    ''' </summary>
    Const z As Double = 1.96

    ''' <summary>
    ''' Logistic model: p = 100 / (1 + e^(-eta)), with eta the constant plus each coefficient times
    ''' its input. Terms the setting does not use were zeroed by initialisieren.
    ''' </summary>
    Sub p_asthma()
        Dim eta As Double
        eta = calculator.wert_konstante + calculator.wert_no * calculator.eingabe_no _
            + calculator.wert_alter * calculator.eingabe_alter _
            + calculator.wert_wheezing * calculator.eingabe_wheezing _
            + calculator.wert_interaktion * calculator.eingabe_interaktion _
            + calculator.wert_schnupfen * calculator.eingabe_schnupfen _
            + calculator.wert_infekt * calculator.eingabe_infekt _
            + calculator.wert_medikamente * calculator.eingabe_medikamente _
            + calculator.wert_husten * calculator.eingabe_husten
        calculator.p = 100 / (1 + Math.Exp(-eta))
    End Sub

    ''' <summary>
    ''' 95% delta-method interval on the probability scale. Var(eta) is vektor' matrix vektor over
    ''' slots 1 to vektor_länge; the standard error of p is p(1 - p) times its root. The bounds are
    ''' not clipped to 0..100.
    ''' </summary>
    Sub Konfidenzintervall()
        Dim varianz As Double = 0
        Dim i, j As Integer
        For i = 1 To calculator.vektor_länge
            For j = 1 To calculator.vektor_länge
                varianz = varianz + calculator.vektor(i) * calculator.matrix(i, j) * calculator.vektor(j)
            Next
        Next
        Dim q As Double = calculator.p / 100
        Dim se As Double = q * (1 - q) * Math.Sqrt(varianz)
        calculator.KI_u = 100 * (q - z * se)
        calculator.KI_o = 100 * (q + z * se)
    End Sub

    ''' <summary>
    ''' 95% Wilson score interval for p with the setting's sample size n.
    ''' </summary>
    Sub Konfidenzintervall_Wilson()
        Dim q As Double = calculator.p / 100
        Dim n As Double = calculator.n
        Dim mitte As Double = q + z * z / (2 * n)
        Dim breite As Double = z * Math.Sqrt(q * (1 - q) / n + z * z / (4 * n * n))
        Dim nenner As Double = 1 + z * z / n
        calculator.KI_u_wilson = 100 * (mitte - breite) / nenner
        calculator.KI_o_wilson = 100 * (mitte + breite) / nenner
    End Sub
End Class
