Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the weapon socket bonuses into bonuses. Each socket has a type from 1 to 9 in its type
    ''' combo and a level from 1 to 5 in its level combo. A socket outside those ranges adds
    ''' nothing. Gems combine only when they share both type and level. So a level 2 and a level 3
    ''' STR gem give 5 + 8 = 13, not a two-gem value. Every combo must have a selected item whose
    ''' Value converts with CInt, or the call throws.
    ''' </summary>
    Private Sub sumWeaponSockets(ByRef bonuses() As Integer, ByRef sockType1 As ComboBox, ByRef sockVal1 As ComboBox, ByRef sockType2 As ComboBox, ByRef sockVal2 As ComboBox, ByRef sockType3 As ComboBox, ByRef sockVal3 As ComboBox, ByRef sockType4 As ComboBox, ByRef sockVal4 As ComboBox, ByRef sockType5 As ComboBox, ByRef sockVal5 As ComboBox)
        'Gets ultimate list
        Dim ultimateBonus(9) As Integer
        ' Index 0 of ultimateBonus is never filled or read. For each type j, ultimateBonus(j) ends
        ' up holding that type's total across all five levels.
        For j = 1 To 9
            ' VB already sets every element of a new Integer array to zero, so this only restates
            ' the starting point for the level loop. Every later change to ultimateBonus(j) is an
            ' addition.
            ultimateBonus(j) = 0
            ' The two loops visit all 45 pairs of type and level, and all five sockets are checked
            ' again in each pass. Example: sockets STR 2, STR 3 and STR 3 plus two other gems
            ' give, for j = 1, a count of 1 at i = 2 (+5) and a count of 2 at i = 3 (+15), so STR
            ' ends at 20.
            For i = 1 To 5
                ' numOfThisStat counts how many of the five sockets hold type j at level i, so it
                ' runs from 0 to 5. Zero matches no Case below and adds nothing.
                Dim numOfThisStat As Integer = 0
                ' SelectedItem is typed Object, so .Value is bound late at run time, and an item
                ' whose type has no Value member throws MissingMemberException. CInt rounds a
                ' fractional value to the nearest even whole number, so 2.5 becomes 2 and would
                ' then match level 2.
                If CInt(sockType1.SelectedItem.Value) = j Then
                    ' The level combo is read only after the type matches, so each socket's level
                    ' is looked at only in the five passes whose j equals that socket's type.
                    If CInt(sockVal1.SelectedItem.Value) = i Then
                        ' A socket holds one type and one level, so it adds at most one to the
                        ' count in any pass and counts in exactly one pair if both are in range.
                        numOfThisStat += 1
                    End If
                End If
                ' Sockets 2 to 5 repeat the same test. Their order does not matter, because only
                ' the number of matches is kept and not which sockets matched.
                If CInt(sockType2.SelectedItem.Value) = j Then
                    If CInt(sockVal2.SelectedItem.Value) = i Then
                        numOfThisStat += 1
                    End If
                End If
                If CInt(sockType3.SelectedItem.Value) = j Then
                    If CInt(sockVal3.SelectedItem.Value) = i Then
                        numOfThisStat += 1
                    End If
                End If
                If CInt(sockType4.SelectedItem.Value) = j Then
                    If CInt(sockVal4.SelectedItem.Value) = i Then
                        numOfThisStat += 1
                    End If
                End If
                ' After socket 5 the count is final for this pair. numOfThisStat is declared with
                ' = 0 inside the loop, so it starts fresh for every pair and counts never carry
                ' from one level or type to the next.
                If CInt(sockType5.SelectedItem.Value) = j Then
                    If CInt(sockVal5.SelectedItem.Value) = i Then
                        numOfThisStat += 1
                    End If
                End If
                ' Every table follows one rule. For one to four matching gems the value is a
                ' per-level base times the count, rounded half up. Five gems give 1.5 times the
                ' four-gem value. Example for types 1 to 4 at level 3 (base 7.5): three gems give
                ' 22.5, rounded to 23, and five give 1.5 x 30 = 45.
                Select Case j
                    ' Types 1 to 4 (STR, STA, DEX, INT, going by the labels below) share one
                    ' table. Their bases are 2.5, 5, 7.5, 10 and 12.5 for levels 1 to 5.
                    Case 1, 2, 3, 4 'stws
                        ' The outer Select picks the table for the type, this one picks the row
                        ' for the level, and the Select on numOfThisStat picks the column. Each of
                        ' the 45 passes adds at most one table entry to the type's total.
                        Select Case i
                            Case 1
                                ' A count of 0 hits no Case, and there is no Case Else, so a level
                                ' with no matching gems leaves the total unchanged.
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 3
                                    Case 2
                                        ultimateBonus(j) += 5
                                    Case 3
                                        ' Three level 1 gems: 2.5 x 3 = 7.5, rounded half up to 8.
                                        ultimateBonus(j) += 8
                                    Case 4
                                        ultimateBonus(j) += 10
                                    Case 5
                                        ' Five gems: 1.5 x 10 = 15 rather than 2.5 x 5 = 12.5, so
                                        ' the fifth gem adds 5 here.
                                        ultimateBonus(j) += 15

                                End Select
                            Case 2
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 5
                                    Case 2
                                        ultimateBonus(j) += 10
                                    Case 3
                                        ultimateBonus(j) += 15
                                    Case 4
                                        ultimateBonus(j) += 20
                                    Case 5
                                        ' Five level 2 gems: 1.5 x 20 = 30, the same as four level
                                        ' 3 gems.
                                        ultimateBonus(j) += 30

                                End Select
                            Case 3
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 8
                                    Case 2
                                        ultimateBonus(j) += 15
                                    Case 3
                                        ultimateBonus(j) += 23
                                    Case 4
                                        ultimateBonus(j) += 30
                                    Case 5
                                        ultimateBonus(j) += 45

                                End Select
                            Case 4
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 10
                                    Case 2
                                        ultimateBonus(j) += 20
                                    Case 3
                                        ultimateBonus(j) += 30
                                    Case 4
                                        ultimateBonus(j) += 40
                                    Case 5
                                        ' Five level 4 gems: 1.5 x 40 = 60.
                                        ultimateBonus(j) += 60

                                End Select
                            Case 5
                                Select Case numOfThisStat
                                    Case 1
                                        ' 12.5 rounded half up gives 13. The two-gem entry is 25,
                                        ' not 2 x 13, because each entry is rounded from the exact
                                        ' product and not built from the one-gem figure.
                                        ultimateBonus(j) += 13
                                    Case 2
                                        ultimateBonus(j) += 25
                                    Case 3
                                        ' 12.5 x 3 = 37.5, rounded half up to 38.
                                        ultimateBonus(j) += 38
                                    Case 4
                                        ultimateBonus(j) += 50
                                    Case 5
                                        ultimateBonus(j) += 75
                                End Select

                        End Select
                    ' HP uses a base of 227.5 per level step, giving 227.5, 455, 682.5, 910 and
                    ' 1137.5 for levels 1 to 5. Example: three level 2 gems give 455 x 3 = 1365,
                    ' and a fourth brings it to 1820.
                    Case 5
                        Select Case i
                            Case 1
                                Select Case numOfThisStat
                                    Case 1
                                        ' 227.5 rounded half up gives 228. The two-gem entry is
                                        ' the exact 455, not 2 x 228.
                                        ultimateBonus(j) += 228
                                    Case 2
                                        ultimateBonus(j) += 455
                                    Case 3
                                        ' 227.5 x 3 = 682.5, rounded half up to 683.
                                        ultimateBonus(j) += 683
                                    Case 4
                                        ultimateBonus(j) += 910
                                    Case 5
                                        ' Five level 1 gems: 1.5 x 910 = 1365, the same total as
                                        ' three level 2 gems.
                                        ultimateBonus(j) += 1365

                                End Select
                            Case 2
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 455
                                    Case 2
                                        ultimateBonus(j) += 910
                                    Case 3
                                        ultimateBonus(j) += 1365
                                    Case 4
                                        ultimateBonus(j) += 1820
                                    Case 5
                                        ultimateBonus(j) += 2730

                                End Select
                            Case 3
                                Select Case numOfThisStat
                                    Case 1
                                        ' One level 3 gem: 682.5 rounded half up to 683.
                                        ultimateBonus(j) += 683
                                    Case 2
                                        ultimateBonus(j) += 1365
                                    Case 3
                                        ' 682.5 x 3 = 2047.5, rounded half up to 2048.
                                        ultimateBonus(j) += 2048
                                    Case 4
                                        ultimateBonus(j) += 2730
                                    Case 5
                                        ' Five level 3 gems: 1.5 x 2730 = 4095.
                                        ultimateBonus(j) += 4095

                                End Select
                            Case 4
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 910
                                    Case 2
                                        ultimateBonus(j) += 1820
                                    Case 3
                                        ultimateBonus(j) += 2730
                                    Case 4
                                        ultimateBonus(j) += 3640
                                    Case 5
                                        ultimateBonus(j) += 5460

                                End Select
                            Case 5
                                Select Case numOfThisStat
                                    Case 1
                                        ' 1137.5 rounded half up to 1138. Two gems give the exact
                                        ' 2275.
                                        ultimateBonus(j) += 1138
                                    Case 2
                                        ultimateBonus(j) += 2275
                                    Case 3
                                        ' 1137.5 x 3 = 3412.5, rounded half up to 3413.
                                        ultimateBonus(j) += 3413
                                    Case 4
                                        ultimateBonus(j) += 4550
                                    Case 5
                                        ' Five level 5 gems: 1.5 x 4550 = 6825, the largest single
                                        ' entry in any table.
                                        ultimateBonus(j) += 6825

                                End Select
                        End Select
                    ' Attack bases go up by 12.5 per level step. So level 5 with one gem is 62.5,
                    ' rounded to 63.
                    Case 6
                        ' The level 1 row uses a base of 12.5, so it holds the same numbers as the
                        ' level 5 row of types 1 to 4 (13, 25, 38, 50, 75).
                        Select Case i
                            Case 1
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 13
                                    Case 2
                                        ultimateBonus(j) += 25
                                    Case 3
                                        ' 12.5 x 3 = 37.5, rounded half up to 38.
                                        ultimateBonus(j) += 38
                                    Case 4
                                        ultimateBonus(j) += 50
                                    Case 5
                                        ultimateBonus(j) += 75

                                End Select
                            Case 2
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 25
                                    Case 2
                                        ultimateBonus(j) += 50
                                    Case 3
                                        ultimateBonus(j) += 75
                                    Case 4
                                        ultimateBonus(j) += 100
                                    Case 5
                                        ultimateBonus(j) += 150

                                End Select
                            Case 3
                                Select Case numOfThisStat
                                    Case 1
                                        ' One level 3 gem: 37.5 rounded half up to 38.
                                        ultimateBonus(j) += 38
                                    Case 2
                                        ultimateBonus(j) += 75
                                    Case 3
                                        ' 37.5 x 3 = 112.5, rounded half up to 113.
                                        ultimateBonus(j) += 113
                                    Case 4
                                        ultimateBonus(j) += 150
                                    Case 5
                                        ' Five level 3 gems: 1.5 x 150 = 225.
                                        ultimateBonus(j) += 225

                                End Select
                            Case 4
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 50
                                    Case 2
                                        ultimateBonus(j) += 100
                                    Case 3
                                        ultimateBonus(j) += 150
                                    Case 4
                                        ultimateBonus(j) += 200
                                    Case 5
                                        ultimateBonus(j) += 300

                                End Select
                            Case 5
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 63
                                    Case 2
                                        ultimateBonus(j) += 125
                                    Case 3
                                        ' 62.5 x 3 = 187.5, rounded half up to 188.
                                        ultimateBonus(j) += 188
                                    Case 4
                                        ultimateBonus(j) += 250
                                    Case 5
                                        ' Five level 5 gems: 1.5 x 250 = 375.
                                        ultimateBonus(j) += 375

                                End Select
                        End Select
                    ' Defense bases go up by 10 per level step, so this table needs no rounding.
                    Case 7
                        ' Level i has a base of 10 x i, so four gems give 40 x i and five give 1.5
                        ' x 40 x i = 60 x i. Example: five level 5 gems give 300.
                        Select Case i
                            Case 1
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 10
                                    Case 2
                                        ultimateBonus(j) += 20
                                    Case 3
                                        ultimateBonus(j) += 30
                                    Case 4
                                        ultimateBonus(j) += 40
                                    Case 5
                                        ultimateBonus(j) += 60

                                End Select
                            Case 2
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 20
                                    Case 2
                                        ultimateBonus(j) += 40
                                    Case 3
                                        ultimateBonus(j) += 60
                                    Case 4
                                        ultimateBonus(j) += 80
                                    Case 5
                                        ultimateBonus(j) += 120

                                End Select
                            Case 3
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 30
                                    Case 2
                                        ultimateBonus(j) += 60
                                    Case 3
                                        ultimateBonus(j) += 90
                                    Case 4
                                        ultimateBonus(j) += 120
                                    Case 5
                                        ultimateBonus(j) += 180

                                End Select
                            Case 4
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 40
                                    Case 2
                                        ultimateBonus(j) += 80
                                    Case 3
                                        ultimateBonus(j) += 120
                                    Case 4
                                        ultimateBonus(j) += 160
                                    Case 5
                                        ultimateBonus(j) += 240

                                End Select
                            Case 5
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 50
                                    Case 2
                                        ultimateBonus(j) += 100
                                    Case 3
                                        ultimateBonus(j) += 150
                                    Case 4
                                        ultimateBonus(j) += 200
                                    Case 5
                                        ultimateBonus(j) += 300

                                End Select
                        End Select
                    ' Blood Suck bases do not scale in step with the level; they are 1, 1.5, 2,
                    ' 2.5 and 3 for levels 1 to 5. Example: three level 2 gems give 4.5, rounded
                    ' to 5, and five give 1.5 x 6 = 9.
                    Case 8
                        Select Case i
                            Case 1
                                Select Case numOfThisStat
                                    Case 1
                                        ' Base 1 at level 1 gives whole values, and five gems give
                                        ' 1.5 x 4 = 6.
                                        ultimateBonus(j) += 1
                                    Case 2
                                        ultimateBonus(j) += 2
                                    Case 3
                                        ultimateBonus(j) += 3
                                    Case 4
                                        ultimateBonus(j) += 4
                                    Case 5
                                        ultimateBonus(j) += 6

                                End Select
                            Case 2
                                Select Case numOfThisStat
                                    Case 1
                                        ' 1.5 rounded half up gives 2, the same as one level 3
                                        ' gem. So a single level 2 gem and a single level 3 gem
                                        ' add the same amount.
                                        ultimateBonus(j) += 2
                                    Case 2
                                        ultimateBonus(j) += 3
                                    Case 3
                                        ultimateBonus(j) += 5
                                    Case 4
                                        ultimateBonus(j) += 6
                                    Case 5
                                        ultimateBonus(j) += 9

                                End Select
                            Case 3
                                Select Case numOfThisStat
                                    Case 1
                                        ' Level 3 has base 2, so this row needs no rounding: 2, 4,
                                        ' 6, 8 and 1.5 x 8 = 12.
                                        ultimateBonus(j) += 2
                                    Case 2
                                        ultimateBonus(j) += 4
                                    Case 3
                                        ultimateBonus(j) += 6
                                    Case 4
                                        ultimateBonus(j) += 8
                                    Case 5
                                        ultimateBonus(j) += 12
                                End Select
                            Case 4
                                Select Case numOfThisStat
                                    Case 1
                                        ' 2.5 rounded half up gives 3, the same as one level 5
                                        ' gem.
                                        ultimateBonus(j) += 3
                                    Case 2
                                        ultimateBonus(j) += 5
                                    Case 3
                                        ' 2.5 x 3 = 7.5, rounded half up to 8.
                                        ultimateBonus(j) += 8
                                    Case 4
                                        ultimateBonus(j) += 10
                                    Case 5
                                        ultimateBonus(j) += 15

                                End Select
                            Case 5
                                Select Case numOfThisStat
                                    Case 1
                                        ' Level 5 has base 3: one gem gives 3, and five give 1.5 x
                                        ' 12 = 18.
                                        ultimateBonus(j) += 3
                                    Case 2
                                        ultimateBonus(j) += 6
                                    Case 3
                                        ultimateBonus(j) += 9
                                    Case 4
                                        ultimateBonus(j) += 12
                                    Case 5
                                        ultimateBonus(j) += 18
                                End Select

                        End Select
                    ' PvP Damage bases are 2, 3, 4, 5 and 6 for levels 1 to 5. Every value is
                    ' whole, so no rounding is needed.
                    Case 9
                        ' The base is the level plus one, so one level 1 gem gives 2. Each row's
                        ' five-gem entry is 1.5 times its four-gem entry, for example 1.5 x 8 = 12
                        ' at level 1.
                        Select Case i
                            Case 1
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 2
                                    Case 2
                                        ultimateBonus(j) += 4
                                    Case 3
                                        ultimateBonus(j) += 6
                                    Case 4
                                        ultimateBonus(j) += 8
                                    Case 5
                                        ultimateBonus(j) += 12
                                End Select
                            Case 2
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 3
                                    Case 2
                                        ultimateBonus(j) += 6
                                    Case 3
                                        ultimateBonus(j) += 9
                                    Case 4
                                        ultimateBonus(j) += 12
                                    Case 5
                                        ultimateBonus(j) += 18
                                End Select
                            Case 3
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 4
                                    Case 2
                                        ultimateBonus(j) += 8
                                    Case 3
                                        ultimateBonus(j) += 12
                                    Case 4
                                        ultimateBonus(j) += 16
                                    Case 5
                                        ultimateBonus(j) += 24
                                End Select
                            Case 4
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 5
                                    Case 2
                                        ultimateBonus(j) += 10
                                    Case 3
                                        ultimateBonus(j) += 15
                                    Case 4
                                        ultimateBonus(j) += 20
                                    Case 5
                                        ultimateBonus(j) += 30
                                End Select
                            Case 5
                                Select Case numOfThisStat
                                    Case 1
                                        ultimateBonus(j) += 6
                                    Case 2
                                        ultimateBonus(j) += 12
                                    Case 3
                                        ultimateBonus(j) += 18
                                    Case 4
                                        ultimateBonus(j) += 24
                                    Case 5
                                        ' Five level 5 gems: 1.5 x 24 = 36.
                                        ultimateBonus(j) += 36
                                End Select
                        End Select
                End Select
            Next
        Next
        ' Only types with a positive total get a line, each ending in a CR LF. Types 8 and 9 are
        ' shown as percentages.
        Dim ultimatesListStr As String = ""
        ' Example: totals of STR 13 and HP 0 give only "Ultimate: STR +13" followed by CR LF. With
        ' no matching gems at all, the string stays empty.
        If ultimateBonus(1) > 0 Then
            ultimatesListStr &= "Ultimate: STR +" & ultimateBonus(1).ToString & vbCrLf
        End If
        If ultimateBonus(2) > 0 Then
            ultimatesListStr &= "Ultimate: STA +" & ultimateBonus(2).ToString & vbCrLf
        End If
        If ultimateBonus(3) > 0 Then
            ultimatesListStr &= "Ultimate: DEX +" & ultimateBonus(3).ToString & vbCrLf
        End If
        If ultimateBonus(4) > 0 Then
            ultimatesListStr &= "Ultimate: INT +" & ultimateBonus(4).ToString & vbCrLf
        End If
        If ultimateBonus(5) > 0 Then
            ' HP is printed as the whole rounded total, for example "Ultimate: HP +1365" for three
            ' level 2 gems.
            ultimatesListStr &= "Ultimate: HP +" & ultimateBonus(5).ToString & vbCrLf
        End If
        If ultimateBonus(6) > 0 Then
            ultimatesListStr &= "Ultimate: Attack +" & ultimateBonus(6).ToString & vbCrLf
        End If
        If ultimateBonus(7) > 0 Then
            ultimatesListStr &= "Ultimate: Defense +" & ultimateBonus(7).ToString & vbCrLf
        End If
        If ultimateBonus(8) > 0 Then
            ' The whole-number total is printed with a percent sign, so a Blood Suck total of 9
            ' reads "Ultimate: Blood Suck +9%".
            ultimatesListStr &= "Ultimate: Blood Suck +" & ultimateBonus(8).ToString & "%" & vbCrLf
        End If

        If ultimateBonus(9) > 0 Then
            ' A PvP Damage total of 36 (five level 5 gems) reads "Ultimate: PvP Damage +36%".
            ultimatesListStr &= "Ultimate: PvP Damage +" & ultimateBonus(9).ToString & "%" & vbCrLf
        End If
        ' These lines add to whatever bonuses already holds. A full recompute therefore needs
        ' bonuses cleared first, and a second call counts the sockets twice. The target slots
        ' differ from the ones sumSuitSockets uses for the same stat names, and the two are not
        ' merged here.
        bonuses(4) += ultimateBonus(1)
        ' Just above, STR goes to slot 4. Here STA goes to slot 25, and the next lines send DEX to
        ' slot 11 and INT to slot 13.
        bonuses(25) += ultimateBonus(2)
        bonuses(11) += ultimateBonus(3)
        bonuses(13) += ultimateBonus(4)
        ' HP goes to slot 1, Attack to slot 28 and Defense to slot 3, each as the rounded whole
        ' total.
        bonuses(1) += ultimateBonus(5)
        bonuses(28) += ultimateBonus(6)
        bonuses(3) += ultimateBonus(7)
        ' The two percentage types go to slots 57 and 58 as whole numbers, so 9 here means 9
        ' percent. bonuses needs at least 59 elements, or these lines throw
        ' IndexOutOfRangeException. Because it is an array, the writes reach the caller's array
        ' whether or not it is passed ByRef.
        bonuses(57) += ultimateBonus(8)
        bonuses(58) += ultimateBonus(9)
    End Sub
    ''' <summary>
    ''' Adds the four suit socket values into bonuses. Unlike the weapon sockets, there is no table
    ''' and no bonus for matching gems. Each socket's Value is added as it stands, so two STR
    ''' sockets valued 3 and 5 give STR +8.
    ''' </summary>
    Private Sub sumSuitSockets(ByRef bonuses() As Integer, ByRef sockType1 As ComboBox, ByRef sockVal1 As ComboBox, ByRef sockType2 As ComboBox, ByRef sockVal2 As ComboBox, ByRef sockType3 As ComboBox, ByRef sockVal3 As ComboBox, ByRef sockType4 As ComboBox, ByRef sockVal4 As ComboBox)
        ' Six elements, indexes 0 to 5. Slots 1 to 5 hold the totals for types 1 to 5, and slot 0
        ' takes type 0.
        Dim ultimateBonus(5) As Integer
        ' Dim already gives every element zero, so this loop only restates that start.
        For i = 0 To 5
            ultimateBonus(i) = 0
        Next
        ' The type Value is used directly as the array index. A type of 0 lands in slot 0, which
        ' is never copied into bonuses, so it counts for nothing. A type outside 0 to 5 throws
        ' IndexOutOfRangeException. Every combo also needs a selected item, or the call throws.
        ultimateBonus(CInt(sockType1.SelectedItem.Value)) += CInt(sockVal1.SelectedItem.Value)
        ' Sockets of the same type add into one slot. Example: type 5 valued 4 and type 5 valued 2
        ' put 6 in slot 5, which later goes to bonuses(10). Values keep their sign, and CInt
        ' rounds a fractional value to even.
        ultimateBonus(CInt(sockType2.SelectedItem.Value)) += CInt(sockVal2.SelectedItem.Value)
        ultimateBonus(CInt(sockType3.SelectedItem.Value)) += CInt(sockVal3.SelectedItem.Value)
        ' Each ComboBox is passed ByRef but never assigned here, so for these reads it acts the
        ' same as ByVal.
        ultimateBonus(CInt(sockType4.SelectedItem.Value)) += CInt(sockVal4.SelectedItem.Value)

        '1 str
        '2 sta
        '3 dex
        '4 int
        '5 all
        bonuses(56) += ultimateBonus(1) 'str
        ' As in the weapon method, these lines add onto bonuses, so a repeated call counts the
        ' suit sockets twice. bonuses needs at least 57 elements for the STR line.
        bonuses(24) += ultimateBonus(2) 'sta
        bonuses(7) += ultimateBonus(3) 'dex
        bonuses(9) += ultimateBonus(4) 'int
        ' Type 5 goes into slot 10 as one number. It is not added into the STR, STA, DEX or INT
        ' slots here.
        bonuses(10) += ultimateBonus(5) 'all

    End Sub
End Class
