' Works out, when the form first loads, where the date held by DateTimePicker1 falls in a 35-day
' rotation counted from the fixed date in TextBox12. It then writes a status text into each of
' TextBox5, TextBox7, TextBox8, TextBox9 and TextBox10. The picker's date travels as dd.MM.yyyy
' text: it is copied into TextBox1, parsed back into a Date and compared with the parsed reference
' date. The full day count and its remainder after dividing by 35 are shown in TextBox13 and
' TextBox11, and the remainder picks one of 35 fixed rows of status texts. All of this runs once,
' from the Load handler, and nothing here recalculates when the picker's date changes later.
Partial Public Class Form1

    ''' <summary>
    ''' Its Text, in the custom format set at load, is the source of the date that the rotation is
    ''' computed for.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox5, TextBox7, TextBox8, TextBox9 and TextBox10 each hold one column of the rotation;
    ''' every branch of the load handler writes all five of them.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox11 receives the position in the 35-day cycle (0 to 34) and TextBox13 the total day
    ''' count it comes from.
    ''' </summary>
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Starts in whatever visibility the designer gives it, and is made visible only when the cycle
    ''' position is 0.
    ''' </summary>
    Friend WithEvents Label67 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sets up the controls, derives the cycle position and fills the five status boxes. The order
    ''' matters: the picker's format must be set before its Text is copied, and both date texts must
    ''' be in place before they are parsed.
    ''' </summary>
    Public Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fails if ComboBox1 has no items at load time, because index 0 must exist.
        ComboBox1.SelectedIndex = 0
        ' Switching to the custom format first makes the Text read on the next lines come out as
        ' dd.MM.yyyy. That is the exact pattern ParseExact expects below; any other layout would
        ' make the parse throw.
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "dd.MM.yyyy"
        ' TextBox1 is the copy that is parsed; TextBox6 only displays the same text.
        TextBox1.Text = DateTimePicker1.Text
        TextBox6.Text = DateTimePicker1.Text
        ' Update forces any pending repaint of these two controls to happen right away, before the
        ' long assignment chain below runs.
        Me.ComboBox1.Update()
        Me.DateTimePicker1.Update()
        ' Fixed reference date for the rotation: day 0 of the cycle is this date and every date a
        ' multiple of 35 days after it.
        TextBox12.Text = "12.01.1753"
        Dim gjeldende_dato, fire_skift_dato As Date
        Dim dagnr As Integer
        ' The dd.MM.yyyy texts go back into Date values day first, whatever order the current
        ' culture gives dates. Parsing from text leaves both dates at midnight, so the day count
        ' below is a whole number of calendar days.
        gjeldende_dato = Date.ParseExact(TextBox1.Text, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture)
        fire_skift_dato = Date.ParseExact(TextBox12.Text, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture)
        ' DateDiff with DateInterval.Day returns a Long. It is positive when the picker's date is
        ' after the reference date, zero on the same day and negative before it.
        TextBox13.Text = DateDiff(DateInterval.Day, fire_skift_dato, gjeldende_dato)
        ' Folds the day count onto the 35-day cycle. For example, 21.02.1753 is 40 days after
        ' 12.01.1753, and 40 Mod 35 = 5, so row 5 is chosen. VB's Mod keeps the sign of the left
        ' operand, so only dates on or after the reference date give a value from 0 to 34. The
        ' result always fits in an Integer because its size is below 35.
        dagnr = DateDiff(DateInterval.Day, fire_skift_dato, gjeldende_dato) Mod 35
        ' Shows the cycle position. Like TextBox13 above, it relies on implicit conversion of the
        ' number to String.
        TextBox11.Text = dagnr
        ' One branch per cycle position; each branch assigns all five status boxes, so no text is
        ' left over from another row. A value outside 0 to 34 matches no branch, and the boxes
        ' keep their designer text. In every row exactly one box reads "Har langfri", and it stays
        ' in the same box for seven consecutive rows: TextBox10 for 0–6, TextBox9 for 7–13,
        ' TextBox8 for 14–20, TextBox7 for 21–27 and TextBox5 for 28–34.
        If dagnr = 0 Then
            TextBox5.Text = "Jobber ettermiddagen"
            TextBox7.Text = "Har fri, men har jobbet natta"
            TextBox8.Text = "Har fri, men skal jobbe kommende natt"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Har langfri"
            ' Only this row touches Label67. Nothing in this method hides it again, but since the
            ' handler runs once per form load, that has no effect here.
            Label67.Visible = True
        ElseIf dagnr = 1 Then
            TextBox5.Text = "Jobber ettermiddagen"
            TextBox7.Text = "Har fri"
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Har langfri"
        ElseIf dagnr = 2 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Har fri"
            TextBox8.Text = "Har jobbet natta og skal jobbe ettermiddagen"
            TextBox9.Text = "Har fri, men skal jobbe kommende natt"
            TextBox10.Text = "Har langfri"
        ElseIf dagnr = 3 Then
            TextBox5.Text = "Jobber ettermiddagen"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Har fri"
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox10.Text = "Har langfri"
        ElseIf dagnr = 4 Then
            TextBox5.Text = "Har fri, men skal jobbe kommende natt"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Jobber ettermiddagen"
            TextBox9.Text = "Har fri, men har jobbet natta"
            TextBox10.Text = "Har langfri"
        ElseIf dagnr = 5 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Har fri"
            TextBox9.Text = "Jobber ettermiddagen"
            TextBox10.Text = "Har langfri"
        ElseIf dagnr = 6 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox7.Text = "Har fri"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Jobber ettermiddagen"
            TextBox10.Text = "Har langfri"
        ElseIf dagnr = 7 Then
            TextBox5.Text = "Har fri, men har jobbet natta"
            TextBox7.Text = "Har fri, men skal jobbe kommende natt"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Jobber ettermiddagen"
        ElseIf dagnr = 8 Then
            TextBox5.Text = "Har fri"
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Jobber ettermiddagen"
        ElseIf dagnr = 9 Then
            TextBox5.Text = "Har fri"
            TextBox7.Text = "Har jobbet natta og skal jobbe ettermiddagen"
            TextBox8.Text = "Har fri, men skal jobbe kommende natt"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 10 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Har fri"
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Jobber ettermiddagen"
        ElseIf dagnr = 11 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Jobber ettermiddagen"
            TextBox8.Text = "Har fri, men har jobbet natta"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Har fri, men skal jobbe kommende natt"
        ElseIf dagnr = 12 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Har fri"
            TextBox8.Text = "Jobber ettermiddagen"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt"
        ElseIf dagnr = 13 Then
            TextBox5.Text = "Har fri"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Jobber ettermiddagen"
            TextBox9.Text = "Har langfri"
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt"
        ElseIf dagnr = 14 Then
            TextBox5.Text = "Har fri, men skal jobbe kommende natt"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Jobber ettermiddagen"
            TextBox10.Text = "Har fri, men har jobbet natta"
        ElseIf dagnr = 15 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Jobber ettermiddagen"
            TextBox10.Text = "Har fri"
        ElseIf dagnr = 16 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe ettermiddagen"
            TextBox7.Text = "Har fri, men skal jobbe kommende natt"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Har fri"
        ElseIf dagnr = 17 Then
            TextBox5.Text = "Har fri"
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Jobber ettermiddagen"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 18 Then
            TextBox5.Text = "Jobber ettermiddagen"
            TextBox7.Text = "Har fri, men har jobbet natta"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Har fri, men skal jobbe kommende natt"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 19 Then
            TextBox5.Text = "Har fri"
            TextBox7.Text = "Jobber ettermiddagen"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 20 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Jobber ettermiddagen"
            TextBox8.Text = "Har langfri"
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox10.Text = "Har fri"
        ElseIf dagnr = 21 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Jobber ettermiddagen"
            TextBox9.Text = "Har fri, men har jobbet natta"
            TextBox10.Text = "Har fri, men skal jobbe kommende natt"
        ElseIf dagnr = 22 Then
            TextBox5.Text = "Jobber formiddagen"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Jobber ettermiddagen"
            TextBox9.Text = "Har fri"
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt"
        ElseIf dagnr = 23 Then
            TextBox5.Text = "Har fri, men skal jobbe kommende natt"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Har fri"
            TextBox10.Text = "Har jobbet natta og skal jobbe ettermiddagen"
        ElseIf dagnr = 24 Then
            TextBox5.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Jobber ettermiddagen"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Har fri"
        ElseIf dagnr = 25 Then
            TextBox5.Text = "Har fri, men har jobbet natta"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Har fri, men skal jobbe kommende natt"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Jobber ettermiddagen"
        ElseIf dagnr = 26 Then
            TextBox5.Text = "Jobber ettermiddagen"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Har fri"
        ElseIf dagnr = 27 Then
            TextBox5.Text = "Jobber ettermiddagen"
            TextBox7.Text = "Har langfri"
            TextBox8.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox9.Text = "Har fri"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 28 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Jobber ettermiddagen"
            TextBox8.Text = "Har fri, men har jobbet natta"
            TextBox9.Text = "Har fri, men skal jobbe kommende natt"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 29 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Jobber ettermiddagen"
            TextBox8.Text = "Har fri"
            TextBox9.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox10.Text = "Jobber formiddagen"
        ElseIf dagnr = 30 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Jobber formiddagen"
            TextBox8.Text = "Har fri"
            TextBox9.Text = "Har jobbet natta og skal jobbe ettermiddagen"
            TextBox10.Text = "Har fri, men skal jobbe kommende natt"
        ElseIf dagnr = 31 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Jobber ettermiddagen"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Har fri"
            TextBox10.Text = "Har jobbet natta og skal jobbe kommende natt"
        ElseIf dagnr = 32 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Har fri, men skal jobbe kommende natt"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Jobber ettermiddagen"
            TextBox10.Text = "Har fri, men har jobbet natta"
        ElseIf dagnr = 33 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox8.Text = "Jobber formiddagen"
            TextBox9.Text = "Har fri"
            TextBox10.Text = "Jobber ettermiddagen"
        ElseIf dagnr = 34 Then
            TextBox5.Text = "Har langfri"
            TextBox7.Text = "Har jobbet natta og skal jobbe kommende natt"
            TextBox8.Text = "Har fri"
            TextBox9.Text = "Jobber formiddagen"
            TextBox10.Text = "Jobber ettermiddagen"
        End If
    End Sub
End Class
