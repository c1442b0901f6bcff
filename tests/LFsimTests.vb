''' <summary>
''' Drives the real LFsim form: inputs are set on its controls, and the buttons and menu items are
''' clicked as a user would. Rnd is seeded so that every run draws the same fish.
''' </summary>
Public Class LFsimTests

    ''' <summary>
    ''' Rnd(-1) must come before Randomize(1): Randomize alone does not restart the generator's
    ''' sequence, and the pair makes every test draw the same fish. The form is shown because
    ''' Button.PerformClick does nothing on a control that cannot be selected, and a hidden control
    ''' cannot be.
    ''' </summary>
    Private Shared Function Open() As LFsim
        Rnd(-1)
        Randomize(1)
        Dim form As New LFsim()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Reads a private instance field by reflection. A misspelt name makes GetField return Nothing,
    ''' so the GetValue call fails rather than returning a default.
    ''' </summary>
    Private Shared Function Field(ByVal form As LFsim, ByVal name As String) As Object
        Return GetType(LFsim).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>
    ''' Returns the array held in the form's lf field, not a copy, so callers that compare before
    ''' and after must clone it first.
    ''' </summary>
    Private Shared Function Counts(ByVal form As LFsim) As Integer()
        Return DirectCast(Field(form, "lf"), Integer())
    End Function

    ''' <summary>
    ''' Both ends are inclusive, and first greater than last gives 0.
    ''' </summary>
    Private Shared Function Total(ByVal lf As Integer(), ByVal first As Integer, ByVal last As Integer) As Integer
        Dim sum As Integer = 0
        For i As Integer = first To last
            sum += lf(i)
        Next
        Return sum
    End Function

    <Fact>
    Public Sub GenerateCountsEveryFishAndOffersSmoothing()
        Using form = Open()
            Assert.False(form.Button2.Enabled)
            form.Button1.PerformClick()
            Dim lf = Counts(form)
            Assert.Equal(115.0F, Field(form, "maxl"))
            ' 7000 is the number of fish a run draws with the default inputs, all of them landing
            ' in a class.
            Assert.Equal(7000, Total(lf, 0, lf.Length - 1))
            Assert.True(form.Button2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SmoothAveragesFiveRawClassesAndKeepsTheEnds()
        Using form = Open()
            form.Button1.PerformClick()
            ' The copy is taken before Button2 runs, so the form's changes to its own array cannot
            ' alter the expected values.
            Dim expected = DirectCast(Counts(form).Clone(), Integer())
            Dim n = expected.Length - 1
            ' The averages are built from the raw counts, not from classes already smoothed.
            ' Classes below 3 and the last two are left as drawn. Adding 0.5 before Int rounds
            ' halves up, e.g. a sum of 13 gives 2.6 + 0.5 = 3.1, so 3, while a sum of 12 gives
            ' 2.9, so 2.
            For j As Integer = 3 To n - 2
                expected(j) = Int(Total(Counts(form), j - 2, j + 2) / 5 + 0.5)
            Next
            form.Button2.PerformClick()
            Assert.Equal(expected, Counts(form))
        End Using
    End Sub

    <Theory>
    <InlineData("Skipjack", 1.3, 0.065, 65.1, 0.58, 1000)>
    <InlineData("Yellowfin", 0.25, 0.031, 166.4, 13.5, 500)>
    <InlineData("Bigeye", 0.251, 0.028, 181.7, 6.88, 500)>
    <InlineData("Albacore", 0.2, 0.05, 100, 10, 500)>
    Public Sub PresetFillsItsValuesAndIsTheOnlyOneChecked(ByVal name As String, ByVal kmean As Double, ByVal kfact As Double, ByVal lmean As Double, ByVal lfact As Double, ByVal popsize As Integer)
        Using form = Open()
            form.selectivity_input.Value = 1
            Dim items = form.parameterpresetmenu.DropDownItems.Cast(Of ToolStripMenuItem)()
            ' Clicking a different preset first means the single-checked assertion also proves the
            ' earlier check was cleared.
            items.First(Function(item) item.Text <> name).PerformClick()
            items.First(Function(item) item.Text = name).PerformClick()
            Assert.Equal({name}, items.Where(Function(item) item.Checked).Select(Function(item) item.Text))
            Assert.Equal(0D, form.selectivity_input.Value)
            ' NumericUpDown.Value is Decimal, so the Double test data is converted before
            ' comparing.
            Assert.Equal(CDec(kmean), form.kmeaninput.Value)
            Assert.Equal(CDec(kfact), form.kfactinput.Value)
            Assert.Equal(CDec(lmean), form.lmeaninput.Value)
            Assert.Equal(CDec(lfact), form.lfactinput.Value)
            Assert.Equal(CDec(popsize), form.popsizeinput.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingTheHistogramRedrawsBeforeAndAfterARun()
        Using form = Open()
            ' OnClick is protected on Control, so it is reached by reflection. The first call,
            ' before any run, only has to complete without error.
            Dim click = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            click.Invoke(form.PictureBox1, {EventArgs.Empty})
            form.Button1.PerformClick()
            Dim before = DirectCast(Counts(form).Clone(), Integer())
            click.Invoke(form.PictureBox1, {EventArgs.Empty})
            Assert.Equal(before, Counts(form))
        End Using
    End Sub

    <Fact>
    Public Sub SurvivalIsCumulativeAndSumsNaturalAndFishingMortality()
        Using form = Open()
            form.m2.Value = 0.5D
            form.f2.Value = 0.5D
            form.Button1.PerformClick()
            ' With m2 + f2 = 1, every fish dies at age 2. Because survival is cumulative, every
            ' older age is empty too, leaving only the 500 fish of age 1.
            Assert.Equal(500, Total(Counts(form), 0, 115))
            form.m1.Value = 1
            form.Button1.PerformClick()
            Assert.Equal(0, Total(Counts(form), 0, 115))
            Assert.Equal(0, Field(form, "smoothtag"))
        End Using
    End Sub

    <Fact>
    Public Sub HighSelectivityKeepsYoungCohortsOut()
        Using form = Open()
            form.selectivity_input.Value = 2
            form.Button1.PerformClick()
            Dim lf = Counts(form)
            ' With selectivity 2, classes 0 to 40 stay empty, while older, longer fish still
            ' appear.
            Assert.Equal(0, Total(lf, 0, 40))
            Assert.True(Total(lf, 41, 115) > 0)
        End Using
    End Sub

    <Fact>
    Public Sub LengthsOutsideTheClassesAreDroppedUncounted()
        Using form = Open()
            form.lfactinput.Value = 0
            form.kmeaninput.Value = 5
            form.kfactinput.Value = 0
            form.Button1.PerformClick()
            ' Age 1 reaches class 89; every older age rounds to 90, which is maxl.
            Dim lf = Counts(form)
            Assert.Equal(500, lf(89))
            ' The total through class 90 equals the 500 in class 89, so class 90 holds none:
            ' lengths that reach maxl are dropped, not counted.
            Assert.Equal(500, Total(lf, 0, 90))
            ' Mean K 0 with variation gives lengths of zero and below.
            form.kmeaninput.Value = 0
            form.kfactinput.Value = 0.1D
            form.Button1.PerformClick()
            ' Lengths of zero and below are not counted in class 0.
            Assert.Equal(0, Counts(form)(0))
        End Using
    End Sub

    <Fact>
    Public Sub ASecondRunStartsFromZeroCounts()
        Using form = Open()
            form.Button1.PerformClick()
            form.Button1.PerformClick()
            ' The total is 7000 again rather than 14000, so each run clears the counts before
            ' drawing.
            Assert.Equal(7000, Total(Counts(form), 0, 115))
        End Using
    End Sub
End Class
