Imports System.Diagnostics
Imports System.IO
Imports MelvoTor
Imports MelvoTor.nordedor_QualeNorDataSetTableAdapters

' The main window's other jobs, each run as a user runs it, its result read back.
Public Class JobTests

    ' Runs a command of the machine and returns what it printed.
    Friend Shared Function Command(Program As String, Arguments As String) As String
        ' The shell is not used, so standard output can be redirected and read. The output is read
        ' to its end before WaitForExit, so a full pipe cannot stall the child process.
        Dim Info As New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Run = Process.Start(Info)
            Dim Output = Run.StandardOutput.ReadToEnd()
            Run.WaitForExit()
            Return Output
        End Using
    End Function

    <Fact>
    Public Sub SaveMenaionWritesTheMenaionTabEdits()
        Dim Window = Main()
        ShowDay(#8/6/2027#)
        ' Ticks make the stamp unique to this run, so a value left behind by an earlier run cannot
        ' satisfy the asserts.
        Dim Stamp = "EDITED " & Now.Ticks
        OnUi(Sub()
                 Window.MainTabControl.SelectedTab = Window.TabPage1
                 ' Focus moves into each box before its text is set, and to the save button before
                 ' the click, in the same order a user's clicks would take.
                 For Each Box As TextBox In {Window.M_Special_BlessingsTextBox, Window.DM_Field3TextBox, Window.SynaxarionTextBox, Window.MvReading9TextBox}
                     Box.Focus()
                     Box.Text = Stamp
                 Next
                 Window.SaveMenaion.Focus()
                 Window.SaveMenaion.PerformClick()
             End Sub)
        ' The rows are read back into a new dataset through new table adapters, so the asserts see
        ' what was stored, not the window's in-memory rows.
        Dim Saved As New nordedor_QualeNorDataSet()
        Call New MenaionTableAdapter().Fill(Saved.Menaion)
        Call New DetailedMenaionTableAdapter().Fill(Saved.DetailedMenaion)
        Call New WorkMenaionTableAdapter().Fill(Saved.WorkMenaion)
        Call New mvReadingsTableAdapter().Fill(Saved.mvReadings)
        ' 219 is the index of August 6: day 218 of 2027 plus one, on the 366-day calendar shown in
        ' CyclesTests. All four tables are keyed by that same index.
        Assert.Equal(Stamp, Saved.Menaion.First(Function(r) r._M_Reference = 219)._M_Special_Blessings)
        Assert.Equal(Stamp, Saved.DetailedMenaion.First(Function(r) r._dM_Index = 219)._dM_Field3)
        Assert.Equal(Stamp, Saved.WorkMenaion.First(Function(r) r.Id = 219).Synaxarion)
        Assert.Equal(Stamp, Saved.mvReadings.First(Function(r) r.mvIndex = 219).mvReading9)
    End Sub

    <Fact>
    Public Sub PrintTypiconPrintsTheWholePageOnSeveralPages()
        Dim Window = Main()
        ShowDay(#12/12/2027#)
        ' The PDFs already in the folder are recorded, so the new file can be found as the
        ' difference.
        Dim Folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(Folder)
        Dim Before = Directory.GetFiles(Folder, "*.pdf")
        ' A user's notes at the end make the page run over more than one sheet.
        OnUi(Sub()
                 Window.TypiconRichTextBox.AppendText(vbCrLf & String.Join(vbCrLf, Enumerable.Range(1, 120).Select(Function(i) "NOTE LINE " & i)))
                 Window.PRINTtypiconBTN.PerformClick()
             End Sub)
        Dim Printed As String = Nothing
        ' The file can appear after PerformClick returns. The loop checks every half second for up
        ' to 90 seconds.
        Dim Until = Now.AddSeconds(90)
        Do While Printed Is Nothing AndAlso Now < Until
            Threading.Thread.Sleep(500)
            Printed = Directory.GetFiles(Folder, "*.pdf").Except(Before).FirstOrDefault()
        Loop
        Assert.NotNull(Printed)
        ' This waits for the file, which has just appeared, to be fully written before it is read.
        Threading.Thread.Sleep(2000)
        ' The path is quoted because it can contain spaces. The trailing "-" makes pdftotext write
        ' the text to standard output.
        Dim Text = Command("pdftotext", """" & Printed & """ -")
        Assert.Contains("SUNDAY OF THE HOLY FOREFATHERS OF CHRIST", Text)
        Assert.Contains("APOLYSIS:", Text)
        Assert.Contains("NOTE LINE 120", Text)
        ' pdftotext separates pages with a form feed (character 12). More than one page must
        ' contain text.
        Assert.True(Text.Split(ChrW(12)).Count(Function(p) p.Trim().Length > 0) > 1, "one page only")
        ' A line wider than the paper is printed whole, wrapped within the margins.
        Dim Collapse = Function(s As String) String.Join(" ", s.Split(CType(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries))
        Dim Prayer = PageLines().First(Function(l) l.StartsWith("ANTIPHONS' PRAYER:"))
        ' A line over 150 characters is long enough that it can only fit on the page if it wraps.
        Assert.True(Prayer.Length > 150, Prayer)
        Assert.Contains(Collapse(Prayer), Collapse(Text))
        ' The page is composed again after printing.
        Assert.DoesNotContain("NOTE LINE 1", PageLines())
    End Sub

    ' Raises a control's event as a mouse would, for the program's Click and DoubleClick handlers.
    Private Shared Sub Raise(Target As Control, EventName As String)
        ' Invokes the protected On<EventName> method through reflection, so the program's handlers
        ' run as they would for a mouse action. This also works for controls that lack
        ' PerformClick, such as a tab page. A wrong name makes GetMethod return Nothing, and
        ' Invoke then throws.
        GetType(Control).GetMethod("On" & EventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Makes the second cell of the row whose first cell equals Index the current cell, then raises
    ''' Click so the list's handler acts on that row. First throws if no such row exists.
    ''' </summary>
    Private Shared Sub PickTriodion(List As LIST_TRIODION, Index As String)
        Dim Grid = List.TriodionDataGridView
        Grid.CurrentCell = Grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = Index).Cells(1)
        Raise(Grid, "Click")
    End Sub

    <Fact>
    Public Sub CoordinateListsTheDatesOfAFeastAndMovesToThePickedOne()
        Dim Window = Main()
        ShowDay(#12/12/2027#)
        Dim Message As String = ""
        Dim Dates As New List(Of Date)
        ' Pascha does not meet December 12; the Thirtieth Sunday after Pentecost does, on three dates.
        Answer("TRIODION-PENTECOSTARION", Sub(f) f.BeginInvoke(Sub() PickTriodion(f, "77")))
        Answer("MessageBoxForm", Sub(f)
                                     ' Reads the box's private msgbox_text field through
                                     ' reflection, so the message can be checked after the box has
                                     ' closed.
                                     Message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                     Click(f, "OK")
                                 End Sub)
        Answer("TRIODION-PENTECOSTARION", Sub(f)
                                              Dim List As LIST_TRIODION = f
                                              PickTriodion(List, "336")
                                              Dim Grid = List.SimilarCodeTankDataGridView
                                              ' The grid's new-row placeholder is skipped, so only
                                              ' the listed dates are collected.
                                              Dates.AddRange(Grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CDate(r.Cells(0).Value)))
                                              ' Row 1 is the second date, December 12, 2032. After
                                              ' the list closes, the main window moves to that
                                              ' date, as the last assert checks.
                                              Grid.CurrentCell = Grid.Rows(1).Cells(0)
                                              Click(List, "C L O S E")
                                          End Sub)
        OnUi(Sub() Window.Coordinate.PerformClick())
        ' The message spells its words with spaced letters and gives the day in "Dec-12" form.
        Assert.Contains("D O E S     N O T     O C C U R      O N     Dec-12", Message)
        Assert.Equal({#12/12/2027#, #12/12/2032#, #12/12/2100#}, Dates)
        Assert.Equal(#12/12/2032#, OnUi(Function() Window.DatePicker.Value.Date))
    End Sub

    <Fact>
    Public Sub CoordinatePrintShowsThePrintDialogThenThePreview()
        Dim Window = Main()
        ShowDay(#3/10/2027#)
        Dim Seen As New List(Of String)
        ' The sequence is the print button in the list, then the print dialog's OK, then the
        ' preview.
        Answer("TRIODION-PENTECOSTARION", Sub(f) f.BeginInvoke(Sub() Click(f, "P R I N T")))
        Answer("DialogForm", Sub(f)
                            Seen.Add(f.GetType().Name)
                            Click(f, "OK")
                        End Sub)
        Dim Pages As Printing.PreviewPageInfo() = Nothing
        Dim Page As Bitmap = Nothing
        Answer("PrintPreviewDialog", Sub(f)
                                         Seen.Add(f.GetType().Name)
                                         ' The preview lays out its pages when it paints; Mono keeps them in page_infos.
                                         Dim Preview = AllControls(f).OfType(Of PrintPreviewControl)().First()
                                         Preview.Refresh()
                                         Pages = GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Preview)
                                         ' The first page image is copied into a new Bitmap, so it
                                         ' can still be read after the preview closes.
                                         If Pages.Length > 0 Then Page = New Bitmap(Pages(0).Image)
                                         f.Close()
                                     End Sub)
        OnUi(Sub() Window.Coordinate.PerformClick())
        ' Zero pending answers shows that every expected window opened and was handled.
        Assert.Equal(0, PendingAnswers())
        Assert.Equal("PrintPreviewDialog", Seen.Last())
        Assert.Equal(2, Seen.Count)
        ' The page is the list window's picture: the grid's dark text, not one flat colour.
        Assert.Equal(1, Pages.Length)
        ' More than 3000 pixels darker than 0.25 brightness shows the grid's text was drawn. A
        ' blank or single-colour page would fall short.
        Dim Dark = 0
        For x = 0 To Page.Width - 1
            For y = 0 To Page.Height - 1
                If Page.GetPixel(x, y).GetBrightness() < 0.25 Then Dark += 1
            Next
        Next
        Assert.True(Dark > 3000, "dark pixels: " & Dark)
    End Sub

    <Fact>
    Public Sub UsersLogSavesEditsAndDeletionsWhenItCloses()
        Dim Window = Main()
        ' A spare row is added and saved, so the test deletes its own row rather than real data.
        ' SpareIndex is read after Update, so it holds the value the row has once saved.
        Dim Rows = LogRows()
        Dim Spare = Rows.NewLOGUsersRow()
        Spare.LOGTime = "SPARE"
        Rows.AddLOGUsersRow(Spare)
        Call New LOGUsersTableAdapter().Update(Rows)
        Dim SpareIndex = Spare.LOGIndex
        Dim Stamp = "edited" & Now.Ticks & "@example.org"
        ' The handler deletes the spare row, then edits the last cell of the first row and closes
        ' the log. The test expects both changes to be saved on close.
        Answer("U S E R S", Sub(f)
                                Dim Log As USERS_LOG = f
                                Dim Grid = Log.LOGUsersDataGridView
                                Grid.CurrentCell = Grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = CStr(SpareIndex)).Cells(0)
                                Log.BindingNavigatorDeleteItem.PerformClick()
                                Grid.CurrentCell = Grid.Rows(0).Cells(Grid.Columns.Count - 1)
                                ' BeginEdit(True) selects the cell's text, so setting Text
                                ' replaces it, and EndEdit commits the value to the row. The
                                ' assert reads LOGPlatform, the column this last cell is expected
                                ' to hold.
                                Grid.BeginEdit(True)
                                Grid.EditingControl.Text = Stamp
                                Grid.EndEdit()
                                Log.Close()
                            End Sub)
        OnUi(Sub()
                 Window.MainTabControl.SelectedTab = Window.TabPage8
                 ' The log opens on a double-click of the tab page, which the Raise helper
                 ' supplies.
                 Raise(Window.TabPage8, "DoubleClick")
             End Sub)
        Dim Saved = LogRows()
        Assert.DoesNotContain(Saved, Function(r) r.LOGIndex = SpareIndex)
        Assert.Equal(Stamp, Saved(0).LOGPlatform)
    End Sub

    <Fact>
    Public Sub PrintCalendarSavesTheYearToAWorkbook()
        Dim Window = Main()
        ShowDay(#12/12/2027#)
        ' A temporary folder named with ticks starts empty. It is preset as the folder browser's
        ' path, so the workbook is saved there.
        Dim Folder = Path.Combine(Path.GetTempPath(), "calendar" & Now.Ticks)
        Directory.CreateDirectory(Folder)
        OnUi(Sub() Window.FolderBrowserDialog1.SelectedPath = Folder)
        Answer("DialogForm", Sub(f) Click(f, "OK"))
        Answer("MessageBoxForm", Sub(f) Click(f, "OK"))
        OnUi(Sub() Window.PRINTcalendarBTN.PerformClick())
        ' Writing the year steps through its dates, but the window must end up back on the date it
        ' started from.
        Assert.Equal(#12/12/2027#, OnUi(Function() Window.DatePicker.Value.Date))
        Dim Cells = Workbook.Cells(Path.Combine(Folder, "CALENDAR2027.xlsx"))
        Assert.Equal({"Date", "Tone", "Octave", "Feast(s) (Center of Box)", "Feast(s) (Bottom of Box)", "Orthros Gospel", "Epistle", "Gospel"}, Workbook.Row(Cells, 1))
        ' Row 347 is the header row plus December 12, day 346 of 2027. The gospel here has no
        ' trailing space, unlike the box in DayTests.
        Assert.Equal({"Sunday, December 12, 2027", "5", "", "SUNDAY OF THE HOLY FOREFATHERS OF CHRIST", "St. Spyridon the Wonderworker", "JN 20:11-18", "COL 3:4-11", "LK 14:16-24"}, Workbook.Row(Cells, 347))
        Assert.Equal({"Friday, August 6, 2027", "", "*", "HOLY TRANSFIGURATION OF OUR LORD", "", "LK 9:28-36", "2 PT 1:10-19", "MT 17:1-9"}, Workbook.Row(Cells, 219))
        ' 2027 is a common year: 365 day rows plus the header put December 31 at row 366.
        Assert.Equal("Friday, December 31, 2027", Workbook.Row(Cells, 366)(0))
        ' Takes the digits of each cell key as its row number. A maximum of 366 shows no row was
        ' written after December 31.
        Assert.Equal(366, Cells.Keys.Select(Function(k) Val(New String(k.Where(AddressOf Char.IsDigit).ToArray()))).Max())
    End Sub

End Class
