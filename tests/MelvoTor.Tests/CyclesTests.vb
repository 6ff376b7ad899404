Imports MelvoTor

' The calendar arithmetic of HeadForm: indexes, Easter dates and the fasting rules.
Public Class CyclesTests

    ''' <summary>
    ''' Every test in the class shares this single form. Tests therefore set the inputs they rely on
    ''' themselves, either the picked date or the fields AscetismFunction reads, before they read
    ''' any result.
    ''' </summary>
    Private Shared ReadOnly Form As HeadForm = OnUi(Function() New HeadForm())

    ''' <summary>
    ''' Sets the picked date and runs COMPUTE_CYCLES. It returns six values in the order of the
    ''' InlineData columns. The tone is the number after the last colon of HeaderText, read with
    ''' Val, so a header ending in ": 5" gives 5.
    ''' </summary>
    Private Shared Function Cycles(Day As Date) As Integer()
        Return OnUi(Function()
                        Form.DatePicker.Value = Day
                        Form.COMPUTE_CYCLES()
                        Return New Integer() {Form.CalendarIndex, Form.TriodionIndex, Form.AfterCrossFeastIndex,
                                              Form.DayofWeekIndex, Form.Eothina, Val(Form.HeaderText.Text.Split(":"c).Last())}
                    End Function)
    End Function

    ' Calendar, Triodion, after-Cross, weekday, eothinon and tone indexes.
    <Theory>
    <InlineData("2024-03-31", 91, 77, 0, 0, 11, 0)>
    <InlineData("2026-01-19", 19, 1, 0, 1, 10, 7)>
    <InlineData("2026-03-01", 61, 42, 0, 0, 5, 5)>
    <InlineData("2026-09-21", 265, 246, 1, 1, 6, 8)>
    Public Sub ComputeCyclesGivesTheIndexesOfKnownDates(Day As String, Calendar As Integer, Triodion As Integer, AfterCross As Integer, Weekday As Integer, Eothina As Integer, Tone As Integer)
        ' The whole array is compared, so a failure shows all six values together. The calendar
        ' index counts a 366-day year: 2026-03-01 is day 60 of a common year but expects 61, while
        ' 2024-03-31 in a leap year is day 91 and expects 91. The weekday index is 0 for Sunday
        ' (2026-03-01) and 1 for Monday (2026-01-19, 2026-09-21).
        Assert.Equal(New Integer() {Calendar, Triodion, AfterCross, Weekday, Eothina, Tone}, Cycles(Date.Parse(Day)))
    End Sub

    ''' <summary>
    ''' EasterD is given July 1 of each year. In 2026 the Western date is April 5 and the Orthodox
    ''' date is April 12, so the two computations must stay separate.
    ''' </summary>
    <Theory>
    <InlineData(2024, "2024-03-31", " Orthodox: 5/5/2024")>
    <InlineData(2025, "2025-04-20", " Orthodox: 4/20/2025")>
    <InlineData(2026, "2026-04-05", " Orthodox: 4/12/2026")>
    Public Sub EasterDatesOfKnownYears(Year As Integer, Western As String, Orthodox As String)
        ' EasterD fills this through its second argument. The assert below expects "Tammouz" for
        ' every row.
        Dim Month As String = ""
        Assert.Equal(Date.Parse(Western), Form.EasterD(New Date(Year, 7, 1), Month))
        Assert.Equal("Tammouz", Month)
        ' The Orthodox date is compared as text, with a leading space and month/day/year order. A
        ' change in formatting fails here even when the date itself is right.
        Assert.Equal(Orthodox, Form.FindORTHODOXEasterDate(Year))
    End Sub

    ' One row a branch of AscetismFunction: the weekday rule, the calendar rules, the Triodion rules.
    <Theory>
    <InlineData("2026-04-29", "3", 120, 200, "Cyan", "Abstinence from meat")>
    <InlineData("2026-04-29", "2", 120, 200, "Gainsboro", "All food")>
    <InlineData("2026-12-14", "", 350, 200, "Cyan", "Abstinence from meat")>
    <InlineData("2026-12-30", "3", 1, 200, "Gainsboro", "All food")>
    <InlineData("2026-09-14", "", 258, 200, "Violet", "Refrain from eating until noon and Abstinence from meat and meat products.")>
    <InlineData("2026-09-13", "", 258, 200, "Cyan", "Abstinence from meat")>
    <InlineData("2027-01-05", "", 5, 200, "Violet", "Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese.")>
    <InlineData("2026-01-04", "", 5, 200, "Gainsboro", "All food")>
    <InlineData("2026-12-24", "", 359, 200, "Violet", "Refrain from eating until noon and Abstinence from meat and meat products, eggs")>
    <InlineData("2026-12-26", "", 359, 200, "Cyan", "Abstinence from meat")>
    <InlineData("2027-01-02", "", 3, 200, "Gainsboro", "All food")>
    <InlineData("2027-01-01", "", 3, 200, "Violet", "Refrain from eating until noon and Abstinence from meat and meat products, eggs")>
    <InlineData("2026-12-22", "", 357, 200, "Cyan", "Abstinence from meat")>
    <InlineData("2026-02-11", "", 42, 24, "Violet", "Refrain from eating until noon and Abstinence from meat and meat products.")>
    <InlineData("2026-02-16", "", 47, 29, "Violet", "Refrain from eating until noon and Abstinence from meat and meat products, eggs")>
    <InlineData("2026-03-25", "", 85, 66, "Cyan", "Abstinence from meat")>
    <InlineData("2026-04-10", "", 101, 82, "Yellow", "All food")>
    <InlineData("2026-01-28", "", 28, 10, "Gainsboro", "All food")>
    Public Sub AscetismFunctionFollowsItsRules(Day As String, MenaionClass As String, Calendar As Integer, Triodion As Integer, Colour As String, Rule As String)
        ' The date, menaion class and both indexes are set directly instead of through
        ' COMPUTE_CYCLES, so each row can force one branch. For 2026-04-29, class "3" gives Cyan
        ' and meat abstinence, while class "2" on the same day gives Gainsboro and all food.
        Dim Result = OnUi(Function()
                              Form.DatePicker.Value = Date.Parse(Day)
                              Form.M_ClassTextBox.Text = MenaionClass
                              Form.CalendarIndex = Calendar
                              Form.TriodionIndex = Triodion
                              Return Form.AscetismFunction()
                          End Function)
        ' Color.Name is compared, so the function must return a named colour such as Cyan. A
        ' colour built from ARGB values has a hex name and would fail.
        Assert.Equal(Colour, Result.Item1.Name)
        ' StartsWith lets a row give only the opening words of the rule. A row ending in "eggs"
        ' also matches the longer "eggs and cheese" text.
        Assert.StartsWith(Rule, Result.Item2)
    End Sub

End Class
