Imports MelvoTor

' The main window composing the sample days, its date buttons and its tabs button.
Public Class DayTests

    ''' <summary>
    ''' Shows the day in the main window, then returns the composed page as separate lines, so
    ''' asserts can match whole lines.
    ''' </summary>
    Private Shared Function Page(Day As Date) As String()
        ShowDay(Day)
        Return PageLines()
    End Function

    ''' <summary>
    ''' Reads nine values in a fixed order: the middle and bottom feast boxes, tone, orthros gospel,
    ''' epistle, gospel, octave marker, the day panel's back colour and the middle box's fore
    ''' colour. In these tests the panel colour (index 7) follows the fasting rule, as in
    ''' CyclesTests.
    ''' </summary>
    Private Shared Function Boxes() As String()
        Dim Window = Main()
        Return OnUi(Function() New String() {Window.CalendarBoxMIDDLE.Text, Window.CalendarBoxBOTTOM.Text, Window.CalendarToneBox.Text,
                                             Window.CalendarOrthrosBox.Text, Window.CalendarEpistleBox.Text, Window.CalendarGospelBox.Text,
                                             Window.OctaveMarker.Text, Window.DayPanel.BackColor.Name, Window.CalendarBoxMIDDLE.ForeColor.Name})
    End Function

    ''' <summary>
    ''' Two tests share this, so the culture test expects exactly what the default culture gives.
    ''' The trailing space after the gospel reference is part of the box text.
    ''' </summary>
    Private Shared ReadOnly ForefathersSundayBoxes As String() = {"SUNDAY OF THE HOLY FOREFATHERS OF CHRIST", "St. Spyridon the Wonderworker", "5", "JN 20:11-18", "COL 3:4-11", "LK 14:16-24 ", "", "Cyan", "Black"}

    <Fact>
    Public Sub SundayComposesItsFeastsToneFastingAndReadings()
        ' December 12, 2027 is a Sunday, so the boxes carry a tone and a Sunday orthros gospel.
        Dim Lines = Page(#12/12/2027#)
        Assert.Equal(ForefathersSundayBoxes, Boxes())
        Assert.Contains("SUNDAY OF THE HOLY FOREFATHERS OF CHRIST", Lines)
        Assert.Contains("MENAION FEAST CLASS: 3", Lines)
        Assert.Contains("TONE OF THE WEEK: 5", Lines)
        Assert.Contains("FASTING AND ABSTINENCE GUIDELINES: Abstinence from meat and meat products.", Lines)
        Assert.Contains("DIVINE LITURGY: LITURGY OF ST. JOHN CHRYSOSTOM", Lines)
        Assert.Contains(Lines, Function(l) l.StartsWith("GOSPEL LUKE 14:16-24 *PARABLE OF THE GREAT SUPPER"))
        Assert.Contains(Lines, Function(l) l.StartsWith("APOLYSIS: "))
    End Sub

    <Fact>
    Public Sub WeekdayFeastComposesInRedWithoutTone()
        Dim Lines = Page(#8/6/2027#)
        ' On this weekday feast the tone and bottom boxes are empty, the octave marker is "*" and
        ' the feast is drawn in red. The page below still states the tone of the week.
        Assert.Equal({"HOLY TRANSFIGURATION OF OUR LORD", "", "", "LK 9:28-36", "2 PT 1:10-19", "MT 17:1-9 ", "*", "Gainsboro", "Red"}, Boxes())
        Assert.Contains("THE HOLY TRANSFIGURATION OF OUR LORD, GOD AND SAVIOUR JESUS CHRIST", Lines)
        Assert.Contains("MENAION FEAST CLASS: 1", Lines)
        Assert.Contains("TONE OF THE WEEK: 2", Lines)
        Assert.Contains("FASTING AND ABSTINENCE GUIDELINES: All food items are permitted.", Lines)
        Assert.Contains(Lines, Function(l) l.StartsWith("EPISTLE SECOND PETER 1:10-19"))
        Assert.Contains(Lines, Function(l) l.StartsWith("POST-COMMUNION TROPARION OF THE TRANSFIGURATION (TONE 7)"))
    End Sub

    <Fact>
    Public Sub PresanctifiedDayComposesTheAliturgicalPageWithItsReadings()
        Dim Lines = Page(#3/10/2027#)
        ' On this Lenten Wednesday the three reading boxes hold the Presanctified readings in
        ' place of the orthros gospel, epistle and gospel.
        Assert.Equal({"WEDNESDAY OF THE FIFTH WEEK OF GREAT LENT", "Martyr Quadratus of Corinth", "", "IS 40:18-31 ", "GEN 17:1-9 ", "PROV 15:20-16:9 ", "", "Violet", "Black"}, Boxes())
        Assert.Contains("MENAION FEAST CLASS: 4", Lines)
        Assert.Contains("FASTING AND ABSTINENCE GUIDELINES: Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese.", Lines)
        Assert.Contains("ALITURGICAL DAY: LITURGY OF THE PRESANCTIFIED GIFTS", Lines)
        Assert.DoesNotContain(Lines, Function(l) l.StartsWith("DIVINE LITURGY"))
        ' ASSIGN_HOLYWEEK: the nine Triodion readings, one a line, under READINGS:.
        Dim Readings = Array.IndexOf(Lines, "READINGS:")
        Assert.Equal("Isaiah 40:18-31 *At the Sixth Hour", Lines(Readings + 1))
        Assert.Equal("Prayer of Saint Ephrem the Syrian at the dismissal", Lines(Readings + 9))
    End Sub

    <Fact>
    Public Sub DayWithoutRowsLeavesNoOtherDaysText()
        ' March 10 is shown first so the window holds its text. The next day must clear that text
        ' rather than keep it.
        Page(#3/10/2027#)
        Dim Lines = Page(#3/11/2027#)
        ' Every text box is empty, yet the colours are still set: Violet for the Lenten fast and
        ' Black for the feast text.
        Assert.Equal({"", "", "", "", "", "", "", "Violet", "Black"}, Boxes())
        ' The class line stands alone with no class after it, which shows the day has no menaion
        ' row.
        Assert.Contains("MENAION FEAST CLASS:", Lines)
        Assert.DoesNotContain(Lines, Function(l) l.Contains("Quadratus"))
        ' With no isozikon of the day, the weekday's is sung.
        Assert.Contains(Lines, Function(l) l.StartsWith("ISOZIKON: Come, let us worship and fall down before Christ."))
    End Sub

    <Fact>
    Public Sub FridayBeforeTheNativityEveOnASaturdayIsTheStrictParamonyFast()
        ' December 22, 2028 is a Friday. The fast line gains the "PARAMONY FAST * " prefix, and
        ' the panel turns violet.
        Dim Lines = Page(#12/22/2028#)
        Assert.Contains("FASTING AND ABSTINENCE GUIDELINES: PARAMONY FAST * Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese.", Lines)
        Assert.Equal("Violet", Boxes()(7))
    End Sub

    <Fact>
    Public Sub DayComposesUnderDayFirstRegionalSettings()
        ' The day before is shown first, so moving to December 12 under en-GB composes a new page
        ' instead of leaving the earlier one in place.
        ShowDay(#12/11/2027#)
        ' The window's thread runs each call under the caller's culture.
        Dim Before = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is restored in Finally, so later tests, which run one at a time, see the
        ' original culture even if an assert fails.
        Try
            ' en-GB writes dates day first. The expected boxes are those of the default culture,
            ' so the composed day must not depend on the culture's date order.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Page(#12/12/2027#)
            Assert.Equal(ForefathersSundayBoxes, Boxes())
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Before
        End Try
    End Sub

    <Fact>
    Public Sub DateButtonsStepByDayWeekAndYear()
        ' Each click steps from the date the previous click left. Three steps forward and their
        ' three reverses should return to the starting date.
        Dim Window = Main()
        ShowDay(#3/10/2027#)
        Dim Steps = OnUi(Function()
                             Dim Seen As New List(Of Date)
                             For Each Step1 As Button In {Window.PlusOneDay, Window.PlusOneWeek, Window.PlusOneYear, Window.MinusOneYear, Window.MinusOneWeek, Window.MinusOneDay}
                                 Step1.PerformClick()
                                 Seen.Add(Window.DatePicker.Value.Date)
                             Next
                             Return Seen
                         End Function)
        ' Adding a year keeps the month and day, so March 18, 2027 becomes March 18, 2028, and the
        ' reverse steps return to March 10.
        Assert.Equal({#3/11/2027#, #3/18/2027#, #3/18/2028#, #3/18/2027#, #3/11/2027#, #3/10/2027#}, Steps)
        ' The page is composed for the date the last click left. Its second line holds the long
        ' date.
        Assert.Equal("Wednesday, March 10, 2027", PageLines()(1))
    End Sub

    <Fact>
    Public Sub TabsButtonWidensTheWindowAndShrinksItBack()
        Dim Window = Main()
        ' The first click should widen the window to its MaximumSize and the second should shrink
        ' it back to its MinimumSize.
        Dim Sizes = OnUi(Function()
                             Dim Seen As New List(Of Size) From {Window.Size}
                             Window.OPENCLOSEtabs.PerformClick()
                             Seen.Add(Window.Size)
                             Window.OPENCLOSEtabs.PerformClick()
                             Seen.Add(Window.Size)
                             Return Seen
                         End Function)
        Assert.Equal({Window.MinimumSize, Window.MaximumSize, Window.MinimumSize}, Sizes)
        ' Without this check, a window whose minimum and maximum sizes were equal would pass the
        ' size comparison above.
        Assert.True(Sizes(1).Width > Sizes(0).Width)
    End Sub

End Class
