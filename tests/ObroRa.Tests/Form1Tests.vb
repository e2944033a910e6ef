''' <summary>
''' Each test builds Form1 through the program's own start-up path, using reflection on
''' MyApplication, then drives the form as a user would and checks the controls it finds by name or
''' type. The layout test checks for thirty stacked tables and that the acrylic flute tables come in
''' order with matching chip loads. The calculation test types an RPM, clicks Button1 and checks
''' result cells as chip load times RPM times flutes under two cultures. The last test checks the
''' warning shown for bad input and that earlier results survive it.
''' </summary>
Public Class Form1Tests

    ' Makes Form1 the way the program's start does (My.MyApplication.OnCreateMainForm, which the
    ' compiler's Sub Main calls), and shows it.
    Private Shared Function StartForm() As Form1
        Dim app As New Global.ObroRa.My.MyApplication()
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is not public, so it is called through reflection; it sets MainForm,
        ' which the next line reads back the same way.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim form = DirectCast(app.GetType().GetProperty("MainForm", hidden).GetValue(app), Form1)
        form.Show()
        Return form
    End Function

    Private Shared Function Box(form As Form1, number As Integer) As TextBox
        ' Searches nested controls too; Single throws when the name matches no box or more than
        ' one, so a missing or duplicated box fails the test.
        Return DirectCast(form.Controls.Find("TextBox" & number, True).Single(), TextBox)
    End Function

    <Fact>
    Public Sub StartShowsThirtyTablesWithAcrylicTwoAndThreeFluteAfterSingleFlute()
        Using form = StartForm()
            Assert.NotNull(form.PictureBox1.Image)
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.Icon)
            ' Only GroupBoxes placed directly on the form count; sorting by Top gives the
            ' on-screen order that the index checks below rely on.
            Dim tables = form.Controls.OfType(Of GroupBox)().OrderBy(Function(g) g.Top).ToList()
            Assert.Equal(30, tables.Count)
            For k = 0 To 29
                Assert.Equal(35, tables(k).Controls.Count)
                ' Each table must start at or below the bottom of the one above it.
                If k > 0 Then Assert.True(tables(k).Top >= tables(k - 1).Bottom, tables(k).Name & " overlaps " & tables(k - 1).Name)
            Next
            Dim acrylic = tables.IndexOf(form.GroupBox20)
            Assert.Equal({form.GroupBox21, form.GroupBox22, form.GroupBox23}, tables.GetRange(acrylic + 1, 3))
            Assert.Equal({"ACRYLIC", "Single Flute"}, {form.TextBox532.Text, form.TextBox531.Text})
            Assert.Equal({"ACRYLIC", "Two Flute"}, {form.TextBox560.Text, form.TextBox559.Text})
            Assert.Equal({"ACRYLIC", "Three Flute"}, {form.TextBox588.Text, form.TextBox587.Text})
            ' The Two and Three Flute tables carry the Single Flute table's chip loads, box for box.
            For n = 939 To 950
                Assert.Same(form.GroupBox21, Box(form, n + 12).Parent)
                Assert.Same(form.GroupBox22, Box(form, n + 24).Parent)
                Assert.Equal(Box(form, n).Text, Box(form, n + 12).Text)
                Assert.Equal(Box(form, n).Text, Box(form, n + 24).Text)
            Next
            Assert.Equal("0.003", form.TextBox962.Text)
            Assert.Equal("0.015", form.TextBox964.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("en-US")>
    <InlineData("fr-FR")>
    Public Sub CalculateShowsRpmAndChipLoadTimesRpmTimesFlutesInEveryTable(culture As String)
        ' The chip loads are written "0.003" whatever the user's regional settings, where a decimal
        ' comma may be the rule.
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        ' Set before the form is built, so that its parsing and formatting of numbers both run
        ' under this culture.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Try
            Using form = StartForm()
                form.TextBox1.Text = "14000"
                form.Button1.PerformClick()
                For Each table In form.Controls.OfType(Of GroupBox)()
                    ' The RPM cells are the LawnGreen boxes; two are expected in each table, the
                    ' label and the echoed value.
                    Dim rpmBoxes = table.Controls.OfType(Of TextBox)().Where(Function(t) t.BackColor = Color.LawnGreen)
                    ' Sorting by length, longest first, puts "RPM = " (6 characters) before
                    ' "14000" (5) whatever order the controls are in.
                    Assert.Equal({"RPM = ", "14000"}, rpmBoxes.Select(Function(t) t.Text).OrderBy(Function(s) s.Length).Reverse())
                Next
                ' HARDWOOD 1/8": 0.003; ACRYLIC 1/8" low 0.003 and 1/4" high 0.010; PHENOLIC 1/8": 0.004.
                Dim expected = New Dictionary(Of TextBox, Double) From {
                    {form.TextBox17, 42}, {form.TextBox40, 84}, {form.TextBox108, 126},
                    {form.TextBox541, 42}, {form.TextBox569, 84}, {form.TextBox597, 126},
                    {form.TextBox557, 140}, {form.TextBox585, 280}, {form.TextBox613, 420},
                    {form.TextBox793, 56}, {form.TextBox821, 112}, {form.TextBox849, 168}}
                For Each cell In expected
                    ' For example 0.003 × 14000 × 1 flute = 42, × 2 = 84, × 3 = 126; 0.010 × 14000
                    ' = 140 and 0.004 × 14000 = 56; compared to six decimal places.
                    Assert.Equal(cell.Value, CDbl(cell.Key.Text), 6)
                Next
            End Using
        Finally
            ' Restores the thread's culture so later tests on this thread don't inherit it.
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    <Fact>
    Public Sub BlankOrNonNumericRpmWarnsEmptiesTheBoxAndKeepsTheLastRates()
        Using form = StartForm()
            form.TextBox1.Text = "14000"
            form.Button1.PerformClick()
            For Each rpm In {"", "abc"}
                Dim caption As String = Nothing
                ' Closes the modal warning box, so that the run never waits on a person.
                Using closer As New Timer With {.Interval = 100}
                    ' A Windows Forms timer ticks on the UI thread, so it still fires while the
                    ' warning's modal loop pumps messages inside PerformClick.
                    AddHandler closer.Tick,
                        Sub()
                            ' Any open form other than the main one is taken as the warning; until
                            ' one appears, the tick does nothing.
                            Dim warning = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                            If warning Is Nothing Then Return
                            ' Stopped before closing, so a later tick can't close another window.
                            closer.Stop()
                            caption = warning.Text
                            warning.Close()
                        End Sub
                    closer.Start()
                    form.TextBox1.Text = rpm
                    form.Button1.PerformClick()
                End Using
                Assert.Equal("Enter RPM value", caption)
                Assert.Equal("", form.TextBox1.Text)
                ' The values from the first valid click, 14000 and its rates 42 and 126, must
                ' remain after each rejected input.
                Assert.Equal("14000", form.TextBox538.Text)
                Assert.Equal(42, CDbl(form.TextBox541.Text), 6)
                Assert.Equal(126, CDbl(form.TextBox597.Text), 6)
            Next
        End Using
    End Sub

End Class
