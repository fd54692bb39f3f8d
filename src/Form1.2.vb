Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Returns the factor for the checked pair of RadioButtons on the selected tab page. It takes
    ''' no arguments and reads only control state, so it must run on the thread that owns the form.
    ''' Each category block is a grid: the first RadioButton in a condition picks the row and the
    ''' second picks the column. Every row holds at least one entry of 1.
    ''' </summary>
    Public Function constant() As Decimal

        ' Dim leaves c at Decimal 0, and the check before Return relies on that. Decimal holds
        ' literals such as 0.01745328628D exactly as written, with no binary rounding.
        Dim c As Decimal

        ' Each block compares the selected page's Name string with the Name of one tab page, not
        ' the page objects. A block therefore runs only while those Name values match. The blocks
        ' are separate If statements rather than ElseIf, so every tab condition is evaluated on
        ' each call. SelectedTab is used with no check, so with no page selected this comparison
        ' throws NullReferenceException.
        If TabControl1.SelectedTab.Name = Angle.Name Then
            ' In VB "=" binds tighter than "And", so this reads RadioButton1.Checked And
            ' (RadioButton8.Checked = True). With Boolean operands, And gives the same result as
            ' requiring both buttons to be checked. And does not short-circuit, so both Checked
            ' properties are read on every line. Lines that leave out "= True", as in the Area
            ' grid, behave the same way.
            If RadioButton1.Checked And RadioButton8.Checked = True Then c = 1
            ' Every line in a block is a separate If. If more than one pair is checked at the same
            ' time, the last matching line in the block decides c.
            If RadioButton1.Checked And RadioButton6.Checked = True Then c = 60
            ' 0.01745328628 is close to 1 / 57.2958, the reverse of the RadioButton2 to
            ' RadioButton8 entry. Swapping the row and column roles, as between these two lines,
            ' gives reciprocal factors.
            If RadioButton1.Checked And RadioButton7.Checked = True Then c = 0.01745328628D
            ' Entries chain by multiplication. RadioButton1 to RadioButton6 is 60 and RadioButton3
            ' to RadioButton5 is 60, and RadioButton3 has its 1 in the RadioButton6 column, giving
            ' 60 × 60 = 3600 here.
            If RadioButton1.Checked And RadioButton5.Checked = True Then c = 3600
            ' 0.01666666667 is 1/60 rounded to 11 places, the reverse of the RadioButton1 to
            ' RadioButton6 entry. Because of the rounding, 60 × 0.01666666667 = 1.0000000002
            ' rather than exactly 1.
            If RadioButton3.Checked And RadioButton8.Checked = True Then c = 0.01666666667D
            ' The 1 for the RadioButton3 row sits in the RadioButton6 column. Rows and columns
            ' pair up this way throughout the grid: RadioButton1 with RadioButton8, RadioButton3
            ' with RadioButton6, RadioButton2 with RadioButton7 and RadioButton4 with
            ' RadioButton5.
            If RadioButton3.Checked And RadioButton6.Checked = True Then c = 1
            ' 0.0002908881047 = 0.01745328628 / 60, rounded. It is the RadioButton1 to
            ' RadioButton7 entry divided by the 60 that links the RadioButton1 and RadioButton3
            ' rows.
            If RadioButton3.Checked And RadioButton7.Checked = True Then c = 0.0002908881047D
            ' This 60 is the reverse of 0.01666666667 on the RadioButton4 to RadioButton6 line.
            ' RadioButton3 has its 1 in the RadioButton6 column and RadioButton4 has its 1 in the
            ' RadioButton5 column, so these two lines are mirror images.
            If RadioButton3.Checked And RadioButton5.Checked = True Then c = 60
            ' 57.2958 is the reverse of 0.01745328628 on the RadioButton1 to RadioButton7 line:
            ' 57.2958 × 0.01745328628 is about 1.0000000.
            If RadioButton2.Checked And RadioButton8.Checked = True Then c = 57.2958D
            ' 3437.75 is close to 1 / 0.0002908881047, the reverse of the RadioButton3 to
            ' RadioButton7 entry.
            If RadioButton2.Checked And RadioButton6.Checked = True Then c = 3437.75D
            If RadioButton2.Checked And RadioButton7.Checked = True Then c = 1
            ' 206265 is close to 57.2958 × 3600 = 206264.88, and 3437.75 is close to 57.2958 × 60
            ' = 3437.748. Entries in this row are rounded one by one, not derived from each other.
            If RadioButton2.Checked And RadioButton5.Checked = True Then c = 206265
            ' 0.0002777777778 is 1/3600 rounded to 13 places, the reverse of the 3600 on the
            ' RadioButton1 to RadioButton5 line.
            If RadioButton4.Checked And RadioButton8.Checked = True Then c = 0.0002777777778D
            ' The RadioButton4 to RadioButton6 entry repeats the RadioButton3 to RadioButton8
            ' literal 0.01666666667, so both lines carry the same rounding.
            If RadioButton4.Checked And RadioButton6.Checked = True Then c = 0.01666666667D
            ' 0.000004848135078 = 0.01745328628 / 3600, rounded. This links the row to the
            ' RadioButton1 row through its 3600 entry.
            If RadioButton4.Checked And RadioButton7.Checked = True Then c = 0.000004848135078D
            If RadioButton4.Checked And RadioButton5.Checked = True Then c = 1
        End If

        ' Area grid, with rows RadioButton215 to RadioButton221 and columns RadioButton211 to
        ' RadioButton222.
        If TabControl1.SelectedTab.Name = Area.Name Then
            ' The 1 entries of this grid pair RadioButton218 with RadioButton212, RadioButton216
            ' with RadioButton214, RadioButton217 with RadioButton213, RadioButton215 with
            ' RadioButton211, RadioButton219 with RadioButton220 and RadioButton221 with
            ' RadioButton222.
            If RadioButton218.Checked And RadioButton212.Checked = True Then c = 1
            ' 0.0015500031 is close to 1 / 645.16, the reverse of the RadioButton216 to
            ' RadioButton212 entry: 645.16 × 0.0015500031 is about 1.000000.
            If RadioButton218.Checked And RadioButton214.Checked = True Then c = 0.0015500031D
            ' 0.00001076391042 is close to 1 / 92903.04, the reverse of the RadioButton217 to
            ' RadioButton212 entry.
            If RadioButton218.Checked And RadioButton213.Checked = True Then c = 0.00001076391042D
            ' 0.000001195990046 is close to 1 / 836127.36, the reverse of the RadioButton215 to
            ' RadioButton212 entry.
            If RadioButton218.Checked And RadioButton211.Checked = True Then c = 0.000001195990046D
            ' 0.000001 is the exact reverse of the 1000000 on the RadioButton219 to RadioButton212
            ' line, so this pair multiplies back to exactly 1 with no rounding.
            If RadioButton218.Checked And RadioButton220.Checked Then c = 0.000001D
            ' 0.0000000000003861021585 is close to 1 / 2589988110000 from the RadioButton221 row.
            ' It has 22 decimal places, within the 28 a Decimal can hold, so the literal is kept
            ' as written.
            If RadioButton218.Checked And RadioButton222.Checked Then c = 0.0000000000003861021585D
            ' 645.16 = 25.4 × 25.4. The RadioButton220 entry in this row, 0.00064516, is that
            ' value divided by 1,000,000, the same ratio as the 1000000 entry on the
            ' RadioButton219 row.
            If RadioButton216.Checked And RadioButton212.Checked Then c = 645.16D
            ' Every row in this grid lists its columns in the same order: RadioButton212,
            ' RadioButton214, RadioButton213, RadioButton211, RadioButton220, RadioButton222.
            If RadioButton216.Checked And RadioButton214.Checked Then c = 1
            ' 0.006944444444 is 1/144 rounded to 12 places, the reverse of the 144 on the
            ' RadioButton217 to RadioButton214 line.
            If RadioButton216.Checked And RadioButton213.Checked Then c = 0.006944444444D
            ' 0.0007716049383 is 1/1296 rounded, the reverse of the 1296 on the RadioButton215 to
            ' RadioButton214 line.
            If RadioButton216.Checked And RadioButton211.Checked Then c = 0.0007716049383D
            If RadioButton216.Checked And RadioButton220.Checked Then c = 0.00064516D
            ' 0.0000000002490976686 = 645.16 × 0.0000000000003861021585, rounded. It chains the
            ' RadioButton216 to RadioButton212 factor with the RadioButton218 to RadioButton222
            ' factor, since RadioButton218 has its 1 in the RadioButton212 column.
            If RadioButton216.Checked And RadioButton222.Checked Then c = 0.0000000002490976686D
            ' 92903.04 = 304.8 × 304.8 and 0.09290304 = 0.3048 × 0.3048, so these two entries
            ' differ by exactly 1,000,000.
            If RadioButton217.Checked And RadioButton212.Checked Then c = 92903.04D
            ' 144 = 12 × 12. Further down, 1296 = 36 × 36 and 9 = 3 × 3 follow the same squaring.
            If RadioButton217.Checked And RadioButton214.Checked Then c = 144
            If RadioButton217.Checked And RadioButton213.Checked Then c = 1
            ' 0.1111111111 is 1/9 rounded to 10 places, the reverse of the 9 on the RadioButton215
            ' to RadioButton213 line.
            If RadioButton217.Checked And RadioButton211.Checked Then c = 0.1111111111D
            If RadioButton217.Checked And RadioButton220.Checked Then c = 0.09290304D
            ' 0.00000003587006428 = 92903.04 × 0.0000000000003861021585, rounded, chaining through
            ' the RadioButton218 row.
            If RadioButton217.Checked And RadioButton222.Checked Then c = 0.00000003587006428D
            ' 836127.36 = 914.4 × 914.4, and 914.4 = 36 × 25.4. The RadioButton220 entry on this
            ' row, 0.83612736, is 0.9144 × 0.9144.
            If RadioButton215.Checked And RadioButton212.Checked Then c = 836127.36D
            If RadioButton215.Checked And RadioButton214.Checked Then c = 1296
            If RadioButton215.Checked And RadioButton213.Checked Then c = 9
            If RadioButton215.Checked And RadioButton211.Checked Then c = 1
            ' In every row the RadioButton212 entry is the RadioButton220 entry times 1,000,000: 1
            ' and 0.000001, 645.16 and 0.00064516, 92903.04 and 0.09290304, 836127.36 and
            ' 0.83612736, 1000000 and 1, 2589988110000 and 2589988.11.
            If RadioButton215.Checked And RadioButton220.Checked Then c = 0.83612736D
            ' 0.0000003228305785 = 836127.36 × 0.0000000000003861021585, rounded, again chaining
            ' through the RadioButton218 row.
            If RadioButton215.Checked And RadioButton222.Checked Then c = 0.0000003228305785D
            ' The RadioButton219 row is the RadioButton218 row times 1,000,000 in every column.
            ' For example 0.0015500031 becomes 1550.0031, and 0.0000000000003861021585 becomes
            ' 0.0000003861021585.
            If RadioButton219.Checked And RadioButton212.Checked Then c = 1000000
            If RadioButton219.Checked And RadioButton214.Checked Then c = 1550.0031D
            If RadioButton219.Checked And RadioButton213.Checked Then c = 10.76391042D
            If RadioButton219.Checked And RadioButton211.Checked Then c = 1.195990046D
            If RadioButton219.Checked And RadioButton220.Checked Then c = 1
            ' 0.0000003861021585 is close to 1 / 2589988.11, the reverse of the RadioButton221 to
            ' RadioButton220 entry.
            If RadioButton219.Checked And RadioButton222.Checked Then c = 0.0000003861021585D
            ' 2589988110000 has no D suffix. It is a Long literal below the Long maximum and
            ' widens to Decimal exactly. It equals 2589988.11 × 1,000,000.
            If RadioButton221.Checked And RadioButton212.Checked Then c = 2589988110000
            ' 4014489600 = 63360 × 63360. Likewise 27878400 = 5280 × 5280 and 3097600 = 1760 ×
            ' 1760.
            If RadioButton221.Checked And RadioButton214.Checked Then c = 4014489600
            If RadioButton221.Checked And RadioButton213.Checked Then c = 27878400
            If RadioButton221.Checked And RadioButton211.Checked Then c = 3097600
            If RadioButton221.Checked And RadioButton220.Checked Then c = 2589988.11D
            If RadioButton221.Checked And RadioButton222.Checked Then c = 1
        End If

        ' The literals 92903.04, 645.16 and 144 appear here as well as in the Area grid.
        If TabControl1.SelectedTab.Name = CinViscosity.Name Then
            ' The RadioButton85 and RadioButton87 columns differ by 100 in every row of this grid.
            ' For example, the RadioButton91 row holds 645.16 and 6.4516.
            If RadioButton94.Checked And RadioButton85.Checked = True Then c = 1
            ' 0.01 is the exact reverse of the 100 on the RadioButton92 to RadioButton85 line.
            If RadioButton94.Checked And RadioButton87.Checked = True Then c = 0.01D
            ' 0.00001076391041671 and 0.0015500031000062 on the next line carry more digits than
            ' the Area literals 0.00001076391042 and 0.0015500031, so the two grids agree only up
            ' to rounding.
            If RadioButton94.Checked And RadioButton86.Checked = True Then c = 0.00001076391041671D
            If RadioButton94.Checked And RadioButton84.Checked = True Then c = 0.0015500031000062D
            ' The RadioButton92 row is the RadioButton94 row times 100 in every column: 100, 1,
            ' 0.001076391041671 and 0.15500031000062.
            If RadioButton92.Checked And RadioButton85.Checked = True Then c = 100
            If RadioButton92.Checked And RadioButton87.Checked = True Then c = 1
            If RadioButton92.Checked And RadioButton86.Checked = True Then c = 0.001076391041671D
            If RadioButton92.Checked And RadioButton84.Checked = True Then c = 0.15500031000062D
            ' The RadioButton93 row reuses Area literals. 92903.04 and 144 also sit on the Area
            ' grid's RadioButton217 row, in its RadioButton212 and RadioButton214 columns.
            If RadioButton93.Checked And RadioButton85.Checked = True Then c = 92903.04D
            If RadioButton93.Checked And RadioButton87.Checked = True Then c = 929.0304D
            If RadioButton93.Checked And RadioButton86.Checked = True Then c = 1
            ' 144 is the reverse of 0.0069444444444444 on the RadioButton91 to RadioButton86 line.
            ' RadioButton93 has its 1 in the RadioButton86 column and RadioButton91 has its 1 in
            ' the RadioButton84 column.
            If RadioButton93.Checked And RadioButton84.Checked = True Then c = 144
            If RadioButton91.Checked And RadioButton85.Checked = True Then c = 645.16D
            If RadioButton91.Checked And RadioButton87.Checked = True Then c = 6.4516D
            ' 0.0069444444444444 is 1/144 to 16 decimal places, four more than the 0.006944444444
            ' used for the same ratio in the Area grid.
            If RadioButton91.Checked And RadioButton86.Checked = True Then c = 0.0069444444444444D
            If RadioButton91.Checked And RadioButton84.Checked = True Then c = 1
        End If

        ' In the RadioButton21 column, rows RadioButton12, RadioButton10, RadioButton20 and
        ' RadioButton11 hold 133.5264712, 0.1335264712, 0.0001335264712 and 0.0000001335264712,
        ' each 1000 times smaller than the one before.
        If TabControl1.SelectedTab.Name = Density.Name Then
            ' The 1 entries pair RadioButton12 with RadioButton24, RadioButton20 with
            ' RadioButton13, RadioButton10 with RadioButton22, RadioButton11 with RadioButton23,
            ' RadioButton9 with RadioButton21, RadioButton17 with RadioButton16, RadioButton18
            ' with RadioButton15 and RadioButton19 with RadioButton14.
            If RadioButton12.Checked And RadioButton24.Checked = True Then c = 1
            ' In every row of this grid, the RadioButton13, RadioButton22 and RadioButton23
            ' entries are the RadioButton24 entry times 1,000,000, 1000 and 1,000,000,000. For
            ' example, 0.6935925001 on the RadioButton19 row becomes 693592.5001, 693.5925001 and
            ' 693592500.1.
            If RadioButton12.Checked And RadioButton13.Checked = True Then c = 1000000
            If RadioButton12.Checked And RadioButton22.Checked = True Then c = 1000
            If RadioButton12.Checked And RadioButton23.Checked = True Then c = 1000000000
            ' 133.5264712 is close to 1 / 0.007489151707, the reverse of the RadioButton9 to
            ' RadioButton24 entry.
            If RadioButton12.Checked And RadioButton21.Checked = True Then c = 133.5264712D
            ' 62.42796058 is close to 1 / 0.01601846337, the reverse of the RadioButton17 to
            ' RadioButton24 entry.
            If RadioButton12.Checked And RadioButton16.Checked = True Then c = 62.42796058D
            ' 0.036127292 is close to 1 / 27.67990471, the reverse of the RadioButton18 to
            ' RadioButton24 entry.
            If RadioButton12.Checked And RadioButton15.Checked = True Then c = 0.036127292D
            ' 1.441768762 is close to 1 / 0.6935925001, the reverse of the RadioButton19 to
            ' RadioButton24 entry.
            If RadioButton12.Checked And RadioButton14.Checked = True Then c = 1.441768762D
            ' The RadioButton20 row is the RadioButton12 row divided by 1,000,000 in every column.
            ' For example 62.42796058 becomes 0.00006242796058 and 1.441768762 becomes
            ' 0.000001441768762.
            If RadioButton20.Checked And RadioButton24.Checked = True Then c = 0.000001D
            If RadioButton20.Checked And RadioButton13.Checked = True Then c = 1
            If RadioButton20.Checked And RadioButton22.Checked = True Then c = 0.001D
            If RadioButton20.Checked And RadioButton23.Checked = True Then c = 1000
            If RadioButton20.Checked And RadioButton21.Checked = True Then c = 0.0001335264712D
            If RadioButton20.Checked And RadioButton16.Checked = True Then c = 0.00006242796058D
            If RadioButton20.Checked And RadioButton15.Checked = True Then c = 0.000000036127292D
            If RadioButton20.Checked And RadioButton14.Checked = True Then c = 0.000001441768762D
            ' The RadioButton10 row is the RadioButton12 row divided by 1000 in every column. For
            ' example 0.036127292 becomes 0.000036127292.
            If RadioButton10.Checked And RadioButton24.Checked = True Then c = 0.001D
            If RadioButton10.Checked And RadioButton13.Checked = True Then c = 1000
            If RadioButton10.Checked And RadioButton22.Checked = True Then c = 1
            If RadioButton10.Checked And RadioButton23.Checked = True Then c = 1000000
            If RadioButton10.Checked And RadioButton21.Checked = True Then c = 0.1335264712D
            If RadioButton10.Checked And RadioButton16.Checked = True Then c = 0.06242796058D
            If RadioButton10.Checked And RadioButton15.Checked = True Then c = 0.000036127292D
            If RadioButton10.Checked And RadioButton14.Checked = True Then c = 0.001441768762D
            ' The RadioButton11 row is the RadioButton12 row divided by 1,000,000,000. For example
            ' 0.036127292 becomes 0.000000000036127292, which a Decimal still holds exactly as
            ' written.
            If RadioButton11.Checked And RadioButton24.Checked = True Then c = 0.000000001D
            If RadioButton11.Checked And RadioButton13.Checked = True Then c = 0.001D
            If RadioButton11.Checked And RadioButton22.Checked = True Then c = 0.000001D
            If RadioButton11.Checked And RadioButton23.Checked = True Then c = 1
            If RadioButton11.Checked And RadioButton21.Checked = True Then c = 0.0000001335264712D
            If RadioButton11.Checked And RadioButton16.Checked = True Then c = 0.00000006242796058D
            If RadioButton11.Checked And RadioButton15.Checked = True Then c = 0.000000000036127292D
            If RadioButton11.Checked And RadioButton14.Checked = True Then c = 0.000000001441768762D
            If RadioButton9.Checked And RadioButton24.Checked = True Then c = 0.007489151707D
            If RadioButton9.Checked And RadioButton13.Checked = True Then c = 7489.151707D
            If RadioButton9.Checked And RadioButton22.Checked = True Then c = 7.489151707D
            If RadioButton9.Checked And RadioButton23.Checked = True Then c = 7489151.707D
            If RadioButton9.Checked And RadioButton21.Checked = True Then c = 1
            ' The RadioButton9 row divides the RadioButton12 entries by 133.5264712. For example
            ' 62.42796058 / 133.5264712 gives about 0.4675324675 in this RadioButton16 column.
            If RadioButton9.Checked And RadioButton16.Checked = True Then c = 0.4675324675D
            ' 0.0002705627706 is close to 1/3696, the reverse of the 3696 on the RadioButton18 to
            ' RadioButton21 line.
            If RadioButton9.Checked And RadioButton15.Checked = True Then c = 0.0002705627706D
            ' 0.01079762498 = 1.441768762 / 133.5264712, rounded. Its reverse, 92.61295901, sits
            ' on the RadioButton19 row.
            If RadioButton9.Checked And RadioButton14.Checked = True Then c = 0.01079762498D
            ' The RadioButton17 row divides the RadioButton12 entries by 62.42796058, and
            ' 0.01601846337 is close to 1 / 62.42796058.
            If RadioButton17.Checked And RadioButton24.Checked = True Then c = 0.01601846337D
            If RadioButton17.Checked And RadioButton13.Checked = True Then c = 16018.46337D
            If RadioButton17.Checked And RadioButton22.Checked = True Then c = 16.01846337D
            If RadioButton17.Checked And RadioButton23.Checked = True Then c = 16018463.37D
            ' 2.138888889 is the reverse of the RadioButton9 to RadioButton16 entry: 2.138888889 ×
            ' 0.4675324675 is about 1.
            If RadioButton17.Checked And RadioButton21.Checked = True Then c = 2.138888889D
            If RadioButton17.Checked And RadioButton16.Checked = True Then c = 1
            ' 0.0005787037037 is 1/1728 rounded, the reverse of the 1728 on the RadioButton18 to
            ' RadioButton16 line. The Volume grid uses the same literal for its RadioButton51 to
            ' RadioButton43 entry.
            If RadioButton17.Checked And RadioButton15.Checked = True Then c = 0.0005787037037D
            ' 0.0230949201 = 1.441768762 / 62.42796058, rounded. Its reverse, 43.29956525, is on
            ' the RadioButton19 row.
            If RadioButton17.Checked And RadioButton14.Checked = True Then c = 0.0230949201D
            ' 27.67990471 is the RadioButton18 row's scale against the RadioButton12 row, and the
            ' other entries in this row follow from it.
            If RadioButton18.Checked And RadioButton24.Checked = True Then c = 27.67990471D
            If RadioButton18.Checked And RadioButton13.Checked = True Then c = 27679904.71D
            If RadioButton18.Checked And RadioButton22.Checked = True Then c = 27679.90471D
            ' 27679904710 is a Long literal with no D suffix and widens exactly. It equals
            ' 27.67990471 × 1,000,000,000.
            If RadioButton18.Checked And RadioButton23.Checked = True Then c = 27679904710
            ' 3696 is about 1728 × 2.138888889. That chains the RadioButton18 to RadioButton16
            ' entry with the RadioButton17 to RadioButton21 entry, since RadioButton17 has its 1
            ' in the RadioButton16 column.
            If RadioButton18.Checked And RadioButton21.Checked = True Then c = 3696
            ' 1728 = 12 × 12 × 12.
            If RadioButton18.Checked And RadioButton16.Checked = True Then c = 1728
            If RadioButton18.Checked And RadioButton15.Checked = True Then c = 1
            ' 39.90802194 = 27.67990471 × 1.441768762, rounded. It chains through the
            ' RadioButton12 row, whose 1 is in the RadioButton24 column.
            If RadioButton18.Checked And RadioButton14.Checked = True Then c = 39.90802194D
            ' Each RadioButton19 entry is close to the matching RadioButton12 entry times
            ' 0.6935925001. For example 133.5264712 × 0.6935925001 is about 92.613.
            If RadioButton19.Checked And RadioButton24.Checked = True Then c = 0.6935925001D
            If RadioButton19.Checked And RadioButton13.Checked = True Then c = 693592.5001D
            If RadioButton19.Checked And RadioButton22.Checked = True Then c = 693.5925001D
            If RadioButton19.Checked And RadioButton23.Checked = True Then c = 693592500.1D
            ' 92.61295901 is close to 1 / 0.01079762498, the reverse of the RadioButton9 to
            ' RadioButton14 entry.
            If RadioButton19.Checked And RadioButton21.Checked = True Then c = 92.61295901D
            If RadioButton19.Checked And RadioButton16.Checked = True Then c = 43.29956525D
            ' 0.02505761878 is close to 1 / 39.90802194, the reverse of the RadioButton18 to
            ' RadioButton14 entry.
            If RadioButton19.Checked And RadioButton15.Checked = True Then c = 0.02505761878D
            If RadioButton19.Checked And RadioButton14.Checked = True Then c = 1
        End If

        ' Energy grid. Its rows are RadioButton32, RadioButton25, RadioButton30, RadioButton31,
        ' RadioButton29, RadioButton28, RadioButton27 and RadioButton26. Its columns are
        ' RadioButton40, RadioButton33, RadioButton38, RadioButton39, RadioButton37,
        ' RadioButton36, RadioButton35 and RadioButton34. Entries run from about 10^-21 to about
        ' 10^20.
        If TabControl1.SelectedTab.Name = Energy.Name Then
            ' The 1 entries lie on the pairs in the order listed: RadioButton32 with
            ' RadioButton40, RadioButton25 with RadioButton33, and so on through RadioButton26
            ' with RadioButton34.
            If RadioButton32.Checked And RadioButton40.Checked = True Then c = 1
            ' 10550558530 is above the Integer maximum of 2147483647, so without a suffix it is a
            ' Long literal. It still widens to Decimal exactly.
            If RadioButton32.Checked And RadioButton33.Checked = True Then c = 10550558530
            If RadioButton32.Checked And RadioButton38.Checked = True Then c = 0.0003930147789D
            If RadioButton32.Checked And RadioButton39.Checked = True Then c = 0.2519957611D
            ' 1.055055853 links this row to the RadioButton29 row, whose 1 is in the RadioButton37
            ' column. 1.055055853 × 10000000000 = 10550558530, and 1.055055853 × 0.9478171203 is
            ' about 1.
            If RadioButton32.Checked And RadioButton37.Checked = True Then c = 1.055055853D
            ' 0.0002930710702 is about 1.055055853 / 3600, the RadioButton37 entry divided by the
            ' 3600 on the RadioButton28 to RadioButton37 line.
            If RadioButton32.Checked And RadioButton36.Checked = True Then c = 0.0002930710702D
            ' 6585085743000000 is below the Long maximum, so it needs no D suffix, unlike the
            ' larger whole numbers further down.
            If RadioButton32.Checked And RadioButton35.Checked = True Then c = 6585085743000000
            ' 0.00001 and the RadioButton26 to RadioButton40 entry 100000.3931 are close to
            ' reverses: 0.00001 × 100000.3931 = 1.000003931.
            If RadioButton32.Checked And RadioButton34.Checked = True Then c = 0.00001D
            ' The RadioButton25 row tracks the RadioButton29 row divided by 10,000,000,000.
            ' 0.9478171203 becomes 0.00000000009478171203, and 6241457006000000 becomes
            ' 624145.7006.
            If RadioButton25.Checked And RadioButton40.Checked = True Then c = 0.00000000009478171203D
            If RadioButton25.Checked And RadioButton33.Checked = True Then c = 1
            ' 0.0000000000000372506136 carries two more significant digits than 0.0003725061 on
            ' the RadioButton29 row, so these two entries match only to the shorter one's digits.
            If RadioButton25.Checked And RadioButton38.Checked = True Then c = 0.0000000000000372506136D
            If RadioButton25.Checked And RadioButton39.Checked = True Then c = 0.00000000002388458966D
            If RadioButton25.Checked And RadioButton37.Checked = True Then c = 0.0000000001D
            If RadioButton25.Checked And RadioButton36.Checked = True Then c = 0.00000000000002777777778D
            If RadioButton25.Checked And RadioButton35.Checked = True Then c = 624145.7006D
            ' 0.0000000000000009478133945 is close to the RadioButton29 to RadioButton34 entry
            ' 0.0000094781 divided by 10,000,000,000, given with more digits.
            If RadioButton25.Checked And RadioButton34.Checked = True Then c = 0.0000000000000009478133945D
            ' The RadioButton30 row scales the RadioButton29 row by 2684.519538, its RadioButton37
            ' entry. For example 2684.519538 × 0.9478171203 is about 2544.4336, and 2684.519538 /
            ' 3600 is about 0.7457.
            If RadioButton30.Checked And RadioButton40.Checked = True Then c = 2544.433578D
            ' 26845195380000 = 2684.519538 × 10,000,000,000. It is a Long literal below the Long
            ' maximum, so it needs no D suffix.
            If RadioButton30.Checked And RadioButton33.Checked = True Then c = 26845195380000
            If RadioButton30.Checked And RadioButton38.Checked = True Then c = 1
            ' 641.186476 = 2684.519538 × 0.2388458966, rounded.
            If RadioButton30.Checked And RadioButton39.Checked = True Then c = 641.186476D
            If RadioButton30.Checked And RadioButton37.Checked = True Then c = 2684.519538D
            If RadioButton30.Checked And RadioButton36.Checked = True Then c = 0.7456998716D
            ' The D suffix is needed on this whole number. 16755313280000000000 is above the Long
            ' maximum of 9223372036854775807, so it cannot be an integer literal. Decimal reaches
            ' about 7.9 × 10^28, which also covers the 22469245220000000000D and
            ' 658511162800000000000D entries in this grid.
            If RadioButton30.Checked And RadioButton35.Checked = True Then c = 16755313280000000000D
            ' 0.02544423576 is close to 2684.519538 × 0.0000094781, about 0.025444.
            If RadioButton30.Checked And RadioButton34.Checked = True Then c = 0.02544423576D
            ' 3.968320719 = 4.1868 × 0.9478171203, rounded, so the RadioButton31 row also follows
            ' the RadioButton29 row, scaled by its 4.1868 entry.
            If RadioButton31.Checked And RadioButton40.Checked = True Then c = 3.968320719D
            ' 41868000000 = 4.1868 × 10,000,000,000. That is this row's RadioButton37 entry times
            ' the RadioButton29 to RadioButton33 entry.
            If RadioButton31.Checked And RadioButton33.Checked = True Then c = 41868000000
            ' 0.00155960869 = 4.1868 / 2684.519538, rounded, since RadioButton30 has its 1 in the
            ' RadioButton38 column.
            If RadioButton31.Checked And RadioButton38.Checked = True Then c = 0.00155960869D
            If RadioButton31.Checked And RadioButton39.Checked = True Then c = 1
            If RadioButton31.Checked And RadioButton37.Checked = True Then c = 4.1868D
            ' 0.001163 = 4.1868 / 3600 exactly, using the 3600 on the RadioButton28 to
            ' RadioButton37 line.
            If RadioButton31.Checked And RadioButton36.Checked = True Then c = 0.001163D
            ' 26131732190000000 is about 4.1868 × 6241457006000000. It is below the Long maximum,
            ' so it is written without a D suffix.
            If RadioButton31.Checked And RadioButton35.Checked = True Then c = 26131732190000000
            ' 0.0000396830512 is close to 4.1868 × 0.0000094781.
            If RadioButton31.Checked And RadioButton34.Checked = True Then c = 0.0000396830512D
            ' Other rows relate to this one through their RadioButton37 entries. Rows
            ' RadioButton32, RadioButton30, RadioButton31, RadioButton28 and RadioButton26 hold
            ' 1.055055853, 2684.519538, 4.1868, 3600 and 105506 there.
            If RadioButton29.Checked And RadioButton40.Checked = True Then c = 0.9478171203D
            ' In this row and in the RadioButton32, RadioButton25, RadioButton30, RadioButton31,
            ' RadioButton28 and RadioButton26 rows, the RadioButton33 entry is the RadioButton37
            ' entry times 10,000,000,000.
            If RadioButton29.Checked And RadioButton33.Checked = True Then c = 10000000000
            If RadioButton29.Checked And RadioButton38.Checked = True Then c = 0.0003725061D
            If RadioButton29.Checked And RadioButton39.Checked = True Then c = 0.2388458966D
            If RadioButton29.Checked And RadioButton37.Checked = True Then c = 1
            ' 0.0002777778 is 1/3600 rounded to 10 places, the reverse of the 3600 on the
            ' RadioButton28 to RadioButton37 line.
            If RadioButton29.Checked And RadioButton36.Checked = True Then c = 0.0002777778D
            ' 3600 × 6241457006000000 is about 22469245220000000000, the RadioButton28 to
            ' RadioButton35 entry.
            If RadioButton29.Checked And RadioButton35.Checked = True Then c = 6241457006000000
            ' 0.0000094781 is close to 1 / 105506, the reverse of the RadioButton26 to
            ' RadioButton37 entry.
            If RadioButton29.Checked And RadioButton34.Checked = True Then c = 0.0000094781D
            ' 3412.141633 = 3600 × 0.9478171203, rounded.
            If RadioButton28.Checked And RadioButton40.Checked = True Then c = 3412.141633D
            ' 36000000000000 = 3600 × 10,000,000,000. It combines this row's RadioButton37 entry
            ' with the RadioButton29 to RadioButton33 entry, where RadioButton29 has its 1 in the
            ' RadioButton37 column.
            If RadioButton28.Checked And RadioButton33.Checked = True Then c = 36000000000000
            ' 1.34102209 is close to 3600 / 2684.519538, since RadioButton30 has its 1 in the
            ' RadioButton38 column.
            If RadioButton28.Checked And RadioButton38.Checked = True Then c = 1.34102209D
            ' 859.8452279 = 3600 × 0.2388458966, rounded.
            If RadioButton28.Checked And RadioButton39.Checked = True Then c = 859.8452279D
            If RadioButton28.Checked And RadioButton37.Checked = True Then c = 3600
            If RadioButton28.Checked And RadioButton36.Checked = True Then c = 1
            If RadioButton28.Checked And RadioButton35.Checked = True Then c = 22469245220000000000D
            ' 0.0341212822 is close to 3600 × 0.0000094781 = 0.03412116.
            If RadioButton28.Checked And RadioButton34.Checked = True Then c = 0.0341212822D
            ' A Decimal keeps at most 28 digits after the point. This literal and three others in
            ' the RadioButton27 row already use all 28 digits, so no further precision can be
            ' written into them.
            If RadioButton27.Checked And RadioButton40.Checked = True Then c = 0.0000000000000001518571006522D
            ' 0.00000160218 is close to 1 / 624145.7006, the reverse of the RadioButton25 to
            ' RadioButton35 entry.
            If RadioButton27.Checked And RadioButton33.Checked = True Then c = 0.00000160218D
            If RadioButton27.Checked And RadioButton38.Checked = True Then c = 0.0000000000000000000596825606D
            If RadioButton27.Checked And RadioButton39.Checked = True Then c = 0.00000000000000003826765071D
            ' 0.000000000000000160219 is close to 1 / 6241457006000000, the reverse of the
            ' RadioButton29 to RadioButton35 entry.
            If RadioButton27.Checked And RadioButton37.Checked = True Then c = 0.000000000000000160219D
            If RadioButton27.Checked And RadioButton36.Checked = True Then c = 0.0000000000000000000445052778D
            If RadioButton27.Checked And RadioButton35.Checked = True Then c = 1
            If RadioButton27.Checked And RadioButton34.Checked = True Then c = 0.0000000000000000000015185771D
            ' 100000.3931 = 105506 × 0.9478171203, rounded, so the RadioButton26 row scales the
            ' RadioButton29 row by 105506.
            If RadioButton26.Checked And RadioButton40.Checked = True Then c = 100000.3931D
            ' 1055060000000000 = 105506 × 10,000,000,000. It is a Long literal and needs no D
            ' suffix.
            If RadioButton26.Checked And RadioButton33.Checked = True Then c = 1055060000000000
            If RadioButton26.Checked And RadioButton38.Checked = True Then c = 39.30163238D
            ' 25199.67517 = 105506 × 0.2388458966, rounded.
            If RadioButton26.Checked And RadioButton39.Checked = True Then c = 25199.67517D
            If RadioButton26.Checked And RadioButton37.Checked = True Then c = 105506
            ' 29.30722222 = 105506 / 3600, rounded.
            If RadioButton26.Checked And RadioButton36.Checked = True Then c = 29.30722222D
            ' 658511162800000000000D is the largest literal in this method, about 105506 ×
            ' 6241457006000000, or 6.5851 × 10^20.
            If RadioButton26.Checked And RadioButton35.Checked = True Then c = 658511162800000000000D
            If RadioButton26.Checked And RadioButton34.Checked = True Then c = 1
        End If

        ' The literals 7.480519481 and 6.228832719 appear in this grid and in the Volume grid.
        If TabControl1.SelectedTab.Name = VolFlow.Name Then
            ' The 1 entries pair RadioButton56 with RadioButton48, RadioButton54 with
            ' RadioButton46, RadioButton55 with RadioButton47, RadioButton53 with RadioButton45
            ' and RadioButton52 with RadioButton44.
            If RadioButton56.Checked And RadioButton48.Checked = True Then c = 1
            If RadioButton56.Checked And RadioButton46.Checked = True Then c = 7.480519481D
            ' 6.228832719 is close to 1 / 0.1605437239, the reverse of the RadioButton55 to
            ' RadioButton48 entry.
            If RadioButton56.Checked And RadioButton47.Checked = True Then c = 6.228832719D
            ' 1.699010796 is close to 1 / 0.5885777787, the reverse of the RadioButton53 to
            ' RadioButton48 entry.
            If RadioButton56.Checked And RadioButton45.Checked = True Then c = 1.699010796D
            If RadioButton56.Checked And RadioButton44.Checked = True Then c = 2.222222222D
            ' 0.1336805556 is 1/7.480519481 rounded, the reverse of the RadioButton56 to
            ' RadioButton46 entry.
            If RadioButton54.Checked And RadioButton48.Checked = True Then c = 0.1336805556D
            If RadioButton54.Checked And RadioButton46.Checked = True Then c = 1
            ' The RadioButton54 row is the RadioButton56 row divided by 7.480519481. 6.228832719 /
            ' 7.480519481 is about 0.8326738183, and 2.222222222 / 7.480519481 is about
            ' 0.2970679012.
            If RadioButton54.Checked And RadioButton47.Checked = True Then c = 0.8326738183D
            ' 0.227124707 = 1.699010796 / 7.480519481, rounded.
            If RadioButton54.Checked And RadioButton45.Checked = True Then c = 0.227124707D
            If RadioButton54.Checked And RadioButton44.Checked = True Then c = 0.2970679012D
            ' The RadioButton55 row divides the RadioButton56 row by 6.228832719. For example
            ' 1.699010796 / 6.228832719 is about 0.27276552.
            If RadioButton55.Checked And RadioButton48.Checked = True Then c = 0.1605437239D
            ' 1.200950454 is close to 1 / 0.8326738183, the reverse of the RadioButton54 to
            ' RadioButton47 entry.
            If RadioButton55.Checked And RadioButton46.Checked = True Then c = 1.200950454D
            If RadioButton55.Checked And RadioButton47.Checked = True Then c = 1
            If RadioButton55.Checked And RadioButton45.Checked = True Then c = 0.27276552D
            ' 0.3567638308 = 2.222222222 / 6.228832719, rounded.
            If RadioButton55.Checked And RadioButton44.Checked = True Then c = 0.3567638308D
            ' The RadioButton53 row divides the RadioButton56 row by 1.699010796. For example
            ' 7.480519481 / 1.699010796 is about 4.402867539.
            If RadioButton53.Checked And RadioButton48.Checked = True Then c = 0.5885777787D
            If RadioButton53.Checked And RadioButton46.Checked = True Then c = 4.402867539D
            ' 3.666152525 is close to 1 / 0.27276552, the reverse of the RadioButton55 to
            ' RadioButton45 entry.
            If RadioButton53.Checked And RadioButton47.Checked = True Then c = 3.666152525D
            If RadioButton53.Checked And RadioButton45.Checked = True Then c = 1
            ' 1.307950619 = 2.222222222 / 1.699010796, rounded. The same literal appears as the
            ' Volume grid's RadioButton62 to RadioButton66 entry.
            If RadioButton53.Checked And RadioButton44.Checked = True Then c = 1.307950619D
            ' 0.45 and the RadioButton56 to RadioButton44 entry 2.222222222 are reverses: 1 / 0.45
            ' = 2.2222….
            If RadioButton52.Checked And RadioButton48.Checked = True Then c = 0.45D
            ' The RadioButton52 row is the RadioButton56 row times 0.45. 7.480519481 × 0.45 is
            ' about 3.366233766, and 1.699010796 × 0.45 is about 0.764554858.
            If RadioButton52.Checked And RadioButton46.Checked = True Then c = 3.366233766D
            If RadioButton52.Checked And RadioButton47.Checked = True Then c = 2.802974723D
            ' 0.764554858 also appears in the Volume grid as its RadioButton63 to RadioButton65
            ' entry.
            If RadioButton52.Checked And RadioButton45.Checked = True Then c = 0.764554858D
            If RadioButton52.Checked And RadioButton44.Checked = True Then c = 1
        End If

        ' Volume grid, with eight columns per row, from RadioButton50 through RadioButton66.
        If TabControl1.SelectedTab.Name = Volume.Name Then
            ' The 1 entries pair RadioButton60 with RadioButton50, RadioButton58 with
            ' RadioButton43, RadioButton59 with RadioButton49, RadioButton57 with RadioButton42,
            ' RadioButton51 with RadioButton41, RadioButton61 with RadioButton64, RadioButton62
            ' with RadioButton65 and RadioButton63 with RadioButton66.
            If RadioButton60.Checked And RadioButton50.Checked = True Then c = 1
            ' 5.61458 is close to 42 × 0.1336805556. It chains the RadioButton60 to RadioButton49
            ' entry with the RadioButton59 to RadioButton43 entry, since RadioButton59 has its 1
            ' in the RadioButton49 column.
            If RadioButton60.Checked And RadioButton43.Checked = True Then c = 5.61458D
            ' 42 is the reverse of 0.0238095 on the RadioButton59 to RadioButton50 line: 42 ×
            ' 0.0238095 = 0.999999.
            If RadioButton60.Checked And RadioButton49.Checked = True Then c = 42
            ' 34.9723 is close to 42 × 0.8326738183, about 34.97230.
            If RadioButton60.Checked And RadioButton42.Checked = True Then c = 34.9723D
            ' 9702 = 42 × 231, chaining through the RadioButton59 row.
            If RadioButton60.Checked And RadioButton41.Checked = True Then c = 9702
            ' 158.987 is close to 42 × 3.785411784 = 158.987294928.
            If RadioButton60.Checked And RadioButton64.Checked = True Then c = 158.987D
            ' In every row of this grid the RadioButton65 entry is the RadioButton64 entry divided
            ' by 1000. Here 158.987 becomes 0.158987.
            If RadioButton60.Checked And RadioButton65.Checked = True Then c = 0.158987D
            ' 0.2079 is close to 5.61458 × 0.03703703704, chaining through the RadioButton58 row.
            If RadioButton60.Checked And RadioButton66.Checked = True Then c = 0.2079D
            ' 0.178108 is close to 1 / 5.61458, the reverse of the RadioButton60 to RadioButton43
            ' entry.
            If RadioButton58.Checked And RadioButton50.Checked = True Then c = 0.178108D
            If RadioButton58.Checked And RadioButton43.Checked = True Then c = 1
            If RadioButton58.Checked And RadioButton49.Checked = True Then c = 7.480519481D
            If RadioButton58.Checked And RadioButton42.Checked = True Then c = 6.228832719D
            ' 1728 = 12 × 12 × 12, the same literal as in the Density grid.
            If RadioButton58.Checked And RadioButton41.Checked = True Then c = 1728
            ' 28.31684659 = 1728 × 0.016387064, rounded, chaining through the RadioButton51 row.
            If RadioButton58.Checked And RadioButton64.Checked = True Then c = 28.31684659D
            If RadioButton58.Checked And RadioButton65.Checked = True Then c = 0.02831684659D
            ' 0.03703703704 is 1/27 rounded, the reverse of the 27 on the RadioButton63 to
            ' RadioButton43 line.
            If RadioButton58.Checked And RadioButton66.Checked = True Then c = 0.03703703704D
            If RadioButton59.Checked And RadioButton50.Checked = True Then c = 0.0238095D
            ' 0.1336805556 here and 0.8326738183 on the RadioButton42 line repeat the VolFlow
            ' grid's RadioButton54 entries.
            If RadioButton59.Checked And RadioButton43.Checked = True Then c = 0.1336805556D
            If RadioButton59.Checked And RadioButton49.Checked = True Then c = 1
            If RadioButton59.Checked And RadioButton42.Checked = True Then c = 0.8326738183D
            ' 231 links to the RadioButton58 row: 1728 / 231 = 7.4805194805…, which is the
            ' RadioButton58 to RadioButton49 entry.
            If RadioButton59.Checked And RadioButton41.Checked = True Then c = 231
            ' 3.785411784 = 231 × 0.016387064 exactly, so this entry agrees with the RadioButton51
            ' to RadioButton64 entry with no rounding.
            If RadioButton59.Checked And RadioButton64.Checked = True Then c = 3.785411784D
            If RadioButton59.Checked And RadioButton65.Checked = True Then c = 0.003785411784D
            ' 0.004951131687 is 231 / 46656, rounded.
            If RadioButton59.Checked And RadioButton66.Checked = True Then c = 0.004951131687D
            ' 0.028594 is close to 1 / 34.9723, the reverse of the RadioButton60 to RadioButton42
            ' entry.
            If RadioButton57.Checked And RadioButton50.Checked = True Then c = 0.028594D
            If RadioButton57.Checked And RadioButton43.Checked = True Then c = 0.1605437239D
            If RadioButton57.Checked And RadioButton49.Checked = True Then c = 1.200950454D
            If RadioButton57.Checked And RadioButton42.Checked = True Then c = 1
            ' 277.4195548 = 4.546092 / 0.016387064, rounded. Its reverse, 0.003604648564, sits on
            ' the RadioButton51 row.
            If RadioButton57.Checked And RadioButton41.Checked = True Then c = 277.4195548D
            If RadioButton57.Checked And RadioButton64.Checked = True Then c = 4.546092D
            If RadioButton57.Checked And RadioButton65.Checked = True Then c = 0.004546092D
            ' 0.005946063847 = 277.4195548 / 46656, rounded, chaining through the RadioButton51
            ' row.
            If RadioButton57.Checked And RadioButton66.Checked = True Then c = 0.005946063847D
            ' 0.000103072 is close to 1 / 9702, the reverse of the RadioButton60 to RadioButton41
            ' entry.
            If RadioButton51.Checked And RadioButton50.Checked = True Then c = 0.000103072D
            If RadioButton51.Checked And RadioButton43.Checked = True Then c = 0.0005787037037D
            ' 0.004329004329 is 1/231 rounded, the reverse of the 231 on the RadioButton59 to
            ' RadioButton41 line.
            If RadioButton51.Checked And RadioButton49.Checked = True Then c = 0.004329004329D
            If RadioButton51.Checked And RadioButton42.Checked = True Then c = 0.003604648564D
            If RadioButton51.Checked And RadioButton41.Checked = True Then c = 1
            ' 0.016387064 links the RadioButton51 row to the RadioButton61 row. Its reverse,
            ' 61.02374409, is the RadioButton61 to RadioButton41 entry.
            If RadioButton51.Checked And RadioButton64.Checked = True Then c = 0.016387064D
            If RadioButton51.Checked And RadioButton65.Checked = True Then c = 0.000016387064D
            ' 0.00002143347051 is 1/46656 rounded, the reverse of the 46656 on the RadioButton63
            ' to RadioButton41 line.
            If RadioButton51.Checked And RadioButton66.Checked = True Then c = 0.00002143347051D
            ' 0.00628981 is close to 1 / 158.987, the reverse of the RadioButton60 to
            ' RadioButton64 entry.
            If RadioButton61.Checked And RadioButton50.Checked = True Then c = 0.00628981D
            ' 0.03531466672 is close to 1 / 28.31684659. The RadioButton62 row holds 35.31466672,
            ' the same digits times 1000.
            If RadioButton61.Checked And RadioButton43.Checked = True Then c = 0.03531466672D
            ' 0.2641720524 is close to 1 / 3.785411784, the reverse of the RadioButton59 to
            ' RadioButton64 entry.
            If RadioButton61.Checked And RadioButton49.Checked = True Then c = 0.2641720524D
            If RadioButton61.Checked And RadioButton42.Checked = True Then c = 0.2199691515D
            If RadioButton61.Checked And RadioButton41.Checked = True Then c = 61.02374409D
            If RadioButton61.Checked And RadioButton64.Checked = True Then c = 1
            If RadioButton61.Checked And RadioButton65.Checked = True Then c = 0.001D
            ' 0.001307950619 is the RadioButton62 to RadioButton66 entry 1.307950619 divided by
            ' 1000, and close to 1 / 764.554858.
            If RadioButton61.Checked And RadioButton66.Checked = True Then c = 0.001307950619D
            ' 6.28981 = 0.00628981 × 1000, using the 1000 on the RadioButton62 to RadioButton64
            ' line.
            If RadioButton62.Checked And RadioButton50.Checked = True Then c = 6.28981D
            If RadioButton62.Checked And RadioButton43.Checked = True Then c = 35.31466672D
            If RadioButton62.Checked And RadioButton49.Checked = True Then c = 264.1720524D
            If RadioButton62.Checked And RadioButton42.Checked = True Then c = 219.9692483D
            ' 61023.74409 = 61.02374409 × 1000.
            If RadioButton62.Checked And RadioButton41.Checked = True Then c = 61023.74409D
            ' 1000 here pairs with 0.001 on the RadioButton61 to RadioButton65 line.
            If RadioButton62.Checked And RadioButton64.Checked = True Then c = 1000
            If RadioButton62.Checked And RadioButton65.Checked = True Then c = 1
            If RadioButton62.Checked And RadioButton66.Checked = True Then c = 1.307950619D
            If RadioButton63.Checked And RadioButton50.Checked = True Then c = 4.80891D
            ' 27 = 3 × 3 × 3. The RadioButton41 entry in this row is 46656 = 36 × 36 × 36.
            If RadioButton63.Checked And RadioButton43.Checked = True Then c = 27
            ' 201.974026 = 27 × 7.480519481, rounded, chaining through the RadioButton58 row.
            If RadioButton63.Checked And RadioButton49.Checked = True Then c = 201.974026D
            ' 168.1784834 is close to 27 × 6.228832719 = 168.178483413.
            If RadioButton63.Checked And RadioButton42.Checked = True Then c = 168.1784834D
            If RadioButton63.Checked And RadioButton41.Checked = True Then c = 46656
            ' 764.554858 is close to 27 × 28.31684659 = 764.55485793.
            If RadioButton63.Checked And RadioButton64.Checked = True Then c = 764.554858D
            If RadioButton63.Checked And RadioButton65.Checked = True Then c = 0.764554858D
            If RadioButton63.Checked And RadioButton66.Checked = True Then c = 1
        End If

        ' Rows RadioButton72, RadioButton71 and RadioButton75 hold identical values. Columns
        ' RadioButton70, RadioButton67 and RadioButton79 also hold identical values in every row.
        ' Editing one line leaves its duplicates as they are.
        If TabControl1.SelectedTab.Name = DynViscosity.Name Then
            ' Every entry on the RadioButton72 row is the RadioButton74 entry times 1000, and
            ' every RadioButton76 entry is the RadioButton74 entry times 100.
            If RadioButton74.Checked And RadioButton68.Checked = True Then c = 1
            If RadioButton74.Checked And RadioButton70.Checked = True Then c = 0.001D
            ' 0.00067196894965877 is close to 1 / 1488.164, the reverse of the RadioButton73 to
            ' RadioButton68 entry.
            If RadioButton74.Checked And RadioButton69.Checked = True Then c = 0.00067196894965877D
            If RadioButton74.Checked And RadioButton67.Checked = True Then c = 0.001D
            If RadioButton74.Checked And RadioButton79.Checked = True Then c = 0.001D
            ' 0.01 is the exact reverse of the 100 on the RadioButton76 to RadioButton68 line.
            If RadioButton74.Checked And RadioButton80.Checked = True Then c = 0.01D
            ' 0.00000014503774389728 is close to 1 / 6894757, the reverse of the RadioButton77 to
            ' RadioButton68 entry.
            If RadioButton74.Checked And RadioButton81.Checked = True Then c = 0.00000014503774389728D
            If RadioButton72.Checked And RadioButton68.Checked = True Then c = 1000
            If RadioButton72.Checked And RadioButton70.Checked = True Then c = 1
            If RadioButton72.Checked And RadioButton69.Checked = True Then c = 0.67196894965877D
            If RadioButton72.Checked And RadioButton67.Checked = True Then c = 1
            If RadioButton72.Checked And RadioButton79.Checked = True Then c = 1
            If RadioButton72.Checked And RadioButton80.Checked = True Then c = 10
            If RadioButton72.Checked And RadioButton81.Checked = True Then c = 0.00014503774389728D
            ' The RadioButton73 row scales the RadioButton74 row by 1488.164. For example 1488.164
            ' × 0.00000014503774389728 is about 0.00021583994910916.
            If RadioButton73.Checked And RadioButton68.Checked = True Then c = 1488.164D
            If RadioButton73.Checked And RadioButton70.Checked = True Then c = 1.488164D
            If RadioButton73.Checked And RadioButton69.Checked = True Then c = 1
            If RadioButton73.Checked And RadioButton67.Checked = True Then c = 1.488164D
            If RadioButton73.Checked And RadioButton79.Checked = True Then c = 1.488164D
            If RadioButton73.Checked And RadioButton80.Checked = True Then c = 14.88164D
            If RadioButton73.Checked And RadioButton81.Checked = True Then c = 0.00021583994910916D
            If RadioButton71.Checked And RadioButton68.Checked = True Then c = 1000
            If RadioButton71.Checked And RadioButton70.Checked = True Then c = 1
            If RadioButton71.Checked And RadioButton69.Checked = True Then c = 0.67196894965877D
            If RadioButton71.Checked And RadioButton67.Checked = True Then c = 1
            If RadioButton71.Checked And RadioButton79.Checked = True Then c = 1
            If RadioButton71.Checked And RadioButton80.Checked = True Then c = 10
            If RadioButton71.Checked And RadioButton81.Checked = True Then c = 0.00014503774389728D
            If RadioButton75.Checked And RadioButton68.Checked = True Then c = 1000
            If RadioButton75.Checked And RadioButton70.Checked = True Then c = 1
            If RadioButton75.Checked And RadioButton69.Checked = True Then c = 0.67196894965877D
            If RadioButton75.Checked And RadioButton67.Checked = True Then c = 1
            If RadioButton75.Checked And RadioButton79.Checked = True Then c = 1
            If RadioButton75.Checked And RadioButton80.Checked = True Then c = 10
            If RadioButton75.Checked And RadioButton81.Checked = True Then c = 0.00014503774389728D
            If RadioButton76.Checked And RadioButton68.Checked = True Then c = 100
            If RadioButton76.Checked And RadioButton70.Checked = True Then c = 0.1D
            If RadioButton76.Checked And RadioButton69.Checked = True Then c = 0.067196894965877D
            If RadioButton76.Checked And RadioButton67.Checked = True Then c = 0.1D
            If RadioButton76.Checked And RadioButton79.Checked = True Then c = 0.1D
            If RadioButton76.Checked And RadioButton80.Checked = True Then c = 1
            If RadioButton76.Checked And RadioButton81.Checked = True Then c = 0.000014503774389728D
            ' 6894757 = 6894.757 × 1000 and 68947.57 = 6894.757 × 10. These match the 1000 and 10
            ' entries on the RadioButton72 row.
            If RadioButton77.Checked And RadioButton68.Checked = True Then c = 6894757
            If RadioButton77.Checked And RadioButton70.Checked = True Then c = 6894.757D
            ' 4633.0626194425 = 6894.757 × 0.67196894965877, rounded, chaining through the
            ' RadioButton72 row.
            If RadioButton77.Checked And RadioButton69.Checked = True Then c = 4633.0626194425D
            If RadioButton77.Checked And RadioButton67.Checked = True Then c = 6894.757D
            If RadioButton77.Checked And RadioButton79.Checked = True Then c = 6894.757D
            If RadioButton77.Checked And RadioButton80.Checked = True Then c = 68947.57D
            If RadioButton77.Checked And RadioButton81.Checked = True Then c = 1
        End If

        ' The RadioButton78 and RadioButton210 lines appear in different orders across rows. With
        ' one checked pair only one line matches, so the order has no effect.
        If TabControl1.SelectedTab.Name = ThConduct.Name Then
            ' The 1 entries pair RadioButton96 with RadioButton82, RadioButton90 with
            ' RadioButton88, RadioButton95 with RadioButton83, RadioButton209 with RadioButton210
            ' and RadioButton89 with RadioButton78.
            If RadioButton96.Checked And RadioButton82.Checked = True Then c = 1
            ' 12 here pairs with 0.083333333333 on the RadioButton90 to RadioButton82 line.
            If RadioButton96.Checked And RadioButton88.Checked = True Then c = 12
            ' 0.00413378873235599 is close to 1 / 241.908831037445, the reverse of the
            ' RadioButton95 to RadioButton82 entry.
            If RadioButton96.Checked And RadioButton83.Checked = True Then c = 0.00413378873235599D
            ' 1.488164 is close to 1 / 0.671969, the reverse of the RadioButton209 to
            ' RadioButton82 entry. The DynViscosity grid uses the same literal.
            If RadioButton96.Checked And RadioButton210.Checked = True Then c = 1.488164D
            If RadioButton96.Checked And RadioButton78.Checked = True Then c = 1.7295772056D
            ' The RadioButton90 row is the RadioButton96 row divided by 12, up to rounding.
            ' 0.00413378873235599 / 12 is about 0.00034448239436, and 1.7295772056 / 12 is about
            ' 0.1441314338.
            If RadioButton90.Checked And RadioButton82.Checked = True Then c = 0.083333333333D
            If RadioButton90.Checked And RadioButton88.Checked = True Then c = 1
            If RadioButton90.Checked And RadioButton83.Checked = True Then c = 0.00034448239436D
            If RadioButton90.Checked And RadioButton78.Checked = True Then c = 0.1441314338D
            ' 0.124014 is 1.488164 / 12 = 0.12401366…, rounded to six places.
            If RadioButton90.Checked And RadioButton210.Checked = True Then c = 0.124014D
            If RadioButton95.Checked And RadioButton82.Checked = True Then c = 241.908831037445D
            ' 2902.9059724 = 12 × 241.908831037445, rounded.
            If RadioButton95.Checked And RadioButton88.Checked = True Then c = 2902.9059724D
            If RadioButton95.Checked And RadioButton83.Checked = True Then c = 1
            ' 418.39999999 is close to 1 / 0.00239005736135277, the reverse of the RadioButton89
            ' to RadioButton83 entry.
            If RadioButton95.Checked And RadioButton78.Checked = True Then c = 418.39999999D
            ' 359.999995 is close to 1 / 0.0027777778, the reverse of the RadioButton209 to
            ' RadioButton83 entry.
            If RadioButton95.Checked And RadioButton210.Checked = True Then c = 359.999995D
            If RadioButton209.Checked And RadioButton82.Checked = True Then c = 0.671969D
            ' 8.063628 = 12 × 0.671969 exactly.
            If RadioButton209.Checked And RadioButton88.Checked = True Then c = 8.063628D
            If RadioButton209.Checked And RadioButton83.Checked = True Then c = 0.0027777778D
            ' 1.163 is close to 1 / 0.859845227859, the reverse of the RadioButton89 to
            ' RadioButton210 entry. 0.859845227859 differs only in rounding from the
            ' 0.859845227858985 in the HeatTransferCoeff grid.
            If RadioButton209.Checked And RadioButton78.Checked = True Then c = 1.163D
            If RadioButton209.Checked And RadioButton210.Checked = True Then c = 1
            ' 0.5781759824 is close to 1 / 1.7295772056. The 6.93811178876746 on the next line is
            ' 12 × 0.5781759824, rounded.
            If RadioButton89.Checked And RadioButton82.Checked = True Then c = 0.5781759824D
            If RadioButton89.Checked And RadioButton88.Checked = True Then c = 6.93811178876746D
            If RadioButton89.Checked And RadioButton83.Checked = True Then c = 0.00239005736135277D
            If RadioButton89.Checked And RadioButton78.Checked = True Then c = 1
            If RadioButton89.Checked And RadioButton210.Checked = True Then c = 0.859845227859D
        End If

        ' Rows RadioButton112 and RadioButton105 are identical, and columns RadioButton104 and
        ' RadioButton97 match in every row.
        If TabControl1.SelectedTab.Name = SurfaceTension.Name Then
            ' The 1 entries pair RadioButton112 and RadioButton105 with both RadioButton104 and
            ' RadioButton97. They also pair RadioButton110 with RadioButton102, RadioButton111
            ' with RadioButton103, RadioButton109 with RadioButton101, RadioButton108 with
            ' RadioButton100 and RadioButton107 with RadioButton99.
            If RadioButton112.Checked And RadioButton104.Checked = True Then c = 1
            If RadioButton112.Checked And RadioButton97.Checked = True Then c = 1
            If RadioButton112.Checked And RadioButton102.Checked = True Then c = 0.01D
            ' 0.001019716213 is close to 1 / 980.664999978774, the reverse of the RadioButton111
            ' to RadioButton104 entry.
            If RadioButton112.Checked And RadioButton103.Checked = True Then c = 0.001019716213D
            If RadioButton112.Checked And RadioButton101.Checked = True Then c = 0.001D
            ' 0.00000571014709755764 is close to 1 / 175126.837, the reverse of the RadioButton108
            ' to RadioButton104 entry.
            If RadioButton112.Checked And RadioButton100.Checked = True Then c = 0.00000571014709755764D
            ' 0.000183718550065601 is close to 1 / 5443.108492, the reverse of the RadioButton107
            ' to RadioButton104 entry.
            If RadioButton112.Checked And RadioButton99.Checked = True Then c = 0.000183718550065601D
            If RadioButton105.Checked And RadioButton104.Checked = True Then c = 1
            If RadioButton105.Checked And RadioButton97.Checked = True Then c = 1
            If RadioButton105.Checked And RadioButton102.Checked = True Then c = 0.01D
            If RadioButton105.Checked And RadioButton103.Checked = True Then c = 0.001019716213D
            If RadioButton105.Checked And RadioButton101.Checked = True Then c = 0.001D
            If RadioButton105.Checked And RadioButton100.Checked = True Then c = 0.00000571014709755764D
            If RadioButton105.Checked And RadioButton99.Checked = True Then c = 0.000183718550065601D
            ' The RadioButton110 row is the RadioButton112 row times 100, and the RadioButton109
            ' row is that row times 1000. For example, 0.00000571014709755764 becomes
            ' 0.000571014709755764 and 0.00571014709755764.
            If RadioButton110.Checked And RadioButton104.Checked = True Then c = 100
            If RadioButton110.Checked And RadioButton97.Checked = True Then c = 100
            If RadioButton110.Checked And RadioButton102.Checked = True Then c = 1
            If RadioButton110.Checked And RadioButton103.Checked = True Then c = 0.1019716213D
            If RadioButton110.Checked And RadioButton101.Checked = True Then c = 0.1D
            If RadioButton110.Checked And RadioButton100.Checked = True Then c = 0.000571014709755764D
            If RadioButton110.Checked And RadioButton99.Checked = True Then c = 0.0183718550065601D
            ' The RadioButton111 row keeps the column ratios of the RadioButton112 row. Its
            ' RadioButton102 and RadioButton101 entries are its RadioButton104 entry divided by
            ' 100 and by 1000.
            If RadioButton111.Checked And RadioButton104.Checked = True Then c = 980.664999978774D
            If RadioButton111.Checked And RadioButton97.Checked = True Then c = 980.664999978774D
            If RadioButton111.Checked And RadioButton102.Checked = True Then c = 9.80664999978774D
            If RadioButton111.Checked And RadioButton103.Checked = True Then c = 1
            If RadioButton111.Checked And RadioButton101.Checked = True Then c = 0.980664999978774D
            ' 0.0055997414033 = 980.664999978774 × 0.00000571014709755764, rounded.
            If RadioButton111.Checked And RadioButton100.Checked = True Then c = 0.0055997414033D
            ' 0.180166351896183 = 980.664999978774 × 0.000183718550065601, rounded.
            If RadioButton111.Checked And RadioButton99.Checked = True Then c = 0.180166351896183D
            If RadioButton109.Checked And RadioButton104.Checked = True Then c = 1000
            If RadioButton109.Checked And RadioButton97.Checked = True Then c = 1000
            If RadioButton109.Checked And RadioButton102.Checked = True Then c = 10
            If RadioButton109.Checked And RadioButton103.Checked = True Then c = 1.019716213D
            If RadioButton109.Checked And RadioButton101.Checked = True Then c = 1
            If RadioButton109.Checked And RadioButton100.Checked = True Then c = 0.00571014709755764D
            If RadioButton109.Checked And RadioButton99.Checked = True Then c = 0.183718550065601D
            ' The RadioButton108 row scales the RadioButton112 row by 175126.837. For example
            ' 175126.837 × 0.000183718550065601 is about 32.174048571.
            If RadioButton108.Checked And RadioButton104.Checked = True Then c = 175126.837D
            If RadioButton108.Checked And RadioButton97.Checked = True Then c = 175126.837D
            If RadioButton108.Checked And RadioButton102.Checked = True Then c = 1751.26837D
            ' 178.57967502 = 175126.837 / 980.664999978774, rounded.
            If RadioButton108.Checked And RadioButton103.Checked = True Then c = 178.57967502D
            If RadioButton108.Checked And RadioButton101.Checked = True Then c = 175.126837D
            If RadioButton108.Checked And RadioButton100.Checked = True Then c = 1
            If RadioButton108.Checked And RadioButton99.Checked = True Then c = 32.174048571D
            ' The RadioButton107 row scales the RadioButton112 row by 5443.108492. Its
            ' 0.031080950157 in the RadioButton100 column is close to 1 / 32.174048571.
            If RadioButton107.Checked And RadioButton104.Checked = True Then c = 5443.108492D
            If RadioButton107.Checked And RadioButton97.Checked = True Then c = 5443.108492D
            If RadioButton107.Checked And RadioButton102.Checked = True Then c = 54.43108492D
            ' 5.5504259784 = 5443.108492 / 980.664999978774, rounded.
            If RadioButton107.Checked And RadioButton103.Checked = True Then c = 5.5504259784D
            If RadioButton107.Checked And RadioButton101.Checked = True Then c = 5.443108492D
            If RadioButton107.Checked And RadioButton100.Checked = True Then c = 0.031080950157D
            If RadioButton107.Checked And RadioButton99.Checked = True Then c = 1
        End If

        ' Rows RadioButton126 and RadioButton119 are identical, as are rows RadioButton124 and
        ' RadioButton122. Columns RadioButton118 and RadioButton98 match in every row, and so do
        ' columns RadioButton116 and RadioButton114.
        If TabControl1.SelectedTab.Name = HeatTransferCoeff.Name Then
            ' The 1 entries pair RadioButton126 and RadioButton119 with RadioButton118 and
            ' RadioButton98. They pair RadioButton124 and RadioButton122 with RadioButton116 and
            ' RadioButton114, RadioButton125 with RadioButton117, and RadioButton123 with
            ' RadioButton115.
            If RadioButton126.Checked And RadioButton118.Checked = True Then c = 1
            If RadioButton126.Checked And RadioButton98.Checked = True Then c = 1
            ' 5.678263398 is close to 1 / 0.176110181917982, the reverse of the RadioButton124 to
            ' RadioButton118 entry.
            If RadioButton126.Checked And RadioButton116.Checked = True Then c = 5.678263398D
            ' 0.453592374349769 is close to 1 / 2.2046226007, the reverse of the RadioButton125 to
            ' RadioButton118 entry.
            If RadioButton126.Checked And RadioButton117.Checked = True Then c = 0.453592374349769D
            ' 4.88242768529665 is close to 1 / 0.20481614157, the reverse of the RadioButton123 to
            ' RadioButton118 entry.
            If RadioButton126.Checked And RadioButton115.Checked = True Then c = 4.88242768529665D
            If RadioButton126.Checked And RadioButton114.Checked = True Then c = 5.678263398D
            If RadioButton119.Checked And RadioButton118.Checked = True Then c = 1
            If RadioButton119.Checked And RadioButton98.Checked = True Then c = 1
            If RadioButton119.Checked And RadioButton116.Checked = True Then c = 5.678263398D
            If RadioButton119.Checked And RadioButton117.Checked = True Then c = 0.453592374349769D
            If RadioButton119.Checked And RadioButton115.Checked = True Then c = 4.88242768529665D
            If RadioButton119.Checked And RadioButton114.Checked = True Then c = 5.678263398D
            If RadioButton124.Checked And RadioButton118.Checked = True Then c = 0.176110181917982D
            If RadioButton124.Checked And RadioButton98.Checked = True Then c = 0.176110181917982D
            If RadioButton124.Checked And RadioButton116.Checked = True Then c = 1
            ' The RadioButton124 row is the RadioButton126 row divided by 5.678263398.
            ' 0.453592374349769 / 5.678263398 is about 0.079882235563, and 4.88242768529665 /
            ' 5.678263398 is about 0.859845227858985.
            If RadioButton124.Checked And RadioButton117.Checked = True Then c = 0.079882235563D
            If RadioButton124.Checked And RadioButton115.Checked = True Then c = 0.859845227858985D
            If RadioButton124.Checked And RadioButton114.Checked = True Then c = 1
            If RadioButton125.Checked And RadioButton118.Checked = True Then c = 2.2046226007D
            If RadioButton125.Checked And RadioButton98.Checked = True Then c = 2.2046226007D
            ' 12.51842782 = 5.678263398 × 2.2046226007, rounded. The 10.763910421 on the
            ' RadioButton115 line is 4.88242768529665 × 2.2046226007.
            If RadioButton125.Checked And RadioButton116.Checked = True Then c = 12.51842782D
            If RadioButton125.Checked And RadioButton117.Checked = True Then c = 1
            If RadioButton125.Checked And RadioButton115.Checked = True Then c = 10.763910421D
            If RadioButton125.Checked And RadioButton114.Checked = True Then c = 12.51842782D
            If RadioButton123.Checked And RadioButton118.Checked = True Then c = 0.20481614157D
            If RadioButton123.Checked And RadioButton98.Checked = True Then c = 0.20481614157D
            ' 1.163 = 5.678263398 / 4.88242768529665, rounded. The ThConduct grid holds the same
            ' 1.163 literal.
            If RadioButton123.Checked And RadioButton116.Checked = True Then c = 1.163D
            ' 0.09290303996 = 0.453592374349769 / 4.88242768529665, rounded. It is within
            ' 0.00000000004 of the Area grid's 0.09290304.
            If RadioButton123.Checked And RadioButton117.Checked = True Then c = 0.09290303996D
            If RadioButton123.Checked And RadioButton115.Checked = True Then c = 1
            If RadioButton123.Checked And RadioButton114.Checked = True Then c = 1.163D
            If RadioButton122.Checked And RadioButton118.Checked = True Then c = 0.176110181917982D
            If RadioButton122.Checked And RadioButton98.Checked = True Then c = 0.176110181917982D
            If RadioButton122.Checked And RadioButton116.Checked = True Then c = 1
            If RadioButton122.Checked And RadioButton117.Checked = True Then c = 0.079882235563D
            If RadioButton122.Checked And RadioButton115.Checked = True Then c = 0.859845227858985D
            If RadioButton122.Checked And RadioButton114.Checked = True Then c = 1
        End If

        ' Lenght grid. Its rows are RadioButton138, RadioButton131, RadioButton136,
        ' RadioButton137, RadioButton135 and RadioButton134, and its columns are RadioButton130,
        ' RadioButton106, RadioButton128, RadioButton129, RadioButton127 and RadioButton121. The 1
        ' entries lie on those pairs in order.
        If TabControl1.SelectedTab.Name = Lenght.Name Then
            If RadioButton138.Checked And RadioButton130.Checked = True Then c = 1
            ' 12 is the reverse of 0.083333333333 on the RadioButton131 to RadioButton130 line.
            If RadioButton138.Checked And RadioButton106.Checked = True Then c = 12
            ' 0.3048 is held exactly as a Decimal. Its reverse, 3.280839895, is on the
            ' RadioButton136 row, and the Speed grid uses both literals too.
            If RadioButton138.Checked And RadioButton128.Checked = True Then c = 0.3048D
            ' 0.00018939393939 is 1/5280 rounded, the reverse of the 5280 on the RadioButton137 to
            ' RadioButton130 line.
            If RadioButton138.Checked And RadioButton129.Checked = True Then c = 0.00018939393939D
            ' 0.00016457883369 = 0.3048 / 1852, rounded. It chains through the RadioButton136 row,
            ' whose 1 is in the RadioButton128 column.
            If RadioButton138.Checked And RadioButton127.Checked = True Then c = 0.00016457883369D
            ' 0.33333333333 is 1/3 rounded to 11 places, the reverse of the 3 on the
            ' RadioButton134 to RadioButton130 line.
            If RadioButton138.Checked And RadioButton121.Checked = True Then c = 0.33333333333D
            If RadioButton131.Checked And RadioButton130.Checked = True Then c = 0.083333333333D
            If RadioButton131.Checked And RadioButton106.Checked = True Then c = 1
            ' 0.0254 = 0.3048 / 12 exactly.
            If RadioButton131.Checked And RadioButton128.Checked = True Then c = 0.0254D
            ' 0.0000157828282828283 is 1/63360 rounded, the reverse of the 63360 on the
            ' RadioButton137 to RadioButton106 line.
            If RadioButton131.Checked And RadioButton129.Checked = True Then c = 0.0000157828282828283D
            ' 0.0000137149028077754 = 0.0254 / 1852, rounded.
            If RadioButton131.Checked And RadioButton127.Checked = True Then c = 0.0000137149028077754D
            ' 0.0277777777777778 is 1/36 rounded, the reverse of the 36 on the RadioButton134 to
            ' RadioButton106 line.
            If RadioButton131.Checked And RadioButton121.Checked = True Then c = 0.0277777777777778D
            ' 3.280839895 is close to 1 / 0.3048, and the 39.37007874 on the next line is close to
            ' 1 / 0.0254.
            If RadioButton136.Checked And RadioButton130.Checked = True Then c = 3.280839895D
            If RadioButton136.Checked And RadioButton106.Checked = True Then c = 39.37007874D
            If RadioButton136.Checked And RadioButton128.Checked = True Then c = 1
            ' 0.000621371192237334 is close to 1 / 1609.344. The Speed grid has the same digits
            ' times 1000 as its RadioButton193 to RadioButton200 entry.
            If RadioButton136.Checked And RadioButton129.Checked = True Then c = 0.000621371192237334D
            ' 0.000539956803455724 is close to 1 / 1852. The Speed grid holds the same digits
            ' scaled, as 0.539956803455724.
            If RadioButton136.Checked And RadioButton127.Checked = True Then c = 0.000539956803455724D
            ' 1.0936132983 is close to 1 / 0.9144, the reverse of the RadioButton134 to
            ' RadioButton128 entry.
            If RadioButton136.Checked And RadioButton121.Checked = True Then c = 1.0936132983D
            ' 63360 = 5280 × 12, 1760 = 5280 / 3, and 1609.344 = 5280 × 0.3048.
            If RadioButton137.Checked And RadioButton130.Checked = True Then c = 5280
            If RadioButton137.Checked And RadioButton106.Checked = True Then c = 63360
            If RadioButton137.Checked And RadioButton128.Checked = True Then c = 1609.344D
            If RadioButton137.Checked And RadioButton129.Checked = True Then c = 1
            ' 0.8689762419 = 1609.344 / 1852, rounded. The Speed grid repeats it on its
            ' RadioButton199 row.
            If RadioButton137.Checked And RadioButton127.Checked = True Then c = 0.8689762419D
            If RadioButton137.Checked And RadioButton121.Checked = True Then c = 1760
            ' 6076.1154855643 and the 72913.3858267716 on the next line differ by 12, the same
            ' factor as between the RadioButton130 and RadioButton106 columns.
            If RadioButton135.Checked And RadioButton130.Checked = True Then c = 6076.1154855643D
            If RadioButton135.Checked And RadioButton106.Checked = True Then c = 72913.3858267716D
            ' 6076.1154855643 on this row is 1852 / 0.3048, using the 0.3048 from the
            ' RadioButton138 row.
            If RadioButton135.Checked And RadioButton128.Checked = True Then c = 1852
            ' 1.150779448 = 1852 / 1609.344, rounded. The Speed grid repeats it as its
            ' RadioButton192 to RadioButton200 entry.
            If RadioButton135.Checked And RadioButton129.Checked = True Then c = 1.150779448D
            If RadioButton135.Checked And RadioButton127.Checked = True Then c = 1
            ' 2025.3718285 = 1852 / 0.9144, rounded.
            If RadioButton135.Checked And RadioButton121.Checked = True Then c = 2025.3718285D
            ' The RadioButton134 row scales the RadioButton138 row by 3. For example 0.9144 = 3 ×
            ' 0.3048, and 0.00056818181818 is about 3 × 0.00018939393939.
            If RadioButton134.Checked And RadioButton130.Checked = True Then c = 3
            If RadioButton134.Checked And RadioButton106.Checked = True Then c = 36
            If RadioButton134.Checked And RadioButton128.Checked = True Then c = 0.9144D
            If RadioButton134.Checked And RadioButton129.Checked = True Then c = 0.00056818181818D
            ' 0.000493736501079914 = 0.9144 / 1852, rounded.
            If RadioButton134.Checked And RadioButton127.Checked = True Then c = 0.000493736501079914D
            If RadioButton134.Checked And RadioButton121.Checked = True Then c = 1
        End If

        ' Mass grid. Its rows are RadioButton133, RadioButton120, RadioButton132 and
        ' RadioButton113, and its columns are RadioButton140, RadioButton142, RadioButton141 and
        ' RadioButton139. The 1 entries lie on those pairs in order.
        If TabControl1.SelectedTab.Name = Mass.Name Then
            If RadioButton133.Checked And RadioButton140.Checked = True Then c = 1
            If RadioButton133.Checked And RadioButton142.Checked = True Then c = 0.0002D
            ' 0.0070547923899 is close to 1 / 141.74761562, the reverse of the RadioButton132 to
            ' RadioButton140 entry.
            If RadioButton133.Checked And RadioButton141.Checked = True Then c = 0.0070547923899D
            ' 0.000440924524369755 is close to 1 / 2267.9618498866, the reverse of the
            ' RadioButton113 to RadioButton140 entry.
            If RadioButton133.Checked And RadioButton139.Checked = True Then c = 0.000440924524369755D
            ' 5000 here pairs with 0.0002 on the RadioButton133 to RadioButton142 line: 5000 ×
            ' 0.0002 = 1.
            If RadioButton120.Checked And RadioButton140.Checked = True Then c = 5000
            If RadioButton120.Checked And RadioButton142.Checked = True Then c = 1
            ' The RadioButton120 row is the RadioButton133 row times 5000. 0.0070547923899 × 5000
            ' is about 35.2739619495, and 0.000440924524369755 × 5000 is about 2.2046226218.
            If RadioButton120.Checked And RadioButton141.Checked = True Then c = 35.2739619495805D
            ' 2.2046226218 also appears in the Force grid as its RadioButton181 to RadioButton187
            ' entry.
            If RadioButton120.Checked And RadioButton139.Checked = True Then c = 2.2046226218D
            If RadioButton132.Checked And RadioButton140.Checked = True Then c = 141.74761562D
            ' 0.028349523123866 = 141.74761562 / 5000, rounded.
            If RadioButton132.Checked And RadioButton142.Checked = True Then c = 0.028349523123866D
            If RadioButton132.Checked And RadioButton141.Checked = True Then c = 1
            If RadioButton132.Checked And RadioButton139.Checked = True Then c = 0.062499999997D
            ' The 0.45359236997732 on the next line is 2267.9618498866 / 5000 exactly.
            If RadioButton113.Checked And RadioButton140.Checked = True Then c = 2267.9618498866D
            If RadioButton113.Checked And RadioButton142.Checked = True Then c = 0.45359236997732D
            ' The reverse entry 0.062499999997 is slightly below 1/16, so 16 × 0.062499999997 =
            ' 0.999999999952.
            If RadioButton113.Checked And RadioButton141.Checked = True Then c = 16
            If RadioButton113.Checked And RadioButton139.Checked = True Then c = 1
        End If

        ' Power grid. Its rows are RadioButton146, RadioButton144, RadioButton145, RadioButton143,
        ' RadioButton151 and RadioButton153, and its columns are RadioButton148, RadioButton150,
        ' RadioButton149, RadioButton147, RadioButton152 and RadioButton154. The 1 entries lie on
        ' those pairs in order.
        If TabControl1.SelectedTab.Name = Power.Name Then
            If RadioButton146.Checked And RadioButton148.Checked = True Then c = 1
            ' 0.00039846573532 is close to 1 / 2509.62607659564, the reverse of the RadioButton144
            ' to RadioButton148 entry.
            If RadioButton146.Checked And RadioButton150.Checked = True Then c = 0.00039846573532D
            ' 0.29307107017 is close to 1 / 3.4121416331. The 0.000293071070169291 on the
            ' RadioButton152 line is about the same value divided by 1000.
            If RadioButton146.Checked And RadioButton149.Checked = True Then c = 0.29307107017D
            If RadioButton146.Checked And RadioButton147.Checked = True Then c = 0.251995761108591D
            If RadioButton146.Checked And RadioButton152.Checked = True Then c = 0.000293071070169291D
            ' 778.169262267091 is close to 1 / 0.00128506746345472, the reverse of the
            ' RadioButton153 to RadioButton148 entry.
            If RadioButton146.Checked And RadioButton154.Checked = True Then c = 778.169262267091D
            If RadioButton144.Checked And RadioButton148.Checked = True Then c = 2509.62607659564D
            If RadioButton144.Checked And RadioButton150.Checked = True Then c = 1
            ' 735.4988 is close to 1 / 0.00135962152487536, and the 0.7354988 in the
            ' RadioButton152 column is 735.4988 / 1000.
            If RadioButton144.Checked And RadioButton149.Checked = True Then c = 735.4988D
            If RadioButton144.Checked And RadioButton147.Checked = True Then c = 632.41513327601D
            If RadioButton144.Checked And RadioButton152.Checked = True Then c = 0.7354988D
            ' 1952913.87259069 = 2509.62607659564 × 778.169262267091, rounded, chaining through
            ' the RadioButton146 row.
            If RadioButton144.Checked And RadioButton154.Checked = True Then c = 1952913.87259069D
            If RadioButton145.Checked And RadioButton148.Checked = True Then c = 3.4121416331D
            If RadioButton145.Checked And RadioButton150.Checked = True Then c = 0.00135962152487536D
            If RadioButton145.Checked And RadioButton149.Checked = True Then c = 1
            If RadioButton145.Checked And RadioButton147.Checked = True Then c = 0.859845227858986D
            ' In each row of this grid the RadioButton152 entry is the RadioButton149 entry
            ' divided by 1000, up to rounding, as 1 and 0.001 show here.
            If RadioButton145.Checked And RadioButton152.Checked = True Then c = 0.001D
            ' 2655.2237374 = 3.4121416331 × 778.169262267091, rounded.
            If RadioButton145.Checked And RadioButton154.Checked = True Then c = 2655.2237374D
            ' 3.9683207193 is close to 1 / 0.251995761108591, the reverse of the RadioButton146 to
            ' RadioButton147 entry.
            If RadioButton143.Checked And RadioButton148.Checked = True Then c = 3.9683207193D
            If RadioButton143.Checked And RadioButton150.Checked = True Then c = 0.0015812398334D
            ' 1.16299999997674 is close to 1 / 0.859845227858986, the reverse of the
            ' RadioButton145 to RadioButton147 entry.
            If RadioButton143.Checked And RadioButton149.Checked = True Then c = 1.16299999997674D
            If RadioButton143.Checked And RadioButton147.Checked = True Then c = 1
            If RadioButton143.Checked And RadioButton152.Checked = True Then c = 0.00116299999997674D
            ' 3088.02520659853 = 3.9683207193 × 778.169262267091, rounded.
            If RadioButton143.Checked And RadioButton154.Checked = True Then c = 3088.02520659853D
            ' 3412.1416331 = 1000 × 3.4121416331, matching the 1000 on the RadioButton151 to
            ' RadioButton149 line.
            If RadioButton151.Checked And RadioButton148.Checked = True Then c = 3412.1416331D
            ' The RadioButton151 row is the RadioButton145 row times 1000, as in
            ' 0.00135962152487536 × 1000 = 1.35962152487536 and 2655.2237374 × 1000 =
            ' 2655223.7374.
            If RadioButton151.Checked And RadioButton150.Checked = True Then c = 1.35962152487536D
            If RadioButton151.Checked And RadioButton149.Checked = True Then c = 1000
            If RadioButton151.Checked And RadioButton147.Checked = True Then c = 859.845227858985D
            If RadioButton151.Checked And RadioButton152.Checked = True Then c = 1
            If RadioButton151.Checked And RadioButton154.Checked = True Then c = 2655223.7374D

            ' This row is close to the RadioButton146 row times 0.00128506746345472. For example
            ' 0.00128506746345472 × 0.29307107017 is about 0.000376616096758177.
            If RadioButton153.Checked And RadioButton148.Checked = True Then c = 0.00128506746345472D
            If RadioButton153.Checked And RadioButton150.Checked = True Then c = 0.00000051205535176696D
            If RadioButton153.Checked And RadioButton149.Checked = True Then c = 0.000376616096758177D
            ' 0.00032383155353 = 0.00128506746345472 × 0.251995761108591, rounded.
            If RadioButton153.Checked And RadioButton147.Checked = True Then c = 0.00032383155353D
            If RadioButton153.Checked And RadioButton152.Checked = True Then c = 0.000000376616096758177D
            If RadioButton153.Checked And RadioButton154.Checked = True Then c = 1
        End If

        ' Pressure grid, with ten rows and ten columns. The 1 entries pair RadioButton162 with
        ' RadioButton170, RadioButton155 with RadioButton163, RadioButton160 with RadioButton168,
        ' RadioButton161 with RadioButton169 and RadioButton159 with RadioButton167. They also
        ' pair RadioButton158 with RadioButton166, RadioButton157 with RadioButton165,
        ' RadioButton156 with RadioButton164, RadioButton171 with RadioButton172 and
        ' RadioButton173 with RadioButton174.
        If TabControl1.SelectedTab.Name = Pressure.Name Then
            If RadioButton162.Checked And RadioButton170.Checked = True Then c = 1
            ' In every row of this grid, the RadioButton166 entry is the RadioButton163 entry
            ' times 100 and the RadioButton172 entry is it times 100000. Here 1.01325 gives
            ' 101.325 and 101325.
            If RadioButton162.Checked And RadioButton163.Checked = True Then c = 1.01325D
            ' 407.18935862 is close to 1 / 0.00245585985689613, the reverse of the RadioButton160
            ' to RadioButton170 entry.
            If RadioButton162.Checked And RadioButton168.Checked = True Then c = 407.18935862D
            ' 29.921259842 = 760 / 25.4, rounded. It chains through the RadioButton156 row, whose
            ' 1 is in the RadioButton164 column.
            If RadioButton162.Checked And RadioButton169.Checked = True Then c = 29.921259842D
            ' 1.03322745277922 is close to 1 / 0.96784110535, the reverse of the RadioButton159 to
            ' RadioButton170 entry.
            If RadioButton162.Checked And RadioButton167.Checked = True Then c = 1.03322745277922D
            If RadioButton162.Checked And RadioButton166.Checked = True Then c = 101.325D
            ' 10332.5590075033 is close to 1 / 0.0000967814458425858, the reverse of the
            ' RadioButton157 to RadioButton170 entry.
            If RadioButton162.Checked And RadioButton165.Checked = True Then c = 10332.5590075033D
            ' 760 is the reverse of 0.00131578947368451 on the RadioButton156 to RadioButton170
            ' line.
            If RadioButton162.Checked And RadioButton164.Checked = True Then c = 760
            ' 101325 = 1.01325 × 100000, combining this row's RadioButton163 entry with the
            ' RadioButton155 to RadioButton172 entry.
            If RadioButton162.Checked And RadioButton172.Checked = True Then c = 101325
            ' 14.695948775 is close to 101325 / 6894.75729317831, chaining through the
            ' RadioButton173 row.
            If RadioButton162.Checked And RadioButton174.Checked = True Then c = 14.695948775D
            ' The RadioButton155 row is the RadioButton162 row divided by 1.01325. 1 / 1.01325 is
            ' about 0.986923266716013, and 760 / 1.01325 is about 750.0616827.
            If RadioButton155.Checked And RadioButton170.Checked = True Then c = 0.986923266716013D
            If RadioButton155.Checked And RadioButton163.Checked = True Then c = 1
            If RadioButton155.Checked And RadioButton168.Checked = True Then c = 401.864651985211D
            If RadioButton155.Checked And RadioButton169.Checked = True Then c = 29.529987508D
            If RadioButton155.Checked And RadioButton167.Checked = True Then c = 1.01971621297793D
            If RadioButton155.Checked And RadioButton166.Checked = True Then c = 100
            If RadioButton155.Checked And RadioButton165.Checked = True Then c = 10197.442889D
            If RadioButton155.Checked And RadioButton164.Checked = True Then c = 750.0616827D
            ' 100000 here, 100 on the RadioButton166 line and 1000 on the RadioButton158 to
            ' RadioButton172 line are consistent: 100 × 1000 = 100000.
            If RadioButton155.Checked And RadioButton172.Checked = True Then c = 100000
            If RadioButton155.Checked And RadioButton174.Checked = True Then c = 14.503773773D
            ' The RadioButton160 row holds 0.0024884, 0.24884 and 248.84 in its RadioButton163,
            ' RadioButton166 and RadioButton172 columns. Its RadioButton170 entry is close to
            ' 248.84 / 101325.
            If RadioButton160.Checked And RadioButton170.Checked = True Then c = 0.00245585985689613D
            If RadioButton160.Checked And RadioButton163.Checked = True Then c = 0.0024884D
            If RadioButton160.Checked And RadioButton168.Checked = True Then c = 1
            If RadioButton160.Checked And RadioButton169.Checked = True Then c = 0.0734824209149071D
            If RadioButton160.Checked And RadioButton167.Checked = True Then c = 0.00253746182437428D
            If RadioButton160.Checked And RadioButton166.Checked = True Then c = 0.24884D
            If RadioButton160.Checked And RadioButton165.Checked = True Then c = 25.3753168855378D
            ' 1.8664534912 is close to 248.84 / 133.32236842, using the RadioButton156 row's
            ' RadioButton172 entry.
            If RadioButton160.Checked And RadioButton164.Checked = True Then c = 1.8664534912D
            If RadioButton160.Checked And RadioButton172.Checked = True Then c = 248.84D
            If RadioButton160.Checked And RadioButton174.Checked = True Then c = 0.0360911906567332D
            ' 0.0334210526316222 is close to 25.4 / 760. The 3386.38815789912 in this row's
            ' RadioButton172 column is 25.4 × 133.32236842, rounded.
            If RadioButton161.Checked And RadioButton170.Checked = True Then c = 0.0334210526316222D
            If RadioButton161.Checked And RadioButton163.Checked = True Then c = 0.0338638815789912D
            If RadioButton161.Checked And RadioButton168.Checked = True Then c = 13.6086969856097D
            If RadioButton161.Checked And RadioButton169.Checked = True Then c = 1
            ' 0.03453154908 is close to 1 / 28.9590251995328, the reverse of the RadioButton159 to
            ' RadioButton169 entry.
            If RadioButton161.Checked And RadioButton167.Checked = True Then c = 0.03453154908D
            If RadioButton161.Checked And RadioButton166.Checked = True Then c = 3.38638815789912D
            If RadioButton161.Checked And RadioButton165.Checked = True Then c = 345.324998409109D
            ' 25.4 pairs with 0.03937007874 on the RadioButton156 to RadioButton169 line.
            If RadioButton161.Checked And RadioButton164.Checked = True Then c = 25.4D
            If RadioButton161.Checked And RadioButton172.Checked = True Then c = 3386.38815789912D
            If RadioButton161.Checked And RadioButton174.Checked = True Then c = 0.49115407749735D
            ' The RadioButton159 row holds 0.980665 in its RadioButton163 column, and its
            ' RadioButton170 entry 0.96784110535 is close to 0.980665 / 1.01325.
            If RadioButton159.Checked And RadioButton170.Checked = True Then c = 0.96784110535D
            If RadioButton159.Checked And RadioButton163.Checked = True Then c = 0.980665D
            If RadioButton159.Checked And RadioButton168.Checked = True Then c = 394.094598939077D
            If RadioButton159.Checked And RadioButton169.Checked = True Then c = 28.9590251995328D
            If RadioButton159.Checked And RadioButton167.Checked = True Then c = 1
            If RadioButton159.Checked And RadioButton166.Checked = True Then c = 98.0665D
            If RadioButton159.Checked And RadioButton165.Checked = True Then c = 10000.275330958D
            If RadioButton159.Checked And RadioButton164.Checked = True Then c = 735.559240068917D
            If RadioButton159.Checked And RadioButton172.Checked = True Then c = 98066.5D
            If RadioButton159.Checked And RadioButton174.Checked = True Then c = 14.223343307D
            ' Every entry on the RadioButton158 row is the RadioButton155 entry divided by 100.
            ' For example 401.864651985211 becomes 4.01864651985211.
            If RadioButton158.Checked And RadioButton170.Checked = True Then c = 0.00986923266716013D
            If RadioButton158.Checked And RadioButton163.Checked = True Then c = 0.01D
            If RadioButton158.Checked And RadioButton168.Checked = True Then c = 4.01864651985211D
            If RadioButton158.Checked And RadioButton169.Checked = True Then c = 0.29529987508D
            If RadioButton158.Checked And RadioButton167.Checked = True Then c = 0.0101971621297793D
            If RadioButton158.Checked And RadioButton166.Checked = True Then c = 1
            If RadioButton158.Checked And RadioButton165.Checked = True Then c = 101.97442889D
            If RadioButton158.Checked And RadioButton164.Checked = True Then c = 7.500616827D
            If RadioButton158.Checked And RadioButton172.Checked = True Then c = 1000
            If RadioButton158.Checked And RadioButton174.Checked = True Then c = 0.14503773773D
            ' The RadioButton157 row holds 0.0000980638 in its RadioButton163 column, and
            ' 0.0000967814458425858 is close to 0.0000980638 / 1.01325.
            If RadioButton157.Checked And RadioButton170.Checked = True Then c = 0.0000967814458425858D
            If RadioButton157.Checked And RadioButton163.Checked = True Then c = 0.0000980638D
            If RadioButton157.Checked And RadioButton168.Checked = True Then c = 0.039408374859D
            If RadioButton157.Checked And RadioButton169.Checked = True Then c = 0.00289582278895805D
            If RadioButton157.Checked And RadioButton167.Checked = True Then c = 0.000099997246766D
            If RadioButton157.Checked And RadioButton166.Checked = True Then c = 0.00980638D
            If RadioButton157.Checked And RadioButton165.Checked = True Then c = 1
            If RadioButton157.Checked And RadioButton164.Checked = True Then c = 0.07355389884D
            If RadioButton157.Checked And RadioButton172.Checked = True Then c = 9.80638D
            If RadioButton157.Checked And RadioButton174.Checked = True Then c = 0.0014222951705D
            ' 133.32236842 on the RadioButton172 line of this row is 101325 / 760, rounded, and
            ' 0.0013332236842 is 1.01325 / 760.
            If RadioButton156.Checked And RadioButton170.Checked = True Then c = 0.00131578947368451D
            If RadioButton156.Checked And RadioButton163.Checked = True Then c = 0.0013332236842D
            If RadioButton156.Checked And RadioButton168.Checked = True Then c = 0.53577547187D
            If RadioButton156.Checked And RadioButton169.Checked = True Then c = 0.03937007874D
            If RadioButton156.Checked And RadioButton167.Checked = True Then c = 0.0013595098063D
            If RadioButton156.Checked And RadioButton166.Checked = True Then c = 0.13332236842D
            If RadioButton156.Checked And RadioButton165.Checked = True Then c = 13.595472378D
            If RadioButton156.Checked And RadioButton164.Checked = True Then c = 1
            If RadioButton156.Checked And RadioButton172.Checked = True Then c = 133.32236842D
            If RadioButton156.Checked And RadioButton174.Checked = True Then c = 0.0193367747045995D
            ' Every entry on the RadioButton171 row is the RadioButton155 entry divided by 100000.
            ' For example 10197.442889 becomes 0.10197442889.
            If RadioButton171.Checked And RadioButton170.Checked = True Then c = 0.00000986923266716013D
            If RadioButton171.Checked And RadioButton163.Checked = True Then c = 0.00001D
            If RadioButton171.Checked And RadioButton168.Checked = True Then c = 0.00401864651985211D
            If RadioButton171.Checked And RadioButton169.Checked = True Then c = 0.00029529987508D
            If RadioButton171.Checked And RadioButton167.Checked = True Then c = 0.0000101971621297793D
            If RadioButton171.Checked And RadioButton166.Checked = True Then c = 0.001D
            If RadioButton171.Checked And RadioButton165.Checked = True Then c = 0.10197442889D
            If RadioButton171.Checked And RadioButton164.Checked = True Then c = 0.007500616827D
            If RadioButton171.Checked And RadioButton172.Checked = True Then c = 1
            If RadioButton171.Checked And RadioButton174.Checked = True Then c = 0.00014503773773D
            ' The RadioButton173 row's RadioButton172 entry is 6894.75729317831, and
            ' 0.0680459639099759 here is close to 6894.75729317831 / 101325.
            If RadioButton173.Checked And RadioButton170.Checked = True Then c = 0.0680459639099759D
            If RadioButton173.Checked And RadioButton163.Checked = True Then c = 0.0689475729317831D
            If RadioButton173.Checked And RadioButton168.Checked = True Then c = 27.707592401D
            If RadioButton173.Checked And RadioButton169.Checked = True Then c = 2.03602096738247D
            If RadioButton173.Checked And RadioButton167.Checked = True Then c = 0.070306957964D
            If RadioButton173.Checked And RadioButton166.Checked = True Then c = 6.89475729317831D
            ' 703.08893732 is close to 1 / 0.0014222951705, the reverse of the RadioButton157 to
            ' RadioButton174 entry.
            If RadioButton173.Checked And RadioButton165.Checked = True Then c = 703.08893732D
            ' 51.7149325715699 is close to 6894.75729317831 / 133.32236842.
            If RadioButton173.Checked And RadioButton164.Checked = True Then c = 51.7149325715699D
            If RadioButton173.Checked And RadioButton172.Checked = True Then c = 6894.75729317831D
            If RadioButton173.Checked And RadioButton174.Checked = True Then c = 1
        End If

        ' Rows RadioButton180 and RadioButton177 are identical, and columns RadioButton184 and
        ' RadioButton183 match in every row.
        If TabControl1.SelectedTab.Name = SpecificHeat.Name Then
            ' The 1 entries pair RadioButton180 and RadioButton177 with both RadioButton184 and
            ' RadioButton183. They also pair RadioButton178 with RadioButton186 and RadioButton176
            ' with RadioButton182.
            If RadioButton180.Checked And RadioButton184.Checked = True Then c = 1
            If RadioButton180.Checked And RadioButton186.Checked = True Then c = 1.8D
            If RadioButton180.Checked And RadioButton183.Checked = True Then c = 1
            ' 4.1868 is close to 1 / 0.238845896627496, the reverse of the RadioButton176 to
            ' RadioButton184 entry. The Energy grid uses the same 4.1868.
            If RadioButton180.Checked And RadioButton182.Checked = True Then c = 4.1868D
            ' 0.555555555555556 is 1/1.8 rounded to 15 places, the reverse of the 1.8 entry above.
            If RadioButton178.Checked And RadioButton184.Checked = True Then c = 0.555555555555556D
            If RadioButton178.Checked And RadioButton186.Checked = True Then c = 1
            If RadioButton178.Checked And RadioButton183.Checked = True Then c = 0.555555555555556D
            ' 2.326 = 4.1868 / 1.8, the ratio of the RadioButton182 and RadioButton186 entries on
            ' the RadioButton180 row.
            If RadioButton178.Checked And RadioButton182.Checked = True Then c = 2.326D
            If RadioButton177.Checked And RadioButton184.Checked = True Then c = 1
            If RadioButton177.Checked And RadioButton186.Checked = True Then c = 1.8D
            If RadioButton177.Checked And RadioButton183.Checked = True Then c = 1
            If RadioButton177.Checked And RadioButton182.Checked = True Then c = 4.1868D
            If RadioButton176.Checked And RadioButton184.Checked = True Then c = 0.238845896627496D
            ' 0.429922613929493 = 1.8 × 0.238845896627496, rounded. It is close to 1 / 2.326, the
            ' reverse of the RadioButton178 to RadioButton182 entry.
            If RadioButton176.Checked And RadioButton186.Checked = True Then c = 0.429922613929493D
            If RadioButton176.Checked And RadioButton183.Checked = True Then c = 0.238845896627496D
            If RadioButton176.Checked And RadioButton182.Checked = True Then c = 1
        End If

        ' Force grid. Its rows are RadioButton185, RadioButton181, RadioButton179 and
        ' RadioButton175, and its columns are RadioButton190, RadioButton189, RadioButton188 and
        ' RadioButton187. The 1 entries lie on those pairs in order.
        If TabControl1.SelectedTab.Name = Force.Name Then
            If RadioButton185.Checked And RadioButton190.Checked = True Then c = 1
            ' 0.00101971621298 is close to 1 / 980.664999998008, the reverse of the RadioButton181
            ' to RadioButton190 entry.
            If RadioButton185.Checked And RadioButton189.Checked = True Then c = 0.00101971621298D
            If RadioButton185.Checked And RadioButton188.Checked = True Then c = 0.01D
            ' 0.002248089431 is close to 1 / 444.822161525477, the reverse of the RadioButton175
            ' to RadioButton190 entry.
            If RadioButton185.Checked And RadioButton187.Checked = True Then c = 0.002248089431D
            ' 980.664999998008 = 100 × 9.80664999998008, matching the 100 on the RadioButton179 to
            ' RadioButton190 line.
            If RadioButton181.Checked And RadioButton190.Checked = True Then c = 980.664999998008D
            If RadioButton181.Checked And RadioButton189.Checked = True Then c = 1
            If RadioButton181.Checked And RadioButton188.Checked = True Then c = 9.80664999998008D
            ' 2.2046226218 = 980.664999998008 × 0.002248089431, rounded, chaining through the
            ' RadioButton185 row.
            If RadioButton181.Checked And RadioButton187.Checked = True Then c = 2.2046226218D
            ' The RadioButton179 row is the RadioButton185 row times 100 in every column: 100,
            ' 0.101971621298, 1 and 0.2248089431.
            If RadioButton179.Checked And RadioButton190.Checked = True Then c = 100
            If RadioButton179.Checked And RadioButton189.Checked = True Then c = 0.101971621298D
            If RadioButton179.Checked And RadioButton188.Checked = True Then c = 1
            If RadioButton179.Checked And RadioButton187.Checked = True Then c = 0.2248089431D
            If RadioButton175.Checked And RadioButton190.Checked = True Then c = 444.822161525477D
            ' 0.45359237 is close to 1 / 2.2046226218, the reverse of the RadioButton181 to
            ' RadioButton187 entry.
            If RadioButton175.Checked And RadioButton189.Checked = True Then c = 0.45359237D
            ' 4.44822161525477 = 444.822161525477 / 100. In every row, the RadioButton190 entry is
            ' 100 times the RadioButton188 entry.
            If RadioButton175.Checked And RadioButton188.Checked = True Then c = 4.44822161525477D
            If RadioButton175.Checked And RadioButton187.Checked = True Then c = 1
        End If

        ' Speed grid. Its rows are RadioButton194, RadioButton193, RadioButton192, RadioButton191
        ' and RadioButton199, and its columns are RadioButton198, RadioButton197, RadioButton196,
        ' RadioButton195 and RadioButton200. The 1 entries lie on those pairs in order.
        If TabControl1.SelectedTab.Name = Speed.Name Then
            If RadioButton194.Checked And RadioButton198.Checked = True Then c = 1
            ' 1.09728 = 0.3048 × 3.6 exactly. It chains through the RadioButton191 row, whose 1 is
            ' in the RadioButton195 column.
            If RadioButton194.Checked And RadioButton197.Checked = True Then c = 1.09728D
            ' 0.592483801295896 = 1.09728 / 1.852, rounded.
            If RadioButton194.Checked And RadioButton196.Checked = True Then c = 0.592483801295896D
            If RadioButton194.Checked And RadioButton195.Checked = True Then c = 0.3048D
            ' 0.681818181818182 = 1.09728 / 1.609344, rounded.
            If RadioButton194.Checked And RadioButton200.Checked = True Then c = 0.681818181818182D
            ' 0.91134441528 is close to 1 / 1.09728, the reverse of the RadioButton194 to
            ' RadioButton197 entry.
            If RadioButton193.Checked And RadioButton198.Checked = True Then c = 0.91134441528D
            If RadioButton193.Checked And RadioButton197.Checked = True Then c = 1
            ' 0.539956803455724 is close to 1 / 1.852, the reverse of the RadioButton192 to
            ' RadioButton197 entry.
            If RadioButton193.Checked And RadioButton196.Checked = True Then c = 0.539956803455724D
            ' 0.277777777777778 is 1/3.6 rounded, the reverse of the RadioButton191 to
            ' RadioButton197 entry.
            If RadioButton193.Checked And RadioButton195.Checked = True Then c = 0.277777777777778D
            If RadioButton193.Checked And RadioButton200.Checked = True Then c = 0.621371192237334D
            ' 1.6878098571 is close to 1 / 0.592483801295896, the reverse of the RadioButton194 to
            ' RadioButton196 entry.
            If RadioButton192.Checked And RadioButton198.Checked = True Then c = 1.6878098571D
            If RadioButton192.Checked And RadioButton197.Checked = True Then c = 1.852D
            If RadioButton192.Checked And RadioButton196.Checked = True Then c = 1
            ' 0.51444444444 = 1.852 / 3.6, rounded to 11 places.
            If RadioButton192.Checked And RadioButton195.Checked = True Then c = 0.51444444444D
            If RadioButton192.Checked And RadioButton200.Checked = True Then c = 1.150779448D
            If RadioButton191.Checked And RadioButton198.Checked = True Then c = 3.280839895D
            If RadioButton191.Checked And RadioButton197.Checked = True Then c = 3.6D
            ' 1.9438444924 = 3.6 / 1.852, rounded, the reverse of 0.51444444444 on the
            ' RadioButton192 row.
            If RadioButton191.Checked And RadioButton196.Checked = True Then c = 1.9438444924D
            If RadioButton191.Checked And RadioButton195.Checked = True Then c = 1
            ' 2.2369362920544 = 3.6 / 1.609344, rounded, the reverse of the 0.44704 on the
            ' RadioButton199 row.
            If RadioButton191.Checked And RadioButton200.Checked = True Then c = 2.2369362920544D
            ' 1.46666666666667 = 1.609344 / 1.09728, rounded, the reverse of the 0.681818181818182
            ' on the RadioButton194 row.
            If RadioButton199.Checked And RadioButton198.Checked = True Then c = 1.46666666666667D
            If RadioButton199.Checked And RadioButton197.Checked = True Then c = 1.609344D
            If RadioButton199.Checked And RadioButton196.Checked = True Then c = 0.8689762419D
            ' 0.44704 = 1.609344 / 3.6. It combines this row's RadioButton197 entry with the
            ' RadioButton193 to RadioButton195 entry.
            If RadioButton199.Checked And RadioButton195.Checked = True Then c = 0.44704D
            If RadioButton199.Checked And RadioButton200.Checked = True Then c = 1
        End If
        ' c starts as the Decimal default of 0, and no table entry is 0. So 0 here means no
        ' condition matched: either no tab Name matched, or no row-and-column pair was checked in
        ' the matching block. The fallback turns that case into 1, so the result looks the same as
        ' a checked pair whose factor is 1.
        If c = 0 Then c = 1
        ' Because of the fallback just above, the returned value is never 0.
        Return c

    End Function
End Class
