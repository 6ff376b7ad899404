' Builds the liturgical part of a service order for the date in DatePicker, writing headed entries
' into TypiconRichTextBox through LineEntry. Most ASSIGN_ routines read a short designator typed
' in a CB... box (such as M, T, ST, SS, N or VL) to pick which set of bound text boxes supplies a
' prayer, hymn or reading. When the picked text is blank, they fall back to weekday-based or
' Sunday Octoechos boxes. AscetismFunction separately works out the day's fasting rule and its
' display colour from the weekday, CalendarIndex and TriodionIndex. Reading references are copied
' into the Calendar boxes and shortened by CleanCalendarReadings, which uses REPLACE_AUTHOR for
' book abbreviations.
Partial Public Class HeadForm
    Inherits Form

    ''' <summary>
    ''' Returns the fasting rule text with its colour, decided in three passes where each later pass
    ''' overwrites the earlier one: weekday, then CalendarIndex, then TriodionIndex. So a Triodion
    ''' case always wins when it matches. Cyan marks meat abstinence, Violet adds fasting until
    ''' noon, Gainsboro means no restriction, and Yellow also means no restriction.
    ''' </summary>
    Public Function AscetismFunction() As (Color, String)
        Dim AbstinenceItem As String = "All food items are permitted."
        Dim AbstinenceColor As Color = Color.Gainsboro

        'EVERY WEDNESDAY & FRIDAY
        If DatePicker.Value.DayOfWeek = DayOfWeek.Wednesday Or DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then
            ' Val gives 0 for blank or non-numeric text, so the Wednesday and Friday rule applies
            ' only when the class value is 3 or more. For example, "3" qualifies and "" does not.
            If Val(M_ClassTextBox.Text) > 2 Then
                AbstinenceItem = "Abstinence from meat and meat products."
                AbstinenceColor = Color.Cyan
            End If
        End If

        ' The calendar ranges below can undo the weekday rule. For example, CalendarIndex 3 on a
        ' Wednesday first becomes Cyan, then is reset to Gainsboro, because the index 3 branch
        ' only restricts on Friday.
        Dim Current As Integer = CalendarIndex

        ' NATIVITY LENT & APOSTLES LENT
        If (Current >= 169 AndAlso Current <= 180) OrElse
       (Current >= 214 AndAlso Current <= 218) OrElse
       (Current >= 220 AndAlso Current <= 227) OrElse
       (Current >= 345 AndAlso Current <= 356) Then

            AbstinenceItem = "Abstinence from meat and meat products."
            AbstinenceColor = Color.Cyan

        ElseIf (Current >= 1 AndAlso Current <= 2) OrElse
       (Current >= 361 AndAlso Current <= 366) Then

            ' Indices 1 to 2 and 361 to 366 force the unrestricted rule even on a Wednesday or
            ' Friday that the first pass marked.
            AbstinenceItem = "All food items are permitted."
            AbstinenceColor = Color.Gainsboro

        'All other FASTING DAYS
        ElseIf Current = 242 Or Current = 258 Then
            ' For these two indices, only Monday to Friday get the noon fast. A Saturday or Sunday
            ' keeps meat abstinence only.
            If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday And DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday Then
                AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products."
                AbstinenceColor = Color.Violet
            Else
                AbstinenceItem = "Abstinence from meat and meat products."
                AbstinenceColor = Color.Cyan
            End If
        ElseIf Current = 5 Then
            ' Index 5 on a weekend lifts all restrictions. Index 359 on a weekend keeps meat
            ' abstinence instead, so the two otherwise identical branches differ only in their
            ' weekend outcome.
            If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then
                AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese."
                AbstinenceColor = Color.Violet
            Else
                AbstinenceItem = "All food items are permitted."
                AbstinenceColor = Color.Gainsboro
            End If
        ElseIf Current = 359 Then
            If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then
                AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese."
                AbstinenceColor = Color.Violet
            Else
                AbstinenceItem = "Abstinence from meat and meat products."
                AbstinenceColor = Color.Cyan
            End If
        ElseIf Current = 3 Or Current = 4 Then
            ' Indices 3 and 4 restrict only on Friday. On any other day they clear the rule,
            ' overriding the Wednesday marking made above.
            If DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then
                AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese."
                AbstinenceColor = Color.Violet
            Else
                AbstinenceItem = "All food items are permitted."
                AbstinenceColor = Color.Gainsboro
            End If
        ElseIf Current = 357 Or Current = 358 Then
            If DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then
                AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese."
                AbstinenceColor = Color.Violet
            Else
                AbstinenceItem = "Abstinence from meat and meat products."
                AbstinenceColor = Color.Cyan
            End If
        End If

        'STARTING WITH ORTHODOX NEW YEARS EVE
        Select Case TriodionIndex
            'ABSTINENCE FROM MEAT ONLY
            Case 22, 23, 25, 27, 28, 34, 35, 41, 42, 48, 49, 55, 56, 62, 63, 69, 70
                AbstinenceItem = "Abstinence from meat and meat products."
                AbstinenceColor = Color.Cyan
            'REFRAIN UNTIL TWELVE NOON
            Case 24, 26
                AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products."
                AbstinenceColor = Color.Violet
            'ABSTINENCE FROM MEAT & EGGS
            Case 29 To 33, 36 To 40, 43 To 47, 50 To 54, 57 To 61, 64 To 68, 71 To 76
                ' CalendarIndex 85 inside these Triodion ranges is held to meat abstinence only.
                ' Every other day in the ranges gets the strict noon fast.
                If CalendarIndex = 85 Then
                    AbstinenceItem = "Abstinence from meat and meat products."
                    AbstinenceColor = Color.Cyan
                Else
                    AbstinenceItem = "Refrain from eating until noon and Abstinence from meat and meat products, eggs and cheese."
                    AbstinenceColor = Color.Violet
                End If
            'ALL ITEMS ALLOWED
            Case 7 To 13, 85 To 115, 126 To 132
                AbstinenceItem = "All food items are permitted."
                AbstinenceColor = Color.Gainsboro
            'ALL ITEMS ALLOWED & FISH FRIDAY
            Case 77 To 83
                AbstinenceItem = "All food items are permitted."
                AbstinenceColor = Color.Yellow
        End Select

        ' The tuple order is colour first, then text.
        Return (AbstinenceColor, AbstinenceItem)
    End Function
    ''' <summary>
    ''' Writes the aliturgical heading, then fills the three Calendar boxes from the first three
    ''' Triodion reading boxes in order: Orthros, Epistle, Gospel. It then normalises them.
    ''' </summary>
    Private Sub ASSIGN_ALITURGICAL()
        LineEntry(TypiconRichTextBox, "ALITURGICAL DAY: ", LiturgyCALTextBox.Text.Trim, True, False, "CENTER")
        CalendarOrthrosBox.Text = TvReading1TextBox.Text
        CalendarEpistleBox.Text = TvReading2TextBox.Text
        CalendarGospelBox.Text = TvReading3TextBox.Text
        CleanCalendarReadings()

    End Sub
    ''' <summary>
    ''' Writes one READINGS entry built from the nine Triodion reading boxes. Each non-blank box
    ''' adds its trimmed text plus a line break, so the result ends with a trailing vbCrLf.
    ''' </summary>
    Private Sub ASSIGN_HOLYWEEK()
        Dim Readings As String = ""

        ' The day's Triodion readings, one a line; empty boxes are left out.
        For Each ReadingBox As TextBox In {TvReading1TextBox, TvReading2TextBox, TvReading3TextBox, TvReading4TextBox, TvReading5TextBox, TvReading6TextBox, TvReading7TextBox, TvReading8TextBox, TvReading9TextBox}
            If ReadingBox.Text.Trim.Length > 0 Then Readings = Readings & ReadingBox.Text.Trim & vbCrLf
        Next

        LineEntry(TypiconRichTextBox, "READINGS:", Readings, False, True, "Left")

    End Sub
    ''' <summary>
    ''' Writes the Antiphons' prayer and then the Antiphons themselves. With designator VL nothing
    ''' at all is written, and with N only the prayer is written.
    ''' </summary>
    Private Sub ASSIGN_ANTIPHONS()
        Dim PrayersText As String = ""

        ' M and T take the prayer from the Menaion or Triodion boxes. Any other designator leaves
        ' PrayersText empty, so the weekday fallback below decides.
        Select Case CBAntiphonsTextBox.Text.ToUpper
            Case "M"
                PrayersText = DM_Field2TextBox.Text.Trim
            Case "T"
                PrayersText = Dt_Field2TextBox.Text.Trim
            Case "VL"
                Exit Sub
        End Select
        If PrayersText.Trim.Length < 1 Then
            ' Sunday uses the Octoechos prayer. Every other weekday uses the daily prayer box.
            Select Case DatePicker.Value.DayOfWeek
                Case DayOfWeek.Sunday
                    PrayersText = OCTO_AntiphonsPRAYERTextBox.Text.Trim
                Case Else
                    PrayersText = DD_Antiphons_PrayerTextBox.Text.Trim
            End Select
        End If

        LineEntry(TypiconRichTextBox, "Antiphons' Prayer:", PrayersText, True, True, "Left")

        ' This second match trims the designator, while the one above does not. An unknown or
        ' blank designator goes to the weekday fallback.
        Select Case CBAntiphonsTextBox.Text.Trim.ToUpper
            Case "M"
                ' Day Types 1st,2nd and 3rd
                AntiphonsDetails(DM_AntiphonsTextBox, M_AntiphonsTextBox)
            Case "T"
                'Triodion Days
                AntiphonsDetails(Dt_AntiphonsTextBox, T_AntiphonsTextBox)
            Case "N", "VL"
            'Not showing Antiphones at all
            Case Else
                FillEmptyAntiphons()
        End Select


    End Sub
    ''' <summary>
    ''' Writes AntText when it has non-blank content, otherwise falls back to the weekday Antiphons.
    ''' The ShortVersion box is not read here.
    ''' </summary>
    Private Sub AntiphonsDetails(AntText As TextBox, ShortVersion As TextBox)
        If AntText.Text.Trim.Length > 0 Then
            LineEntry(TypiconRichTextBox, "Antiphons:", AntText.Text.Trim, False, True, "left")
            Exit Sub
        Else
            FillEmptyAntiphons()
        End If
    End Sub
    ''' <summary>
    ''' Sunday writes the Octoechos Antiphons text and any other weekday writes the daily one. The
    ''' text is passed untrimmed.
    ''' </summary>
    Private Sub FillEmptyAntiphons()
        Select Case DatePicker.Value.DayOfWeek
            Case DayOfWeek.Sunday
                LineEntry(TypiconRichTextBox, "Antiphons:", OCTO_AntiphonsTEXTTextBox.Text, False, True, "left")
                Exit Sub
            Case Else
                LineEntry(TypiconRichTextBox, "Antiphons:", DD_AntiphonsTextBox.Text, False, True, "left")
                Exit Sub
        End Select
    End Sub
    Private Sub ASSIGN_ISOZIKON()
        'IN THE CASE WE DON'T HIT ANY CASES THIS HAS BEEN INITIALIZED
        Dim IsodhikonText As String = DD_IsozikonTextBox.Text
        Select Case CBIsodhikonTextBox.Text.Trim.ToUpper
            Case "M"
                IsodhikonText = DM_IsozikonTextBox.Text
            Case "T"
                IsodhikonText = Dt_IsozikonTextBox.Text
            Case "ST"
                IsodhikonText = DSt_IsozikonTextBox.Text
            Case "SS"
                IsodhikonText = DSS_IsozikonTextBox.Text
            Case Else
                ' Any unlisted or empty designator takes the calendar text when it is not blank.
                If IsozikonCALTextBox.Text.Trim.Length > 0 Then IsodhikonText = IsozikonCALTextBox.Text
        End Select

        ' The chosen text is trimmed only here, so all branches above can assign raw box text.
        LineEntry(TypiconRichTextBox, "ISOZIKON: ", IsodhikonText.Trim, True, True, "Left")
    End Sub
    Private Sub ASSIGN_TROPARIA()
        ' VL suppresses the whole troparia section, including the heading and the titular line.
        If CBTrop1TextBox.Text.Trim.ToUpper = "VL" Then Exit Sub

        LineEntry(TypiconRichTextBox, "TROPARIA", "'Hymns of the Feasts'", True, True, "LEFT")
        'IF TROPARION OF THE DAY IS A SUNDAY THEN LIST IT AS TROPARION OF EIGHTH TONE.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday And Val(M_ClassTextBox.Text) <> 1 And Val(T_ClassTextBox.Text) <> 1 Then
            LineEntry(TypiconRichTextBox, OCTO_TroparionTextBox.Text, OCTO_TroparionTextTextBox.Text.Trim, False, False, "LEFT")
        End If

        Dim Tropari1TEXT As String = ""
        Dim Trop1TEXT As String = ""
        Dim Tropari2TEXT As String = ""
        Dim Trop2TEXT As String = ""
        Dim Tropari3TEXT As String = ""
        Dim Trop3TEXT As String = ""
        Dim Tropari4TEXT As String = ""
        Dim Trop4TEXT As String = ""
        ' The first slot's designator picks a title and text pair. A 2 or 3 prefix reuses the same
        ' source with a repetition note. For example, "2M" gives the trimmed DM_Troparion1 text
        ' followed by " - (Twice)". The M2 designator takes the Menaion's second troparion into
        ' slot 1.
        Select Case CBTrop1TextBox.Text.Trim.ToUpper
            Case "M"
                Tropari1TEXT = M_Troparion1TextBox.Text
                Trop1TEXT = DM_Troparion1TextBox.Text
            Case "2M"
                Tropari1TEXT = M_Troparion1TextBox.Text
                Trop1TEXT = DM_Troparion1TextBox.Text.Trim & " - (Twice)"
            Case "3M"
                Tropari1TEXT = M_Troparion1TextBox.Text
                Trop1TEXT = DM_Troparion1TextBox.Text.Trim & " - (3 Times)"
            Case "M2"
                Tropari1TEXT = M_Troparion2TextBox.Text
                Trop1TEXT = DM_Troparion2TextBox.Text
            Case "T"
                Tropari1TEXT = T_Troparion1TextBox.Text
                Trop1TEXT = Dt_Troparion1TextBox.Text
            Case "2T"
                Tropari1TEXT = T_Troparion1TextBox.Text
                Trop1TEXT = Dt_Troparion1TextBox.Text.Trim & " - (Twice)"
            Case "3T"
                Tropari1TEXT = T_Troparion1TextBox.Text
                Trop1TEXT = Dt_Troparion1TextBox.Text.Trim & " - (3 Times)"
            Case "ST"
                Tropari1TEXT = SSAT_Troparion1TextBox.Text
                Trop1TEXT = DSt_Troparion1TextBox.Text
            Case "SS"
                Tropari1TEXT = SSUN_Troparion1TextBox.Text
                Trop1TEXT = DSS_Troparion1TextBox.Text
        End Select

        'As a last measure if CAL_TroparioN's Designator text is empty
        'Use Day Based Troparia
        If Trop1TEXT.Trim.Length < 1 Then
            Tropari1TEXT = D_Troparion1TextBox.Text
            Trop1TEXT = DD_Troparion1TextBox.Text
            Tropari2TEXT = D_Troparion2TextBox.Text
            Trop2TEXT = DD_Troparion2TextBox.Text
        End If
        LineEntry(TypiconRichTextBox, Tropari1TEXT, Trop1TEXT, False, False, "LEFT")

        ' Slot 2 keeps its pre-filled daily values, or stays empty, when this designator matches
        ' no case. The M1 and T1 designators reuse the first troparion of that source.
        Select Case CBTrop2TextBox.Text.Trim.ToUpper
            Case "M"
                Tropari2TEXT = M_Troparion2TextBox.Text
                Trop2TEXT = DM_Troparion2TextBox.Text
            Case "M1"
                Tropari2TEXT = M_Troparion1TextBox.Text
                Trop2TEXT = DM_Troparion1TextBox.Text
            Case "T"
                Tropari2TEXT = T_Troparion2TextBox.Text
                Trop2TEXT = Dt_Troparion2TextBox.Text
            Case "T1"
                Tropari2TEXT = T_Troparion1TextBox.Text
                Trop2TEXT = Dt_Troparion1TextBox.Text
            Case "SS"
                Tropari2TEXT = SSUN_Troparion1TextBox.Text
                Trop2TEXT = DSS_Troparion1TextBox.Text
        End Select
        ' Slots 2 and 3 are passed to LineEntry even when both strings are empty.
        LineEntry(TypiconRichTextBox, Tropari2TEXT, Trop2TEXT, False, False, "LEFT")

        ' Slot 3 has no daily fallback. M1 and M2 borrow earlier Menaion troparia, T2 borrows the
        ' second Triodion one, and ST takes the Saturday second troparion.
        Select Case CBTrop3TextBox.Text.Trim.ToUpper
            Case "M"
                Tropari3TEXT = M_Troparion3TextBox.Text
                Trop3TEXT = DM_Troparion3TextBox.Text
            Case "M1"
                Tropari3TEXT = M_Troparion1TextBox.Text
                Trop3TEXT = DM_Troparion1TextBox.Text
            Case "M2"
                Tropari3TEXT = M_Troparion2TextBox.Text
                Trop3TEXT = DM_Troparion2TextBox.Text
            Case "T"
                Tropari3TEXT = T_Troparion3TextBox.Text
                Trop3TEXT = Dt_Troparion3TextBox.Text
            Case "T2"
                Tropari3TEXT = T_Troparion2TextBox.Text
                Trop3TEXT = Dt_Troparion2TextBox.Text
            Case "ST"
                Tropari3TEXT = SSAT_Troparion2TextBox.Text
                Trop3TEXT = DSt_Troparion2TextBox.Text
        End Select
        LineEntry(TypiconRichTextBox, Tropari3TEXT, Trop3TEXT, False, False, "LEFT")


        ' The Y flag adds a placeholder line for the parish's titular saint after the day's
        ' troparia.
        If CBTitularTextBox.Text.Trim.ToUpper = "Y" Then
            LineEntry(TypiconRichTextBox, "Troparion of the titular Saint of the Parish", " ...", True, False, "LEFT")
        End If
    End Sub
    ''' <summary>
    ''' Chooses the Trisagion variant by setting a row filter before reading TrisagionTXTTextBox.
    ''' The filter is built by string concatenation, such as "[TrisagionINDEX] = 2". It starts at 1,
    ''' calendar cases may change it, and Triodion cases are applied last, so they take precedence.
    ''' </summary>
    Private Sub ASSIGN_TRISAGION()
        TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = " & 1
        Select Case CalendarIndex
            Case 6, 7, 14, 360
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = " & 2
            Case 361, 366
                ' Indices 361 and 366 switch to variant 2 only on days other than Sunday. On
                ' Sunday the default of 1 stays unless a Triodion case sets it.
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = " & 2
            Case 214, 258, 265
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = " & 3
        End Select

        ' For example, TriodionIndex 49 selects variant 3 even when CalendarIndex 6 had already
        ' chosen 2.
        Select Case TriodionIndex
            Case 49
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = " & 3
            Case 69, 76 To 83, 115, 126, 127, 132
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = " & 2
        End Select
        LineEntry(TypiconRichTextBox, "TRISAGION ", TrisagionTXTTextBox.Text.Trim, True, True, "Left")
    End Sub
    ''' <summary>
    ''' Resolves the Orthros Gospel, the Epistle and the Gospel. It fills the Calendar boxes and
    ''' writes the Epistle and Gospel entries to the Typicon. The shared holder fields are reset
    ''' first so values from a previously processed date cannot carry over.
    ''' </summary>
    Private Sub ASSIGN_READINGS()

        EpistleTxt = ""
        GospelTxt = ""
        EpistleHolder = ""
        GospelHolder = ""
        LREpistleHolder = ""
        LRGospelHolder = ""

        CalendarOrthrosBox.Text = ""
        CalendarEpistleBox.Text = ""
        CalendarGospelBox.Text = ""


        'GATHER ALL POSSIBILITIES FOR TODAY'S READINGS
        ' ORTHROS GOSPEL READING
        Select Case CBOrthrosTextBox.Text.ToUpper
            Case "T"
                CalendarOrthrosBox.Text = T_Orthros_GospelTextBox.Text
            Case "M"
                CalendarOrthrosBox.Text = M_Orthros_GospelTextBox.Text

        End Select
        ' Without a designated Orthros Gospel, only Sunday gets the Eothinon reading. Other
        ' weekdays leave the box empty.
        If CalendarOrthrosBox.Text.Trim.Length < 1 And DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then CalendarOrthrosBox.Text = EO_Orthros_GospelTextBox.Text

        ' EPISTLE READINGS
        Select Case CBEpistleTextBox.Text.ToUpper
            Case "T"
                'FREE SUNDAY EPISTLES
                If TriodionIndex > 0 And TriodionIndex < 351 Then

                    EpistleHolder = T_Liturgy_EpistleTextBox.Text
                    EpistleTxt = Dt_Liturgy_EpistleTextBox.Text

                End If
            Case "M"
                EpistleHolder = M_Liturgy_EpistleTextBox.Text
                EpistleTxt = DM_Liturgy_EpistleTextBox.Text
            Case "SS"
                EpistleHolder = SSUN_Liturgy_EpistleTextBox.Text
                EpistleTxt = DSS_Liturgy_EpistleTextBox.Text
            Case "ST"
                EpistleHolder = SSAT_Liturgy_EpistleTextBox.Text
                EpistleTxt = DSt_Liturgy_EpistleTextBox.Text

        End Select
        ' IF STILL NO READINGS EXISTS TEST IN ORDER THE FOLLOWING
        ' T DAY, M DAY, D DAY
        If EpistleHolder.Trim.Length < 1 Then
            If TriodionIndex > 0 And TriodionIndex < 351 Then

                EpistleHolder = T_Liturgy_EpistleTextBox.Text
                EpistleTxt = Dt_Liturgy_EpistleTextBox.Text

            End If
        End If
        If EpistleHolder.Trim.Length < 1 Then
            EpistleHolder = M_Liturgy_EpistleTextBox.Text
            EpistleTxt = DM_Liturgy_EpistleTextBox.Text
        End If
        If EpistleHolder.Trim.Length < 1 Then
            EpistleHolder = D_Liturgy_EpistleTextBox.Text
            EpistleTxt = DD_Liturgy_EpistleTextBox.Text
        End If

        'LOAD CALENDAR EPISTLE - (LR READING TAKES PRIORITY)
        If LREpistleHolder.Trim.Length > 0 Then
            CalendarEpistleBox.Text = LREpistleHolder
        Else
            CalendarEpistleBox.Text = EpistleHolder
        End If

        'INSERT EPISTLE LOADED IN TEXT BOX SINCE IT IS PRIORITIZED
        If EpistleHolder.Trim.Length > 0 Then
            ' The reference becomes part of the heading, such as "Epistle " followed by the
            ' reference, and the reading text is the body. Nothing is written when no source gave
            ' a reference.
            LineEntry(TypiconRichTextBox, "Epistle " & EpistleHolder, EpistleTxt, True, True, "left")
        End If

        'GOSPEL READINGS
        Select Case CBGospelTextBox.Text.ToUpper
            Case "T"
                'FREE SUNDAY GOSPELS
                If AfterCrossFeastIndex > 0 Then
                    GospelHolder = AC_Liturgy_GospelTextBox.Text
                    GospelTxt = AC_Gospel_TextTextBox.Text
                Else
                    GospelHolder = T_Liturgy_GospelTextBox.Text
                    GospelTxt = Dt_Liturgy_GospelTextBox.Text
                End If

            Case "M"
                GospelHolder = M_Liturgy_GospelTextBox.Text
                GospelTxt = DM_Liturgy_GospelTextBox.Text
            Case "SS"
                GospelHolder = SSUN_Liturgy_GospelTextBox.Text
                GospelTxt = DSS_Liturgy_GospelTextBox.Text
            Case "ST"
                GospelHolder = SSAT_Liturgy_GospelTextBox.Text
                GospelTxt = DSt_Liturgy_GospelTextBox.Text
        End Select

        'NOW ENSURE A READING HAS BEEN LOADED
        'IF NOT UNDERGO A SEARCH BASED ON COMPLETE CALENDAR DAY
        If GospelHolder.Trim.Length < 1 Then
            ' The blank-Gospel fallback decides by TriodionIndex 246 to 349, not by
            ' AfterCrossFeastIndex. The designator path and the fallback can therefore choose
            ' differently for the same day.
            If TriodionIndex > 245 And TriodionIndex < 350 Then
                GospelHolder = AC_Liturgy_GospelTextBox.Text
                GospelTxt = AC_Gospel_TextTextBox.Text
            Else
                GospelHolder = T_Liturgy_GospelTextBox.Text
                GospelTxt = Dt_Liturgy_GospelTextBox.Text
            End If

        End If
        If GospelHolder.Trim.Length < 1 Then
            GospelHolder = M_Liturgy_GospelTextBox.Text
            GospelTxt = DM_Liturgy_GospelTextBox.Text
        End If
        If GospelHolder.Trim.Length < 1 Then
            GospelHolder = D_Liturgy_GospelTextBox.Text
            GospelTxt = DD_Liturgy_GospelTextBox.Text
        End If

        'LOAD CALENDAR GOSPEL
        CalendarGospelBox.Text = GospelHolder
        'LOAD LR GOSPEL WHICH IS PRIORITIZED HIGHER THAN NORMAL
        If LRGospelHolder.Trim.Length > 0 Then
            CalendarGospelBox.Text = LRGospelHolder
        End If
        ' The Gospel entry is written only when a reference was found, mirroring the Epistle
        ' handling.
        If GospelHolder.Trim.Length > 0 Then
            LineEntry(TypiconRichTextBox, "Gospel " & GospelHolder, GospelTxt, True, True, "left")
        End If
    End Sub
    ''' <summary>
    ''' Uppercases the box text and replaces book names with short forms using plain substring
    ''' replacement. Multi-word names come before single words so that "First John 1:1" becomes "1
    ''' JN 1:1"; if JOHN ran first, the result would be "FIRST JN 1:1".
    ''' </summary>
    Private Sub REPLACE_AUTHOR(ReadingBox As TextBox)
        ReadingBox.Text = ReadingBox.Text.ToUpper
        ' SPELL OUT FULLY THE NAME OF EACH AUTHOR TO AVOID UNECESSARY OMMISSIONS
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST JOHN", "1 JN")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND JOHN", "2 JN")
        ReadingBox.Text = ReadingBox.Text.Replace("THIRD JOHN", "3 JN")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST TIMOTHY", "1 TIM")
        ReadingBox.Text = ReadingBox.Text.Replace("GALATIANS", "GAL")
        ReadingBox.Text = ReadingBox.Text.Replace("COLOSSIANS", "COL")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND TIMOTHY", "2 TIM")
        ReadingBox.Text = ReadingBox.Text.Replace("TITUS", "TI")
        ReadingBox.Text = ReadingBox.Text.Replace("HEBREWS", "HEB")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND CORINTHIANS", "2 COR")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST CORINTHIANS", "1 COR")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST PETER", "1 PT")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND PETER", "2 PT")
        ReadingBox.Text = ReadingBox.Text.Replace("EPHESIANS", "EPH")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST THESSALONIANS", "1 THES")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND THESSALONIANS", "2 THES")
        ReadingBox.Text = ReadingBox.Text.Replace("PHILIPPIANS", "PHIL")
        ReadingBox.Text = ReadingBox.Text.Replace("ROMANS", "ROM")
        ReadingBox.Text = ReadingBox.Text.Replace("JOHN", "JN")
        ReadingBox.Text = ReadingBox.Text.Replace("LUKE", "LK")
        ReadingBox.Text = ReadingBox.Text.Replace("MARK", "MK")
        ReadingBox.Text = ReadingBox.Text.Replace("MATTHEW", "MT")
        ReadingBox.Text = ReadingBox.Text.Replace("JAMES", "JAS")
        ReadingBox.Text = ReadingBox.Text.Replace("ISAIAH", "IS")
        ReadingBox.Text = ReadingBox.Text.Replace("GENESIS", "GEN")
        ReadingBox.Text = ReadingBox.Text.Replace("PROVERBS", "PROV")
        ReadingBox.Text = ReadingBox.Text.Replace("ZECHARIAH", "ZECH")
        ReadingBox.Text = ReadingBox.Text.Replace("EXODUS", "EXO")
        ReadingBox.Text = ReadingBox.Text.Replace("JOB", "JOB")
        ReadingBox.Text = ReadingBox.Text.Replace("JOEL", "JOEL")
        ReadingBox.Text = ReadingBox.Text.Replace("EZEKIEL", "EZEK")
        ReadingBox.Text = ReadingBox.Text.Replace("MALACHI", "MAL")
        ReadingBox.Text = ReadingBox.Text.Replace("ZEPHANIAH", "ZEPH")
        ReadingBox.Text = ReadingBox.Text.Replace("WISDOM", "WIS")
        ReadingBox.Text = ReadingBox.Text.Replace("NUMBERS", "NUM")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND KINGS", "2 KINGS")
    End Sub
    ''' <summary>
    ''' Cuts each Calendar box at the first " *" and then abbreviates book names. InStr returns the
    ''' 1-based position of the space, so Left keeps the text through that space. For example, "Rom
    ''' 5:1 *note" finds position 8 and becomes "Rom 5:1 ", including the trailing space.
    ''' </summary>
    Private Sub CleanCalendarReadings()
        'SHORTEN OFF THE CALENDAR TEXT FOR CONCISION
        If InStr(CalendarEpistleBox.Text, " *", CompareMethod.Text) > 0 Then
            CalendarEpistleBox.Text = Strings.Left(CalendarEpistleBox.Text, InStr(CalendarEpistleBox.Text, " *", CompareMethod.Text))
        End If
        ' This runs whether or not a marker was found, so every Calendar box ends up uppercased.
        REPLACE_AUTHOR(CalendarEpistleBox)


        If InStr(CalendarGospelBox.Text, " *", CompareMethod.Text) > 0 Then
            CalendarGospelBox.Text = Strings.Left(CalendarGospelBox.Text, InStr(CalendarGospelBox.Text, " *", CompareMethod.Text))
        End If
        REPLACE_AUTHOR(CalendarGospelBox)

        If InStr(CalendarOrthrosBox.Text, " *", CompareMethod.Text) > 0 Then
            CalendarOrthrosBox.Text = Strings.Left(CalendarOrthrosBox.Text, InStr(CalendarOrthrosBox.Text, " *", CompareMethod.Text))
        End If
        REPLACE_AUTHOR(CalendarOrthrosBox)

    End Sub
End Class
