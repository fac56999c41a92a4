''' <summary>
''' Runs Form1 as the program does: made, shown (which runs Form1_Load), then driven through its
''' date picker and crew list, reading what the user sees.
''' </summary>
Public Class Form1Tests

    ''' <summary>Shows a new Form1, in the named culture where one is given until the form is disposed.</summary>
    Private Shared Function Shown(Optional ByVal culture As String = Nothing) As Form1
        Dim form As New Form1()
        If culture IsNot Nothing Then
            Dim old = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
            AddHandler form.Disposed, Sub() Threading.Thread.CurrentThread.CurrentCulture = old
        End If
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form1, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Pick(ByVal form As Form1, ByVal day As Date)
        Find(Of DateTimePicker)(form, "DateTimePicker1").Value = day
    End Sub

    ''' <summary>The checked cycle-day buttons and visible marker labels, in day order.</summary>
    Private Shared Function Marks(ByVal form As Form1) As String
        Dim found As New List(Of String)
        For day As Integer = 0 To 34
            If Find(Of RadioButton)(form, "RadioButton" & (day + 1)).Checked Then found.Add("RadioButton" & (day + 1))
            If Find(Of Label)(form, "Label" & (day + 67)).Visible Then found.Add("Label" & (day + 67))
        Next
        Return String.Join(" ", found)
    End Function

    ''' <summary>The duties of Skift A to E as the five crew boxes show them.</summary>
    Private Shared Function Crew(ByVal form As Form1) As String
        Return String.Join("|", From name In {"TextBox5", "TextBox7", "TextBox8", "TextBox9", "TextBox10"}
                                Select Find(Of TextBox)(form, name).Text)
    End Function

    ' en-US orders dates month first, yet the dd.MM.yyyy texts are still read day first.
    <Theory, InlineData("nb-NO"), InlineData("en-US")>
    Public Sub Start_ShowsTodayForSkiftA(ByVal culture As String)
        Using form = Shown(culture)
            Dim day As Integer = DateDiff(DateInterval.Day, #1/12/1753#, Date.Today) Mod 35
            Assert.Equal(Date.Today.ToString("dd.MM.yyyy"), Find(Of TextBox)(form, "TextBox6").Text)
            Assert.Equal("Skift A", Find(Of ComboBox)(form, "ComboBox1").Text)
            Assert.Equal("RadioButton" & (day + 1) & " Label" & (day + 67), Marks(form))
            ' Each crew has its week of "Har langfri": Skift E on days 0 to 6, back to Skift A on 28 to 34.
            Dim duties = Crew(form)
            Assert.Equal("Har langfri", duties.Split("|"c)(4 - day \ 7))
            ' The date handler gives the same duties for the same cycle day 35 days on.
            Pick(form, Date.Today.AddDays(35))
            Assert.Equal(duties, Crew(form))
        End Using
    End Sub

    <Theory, InlineData("nb-NO"), InlineData("en-US")>
    Public Sub PickDate_MarksCycleDayAndFillsCrewBoxes(ByVal culture As String)
        Using form = Shown(culture)
            Pick(form, #2/20/1753#)
            Assert.Equal("20.02.1753", Find(Of TextBox)(form, "TextBox6").Text)
            Assert.Equal("RadioButton5 Label71", Marks(form))
            Assert.Equal("Har fri, men skal jobbe kommende natt|Jobber formiddagen|Jobber ettermiddagen|" &
                         "Har fri, men har jobbet natta|Har langfri", Crew(form))
        End Using
    End Sub

    <Theory, InlineData("nb-NO"), InlineData("en-US")>
    Public Sub ChooseCrew_MovesMarkSevenDaysOn(ByVal culture As String)
        Using form = Shown(culture)
            Pick(form, #2/20/1753#)
            Dim duties = Crew(form)
            Find(Of ComboBox)(form, "ComboBox1").SelectedIndex = 1
            Assert.Equal("RadioButton12 Label78", Marks(form))
            ' The crew boxes always count from Skift A's reference.
            Assert.Equal(duties, Crew(form))
        End Using
    End Sub

    <Fact>
    Public Sub Blink_TurnsVisibleMarkerFromRedToBackColor()
        Using form = Shown()
            Pick(form, #2/20/1753#)
            Dim marker = Find(Of Label)(form, "Label71")
            Assert.Equal(Color.Red, marker.ForeColor)
            Dim giveUp = Date.Now.AddSeconds(3)
            While marker.ForeColor = Color.Red AndAlso Date.Now < giveUp
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Assert.Equal(marker.BackColor, marker.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub DateBeforeCrewReference_LeavesNothingMarked()
        Using form = Shown()
            Dim duties = Crew(form)
            ' 05.01.1753 lies before Skift A's reference 12.01.1753; the crew boxes keep their text.
            Pick(form, #1/5/1753#)
            Assert.Equal("", Marks(form))
            Assert.Equal(duties, Crew(form))
            ' 20.01.1753 is Skift A's day 8, but lies before Skift C's reference 02.02.1753.
            Pick(form, #1/20/1753#)
            Assert.Equal("RadioButton9 Label75", Marks(form))
            Find(Of ComboBox)(form, "ComboBox1").SelectedIndex = 2
            Assert.Equal("", Marks(form))
        End Using
    End Sub

    <Fact>
    Public Sub CycleDay34_WrapsToDay0()
        Using form = Shown()
            Pick(form, #2/15/1753#)
            Assert.Equal("RadioButton35 Label101", Marks(form))
            Assert.StartsWith("Har langfri|", Crew(form))
            Pick(form, #2/16/1753#)
            Assert.Equal("RadioButton1 Label67", Marks(form))
            Assert.EndsWith("|Har langfri", Crew(form))
        End Using
    End Sub

End Class
