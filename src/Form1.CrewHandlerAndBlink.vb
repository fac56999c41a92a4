' Works out where a chosen team stands in a repeating 35-day cycle on a chosen date, and shows
' that position with a radio button and a blinking marker label. The selection handler takes the
' team's reference date from ComboBox1's index and writes it to TextBox2. It parses that text
' back, counts the days from it to DateTimePicker1's date, and reduces the count modulo 35. That
' cycle day picks one of 35 radio buttons and one of 35 marker labels, Label67 to Label101. These
' labels are the state the two handlers share. The timer handler flips the text colour of all 35
' labels on each tick, so the one label left visible by the selection handler is the one that
' blinks.
Partial Public Class Form1

    ''' <summary>
    ''' The Handles clause wires this to ComboBox1's selection change. The date is read from
    ''' DateTimePicker1 each time the handler runs, so the result reflects whatever date is picked
    ''' at that moment. Being Public, it can also be called directly to recompute the display.
    ''' </summary>
    Public Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' This copies the picker's displayed text. The day count below takes the picked date from
        ' Value instead, as that text is still in the picker's long format on the first call.
        TextBox1.Text = DateTimePicker1.Text

        ' The five index checks are independent and cover only 0 to 4. For index -1 (no selection)
        ' or any higher index, TextBox2 is left unchanged, and whatever it already holds is what
        ' ParseExact reads below.
        If ComboBox1.SelectedIndex = 0 Then
            ' The reference dates are written day-first as dd.MM.yyyy and parsed that way in any
            ' culture. In sorted order they are 05.01, 12.01, 19.01, 26.01 and 02.02, each
            ' 7 days apart. Five teams at 7 days each cover the 35-day cycle. Because of this, one
            ' team's position equals another team's position shifted by a multiple of 7, mod 35.
            TextBox2.Text = "12.01.1753"
        End If
        If ComboBox1.SelectedIndex = 1 Then
            ' This date is 7 days before index 0's date. For the same picked date this team's raw
            ' count is 7 larger, so its cycle day is 7 higher, wrapping past 34 back to 0.
            TextBox2.Text = "05.01.1753"
        End If
        If ComboBox1.SelectedIndex = 2 Then
            ' This date is 21 days after index 0's date. For 21.02.1753 the count is 19 (40 - 21),
            ' so the cycle day is 19.
            TextBox2.Text = "02.02.1753"
        End If
        If ComboBox1.SelectedIndex = 3 Then
            ' This date is 14 days after index 0's date. For 21.02.1753 the count is 26 (40 - 14),
            ' so the cycle day is 26.
            TextBox2.Text = "26.01.1753"
        End If
        If ComboBox1.SelectedIndex = 4 Then
            ' This date is 7 days after index 0's date. For 21.02.1753 the count is 33 (40 - 7),
            ' so the cycle day is 33, which is RadioButton34 and Label100.
            TextBox2.Text = "19.01.1753"
        End If

        ' PickedDate is the picked date at midnight and ReferenceDate is the team's reference
        ' date. A reference text that ParseExact cannot read throws here, and then nothing below is
        ' updated.
        Dim PickedDate As Date = DateTimePicker1.Value.Date
        ' Both dates are at midnight, so DateDiff by days gives an exact whole-day difference with
        ' no time-of-day part to truncate. The year 1753 is well within the Date range, so parsing
        ' succeeds for each of the five reference texts.
        Dim ReferenceDate As Date = Date.ParseExact(TextBox2.Text, "dd.MM.yyyy", Globalization.CultureInfo.InvariantCulture)
        ' DateDiff counts days from ReferenceDate to PickedDate. It is positive when the picked
        ' date is after the reference date. For example, 21.02.1753 against 12.01.1753 gives 40.
        ' TextBox3 shows the raw day count. TextBox4 below shows the position within the 35-day
        ' cycle.
        TextBox3.Text = CStr(DateDiff(DateInterval.Day, ReferenceDate, PickedDate))

        ' Worked number: 40 Mod 35 = 5, so team index 0 on 21.02.1753 is at cycle day 5. Team
        ' index 1, whose reference is 7 days earlier, gets 47 Mod 35 = 12. VB's Mod keeps the sign
        ' of the dividend. A picked date before the team's reference date therefore gives a cycle
        ' day from -34 to -1. In that case no button is checked and no marker is shown.
        ' DateDiff returns a Long and the remainder lies between -34 and 34, so CInt cannot
        ' overflow here.
        Dim CycleDay As Integer = CInt(DateDiff(DateInterval.Day, ReferenceDate, PickedDate) Mod 35)

        ' The signed value is shown as is, so a negative cycle day is visible here even though no
        ' button or marker matches it.
        TextBox4.Text = CStr(CycleDay)

        ' Every button is assigned True or False on its own. A CycleDay outside 0 to 34 therefore
        ' leaves all 35 unchecked instead of keeping an earlier selection.
        If CycleDay = 0 Then
            ' Each RadioButtonN stands for cycle day N - 1. For example, cycle day 5 checks
            ' RadioButton6 and cycle day 34 checks RadioButton35.
            RadioButton1.Checked = True
        Else
            RadioButton1.Checked = False
        End If
        If CycleDay = 1 Then
            RadioButton2.Checked = True
        Else
            RadioButton2.Checked = False
        End If
        If CycleDay = 2 Then
            RadioButton3.Checked = True
        Else
            RadioButton3.Checked = False
        End If
        If CycleDay = 3 Then
            RadioButton4.Checked = True
        Else
            RadioButton4.Checked = False
        End If
        If CycleDay = 4 Then
            RadioButton5.Checked = True
        Else
            RadioButton5.Checked = False
        End If
        If CycleDay = 5 Then
            RadioButton6.Checked = True
        Else
            RadioButton6.Checked = False
        End If
        If CycleDay = 6 Then
            RadioButton7.Checked = True
        Else
            RadioButton7.Checked = False
        End If
        If CycleDay = 7 Then
            RadioButton8.Checked = True
        Else
            RadioButton8.Checked = False
        End If
        If CycleDay = 8 Then
            RadioButton9.Checked = True
        Else
            RadioButton9.Checked = False
        End If
        If CycleDay = 9 Then
            RadioButton10.Checked = True
        Else
            RadioButton10.Checked = False
        End If
        If CycleDay = 10 Then
            RadioButton11.Checked = True
        Else
            RadioButton11.Checked = False
        End If
        If CycleDay = 11 Then
            RadioButton12.Checked = True
        Else
            RadioButton12.Checked = False
        End If
        If CycleDay = 12 Then
            RadioButton13.Checked = True
        Else
            RadioButton13.Checked = False
        End If
        If CycleDay = 13 Then
            RadioButton14.Checked = True
        Else
            RadioButton14.Checked = False
        End If
        ' Cycle day 14 marks the start of the third 7-day block, counting from block 0 to 6, 7 to
        ' 13, and so on.
        If CycleDay = 14 Then
            RadioButton15.Checked = True
        Else
            RadioButton15.Checked = False
        End If
        If CycleDay = 15 Then
            RadioButton16.Checked = True
        Else
            RadioButton16.Checked = False
        End If
        If CycleDay = 16 Then
            RadioButton17.Checked = True
        Else
            RadioButton17.Checked = False
        End If
        If CycleDay = 17 Then
            RadioButton18.Checked = True
        Else
            RadioButton18.Checked = False
        End If
        If CycleDay = 18 Then
            RadioButton19.Checked = True
        Else
            RadioButton19.Checked = False
        End If
        If CycleDay = 19 Then
            RadioButton20.Checked = True
        Else
            RadioButton20.Checked = False
        End If
        If CycleDay = 20 Then
            RadioButton21.Checked = True
        Else
            RadioButton21.Checked = False
        End If
        If CycleDay = 21 Then
            RadioButton22.Checked = True
        Else
            RadioButton22.Checked = False
        End If
        If CycleDay = 22 Then
            RadioButton23.Checked = True
        Else
            RadioButton23.Checked = False
        End If
        If CycleDay = 23 Then
            RadioButton24.Checked = True
        Else
            RadioButton24.Checked = False
        End If
        ' Cycle days 24 to 34 follow the same rule of button number = cycle day + 1. Since Mod 35
        ' never yields more than 34, RadioButton35 is the highest button that can be checked.
        If CycleDay = 24 Then
            RadioButton25.Checked = True
        Else
            RadioButton25.Checked = False
        End If
        If CycleDay = 25 Then
            RadioButton26.Checked = True
        Else
            RadioButton26.Checked = False
        End If
        If CycleDay = 26 Then
            RadioButton27.Checked = True
        Else
            RadioButton27.Checked = False
        End If
        If CycleDay = 27 Then
            RadioButton28.Checked = True
        Else
            RadioButton28.Checked = False
        End If
        If CycleDay = 28 Then
            RadioButton29.Checked = True
        Else
            RadioButton29.Checked = False
        End If
        If CycleDay = 29 Then
            RadioButton30.Checked = True
        Else
            RadioButton30.Checked = False
        End If
        If CycleDay = 30 Then
            RadioButton31.Checked = True
        Else
            RadioButton31.Checked = False
        End If
        If CycleDay = 31 Then
            RadioButton32.Checked = True
        Else
            RadioButton32.Checked = False
        End If
        If CycleDay = 32 Then
            RadioButton33.Checked = True
        Else
            RadioButton33.Checked = False
        End If
        If CycleDay = 33 Then
            RadioButton34.Checked = True
        Else
            RadioButton34.Checked = False
        End If
        ' This is the last button. After this step, at most one of the 35 buttons is True, because
        ' each one is set from its own equality test.
        If CycleDay = 34 Then
            RadioButton35.Checked = True
        Else
            RadioButton35.Checked = False
        End If

        ' Exactly one marker is made visible for a CycleDay in 0 to 34, and none for any other
        ' value. The blink handler toggles all 35 labels, so this visibility alone decides which
        ' marker the user sees blinking.
        If CycleDay = 0 Then
            ' Each marker label's number is 67 + cycle day. For example, cycle day 12 shows
            ' Label79 and cycle day 34 shows Label101. Visibility is set here, while the colour is
            ' left entirely to the blink handler.
            Label67.Visible = True
        Else
            Label67.Visible = False
        End If
        If CycleDay = 1 Then
            Label68.Visible = True
        Else
            Label68.Visible = False
        End If
        If CycleDay = 2 Then
            Label69.Visible = True
        Else
            Label69.Visible = False
        End If
        If CycleDay = 3 Then
            Label70.Visible = True
        Else
            Label70.Visible = False
        End If
        If CycleDay = 4 Then
            Label71.Visible = True
        Else
            Label71.Visible = False
        End If
        If CycleDay = 5 Then
            Label72.Visible = True
        Else
            Label72.Visible = False
        End If
        If CycleDay = 6 Then
            Label73.Visible = True
        Else
            Label73.Visible = False
        End If
        If CycleDay = 7 Then
            Label74.Visible = True
        Else
            Label74.Visible = False
        End If
        If CycleDay = 8 Then
            Label75.Visible = True
        Else
            Label75.Visible = False
        End If
        If CycleDay = 9 Then
            Label76.Visible = True
        Else
            Label76.Visible = False
        End If
        If CycleDay = 10 Then
            Label77.Visible = True
        Else
            Label77.Visible = False
        End If
        If CycleDay = 11 Then
            Label78.Visible = True
        Else
            Label78.Visible = False
        End If
        If CycleDay = 12 Then
            Label79.Visible = True
        Else
            Label79.Visible = False
        End If
        If CycleDay = 13 Then
            Label80.Visible = True
        Else
            Label80.Visible = False
        End If
        ' Cycle day 14 shows Label81. Like every other label in this block, it is hidden when any
        ' other day is selected.
        If CycleDay = 14 Then
            Label81.Visible = True
        Else
            Label81.Visible = False
        End If
        If CycleDay = 15 Then
            Label82.Visible = True
        Else
            Label82.Visible = False
        End If
        If CycleDay = 16 Then
            Label83.Visible = True
        Else
            Label83.Visible = False
        End If
        If CycleDay = 17 Then
            Label84.Visible = True
        Else
            Label84.Visible = False
        End If
        If CycleDay = 18 Then
            Label85.Visible = True
        Else
            Label85.Visible = False
        End If
        If CycleDay = 19 Then
            Label86.Visible = True
        Else
            Label86.Visible = False
        End If
        If CycleDay = 20 Then
            Label87.Visible = True
        Else
            Label87.Visible = False
        End If
        If CycleDay = 21 Then
            Label88.Visible = True
        Else
            Label88.Visible = False
        End If
        If CycleDay = 22 Then
            Label89.Visible = True
        Else
            Label89.Visible = False
        End If
        If CycleDay = 23 Then
            Label90.Visible = True
        Else
            Label90.Visible = False
        End If
        If CycleDay = 24 Then
            Label91.Visible = True
        Else
            Label91.Visible = False
        End If
        If CycleDay = 25 Then
            Label92.Visible = True
        Else
            Label92.Visible = False
        End If
        If CycleDay = 26 Then
            Label93.Visible = True
        Else
            Label93.Visible = False
        End If
        If CycleDay = 27 Then
            Label94.Visible = True
        Else
            Label94.Visible = False
        End If
        If CycleDay = 28 Then
            Label95.Visible = True
        Else
            Label95.Visible = False
        End If
        If CycleDay = 29 Then
            Label96.Visible = True
        Else
            Label96.Visible = False
        End If
        If CycleDay = 30 Then
            Label97.Visible = True
        Else
            Label97.Visible = False
        End If
        If CycleDay = 31 Then
            Label98.Visible = True
        Else
            Label98.Visible = False
        End If
        If CycleDay = 32 Then
            Label99.Visible = True
        Else
            Label99.Visible = False
        End If
        If CycleDay = 33 Then
            Label100.Visible = True
        Else
            Label100.Visible = False
        End If
        ' This is the last marker. Once this step completes, a new selection has hidden the
        ' previous marker, so no stale marker stays visible next to the new one.
        If CycleDay = 34 Then
            Label101.Visible = True
        Else
            Label101.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Runs on every blinker tick and handles each of the 35 labels the same way, whether visible
    ''' or not. Each label's own current ForeColor decides its next colour, so there is no shared
    ''' blink phase. A marker that becomes visible after a selection change may start in either
    ''' phase.
    ''' </summary>
    Private Sub blink_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blinker.Tick
        ' Assigning BackColor to ForeColor stores an equal Color value, so this test is True on
        ' the next tick and the label turns red again. A ForeColor that is neither red nor equal
        ' to BackColor goes to the background colour on the first tick. If a label's BackColor
        ' were Color.Red, both branches would leave it red and it would not appear to blink.
        If Label67.ForeColor = Label67.BackColor Then
            Label67.ForeColor = Color.Red
        Else
            ' Text drawn in the label's own background colour is unreadable, which gives the "off"
            ' half of the blink.
            Label67.ForeColor = Label67.BackColor
        End If
        ' Refresh repaints the label immediately within this handler, instead of waiting for a
        ' later paint message. For a hidden label the call has nothing to draw.
        Label67.Refresh()

        ' Label68 follows the same toggle as Label67. Hidden labels still change colour on each
        ' tick, so the state a marker has when it becomes visible depends on how many ticks have
        ' passed.
        If Label68.ForeColor = Label68.BackColor Then
            Label68.ForeColor = Color.Red
        Else
            Label68.ForeColor = Label68.BackColor
        End If
        Label68.Refresh()

        If Label69.ForeColor = Label69.BackColor Then
            Label69.ForeColor = Color.Red
        Else
            Label69.ForeColor = Label69.BackColor
        End If
        Label69.Refresh()

        If Label70.ForeColor = Label70.BackColor Then
            Label70.ForeColor = Color.Red
        Else
            Label70.ForeColor = Label70.BackColor
        End If
        Label70.Refresh()

        If Label71.ForeColor = Label71.BackColor Then
            Label71.ForeColor = Color.Red
        Else
            Label71.ForeColor = Label71.BackColor
        End If
        Label71.Refresh()

        If Label72.ForeColor = Label72.BackColor Then
            Label72.ForeColor = Color.Red
        Else
            Label72.ForeColor = Label72.BackColor
        End If
        Label72.Refresh()

        If Label73.ForeColor = Label73.BackColor Then
            Label73.ForeColor = Color.Red
        Else
            Label73.ForeColor = Label73.BackColor
        End If
        Label73.Refresh()

        If Label74.ForeColor = Label74.BackColor Then
            Label74.ForeColor = Color.Red
        Else
            Label74.ForeColor = Label74.BackColor
        End If
        Label74.Refresh()

        If Label75.ForeColor = Label75.BackColor Then
            Label75.ForeColor = Color.Red
        Else
            Label75.ForeColor = Label75.BackColor
        End If
        Label75.Refresh()

        If Label76.ForeColor = Label76.BackColor Then
            Label76.ForeColor = Color.Red
        Else
            Label76.ForeColor = Label76.BackColor
        End If
        Label76.Refresh()

        ' Label77 is the marker for cycle day 10. Its toggle works the same way whether or not the
        ' selection handler made it visible.
        If Label77.ForeColor = Label77.BackColor Then
            Label77.ForeColor = Color.Red
        Else
            Label77.ForeColor = Label77.BackColor
        End If
        Label77.Refresh()

        If Label78.ForeColor = Label78.BackColor Then
            Label78.ForeColor = Color.Red
        Else
            Label78.ForeColor = Label78.BackColor
        End If
        Label78.Refresh()

        If Label79.ForeColor = Label79.BackColor Then
            Label79.ForeColor = Color.Red
        Else
            Label79.ForeColor = Label79.BackColor
        End If
        Label79.Refresh()

        If Label80.ForeColor = Label80.BackColor Then
            Label80.ForeColor = Color.Red
        Else
            Label80.ForeColor = Label80.BackColor
        End If
        Label80.Refresh()

        If Label81.ForeColor = Label81.BackColor Then
            Label81.ForeColor = Color.Red
        Else
            Label81.ForeColor = Label81.BackColor
        End If
        Label81.Refresh()

        If Label82.ForeColor = Label82.BackColor Then
            Label82.ForeColor = Color.Red
        Else
            Label82.ForeColor = Label82.BackColor
        End If
        Label82.Refresh()

        If Label83.ForeColor = Label83.BackColor Then
            Label83.ForeColor = Color.Red
        Else
            Label83.ForeColor = Label83.BackColor
        End If
        Label83.Refresh()

        If Label84.ForeColor = Label84.BackColor Then
            Label84.ForeColor = Color.Red
        Else
            Label84.ForeColor = Label84.BackColor
        End If
        Label84.Refresh()

        If Label85.ForeColor = Label85.BackColor Then
            Label85.ForeColor = Color.Red
        Else
            Label85.ForeColor = Label85.BackColor
        End If
        Label85.Refresh()

        ' Label86 is the marker for cycle day 19, which is the value reached by team index 2 on
        ' 21.02.1753 in the earlier example.
        If Label86.ForeColor = Label86.BackColor Then
            Label86.ForeColor = Color.Red
        Else
            Label86.ForeColor = Label86.BackColor
        End If
        Label86.Refresh()

        If Label87.ForeColor = Label87.BackColor Then
            Label87.ForeColor = Color.Red
        Else
            Label87.ForeColor = Label87.BackColor
        End If
        Label87.Refresh()

        If Label88.ForeColor = Label88.BackColor Then
            Label88.ForeColor = Color.Red
        Else
            Label88.ForeColor = Label88.BackColor
        End If
        Label88.Refresh()

        If Label89.ForeColor = Label89.BackColor Then
            Label89.ForeColor = Color.Red
        Else
            Label89.ForeColor = Label89.BackColor
        End If
        Label89.Refresh()

        If Label90.ForeColor = Label90.BackColor Then
            Label90.ForeColor = Color.Red
        Else
            Label90.ForeColor = Label90.BackColor
        End If
        Label90.Refresh()

        If Label91.ForeColor = Label91.BackColor Then
            Label91.ForeColor = Color.Red
        Else
            Label91.ForeColor = Label91.BackColor
        End If
        Label91.Refresh()

        If Label92.ForeColor = Label92.BackColor Then
            Label92.ForeColor = Color.Red
        Else
            Label92.ForeColor = Label92.BackColor
        End If
        Label92.Refresh()

        If Label93.ForeColor = Label93.BackColor Then
            Label93.ForeColor = Color.Red
        Else
            Label93.ForeColor = Label93.BackColor
        End If
        Label93.Refresh()

        If Label94.ForeColor = Label94.BackColor Then
            Label94.ForeColor = Color.Red
        Else
            Label94.ForeColor = Label94.BackColor
        End If
        Label94.Refresh()

        ' Label95 is the marker for cycle day 28. It is toggled here on every tick, like the
        ' others.
        If Label95.ForeColor = Label95.BackColor Then
            Label95.ForeColor = Color.Red
        Else
            Label95.ForeColor = Label95.BackColor
        End If
        Label95.Refresh()

        If Label96.ForeColor = Label96.BackColor Then
            Label96.ForeColor = Color.Red
        Else
            Label96.ForeColor = Label96.BackColor
        End If
        Label96.Refresh()

        If Label97.ForeColor = Label97.BackColor Then
            Label97.ForeColor = Color.Red
        Else
            Label97.ForeColor = Label97.BackColor
        End If
        Label97.Refresh()

        If Label98.ForeColor = Label98.BackColor Then
            Label98.ForeColor = Color.Red
        Else
            Label98.ForeColor = Label98.BackColor
        End If
        Label98.Refresh()

        If Label99.ForeColor = Label99.BackColor Then
            Label99.ForeColor = Color.Red
        Else
            Label99.ForeColor = Label99.BackColor
        End If
        Label99.Refresh()

        If Label100.ForeColor = Label100.BackColor Then
            Label100.ForeColor = Color.Red
        Else
            Label100.ForeColor = Label100.BackColor
        End If
        Label100.Refresh()

        ' Label101 is the marker for cycle day 34 and the last label toggled. The handler has no
        ' early exit, so all 35 labels are updated on every tick.
        If Label101.ForeColor = Label101.BackColor Then
            Label101.ForeColor = Color.Red
        Else
            Label101.ForeColor = Label101.BackColor
        End If
        ' After this final repaint, all 35 labels have switched phase, and only the visible one
        ' shows the change.
        Label101.Refresh()

    End Sub

End Class
