' Handles a change of date in the picker: it places the picked day in a repeating 35-day cycle and
' shows the result on the form. The day count from a reference date chosen through ComboBox1
' selects which one of 35 radio buttons is checked and which one of 35 labels is visible. A second
' day count, always measured from 12.01.1753, selects one of 35 fixed sets of texts for the five
' crew boxes. All state lives in the form's controls. TextBox1 and TextBox2 must be filled before
' they are parsed, and the intermediate values are written to text boxes along the way.
Partial Public Class Form1

    ''' <summary>
    ''' RadioButton1 to RadioButton35 act as the per-day markers of the cycle. WithEvents lets
    ''' handlers bind to them with Handles clauses, but the handler below only sets their Checked
    ''' state.
    ''' </summary>
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The handler rewrites TextBox2 to TextBox4 on every date change, with the reference date, the
    ''' raw day count and the cycle day. Any text typed into them is replaced on the next change.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label67 to Label101 form a second row of day markers: Label(67+N) is shown on cycle day N.
    ''' Only the handler below toggles their visibility.
    ''' </summary>
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label


    ''' <summary>
    ''' Runs on every ValueChanged of the picker. The whole result is rebuilt from the picked date
    ''' and ComboBox1 on each call, so nothing from an earlier call is needed, except where a
    ''' negative day leaves old values standing.
    ''' </summary>
    Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' The custom format is set before DateTimePicker1.Text is read, so the copied text is
        ' already in the dd.MM.yyyy form that ParseExact below expects.
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "dd.MM.yyyy"

        ' TextBox6 and TextBox1 get the same text. Only TextBox1 is parsed later, so it must hold
        ' a dd.MM.yyyy date.
        TextBox6.Text = DateTimePicker1.Text 'Sette standard ukeform
        TextBox1.Text = DateTimePicker1.Text 'Select på datopicker

    '---------Uke day start--------
        'Selected index
        If ComboBox1.SelectedIndex = 0 Then TextBox2.Text = "12.01.1753"
        ' The five references lie a whole number of weeks apart. Measured from 12.01.1753 they sit
        ' at 0, -7, +21, +14 and +7 days, so the cycle day is the index-0 day count plus 0, 7, 14,
        ' 21 or 28, taken mod 35. If SelectedIndex is outside 0 to 4, none of these lines runs and
        ' TextBox2 keeps the text it had before.
        If ComboBox1.SelectedIndex = 1 Then TextBox2.Text = "05.01.1753"
        If ComboBox1.SelectedIndex = 2 Then TextBox2.Text = "02.02.1753"
        If ComboBox1.SelectedIndex = 3 Then TextBox2.Text = "26.01.1753"
        If ComboBox1.SelectedIndex = 4 Then TextBox2.Text = "19.01.1753"

        ' ParseExact here and below reads the dd.MM.yyyy texts day first, whatever order the
        ' current culture gives dates. Text that does not parse throws and stops the handler,
        ' before any button, label or crew box is updated.
        Dim PickedDate As Date = Date.ParseExact(TextBox1.Text, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture)
        ' The reference date is read back from TextBox2 rather than kept in a variable. If the
        ' combo box sets nothing, whatever TextBox2 already holds is used.
        Dim ReferenceDate As Date = Date.ParseExact(TextBox2.Text, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture)
        ' DateDiff returns a Long whole-day count. Assigning it to Text relies on Visual Basic's
        ' implicit conversion to string, so the box shows the raw count before the Mod is applied.
        TextBox3.Text = DateDiff(DateInterval.Day, ReferenceDate, PickedDate)
        ' Mod keeps the sign of the day count, so a date before the chosen reference gives a value
        ' from -34 to 0. A negative value matches no button or label below, so all of them end up
        ' cleared.
        Dim CycleDay As Integer = DateDiff(DateInterval.Day, ReferenceDate, PickedDate) Mod 35
        ' The cycle day is shown next to the raw count, so the pair can be checked by eye: for
        ' instance, 42 above 7.
        TextBox4.Text = CycleDay

        ' TextBox12 is overwritten on every call, so the fixed crew reference cannot be changed
        ' from the form. It is parsed back from this box, not from the literal.
        TextBox12.Text = "12.01.1753"
        Dim SkiftAReference As Date = Date.ParseExact(TextBox12.Text, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture)
        ' TextBox13 shows the raw day count from the fixed reference, the crew counterpart of
        ' TextBox3.
        TextBox13.Text = DateDiff(DateInterval.Day, SkiftAReference, PickedDate)
        ' This count always uses the index-0 reference, whatever ComboBox1 holds. So the crew
        ' texts selected by SkiftADay do not change with the crew choice, while the buttons and
        ' labels do. For dates before 12.01.1753 SkiftADay is negative, no branch below matches,
        ' and the five crew boxes keep their previous text.
        Dim SkiftADay As Integer = DateDiff(DateInterval.Day, SkiftAReference, PickedDate) Mod 35
        ' Example: 16.02.1753 is 35 days after 12.01.1753, so SkiftADay is 0. The crew boxes then
        ' show the same texts as on 12.01.1753, and the pattern repeats every 35 days.
        TextBox11.Text = SkiftADay
        '---------Uke day slutt--------

    '---------"RadioButtons start--------

        If CycleDay = 0 Then RadioButton1.Checked = True Else RadioButton1.Checked = False
        ' Like the line above, RadioButtonN stands for cycle day N-1: each line checks its button
        ' on that day and clears it on any other. The explicit False also clears the previous mark
        ' when CycleDay matches no button.
        If CycleDay = 1 Then RadioButton2.Checked = True Else RadioButton2.Checked = False
        If CycleDay = 2 Then RadioButton3.Checked = True Else RadioButton3.Checked = False
        If CycleDay = 3 Then RadioButton4.Checked = True Else RadioButton4.Checked = False
        If CycleDay = 4 Then RadioButton5.Checked = True Else RadioButton5.Checked = False
        If CycleDay = 5 Then RadioButton6.Checked = True Else RadioButton6.Checked = False
        If CycleDay = 6 Then RadioButton7.Checked = True Else RadioButton7.Checked = False
        If CycleDay = 7 Then RadioButton8.Checked = True Else RadioButton8.Checked = False
        If CycleDay = 8 Then RadioButton9.Checked = True Else RadioButton9.Checked = False
        If CycleDay = 9 Then RadioButton10.Checked = True Else RadioButton10.Checked = False
        If CycleDay = 10 Then RadioButton11.Checked = True Else RadioButton11.Checked = False
        If CycleDay = 11 Then RadioButton12.Checked = True Else RadioButton12.Checked = False
        If CycleDay = 12 Then RadioButton13.Checked = True Else RadioButton13.Checked = False
        If CycleDay = 13 Then RadioButton14.Checked = True Else RadioButton14.Checked = False
        If CycleDay = 14 Then RadioButton15.Checked = True Else RadioButton15.Checked = False
        If CycleDay = 15 Then RadioButton16.Checked = True Else RadioButton16.Checked = False
        If CycleDay = 16 Then RadioButton17.Checked = True Else RadioButton17.Checked = False
        If CycleDay = 17 Then RadioButton18.Checked = True Else RadioButton18.Checked = False
        If CycleDay = 18 Then RadioButton19.Checked = True Else RadioButton19.Checked = False
        If CycleDay = 19 Then RadioButton20.Checked = True Else RadioButton20.Checked = False
        If CycleDay = 20 Then RadioButton21.Checked = True Else RadioButton21.Checked = False
        If CycleDay = 21 Then RadioButton22.Checked = True Else RadioButton22.Checked = False
        If CycleDay = 22 Then RadioButton23.Checked = True Else RadioButton23.Checked = False
        If CycleDay = 23 Then RadioButton24.Checked = True Else RadioButton24.Checked = False
        If CycleDay = 24 Then RadioButton25.Checked = True Else RadioButton25.Checked = False
        If CycleDay = 25 Then RadioButton26.Checked = True Else RadioButton26.Checked = False
        If CycleDay = 26 Then RadioButton27.Checked = True Else RadioButton27.Checked = False
        If CycleDay = 27 Then RadioButton28.Checked = True Else RadioButton28.Checked = False
        If CycleDay = 28 Then RadioButton29.Checked = True Else RadioButton29.Checked = False
        If CycleDay = 29 Then RadioButton30.Checked = True Else RadioButton30.Checked = False
        If CycleDay = 30 Then RadioButton31.Checked = True Else RadioButton31.Checked = False
        If CycleDay = 31 Then RadioButton32.Checked = True Else RadioButton32.Checked = False
        If CycleDay = 32 Then RadioButton33.Checked = True Else RadioButton33.Checked = False
        If CycleDay = 33 Then RadioButton34.Checked = True Else RadioButton34.Checked = False
        If CycleDay = 34 Then RadioButton35.Checked = True Else RadioButton35.Checked = False
        '"RadioButtons end--------

        '---------Label start--------
        If CycleDay = 0 Then Label67.Visible = True Else Label67.Visible = False
        If CycleDay = 1 Then Label68.Visible = True Else Label68.Visible = False
        If CycleDay = 2 Then Label69.Visible = True Else Label69.Visible = False
        If CycleDay = 3 Then Label70.Visible = True Else Label70.Visible = False
        If CycleDay = 4 Then Label71.Visible = True Else Label71.Visible = False
        If CycleDay = 5 Then Label72.Visible = True Else Label72.Visible = False
        If CycleDay = 6 Then Label73.Visible = True Else Label73.Visible = False
        If CycleDay = 7 Then Label74.Visible = True Else Label74.Visible = False
        If CycleDay = 8 Then Label75.Visible = True Else Label75.Visible = False
        If CycleDay = 9 Then Label76.Visible = True Else Label76.Visible = False
        If CycleDay = 10 Then Label77.Visible = True Else Label77.Visible = False
        If CycleDay = 11 Then Label78.Visible = True Else Label78.Visible = False
        If CycleDay = 12 Then Label79.Visible = True Else Label79.Visible = False
        If CycleDay = 13 Then Label80.Visible = True Else Label80.Visible = False
        If CycleDay = 14 Then Label81.Visible = True Else Label81.Visible = False
        If CycleDay = 15 Then Label82.Visible = True Else Label82.Visible = False
        If CycleDay = 16 Then Label83.Visible = True Else Label83.Visible = False
        If CycleDay = 17 Then Label84.Visible = True Else Label84.Visible = False
        If CycleDay = 18 Then Label85.Visible = True Else Label85.Visible = False
        If CycleDay = 19 Then Label86.Visible = True Else Label86.Visible = False
        If CycleDay = 20 Then Label87.Visible = True Else Label87.Visible = False
        If CycleDay = 21 Then Label88.Visible = True Else Label88.Visible = False
        If CycleDay = 22 Then Label89.Visible = True Else Label89.Visible = False
        If CycleDay = 23 Then Label90.Visible = True Else Label90.Visible = False
        If CycleDay = 24 Then Label91.Visible = True Else Label91.Visible = False
        If CycleDay = 25 Then Label92.Visible = True Else Label92.Visible = False
        If CycleDay = 26 Then Label93.Visible = True Else Label93.Visible = False
        If CycleDay = 27 Then Label94.Visible = True Else Label94.Visible = False
        If CycleDay = 28 Then Label95.Visible = True Else Label95.Visible = False
        If CycleDay = 29 Then Label96.Visible = True Else Label96.Visible = False
        If CycleDay = 30 Then Label97.Visible = True Else Label97.Visible = False
        If CycleDay = 31 Then Label98.Visible = True Else Label98.Visible = False
        If CycleDay = 32 Then Label99.Visible = True Else Label99.Visible = False
        If CycleDay = 33 Then Label100.Visible = True Else Label100.Visible = False
        If CycleDay = 34 Then Label101.Visible = True Else Label101.Visible = False
        '-------Label end---------

        '---------Label day info start--------
        'Vikar
        If SkiftADay = 0 Then
            ' Every branch assigns all five crew boxes, so a day from 0 to 34 fully replaces the
            ' previous texts. Within each 7-day block, one box reads "Har langfri" all week. For
            ' days 0 to 6 it is TextBox10, and the block then passes to TextBox9, TextBox8,
            ' TextBox7 and TextBox5 in turn.
            TextBox5.Text = "Jobber ettermiddagen" 'Zeit  11
            TextBox7.Text = "Har fri, men har jobbet natta" 'Zeit  13
            TextBox8.Text = "Har fri, men skal jobbe kommende natt" 'Zeit  14
            TextBox9.Text = "Jobber formiddagen" 'Zeit  12
            TextBox10.Text = "Har langfri" 'Zeit  15
        ElseIf SkiftADay = 1 Then
            TextBox5.Text = "Jobber ettermiddagen" 'Zeit  11
            TextBox7.Text = "Har fri" 'Zeit 13
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 14
            TextBox9.Text = "Jobber formiddagen" 'Zeit 12
            TextBox10.Text = "Har langfri" 'Zeit 15
        ElseIf SkiftADay = 2 Then
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Har fri" 'Zeit 13
            TextBox8.Text = "Har jobbet natta og skal jobbe ettermiddagen" 'Zeit 14
            TextBox9.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Har langfri" 'Zeit 15
        ElseIf SkiftADay = 3 Then
            TextBox5.Text = "Jobber ettermiddagen" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Har fri" 'Zeit 14
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Har langfri" 'Zeit 15
        ElseIf SkiftADay = 4 Then
            TextBox5.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Jobber ettermiddagen" 'Zeit 14
            TextBox9.Text = "Har fri, men har jobbet natta" 'Zeit 12
            TextBox10.Text = "Har langfri" 'Zeit 15
        ElseIf SkiftADay = 5 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Har fri" 'Zeit 14
            TextBox9.Text = "Jobber ettermiddagen" 'Zeit 12
            TextBox10.Text = "Har langfri" 'Zeit 15
        ElseIf SkiftADay = 6 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Har fri" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen" 'Zeit 14
            TextBox9.Text = "Jobber ettermiddagen" 'Zeit 12
            TextBox10.Text = "Har langfri" 'Zeit 15
        ElseIf SkiftADay = 7 Then
            ' From day 7 to day 13, the box that reads "Har langfri" is TextBox9. TextBox10
            ' returns to the working texts.
            TextBox5.Text = "Har fri, men har jobbet natta" 'Zeit 11
            TextBox7.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen" 'Zeit 14
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Jobber ettermiddagen" 'Zeit 15
        ElseIf SkiftADay = 8 Then
            TextBox5.Text = "Har fri" 'Zeit 11
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Jobber ettermiddagen" 'Zeit 15
        ElseIf SkiftADay = 9 Then
            TextBox5.Text = "Har fri" 'Zeit 11
            TextBox7.Text = "Har jobbet natta og skal jobbe ettermiddagen" 'Zeit 13
            TextBox8.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 14
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 10 Then
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Har fri" 'Zeit 13
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 14
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Jobber ettermiddagen" 'Zeit 15
        ElseIf SkiftADay = 11 Then
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Jobber ettermiddagen" 'Zeit 13
            TextBox8.Text = "Har fri, men har jobbet natta" 'Zeit 14
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 12 Then
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Har fri" 'Zeit 13
            TextBox8.Text = "Jobber ettermiddagen" 'Zeit 14
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 13 Then
            TextBox5.Text = "Har fri" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Jobber ettermiddagen" 'Zeit 14
            TextBox9.Text = "Har langfri" 'Zeit 12
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 14 Then
            ' From day 14 to day 20, the box that reads "Har langfri" is TextBox8.
            TextBox5.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Jobber ettermiddagen" 'Zeit 12
            TextBox10.Text = "Har fri, men har jobbet natta" 'Zeit 15
        ElseIf SkiftADay = 15 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Jobber ettermiddagen" 'Zeit 12
            TextBox10.Text = "Har fri" 'Zeit 15
        ElseIf SkiftADay = 16 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe ettermiddagen" 'Zeit 11
            TextBox7.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Jobber formiddagen" 'Zeit 12
            TextBox10.Text = "Har fri" 'Zeit 15
        ElseIf SkiftADay = 17 Then
            TextBox5.Text = "Har fri" 'Zeit 11
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Jobber ettermiddagen" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 18 Then
            TextBox5.Text = "Jobber ettermiddagen" 'Zeit 11
            TextBox7.Text = "Har fri, men har jobbet natta" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 19 Then
            TextBox5.Text = "Har fri" 'Zeit 11
            TextBox7.Text = "Jobber ettermiddagen" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 20 Then
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Jobber ettermiddagen" 'Zeit 13
            TextBox8.Text = "Har langfri" 'Zeit 14
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Har fri" 'Zeit 15
        ElseIf SkiftADay = 21 Then
            ' From day 21 to day 27, the box that reads "Har langfri" is TextBox7.
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Jobber ettermiddagen" 'Zeit 14
            TextBox9.Text = "Har fri, men har jobbet natta" 'Zeit 12
            TextBox10.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 22 Then
            TextBox5.Text = "Jobber formiddagen" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Jobber ettermiddagen" 'Zeit 14
            TextBox9.Text = "Har fri" 'Zeit 12
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 23 Then
            TextBox5.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen" 'Zeit 14
            TextBox9.Text = "Har fri" 'Zeit 12
            TextBox10.Text = "Har jobbet natta og skal jobbe ettermiddagen" 'Zeit 15
        ElseIf SkiftADay = 24 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Jobber ettermiddagen" 'Zeit 14
            TextBox9.Text = "Jobber formiddagen" 'Zeit 12
            TextBox10.Text = "Har fri" 'Zeit 15
        ElseIf SkiftADay = 25 Then
            TextBox5.Text = "Har fri, men har jobbet natta" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 14
            TextBox9.Text = "Jobber formiddagen" 'Zeit 12
            TextBox10.Text = "Jobber ettermiddagen" 'Zeit 15
        ElseIf SkiftADay = 26 Then
            TextBox5.Text = "Jobber ettermiddagen" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 14
            TextBox9.Text = "Jobber formiddagen" 'Zeit 12
            TextBox10.Text = "Har fri" 'Zeit 15
        ElseIf SkiftADay = 27 Then
            TextBox5.Text = "Jobber ettermiddagen" 'Zeit 11
            TextBox7.Text = "Har langfri" 'Zeit 13
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 14
            TextBox9.Text = "Har fri" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 28 Then
            ' From day 28 to day 34, the box that reads "Har langfri" is TextBox5. Day 35 wraps to
            ' 0, where TextBox10 takes the "Har langfri" week again.
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Jobber ettermiddagen" 'Zeit 13
            TextBox8.Text = "Har fri, men har jobbet natta" 'Zeit 14
            TextBox9.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 29 Then
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Jobber ettermiddagen" 'Zeit 13
            TextBox8.Text = "Har fri" 'Zeit 14
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 12
            TextBox10.Text = "Jobber formiddagen" 'Zeit 15
        ElseIf SkiftADay = 30 Then
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Jobber formiddagen" 'Zeit 13
            TextBox8.Text = "Har fri" 'Zeit 14
            TextBox9.Text = "Har jobbet natta og skal jobbe ettermiddagen" 'Zeit 12
            TextBox10.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 31 Then
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Jobber ettermiddagen" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen" 'Zeit 14
            TextBox9.Text = "Har fri" 'Zeit 12
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 15
        ElseIf SkiftADay = 32 Then
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Har fri, men skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen" 'Zeit 14
            TextBox9.Text = "Jobber ettermiddagen" 'Zeit 12
            TextBox10.Text = "Har fri, men har jobbet natta" 'Zeit 15
        ElseIf SkiftADay = 33 Then
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Jobber formiddagen" 'Zeit 14
            TextBox9.Text = "Har fri" 'Zeit 12
            TextBox10.Text = "Jobber ettermiddagen" 'Zeit 15
        ElseIf SkiftADay = 34 Then
            TextBox5.Text = "Har langfri" 'Zeit 11
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt" 'Zeit 13
            TextBox8.Text = "Har fri" 'Zeit 14
            TextBox9.Text = "Jobber formiddagen" 'Zeit 12
            TextBox10.Text = "Jobber ettermiddagen" 'Zeit 15
        End If
        '---------Label day info end--------


    End Sub

End Class
