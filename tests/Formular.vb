' The tests share the form's default instance, so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the form as the program does: through its default instance, shown, so that its buttons
''' take PerformClick.
''' </summary>
Module Formular
    Function Zeigen() As calculator
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim f As calculator = Global.WindowsApplication1.My.Forms.calculator
        f.Show()
        For Each box In {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox5, f.CheckBox6, f.CheckBox8, f.CheckBox9, f.CheckBox10, f.CheckBox11}
            box.Enabled = True
            box.Checked = False
        Next
        Return f
    End Function

    ''' <summary>
    ''' Raises an event as the user's action does, through the control's protected On... method.
    ''' </summary>
    Sub Ausloesen(ctl As Control, ereignis As String, e As EventArgs)
        ctl.GetType().GetMethod("On" & ereignis, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ctl, {e})
    End Sub

    ''' <summary>
    ''' Presses and releases the space bar on a control as the keyboard does: KeyDown, KeyPress, KeyUp.
    ''' </summary>
    Sub Leertaste(ctl As Control)
        Ausloesen(ctl, "KeyDown", New KeyEventArgs(Keys.Space))
        Ausloesen(ctl, "KeyPress", New KeyPressEventArgs(" "c))
        Ausloesen(ctl, "KeyUp", New KeyEventArgs(Keys.Space))
    End Sub
End Module
