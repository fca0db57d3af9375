''' <summary>
''' Drives the real Form1 as a user does: options are checked, bonuses picked, the count typed and
''' the buttons clicked. The form is shown first, as PerformClick only clicks a selectable button.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Returns a new, shown form that the caller owns and must dispose, as each test does with
    ''' Using.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Gives the Enabled state of the four bonus slots in order, so tests can compare them with an
    ''' array literal.
    ''' </summary>
    Private Shared Function OpenSlots(form As Form1) As Boolean()
        Return {form.ComboBox1.Enabled, form.ComboBox2.Enabled, form.ComboBox3.Enabled, form.ComboBox4.Enabled}
    End Function

    ''' <summary>
    ''' Checks option k (none when k is 0), picks the bonuses in slots 1 onwards, types the count
    ''' and clicks "Рассчитать". Returns attack, defense, initiative, magic resistance, speed,
    ''' health and gold as shown.
    ''' </summary>
    Private Shared Function Calculate(form As Form1, slots As Integer, count As String, ParamArray bonuses() As String) As String()
        Dim options = {form.RadioButton1, form.RadioButton2, form.RadioButton3, form.RadioButton4}
        Dim combos = {form.ComboBox1, form.ComboBox2, form.ComboBox3, form.ComboBox4}
        For i = 0 To 3
            ' Unchecks every other option, and with slots 0 leaves none checked.
            options(i).Checked = (i = slots - 1)
        Next
        ' Fills only as many slots as bonuses are given, from the first. The slots after them keep
        ' whatever an earlier call on the same form selected.
        For i = 0 To bonuses.Length - 1
            combos(i).SelectedItem = bonuses(i)
        Next
        form.TextBox1.Text = count
        form.Button1.PerformClick()
        ' The order here fixes the indexes that tests read, for example 0 for attack, 5 for health
        ' and 6 for gold.
        Return {form.TextBox2.Text, form.TextBox3.Text, form.TextBox4.Text, form.TextBox5.Text, form.TextBox6.Text, form.TextBox7.Text, form.TextBox8.Text}
    End Function

    <Fact>
    Public Sub StartsWithItsResourcesAndOnlyTheFirstSlotOpen()
        Using form = Shown()
            Assert.Contains("Рассчитать", form.TextBox9.Text)
            Assert.NotNull(form.PictureBox8.BackgroundImage)
            Assert.Equal({True, False, False, False}, OpenSlots(form))
        End Using
    End Sub

    <Fact>
    Public Sub SlotOptionOpensTheSlotsUpToItAndClosesTheRest()
        Using form = Shown()
            Dim options = {form.RadioButton1, form.RadioButton2, form.RadioButton3, form.RadioButton4}
            ' Going up and then back down checks that lowering the option closes slots again, not
            ' only that raising it opens them.
            For Each k In {4, 1, 3, 2}
                options(k - 1).Checked = True
                Assert.Equal({True, k >= 2, k >= 3, k >= 4}, OpenSlots(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalculatePricesTheOpenSlotsForTheCount()
        Using form = Shown()
            ' Defense 18 is 3 × 2 slots × count 3, since each bonus is charged once per open slot
            ' and then times the count.
            Assert.Equal({"0", "18", "0", "0", "60", "0", "24840"}, Calculate(form, 2, "3", "Защита  +3", "Скорость  +2"))
        End Using
    End Sub

    <Fact>
    Public Sub HelpShowsTheTextAndCloseHidesIt()
        Using form = Shown()
            form.Button2.PerformClick()
            Assert.Equal({True, True, False}, {form.TextBox9.Visible, form.Button3.Visible, form.PictureBox8.Visible})
            form.Button3.PerformClick()
            Assert.Equal({False, False, True}, {form.TextBox9.Visible, form.Button3.Visible, form.PictureBox8.Visible})
        End Using
    End Sub

    <Fact>
    Public Sub CountOutsideOneToThirtyOrNotANumberIsWrittenBackAndUsed()
        Using form = Shown()
            ' Each result of 3 for health +3 shows that the count actually used was 1. The later
            ' 90 shows it was 30.
            Assert.Equal("3", Calculate(form, 1, "0", "Здоровье  +3")(5))
            Assert.Equal("1", form.TextBox1.Text)
            Assert.Equal("3", Calculate(form, 1, "abc", "Здоровье  +3")(5))
            Assert.Equal("1", form.TextBox1.Text)
            Assert.Equal("90", Calculate(form, 1, "50", "Здоровье  +3")(5))
            Assert.Equal("30", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SeparatorSetsTheErrorTextAndLeavesItsSlotAtZero()
        Using form = Shown()
            ' A valid full set first clears the error label, so the text checked below can only
            ' come from the second call.
            Calculate(form, 4, "1", "Нападение  +1", "Нападение  +2", "Нападение  +3", "Нападение  +4")
            Assert.Equal("", form.Label10.Text)
            ' Slots 3 and 4 still hold +3 and +4 from the previous call, so attack is (1 + 0 + 3 +
            ' 4) × 4 slots = 32.
            Assert.Equal("32", Calculate(form, 4, "1", "Нападение  +1", "")(0))
            Assert.Equal("Исходные данные заданы некорректно", form.Label10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoicesAboveTheSlotCountAreNotCounted()
        Using form = Shown()
            ' Defense +5 sits in slot 2, which one slot leaves closed, so only attack +2 counts.
            Assert.Equal({"2", "0"}, Calculate(form, 1, "1", "Нападение  +2", "Защита  +5").Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub NoSlotOptionShowsZeroEverywhere()
        Using form = Shown()
            ' A first call with a nonzero result shows that the zeros below come from clearing the
            ' option and not from a fresh form.
            Assert.Equal("1080", Calculate(form, 1, "1", "Здоровье  +3")(6))
            ' Slot 1 still selects health +3 here, yet with no option checked every box shows 0.
            Assert.All(Calculate(form, 0, "1"), Sub(box) Assert.Equal("0", box))
        End Using
    End Sub

    <Fact>
    Public Sub BonusesAreChargedAsTheirResources()
        Using form = Shown()
            ' Morale +3 and luck +1 as equal attack and defense, initiative +6% adding defense,
            ' health +4 needing 5; each times 4 slots.
            Assert.Equal({"36", "60", "24", "0", "0", "20", "33120"}, Calculate(form, 4, "1", "Боевой дух  +3", "Удача  +1", "Инициатива  +6%", "Здоровье  +4"))
            ' Magic resistance +16% needs 6 and speed +1 needs 5; each times 2 slots.
            Assert.Equal({"0", "0", "0", "12", "10", "0", "7920"}, Calculate(form, 2, "1", "Сопротивление магии  +16%", "Скорость  +1"))
        End Using
    End Sub
End Class
