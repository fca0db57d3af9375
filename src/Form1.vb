''' <summary>
''' Computes combined stat totals for one to four slots. The count in TextBox1 is clamped to 1–30,
''' and each slot's ComboBox choice is mapped by item position to a value in one or two stats. The
''' checked RadioButton decides how many slots are summed and the multiplier applied. Everything is
''' rebuilt from locals on each click, so no stat carries over between clicks. The RadioButton
''' handlers enable slot ComboBoxes, which the click handler checks to skip slots 2–4. Button2 and
''' Button3 swap the visibility of TextBox9 and Button3 against PictureBox8.
''' </summary>
Friend Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim attack1, attack2, attack3, attack4, defense1, defense2, defense3, defense4, speed1, speed2, speed3, speed4, health1, health2, health3, health4, magicRes1, magicRes2, magicRes3, magicRes4, initiative1, initiative2, initiative3, initiative4, attackSum, defenseSum, initiativeSum, magicResSum, speedSum, healthSum As Integer
        ' The text is converted implicitly, and fractional text is rounded to a whole number. Empty
        ' or non-numeric text leaves the count at 0, which the correction below raises to 1.
        Dim count As Integer
        If IsNumeric(TextBox1.Text) Then count = TextBox1.Text

        ' All seven result boxes are zeroed first. If no RadioButton is checked, none of the
        ' branches at the end runs, so the boxes show 0 rather than the previous click's results.
        TextBox2.Text = 0
        TextBox3.Text = 0
        TextBox4.Text = 0
        TextBox5.Text = 0
        TextBox6.Text = 0
        TextBox7.Text = 0
        TextBox8.Text = 0
        ' The message label is emptied on every click, so a message left by an earlier click
        ' disappears once all chosen items are valid. The checks below only ever set it and never
        ' clear it.
        Label10.Text = ""

        'КОРРЕКТИРОВКА ВВОДА КОЛ-ВА МИНИАРТОВ
        If count < 1 Then
            ' Anything below 1, including the 0 left by unreadable text, becomes 1. The box is
            ' rewritten so the user sees the value actually used; for example, −4 or blank shows
            ' 1.
            count = 1
            TextBox1.Text = 1
        End If
        If count > 30 Then
            ' The upper cap works the same way: typing 45 computes with 30 and displays 30. With
            ' at most four slots and a largest per-slot value of 13, the sums below stay small,
            ' e.g. 4 × 30 × 13 × 4 = 6240.
            count = 30
            TextBox1.Text = 30
        End If

        'ВЫБОР КОМБИНАЦИЙ В "ЗАЩИТЕ"
        'ПЕРВЫЕ СЛОТЫ

        If ComboBox1.Items(0) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ ЗАЩИТЫ
            ' Each slot is decoded by walking the item list in order and comparing the selected
            ' item with Items(k) by value. The first equal item decides, so duplicate item texts
            ' would resolve to the lower index. Positions 0, 10, 20, 23, 29, 33, 37 and 47 set the
            ' error text instead of a stat. Setting it does not stop the method: the slot then
            ' adds nothing and the totals are still computed.
            Label10.Text = "Исходные данные заданы некорректно"
        ElseIf ComboBox1.Items(1) = ComboBox1.SelectedItem Then
            ' Items 1–9 give defense equal to their position, so item 6 sets defense1 = 6. Every
            ' other stat for this slot stays at its default 0.
            defense1 = 1
        ElseIf ComboBox1.Items(2) = ComboBox1.SelectedItem Then
            defense1 = 2
        ElseIf ComboBox1.Items(3) = ComboBox1.SelectedItem Then
            defense1 = 3
        ElseIf ComboBox1.Items(4) = ComboBox1.SelectedItem Then
            defense1 = 4
        ElseIf ComboBox1.Items(5) = ComboBox1.SelectedItem Then
            defense1 = 5
        ElseIf ComboBox1.Items(6) = ComboBox1.SelectedItem Then
            defense1 = 6
        ElseIf ComboBox1.Items(7) = ComboBox1.SelectedItem Then
            defense1 = 7
        ElseIf ComboBox1.Items(8) = ComboBox1.SelectedItem Then
            defense1 = 8
        ElseIf ComboBox1.Items(9) = ComboBox1.SelectedItem Then
            defense1 = 9
        ElseIf ComboBox1.Items(10) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(11) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ НАПАДЕНИЯ
            ' Items 11–19 give attack equal to position minus 10, e.g. item 14 sets attack1 = 4.
            attack1 = 1
        ElseIf ComboBox1.Items(12) = ComboBox1.SelectedItem Then
            attack1 = 2
        ElseIf ComboBox1.Items(13) = ComboBox1.SelectedItem Then
            attack1 = 3
        ElseIf ComboBox1.Items(14) = ComboBox1.SelectedItem Then
            attack1 = 4
        ElseIf ComboBox1.Items(15) = ComboBox1.SelectedItem Then
            attack1 = 5
        ElseIf ComboBox1.Items(16) = ComboBox1.SelectedItem Then
            attack1 = 6
        ElseIf ComboBox1.Items(17) = ComboBox1.SelectedItem Then
            attack1 = 7
        ElseIf ComboBox1.Items(18) = ComboBox1.SelectedItem Then
            attack1 = 8
        ElseIf ComboBox1.Items(19) = ComboBox1.SelectedItem Then
            attack1 = 9
        ElseIf ComboBox1.Items(20) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(21) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ СКОРОСТИ
            ' Speed has only two choices: item 21 gives 5 and item 22 gives 10.
            speed1 = 5
        ElseIf ComboBox1.Items(22) = ComboBox1.SelectedItem Then
            speed1 = 10
        ElseIf ComboBox1.Items(23) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(24) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ ЗДОРОВЬЯ
            ' Health values do not follow the position: items 24–28 give 1, 2, 3, 5 and 8.
            health1 = 1
        ElseIf ComboBox1.Items(25) = ComboBox1.SelectedItem Then
            health1 = 2
        ElseIf ComboBox1.Items(26) = ComboBox1.SelectedItem Then
            health1 = 3
        ElseIf ComboBox1.Items(27) = ComboBox1.SelectedItem Then
            health1 = 5
        ElseIf ComboBox1.Items(28) = ComboBox1.SelectedItem Then
            health1 = 8
        ElseIf ComboBox1.Items(29) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(30) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ БОЕВОГО ДУХА
            ' Items 30–32 set defense and attack to the same value (2, 4 or 7), so one choice
            ' feeds both attackSum and defenseSum. Item 31 with count 1 adds 4 to each.
            defense1 = 2
            attack1 = 2
        ElseIf ComboBox1.Items(31) = ComboBox1.SelectedItem Then
            defense1 = 4
            attack1 = 4
        ElseIf ComboBox1.Items(32) = ComboBox1.SelectedItem Then
            defense1 = 7
            attack1 = 7
        ElseIf ComboBox1.Items(33) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(34) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ УДАЧИ
            ' Items 34–36 give exactly the same pairs as items 30–32, so choosing from either
            ' group produces identical totals.
            defense1 = 2
            attack1 = 2
        ElseIf ComboBox1.Items(35) = ComboBox1.SelectedItem Then
            defense1 = 4
            attack1 = 4
        ElseIf ComboBox1.Items(36) = ComboBox1.SelectedItem Then
            defense1 = 7
            attack1 = 7
        ElseIf ComboBox1.Items(37) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(38) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ СОПРОТИВЛЕНИЯ МАГИИ
            ' Items 38–46 map to magic resistance 1, 2, 3, 6, 8, 10, 11, 12 and 13. The steps are
            ' uneven, so the value cannot be derived from the position.
            magicRes1 = 1
        ElseIf ComboBox1.Items(39) = ComboBox1.SelectedItem Then
            magicRes1 = 2
        ElseIf ComboBox1.Items(40) = ComboBox1.SelectedItem Then
            magicRes1 = 3
        ElseIf ComboBox1.Items(41) = ComboBox1.SelectedItem Then
            magicRes1 = 6
        ElseIf ComboBox1.Items(42) = ComboBox1.SelectedItem Then
            magicRes1 = 8
        ElseIf ComboBox1.Items(43) = ComboBox1.SelectedItem Then
            magicRes1 = 10
        ElseIf ComboBox1.Items(44) = ComboBox1.SelectedItem Then
            magicRes1 = 11
        ElseIf ComboBox1.Items(45) = ComboBox1.SelectedItem Then
            magicRes1 = 12
        ElseIf ComboBox1.Items(46) = ComboBox1.SelectedItem Then
            magicRes1 = 13
        ElseIf ComboBox1.Items(47) = ComboBox1.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox1.Items(48) = ComboBox1.SelectedItem Then 'ПОЛЯ СО ЗНАЧЕНИЕМ ДЛЯ ИНИЦИАТИВЫ
            ' Items 48–56 give initiative equal to position minus 47, e.g. item 50 sets
            ' initiative1 = 3.
            initiative1 = 1
        ElseIf ComboBox1.Items(49) = ComboBox1.SelectedItem Then
            initiative1 = 2
        ElseIf ComboBox1.Items(50) = ComboBox1.SelectedItem Then
            initiative1 = 3
        ElseIf ComboBox1.Items(51) = ComboBox1.SelectedItem Then
            initiative1 = 4
        ElseIf ComboBox1.Items(52) = ComboBox1.SelectedItem Then
            initiative1 = 5
        ElseIf ComboBox1.Items(53) = ComboBox1.SelectedItem Then
            initiative1 = 6
            ' From item 53 on, the choice also sets defense to the same number, so item 54 adds 7
            ' to both initiativeSum and defenseSum. Items 48–52 touch initiative only.
            defense1 = 6
        ElseIf ComboBox1.Items(54) = ComboBox1.SelectedItem Then
            initiative1 = 7
            defense1 = 7
        ElseIf ComboBox1.Items(55) = ComboBox1.SelectedItem Then
            initiative1 = 8
            defense1 = 8
        ElseIf ComboBox1.Items(56) = ComboBox1.SelectedItem Then
            initiative1 = 9
            defense1 = 9
        End If

        'ВЫБОР КОМБИНАЦИЙ В "ЗАЩИТЕ" 2 СЛОТЫ
        If Not ComboBox2.Enabled Then
            ' A closed slot is not read: its choice sets no stat and no error text.
        ElseIf ComboBox2.Items(0) = ComboBox2.SelectedItem Then
            ' Slot 2 uses the same position-to-value table as slot 1, as do slots 3 and 4. A
            ' change to one table has to be repeated in all four chains or the slots will
            ' disagree.
            Label10.Text = "Исходные данные заданы некорректно"
        ElseIf ComboBox2.Items(1) = ComboBox2.SelectedItem Then
            defense2 = 1
        ElseIf ComboBox2.Items(2) = ComboBox2.SelectedItem Then
            defense2 = 2
        ElseIf ComboBox2.Items(3) = ComboBox2.SelectedItem Then
            defense2 = 3
        ElseIf ComboBox2.Items(4) = ComboBox2.SelectedItem Then
            defense2 = 4
        ElseIf ComboBox2.Items(5) = ComboBox2.SelectedItem Then
            defense2 = 5
        ElseIf ComboBox2.Items(6) = ComboBox2.SelectedItem Then
            defense2 = 6
        ElseIf ComboBox2.Items(7) = ComboBox2.SelectedItem Then
            defense2 = 7
        ElseIf ComboBox2.Items(8) = ComboBox2.SelectedItem Then
            defense2 = 8
        ElseIf ComboBox2.Items(9) = ComboBox2.SelectedItem Then
            defense2 = 9
        ElseIf ComboBox2.Items(10) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(11) = ComboBox2.SelectedItem Then
            attack2 = 1
        ElseIf ComboBox2.Items(12) = ComboBox2.SelectedItem Then
            attack2 = 2
        ElseIf ComboBox2.Items(13) = ComboBox2.SelectedItem Then
            attack2 = 3
        ElseIf ComboBox2.Items(14) = ComboBox2.SelectedItem Then
            attack2 = 4
        ElseIf ComboBox2.Items(15) = ComboBox2.SelectedItem Then
            attack2 = 5
        ElseIf ComboBox2.Items(16) = ComboBox2.SelectedItem Then
            attack2 = 6
        ElseIf ComboBox2.Items(17) = ComboBox2.SelectedItem Then
            attack2 = 7
        ElseIf ComboBox2.Items(18) = ComboBox2.SelectedItem Then
            attack2 = 8
        ElseIf ComboBox2.Items(19) = ComboBox2.SelectedItem Then
            attack2 = 9
        ElseIf ComboBox2.Items(20) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(21) = ComboBox2.SelectedItem Then
            speed2 = 5
        ElseIf ComboBox2.Items(22) = ComboBox2.SelectedItem Then
            speed2 = 10
        ElseIf ComboBox2.Items(23) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(24) = ComboBox2.SelectedItem Then
            health2 = 1
        ElseIf ComboBox2.Items(25) = ComboBox2.SelectedItem Then
            health2 = 2
        ElseIf ComboBox2.Items(26) = ComboBox2.SelectedItem Then
            health2 = 3
        ElseIf ComboBox2.Items(27) = ComboBox2.SelectedItem Then
            health2 = 5
        ElseIf ComboBox2.Items(28) = ComboBox2.SelectedItem Then
            health2 = 8
        ElseIf ComboBox2.Items(29) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(30) = ComboBox2.SelectedItem Then
            defense2 = 2
            ' Each slot writes its own variables, so slot 2's values add to slot 1's rather than
            ' replacing them. Choosing attack in both slots puts both into attackSum.
            attack2 = 2
        ElseIf ComboBox2.Items(31) = ComboBox2.SelectedItem Then
            defense2 = 4
            attack2 = 4
        ElseIf ComboBox2.Items(32) = ComboBox2.SelectedItem Then
            defense2 = 7
            attack2 = 7
        ElseIf ComboBox2.Items(33) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(34) = ComboBox2.SelectedItem Then
            defense2 = 2
            attack2 = 2
        ElseIf ComboBox2.Items(35) = ComboBox2.SelectedItem Then
            defense2 = 4
            attack2 = 4
        ElseIf ComboBox2.Items(36) = ComboBox2.SelectedItem Then
            defense2 = 7
            attack2 = 7
        ElseIf ComboBox2.Items(37) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(38) = ComboBox2.SelectedItem Then
            magicRes2 = 1
        ElseIf ComboBox2.Items(39) = ComboBox2.SelectedItem Then
            magicRes2 = 2
        ElseIf ComboBox2.Items(40) = ComboBox2.SelectedItem Then
            magicRes2 = 3
        ElseIf ComboBox2.Items(41) = ComboBox2.SelectedItem Then
            magicRes2 = 6
        ElseIf ComboBox2.Items(42) = ComboBox2.SelectedItem Then
            magicRes2 = 8
        ElseIf ComboBox2.Items(43) = ComboBox2.SelectedItem Then
            magicRes2 = 10
        ElseIf ComboBox2.Items(44) = ComboBox2.SelectedItem Then
            magicRes2 = 11
        ElseIf ComboBox2.Items(45) = ComboBox2.SelectedItem Then
            magicRes2 = 12
        ElseIf ComboBox2.Items(46) = ComboBox2.SelectedItem Then
            magicRes2 = 13
        ElseIf ComboBox2.Items(47) = ComboBox2.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox2.Items(48) = ComboBox2.SelectedItem Then
            initiative2 = 1
        ElseIf ComboBox2.Items(49) = ComboBox2.SelectedItem Then
            initiative2 = 2
        ElseIf ComboBox2.Items(50) = ComboBox2.SelectedItem Then
            initiative2 = 3
        ElseIf ComboBox2.Items(51) = ComboBox2.SelectedItem Then
            initiative2 = 4
        ElseIf ComboBox2.Items(52) = ComboBox2.SelectedItem Then
            initiative2 = 5
        ElseIf ComboBox2.Items(53) = ComboBox2.SelectedItem Then
            initiative2 = 6
            ' As in slot 1, items 53–56 raise defense2 too, so a slot-2 initiative choice can add
            ' to defenseSum even when slot 1 already chose a defense item.
            defense2 = 6
        ElseIf ComboBox2.Items(54) = ComboBox2.SelectedItem Then
            initiative2 = 7
            defense2 = 7
        ElseIf ComboBox2.Items(55) = ComboBox2.SelectedItem Then
            initiative2 = 8
            defense2 = 8
        ElseIf ComboBox2.Items(56) = ComboBox2.SelectedItem Then
            initiative2 = 9
            defense2 = 9
        End If


        'ВЫБОР КОМБИНАЦИЙ В "ЗАЩИТЕ" 3 СЛОТЫ
        If Not ComboBox3.Enabled Then
        ElseIf ComboBox3.Items(0) = ComboBox3.SelectedItem Then
            ' Slot 3 is read only when ComboBox3 is enabled, which the handlers below do for
            ' RadioButton3 and RadioButton4.
            Label10.Text = "Исходные данные заданы некорректно"
        ElseIf ComboBox3.Items(1) = ComboBox3.SelectedItem Then
            defense3 = 1
        ElseIf ComboBox3.Items(2) = ComboBox3.SelectedItem Then
            defense3 = 2
        ElseIf ComboBox3.Items(3) = ComboBox3.SelectedItem Then
            defense3 = 3
        ElseIf ComboBox3.Items(4) = ComboBox3.SelectedItem Then
            defense3 = 4
        ElseIf ComboBox3.Items(5) = ComboBox3.SelectedItem Then
            defense3 = 5
        ElseIf ComboBox3.Items(6) = ComboBox3.SelectedItem Then
            defense3 = 6
        ElseIf ComboBox3.Items(7) = ComboBox3.SelectedItem Then
            defense3 = 7
        ElseIf ComboBox3.Items(8) = ComboBox3.SelectedItem Then
            defense3 = 8
        ElseIf ComboBox3.Items(9) = ComboBox3.SelectedItem Then
            defense3 = 9
        ElseIf ComboBox3.Items(10) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(11) = ComboBox3.SelectedItem Then
            attack3 = 1
        ElseIf ComboBox3.Items(12) = ComboBox3.SelectedItem Then
            attack3 = 2
        ElseIf ComboBox3.Items(13) = ComboBox3.SelectedItem Then
            attack3 = 3
        ElseIf ComboBox3.Items(14) = ComboBox3.SelectedItem Then
            attack3 = 4
        ElseIf ComboBox3.Items(15) = ComboBox3.SelectedItem Then
            attack3 = 5
        ElseIf ComboBox3.Items(16) = ComboBox3.SelectedItem Then
            attack3 = 6
        ElseIf ComboBox3.Items(17) = ComboBox3.SelectedItem Then
            attack3 = 7
        ElseIf ComboBox3.Items(18) = ComboBox3.SelectedItem Then
            attack3 = 8
        ElseIf ComboBox3.Items(19) = ComboBox3.SelectedItem Then
            attack3 = 9
        ElseIf ComboBox3.Items(20) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(21) = ComboBox3.SelectedItem Then
            speed3 = 5
        ElseIf ComboBox3.Items(22) = ComboBox3.SelectedItem Then
            speed3 = 10
        ElseIf ComboBox3.Items(23) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(24) = ComboBox3.SelectedItem Then
            health3 = 1
        ElseIf ComboBox3.Items(25) = ComboBox3.SelectedItem Then
            health3 = 2
        ElseIf ComboBox3.Items(26) = ComboBox3.SelectedItem Then
            health3 = 3
        ElseIf ComboBox3.Items(27) = ComboBox3.SelectedItem Then
            health3 = 5
        ElseIf ComboBox3.Items(28) = ComboBox3.SelectedItem Then
            health3 = 8
        ElseIf ComboBox3.Items(29) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(30) = ComboBox3.SelectedItem Then
            defense3 = 2
            attack3 = 2
        ElseIf ComboBox3.Items(31) = ComboBox3.SelectedItem Then
            defense3 = 4
            attack3 = 4
        ElseIf ComboBox3.Items(32) = ComboBox3.SelectedItem Then
            defense3 = 7
            attack3 = 7
        ElseIf ComboBox3.Items(33) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(34) = ComboBox3.SelectedItem Then
            defense3 = 2
            attack3 = 2
        ElseIf ComboBox3.Items(35) = ComboBox3.SelectedItem Then
            defense3 = 4
            attack3 = 4
        ElseIf ComboBox3.Items(36) = ComboBox3.SelectedItem Then
            defense3 = 7
            attack3 = 7
        ElseIf ComboBox3.Items(37) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(38) = ComboBox3.SelectedItem Then
            magicRes3 = 1
        ElseIf ComboBox3.Items(39) = ComboBox3.SelectedItem Then
            magicRes3 = 2
        ElseIf ComboBox3.Items(40) = ComboBox3.SelectedItem Then
            magicRes3 = 3
        ElseIf ComboBox3.Items(41) = ComboBox3.SelectedItem Then
            magicRes3 = 6
        ElseIf ComboBox3.Items(42) = ComboBox3.SelectedItem Then
            magicRes3 = 8
        ElseIf ComboBox3.Items(43) = ComboBox3.SelectedItem Then
            magicRes3 = 10
        ElseIf ComboBox3.Items(44) = ComboBox3.SelectedItem Then
            magicRes3 = 11
        ElseIf ComboBox3.Items(45) = ComboBox3.SelectedItem Then
            magicRes3 = 12
        ElseIf ComboBox3.Items(46) = ComboBox3.SelectedItem Then
            magicRes3 = 13
        ElseIf ComboBox3.Items(47) = ComboBox3.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox3.Items(48) = ComboBox3.SelectedItem Then
            initiative3 = 1
        ElseIf ComboBox3.Items(49) = ComboBox3.SelectedItem Then
            initiative3 = 2
        ElseIf ComboBox3.Items(50) = ComboBox3.SelectedItem Then
            initiative3 = 3
        ElseIf ComboBox3.Items(51) = ComboBox3.SelectedItem Then
            initiative3 = 4
        ElseIf ComboBox3.Items(52) = ComboBox3.SelectedItem Then
            initiative3 = 5
        ElseIf ComboBox3.Items(53) = ComboBox3.SelectedItem Then
            initiative3 = 6
            defense3 = 6
        ElseIf ComboBox3.Items(54) = ComboBox3.SelectedItem Then
            initiative3 = 7
            defense3 = 7
        ElseIf ComboBox3.Items(55) = ComboBox3.SelectedItem Then
            initiative3 = 8
            defense3 = 8
        ElseIf ComboBox3.Items(56) = ComboBox3.SelectedItem Then
            initiative3 = 9
            defense3 = 9
        End If

        'ВЫБОР КОМБИНАЦИЙ В "ЗАЩИТЕ" 4 СЛОТЫ

        If Not ComboBox4.Enabled Then
        ElseIf ComboBox4.Items(0) = ComboBox4.SelectedItem Then
            ' Slot 4 is enabled only by RadioButton4, the one mode whose sums read attack4 through
            ' health4.
            Label10.Text = "Исходные данные заданы некорректно"
        ElseIf ComboBox4.Items(1) = ComboBox4.SelectedItem Then
            defense4 = 1
        ElseIf ComboBox4.Items(2) = ComboBox4.SelectedItem Then
            defense4 = 2
        ElseIf ComboBox4.Items(3) = ComboBox4.SelectedItem Then
            defense4 = 3
        ElseIf ComboBox4.Items(4) = ComboBox4.SelectedItem Then
            defense4 = 4
        ElseIf ComboBox4.Items(5) = ComboBox4.SelectedItem Then
            defense4 = 5
        ElseIf ComboBox4.Items(6) = ComboBox4.SelectedItem Then
            defense4 = 6
        ElseIf ComboBox4.Items(7) = ComboBox4.SelectedItem Then
            defense4 = 7
        ElseIf ComboBox4.Items(8) = ComboBox4.SelectedItem Then
            defense4 = 8
        ElseIf ComboBox4.Items(9) = ComboBox4.SelectedItem Then
            defense4 = 9
        ElseIf ComboBox4.Items(10) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(11) = ComboBox4.SelectedItem Then
            attack4 = 1
        ElseIf ComboBox4.Items(12) = ComboBox4.SelectedItem Then
            attack4 = 2
        ElseIf ComboBox4.Items(13) = ComboBox4.SelectedItem Then
            attack4 = 3
        ElseIf ComboBox4.Items(14) = ComboBox4.SelectedItem Then
            attack4 = 4
        ElseIf ComboBox4.Items(15) = ComboBox4.SelectedItem Then
            attack4 = 5
        ElseIf ComboBox4.Items(16) = ComboBox4.SelectedItem Then
            attack4 = 6
        ElseIf ComboBox4.Items(17) = ComboBox4.SelectedItem Then
            attack4 = 7
        ElseIf ComboBox4.Items(18) = ComboBox4.SelectedItem Then
            attack4 = 8
        ElseIf ComboBox4.Items(19) = ComboBox4.SelectedItem Then
            attack4 = 9
        ElseIf ComboBox4.Items(20) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(21) = ComboBox4.SelectedItem Then
            speed4 = 5
        ElseIf ComboBox4.Items(22) = ComboBox4.SelectedItem Then
            speed4 = 10
        ElseIf ComboBox4.Items(23) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(24) = ComboBox4.SelectedItem Then
            health4 = 1
        ElseIf ComboBox4.Items(25) = ComboBox4.SelectedItem Then
            health4 = 2
        ElseIf ComboBox4.Items(26) = ComboBox4.SelectedItem Then
            health4 = 3
        ElseIf ComboBox4.Items(27) = ComboBox4.SelectedItem Then
            health4 = 5
        ElseIf ComboBox4.Items(28) = ComboBox4.SelectedItem Then
            health4 = 8
        ElseIf ComboBox4.Items(29) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(30) = ComboBox4.SelectedItem Then
            defense4 = 2
            attack4 = 2
        ElseIf ComboBox4.Items(31) = ComboBox4.SelectedItem Then
            defense4 = 4
            attack4 = 4
        ElseIf ComboBox4.Items(32) = ComboBox4.SelectedItem Then
            defense4 = 7
            attack4 = 7
        ElseIf ComboBox4.Items(33) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(34) = ComboBox4.SelectedItem Then
            defense4 = 2
            attack4 = 2
        ElseIf ComboBox4.Items(35) = ComboBox4.SelectedItem Then
            defense4 = 4
            attack4 = 4
        ElseIf ComboBox4.Items(36) = ComboBox4.SelectedItem Then
            defense4 = 7
            attack4 = 7
        ElseIf ComboBox4.Items(37) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(38) = ComboBox4.SelectedItem Then
            magicRes4 = 1
        ElseIf ComboBox4.Items(39) = ComboBox4.SelectedItem Then
            magicRes4 = 2
        ElseIf ComboBox4.Items(40) = ComboBox4.SelectedItem Then
            magicRes4 = 3
        ElseIf ComboBox4.Items(41) = ComboBox4.SelectedItem Then
            magicRes4 = 6
        ElseIf ComboBox4.Items(42) = ComboBox4.SelectedItem Then
            magicRes4 = 8
        ElseIf ComboBox4.Items(43) = ComboBox4.SelectedItem Then
            magicRes4 = 10
        ElseIf ComboBox4.Items(44) = ComboBox4.SelectedItem Then
            magicRes4 = 11
        ElseIf ComboBox4.Items(45) = ComboBox4.SelectedItem Then
            magicRes4 = 12
        ElseIf ComboBox4.Items(46) = ComboBox4.SelectedItem Then
            magicRes4 = 13
        ElseIf ComboBox4.Items(47) = ComboBox4.SelectedItem Then
            Label10.Text = "Исходные данные заданы некорректно"

        ElseIf ComboBox4.Items(48) = ComboBox4.SelectedItem Then
            initiative4 = 1
        ElseIf ComboBox4.Items(49) = ComboBox4.SelectedItem Then
            initiative4 = 2
        ElseIf ComboBox4.Items(50) = ComboBox4.SelectedItem Then
            initiative4 = 3
        ElseIf ComboBox4.Items(51) = ComboBox4.SelectedItem Then
            initiative4 = 4
        ElseIf ComboBox4.Items(52) = ComboBox4.SelectedItem Then
            initiative4 = 5
        ElseIf ComboBox4.Items(53) = ComboBox4.SelectedItem Then
            initiative4 = 6
            defense4 = 6
        ElseIf ComboBox4.Items(54) = ComboBox4.SelectedItem Then
            initiative4 = 7
            defense4 = 7
        ElseIf ComboBox4.Items(55) = ComboBox4.SelectedItem Then
            initiative4 = 8
            defense4 = 8
        ElseIf ComboBox4.Items(56) = ComboBox4.SelectedItem Then
            initiative4 = 9
            defense4 = 9
        End If

        'ПОД 1-Е МИНИАРТЫ +
        If RadioButton1.Checked Then
            ' With one slot, each total is count times the slot-1 value, e.g. count 5 and defense1
            ' = 3 give defenseSum = 15. Assigning the Integer to Text relies on implicit
            ' conversion to a string.
            attackSum = count * attack1
            TextBox2.Text = attackSum
            defenseSum = count * defense1
            TextBox3.Text = defenseSum
            initiativeSum = count * initiative1
            TextBox4.Text = initiativeSum
            magicResSum = count * magicRes1
            TextBox5.Text = magicResSum
            speedSum = count * speed1
            TextBox6.Text = speedSum
            healthSum = count * health1
            TextBox7.Text = healthSum
            ' The final figure weights attack and defense by 180 and the other four stats by 360.
            ' For count 5 with only defense1 = 3 chosen: 180 × (0 + 15) + 360 × 0 = 2700.
            TextBox8.Text = 180 * (attackSum + defenseSum) + 360 * (initiativeSum + magicResSum + speedSum + healthSum)
        ElseIf RadioButton2.Checked Then

            'ПОД 2-Е МИНИАРТЫ +
            attackSum = 2 * count * attack1 + 2 * count * attack2
            ' In the two-slot mode each slot's value is multiplied by 2 × count, not by count, so
            ' the mode number also scales the result. Count 3 with attack1 = 3 gives 2 × 3 × 3 =
            ' 18 from slot 1.
            TextBox2.Text = attackSum
            defenseSum = 2 * count * defense1 + 2 * count * defense2
            TextBox3.Text = defenseSum
            initiativeSum = 2 * count * initiative1 + 2 * count * initiative2
            TextBox4.Text = initiativeSum
            magicResSum = 2 * count * magicRes1 + 2 * count * magicRes2
            TextBox5.Text = magicResSum
            speedSum = 2 * count * speed1 + 2 * count * speed2
            TextBox6.Text = speedSum
            healthSum = 2 * count * health1 + 2 * count * health2
            TextBox7.Text = healthSum
            ' Worked example: count 3, slot 1 item 13 (attack1 = 3) and slot 2 item 22 (speed2 =
            ' 10) give attackSum 18 and speedSum 60. The total is then 180 × 18 + 360 × 60 = 3240
            ' + 21600 = 24840.
            TextBox8.Text = 180 * (attackSum + defenseSum) + 360 * (initiativeSum + magicResSum + speedSum + healthSum)
        ElseIf RadioButton3.Checked Then
            'ПОД 3-Е МИНИАРТЫ +
            attackSum = 3 * count * attack1 + 3 * count * attack2 + 3 * count * attack3
            ' Three slots, each scaled by 3 × count. Slot 4's values are never read here, even if
            ' set.
            TextBox2.Text = attackSum
            defenseSum = 3 * count * defense1 + 3 * count * defense2 + 3 * count * defense3
            TextBox3.Text = defenseSum
            initiativeSum = 3 * count * initiative1 + 3 * count * initiative2 + 3 * count * initiative3
            TextBox4.Text = initiativeSum
            magicResSum = 3 * count * magicRes1 + 3 * count * magicRes2 + 3 * count * magicRes3
            TextBox5.Text = magicResSum
            speedSum = 3 * count * speed1 + 3 * count * speed2 + 3 * count * speed3
            TextBox6.Text = speedSum
            healthSum = 3 * count * health1 + 3 * count * health2 + 3 * count * health3
            TextBox7.Text = healthSum
            TextBox8.Text = 180 * (attackSum + defenseSum) + 360 * (initiativeSum + magicResSum + speedSum + healthSum)
        ElseIf RadioButton4.Checked Then
            'ПОД 4-Е МИНИАРТЫ +
            attackSum = 4 * count * attack1 + 4 * count * attack2 + 4 * count * attack3 + 4 * count * attack4
            ' All four slots are used, each scaled by 4 × count. At count 30, choosing item 9
            ' (defense 9) in every slot gives 4 × 30 × 9 × 4 = 4320.
            TextBox2.Text = attackSum
            defenseSum = 4 * count * defense1 + 4 * count * defense2 + 4 * count * defense3 + 4 * count * defense4
            TextBox3.Text = defenseSum
            initiativeSum = 4 * count * initiative1 + 4 * count * initiative2 + 4 * count * initiative3 + 4 * count * initiative4
            TextBox4.Text = initiativeSum
            magicResSum = 4 * count * magicRes1 + 4 * count * magicRes2 + 4 * count * magicRes3 + 4 * count * magicRes4
            TextBox5.Text = magicResSum
            speedSum = 4 * count * speed1 + 4 * count * speed2 + 4 * count * speed3 + 4 * count * speed4
            TextBox6.Text = speedSum
            healthSum = 4 * count * health1 + 4 * count * health2 + 4 * count * health3 + 4 * count * health4
            TextBox7.Text = healthSum
            ' The total formula is identical in all four modes; only the stat sums feeding it
            ' differ.
            TextBox8.Text = 180 * (attackSum + defenseSum) + 360 * (initiativeSum + magicResSum + speedSum + healthSum)
        End If

    End Sub

    ''' <summary>
    ''' Opens only slot 1's ComboBox. The handler does not test Checked, so it applies the same
    ''' states whether RadioButton1 was just checked or unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens slots 1 and 2 and closes 3 and 4, matching the slots that the two-slot branch of the
    ''' click handler sums.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
    End Sub
    ''' <summary>
    ''' Opens slots 1–3 only, so a bad choice left in slot 4 cannot set the error text while three
    ''' slots are in use.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        ComboBox4.Enabled = False
    End Sub
    ''' <summary>
    ''' Opens all four slots; this is the only mode in which slot 4's ComboBox is decoded.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        ComboBox4.Enabled = True
    End Sub
    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7.Enter

    End Sub
    ''' <summary>
    ''' Shows TextBox9 with Button3 and hides PictureBox8. Button3_Click reverses exactly these
    ''' three changes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Visible = True
        TextBox9.Visible = True
        PictureBox8.Visible = False
    End Sub
    ''' <summary>
    ''' Restores the state that Button2_Click changed. It hides Button3 itself, so Button3 can only
    ''' be shown again through Button2.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Visible = False
        TextBox9.Visible = False
        PictureBox8.Visible = True
    End Sub
End Class
