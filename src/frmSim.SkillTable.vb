Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

#Region "Class Definitions"
#Region "Skill list -> class"
    ''' <summary>
    ''' Returns the skill for an id at a given level, built from hard-coded tables. The id picks a
    ''' table and lv picks a row. Nothing is computed, so every number has to be changed by hand in
    ''' the row where it appears. If the id has no table, or lv is outside the levels that table
    ''' lists, no Return is reached and the function ends with Nothing. That includes zero, negative
    ''' levels and levels above the table's last row, so every caller has to check the result before
    ''' using it. Each call constructs a new object, so changing a returned skill does not affect
    ''' what later calls return.
    ''' </summary>
    Private Function getSkill(ByVal id As Integer, ByVal lv As Integer) As skill
        ' Visual Basic runs only the first Case whose value matches, and it never falls through to
        ' the next one. The order of the id blocks therefore does not change any lookup. A second
        ' block added for an id that is already listed would never be reached. The ids are not in
        ' numeric order, so search for the number rather than scanning.
        Select Case id
            ' Id 3 lists levels 1 to 20. Its fourth argument rises by 2 per level except at level
            ' 7 (12 to 16) and at levels 18 to 20 (36, 40, 45, 50). Its fifth argument is lv
            ' halved and rounded up: level 1 gives 1, level 5 gives 3 and level 20 gives 10.
            Case 3
                ' With id 3 matched, lv is tested only against the rows below. For example,
                ' getSkill(3, 7) goes straight to its Case 7 and returns a new skill(7, 5, 14, 16,
                ' 4) without consulting any other table. Ids 4, 40 and 49 make the same +4 jump in
                ' the fourth argument at level 7. Each table holds its own literals, so changing
                ' that step here leaves those tables as they are.
                Select Case lv
                    Case 1
                        ' In every row of every table the first constructor argument equals the
                        ' requested lv. Within one id, the second and third arguments stay the
                        ' same at every level, and only the last two change. Most tables pass 0 as
                        ' both the third and the fifth argument. The tables with a nonzero third
                        ' argument are ids 3, 4, 8, 10, 11, 13, 31, 47, 48, 49 and 53. Apart from
                        ' id 53, whose fifth stays 0, these are also the only tables with a
                        ' nonzero fifth argument. New rows should follow the same layout as their
                        ' neighbours.
                        Return New skill(1, 5, 14, 2, 1)
                    Case 2
                        ' Level 2 keeps the fifth argument of level 1. The fifth changes only on
                        ' odd levels, so each pair of levels (1 and 2, 3 and 4, and so on up to 19
                        ' and 20) shares one value.
                        Return New skill(2, 5, 14, 4, 1)
                    Case 3
                        Return New skill(3, 5, 14, 6, 2)
                    Case 4
                        Return New skill(4, 5, 14, 8, 2)
                    Case 5
                        Return New skill(5, 5, 14, 10, 3)
                    Case 6
                        Return New skill(6, 5, 14, 12, 3)
                    Case 7
                        ' The fourth argument jumps from 12 to 16 here. Every row from this one
                        ' through level 17 keeps that extra 2, so the value is 2 × lv + 2: level
                        ' 10 gives 22 rather than 20, and level 17 gives 36.
                        Return New skill(7, 5, 14, 16, 4)
                    Case 8
                        Return New skill(8, 5, 14, 18, 4)
                    Case 9
                        Return New skill(9, 5, 14, 20, 5)
                    Case 10
                        Return New skill(10, 5, 14, 22, 5)
                    Case 11
                        Return New skill(11, 5, 14, 24, 6)
                    Case 12
                        Return New skill(12, 5, 14, 26, 6)
                    Case 13
                        Return New skill(13, 5, 14, 28, 7)
                    Case 14
                        Return New skill(14, 5, 14, 30, 7)
                    Case 15
                        Return New skill(15, 5, 14, 32, 8)
                    Case 16
                        Return New skill(16, 5, 14, 34, 8)
                    Case 17
                        Return New skill(17, 5, 14, 36, 9)
                    Case 18
                        ' From level 17 (36) the step widens: +4 to 40 here, then +5 to 45 and +5
                        ' to 50. No single multiple of lv fits levels 18 to 20.
                        Return New skill(18, 5, 14, 40, 9)
                    Case 19
                        Return New skill(19, 5, 14, 45, 10)
                    Case 20
                        Return New skill(20, 5, 14, 50, 10)
                End Select
            ' Id 4 uses the same fourth-argument sequence as id 3, but with third argument 3. Its
            ' fifth argument is lv + 1 for levels 1 to 19 (level 19 gives 20), then jumps to 25 at
            ' level 20.
            Case 4
                ' The fourth argument matches id 3 row for row, while the second, third and fifth
                ' arguments differ. At level 10, for example, id 3 gives (10, 5, 14, 22, 5) and
                ' this table gives (10, 6, 3, 22, 11). The rows are separate literals, so editing
                ' the shared sequence in one table does not change the other.
                Select Case lv
                    Case 1
                        ' At level 1 the fourth and fifth arguments are both 2. After that the
                        ' fourth grows faster than the fifth (lv + 1): level 6 gives 12 and 7, and
                        ' level 19 gives 45 and 20.
                        Return New skill(1, 6, 3, 2, 2)
                    Case 2
                        Return New skill(2, 6, 3, 4, 3)
                    Case 3
                        Return New skill(3, 6, 3, 6, 4)
                    Case 4
                        Return New skill(4, 6, 3, 8, 5)
                    Case 5
                        Return New skill(5, 6, 3, 10, 6)
                    Case 6
                        Return New skill(6, 6, 3, 12, 7)
                    Case 7
                        Return New skill(7, 6, 3, 16, 8)
                    Case 8
                        Return New skill(8, 6, 3, 18, 9)
                    Case 9
                        Return New skill(9, 6, 3, 20, 10)
                    Case 10
                        Return New skill(10, 6, 3, 22, 11)
                    Case 11
                        Return New skill(11, 6, 3, 24, 12)
                    Case 12
                        Return New skill(12, 6, 3, 26, 13)
                    Case 13
                        Return New skill(13, 6, 3, 28, 14)
                    Case 14
                        Return New skill(14, 6, 3, 30, 15)
                    Case 15
                        Return New skill(15, 6, 3, 32, 16)
                    Case 16
                        Return New skill(16, 6, 3, 34, 17)
                    Case 17
                        Return New skill(17, 6, 3, 36, 18)
                    Case 18
                        Return New skill(18, 6, 3, 40, 19)
                    Case 19
                        Return New skill(19, 6, 3, 45, 20)
                    Case 20
                        ' The fifth argument steps by 5 here (20 to 25); every earlier step is 1.
                        ' The fourth argument reaches 50, the same as id 3 at level 20.
                        Return New skill(20, 6, 3, 50, 25)
                End Select
            ' Ids 6 and 7 both use fourth argument 5 × lv, giving 100 at level 20. They differ
            ' only in the second argument: 5 here and 6 in id 7.
            Case 6
                ' Every row gives fourth argument 5 × lv, so getSkill(6, 13) carries 65. Ids 9, 27
                ' and 28 use the same 5 × lv values but list only ten levels. At lv 11 this table
                ' still returns a skill while those three return Nothing.
                Select Case lv
                    Case 1
                        Return New skill(1, 5, 0, 5, 0)
                    Case 2
                        Return New skill(2, 5, 0, 10, 0)
                    Case 3
                        Return New skill(3, 5, 0, 15, 0)
                    Case 4
                        Return New skill(4, 5, 0, 20, 0)
                    Case 5
                        Return New skill(5, 5, 0, 25, 0)
                    Case 6
                        Return New skill(6, 5, 0, 30, 0)
                    Case 7
                        Return New skill(7, 5, 0, 35, 0)
                    Case 8
                        Return New skill(8, 5, 0, 40, 0)
                    Case 9
                        Return New skill(9, 5, 0, 45, 0)
                    Case 10
                        Return New skill(10, 5, 0, 50, 0)
                    Case 11
                        Return New skill(11, 5, 0, 55, 0)
                    Case 12
                        Return New skill(12, 5, 0, 60, 0)
                    Case 13
                        Return New skill(13, 5, 0, 65, 0)
                    Case 14
                        Return New skill(14, 5, 0, 70, 0)
                    Case 15
                        Return New skill(15, 5, 0, 75, 0)
                    Case 16
                        Return New skill(16, 5, 0, 80, 0)
                    Case 17
                        Return New skill(17, 5, 0, 85, 0)
                    Case 18
                        Return New skill(18, 5, 0, 90, 0)
                    Case 19
                        Return New skill(19, 5, 0, 95, 0)
                    Case 20
                        ' At 100 this is the largest fourth argument of any 5 × lv table. Ids 9,
                        ' 27 and 28 stop at 50 because their last row is level 10.
                        Return New skill(20, 5, 0, 100, 0)
                End Select
            ' For id 5 the fourth argument is lv \ 2 + 1 using integer division. Level 1 gives 1,
            ' levels 2 and 3 give 2, and level 20 gives 11.
            Case 5
                ' No other table uses second argument 63. Compared with id 23, the fourth argument
                ' here is equal on odd levels and one higher on even levels through level 18.
                ' Level 5 gives 3 in both tables, while level 6 gives 4 here and 3 in id 23.
                Select Case lv
                    Case 1
                        Return New skill(1, 63, 0, 1, 0)
                    Case 2
                        ' Levels 2 and 3 share 2 because integer division drops the remainder: 2 \
                        ' 2 + 1 = 2 and 3 \ 2 + 1 = 2.
                        Return New skill(2, 63, 0, 2, 0)
                    Case 3
                        Return New skill(3, 63, 0, 2, 0)
                    Case 4
                        Return New skill(4, 63, 0, 3, 0)
                    Case 5
                        Return New skill(5, 63, 0, 3, 0)
                    Case 6
                        Return New skill(6, 63, 0, 4, 0)
                    Case 7
                        Return New skill(7, 63, 0, 4, 0)
                    Case 8
                        Return New skill(8, 63, 0, 5, 0)
                    Case 9
                        Return New skill(9, 63, 0, 5, 0)
                    Case 10
                        Return New skill(10, 63, 0, 6, 0)
                    Case 11
                        Return New skill(11, 63, 0, 6, 0)
                    Case 12
                        Return New skill(12, 63, 0, 7, 0)
                    Case 13
                        Return New skill(13, 63, 0, 7, 0)
                    Case 14
                        Return New skill(14, 63, 0, 8, 0)
                    Case 15
                        Return New skill(15, 63, 0, 8, 0)
                    Case 16
                        Return New skill(16, 63, 0, 9, 0)
                    Case 17
                        Return New skill(17, 63, 0, 9, 0)
                    Case 18
                        Return New skill(18, 63, 0, 10, 0)
                    Case 19
                        Return New skill(19, 63, 0, 10, 0)
                    Case 20
                        ' The lv \ 2 + 1 rule holds at level 20 too (20 \ 2 + 1 = 11). Id 23 gives
                        ' 12 at this level, so the two tables differ by one here with id 23 the
                        ' higher, the opposite of their even levels up to 18.
                        Return New skill(20, 63, 0, 11, 0)
                End Select
            ' Same values as id 6, with second argument 6.
            Case 7
                ' Id 4 also passes second argument 6, but its third and fifth arguments are
                ' nonzero. Level 1 of id 4 is (1, 6, 3, 2, 2), and level 1 here is (1, 6, 0, 5,
                ' 0), so a matching second argument does not mean matching rows.
                Select Case lv
                    Case 1
                        Return New skill(1, 6, 0, 5, 0)
                    Case 2
                        Return New skill(2, 6, 0, 10, 0)
                    Case 3
                        Return New skill(3, 6, 0, 15, 0)
                    Case 4
                        Return New skill(4, 6, 0, 20, 0)
                    Case 5
                        Return New skill(5, 6, 0, 25, 0)
                    Case 6
                        Return New skill(6, 6, 0, 30, 0)
                    Case 7
                        Return New skill(7, 6, 0, 35, 0)
                    Case 8
                        Return New skill(8, 6, 0, 40, 0)
                    Case 9
                        Return New skill(9, 6, 0, 45, 0)
                    Case 10
                        Return New skill(10, 6, 0, 50, 0)
                    Case 11
                        Return New skill(11, 6, 0, 55, 0)
                    Case 12
                        Return New skill(12, 6, 0, 60, 0)
                    Case 13
                        Return New skill(13, 6, 0, 65, 0)
                    Case 14
                        Return New skill(14, 6, 0, 70, 0)
                    Case 15
                        Return New skill(15, 6, 0, 75, 0)
                    Case 16
                        Return New skill(16, 6, 0, 80, 0)
                    Case 17
                        Return New skill(17, 6, 0, 85, 0)
                    Case 18
                        Return New skill(18, 6, 0, 90, 0)
                    Case 19
                        Return New skill(19, 6, 0, 95, 0)
                    Case 20
                        Return New skill(20, 6, 0, 100, 0)
                End Select
            ' For id 1 the fourth argument equals lv, so level 1 gives 1 and level 20 gives 20.
            ' Ids 19, 20, 17, 24, 44 and 41 follow the same pattern with other second arguments.
            Case 1
                ' The first and fourth arguments are equal in every row here. The same holds in
                ' ids 17, 19, 20, 24, 41 and 44. Changing one of the two numbers in a row breaks
                ' that equality for that level only.
                Select Case lv
                    Case 1
                        Return New skill(1, 3, 0, 1, 0)
                    Case 2
                        Return New skill(2, 3, 0, 2, 0)
                    Case 3
                        Return New skill(3, 3, 0, 3, 0)
                    Case 4
                        Return New skill(4, 3, 0, 4, 0)
                    Case 5
                        Return New skill(5, 3, 0, 5, 0)
                    Case 6
                        Return New skill(6, 3, 0, 6, 0)
                    Case 7
                        Return New skill(7, 3, 0, 7, 0)
                    Case 8
                        Return New skill(8, 3, 0, 8, 0)
                    Case 9
                        Return New skill(9, 3, 0, 9, 0)
                    Case 10
                        Return New skill(10, 3, 0, 10, 0)
                    Case 11
                        Return New skill(11, 3, 0, 11, 0)
                    Case 12
                        Return New skill(12, 3, 0, 12, 0)
                    Case 13
                        Return New skill(13, 3, 0, 13, 0)
                    Case 14
                        Return New skill(14, 3, 0, 14, 0)
                    Case 15
                        Return New skill(15, 3, 0, 15, 0)
                    Case 16
                        Return New skill(16, 3, 0, 16, 0)
                    Case 17
                        Return New skill(17, 3, 0, 17, 0)
                    Case 18
                        Return New skill(18, 3, 0, 18, 0)
                    Case 19
                        Return New skill(19, 3, 0, 19, 0)
                    Case 20
                        Return New skill(20, 3, 0, 20, 0)
                End Select
            ' For id 2 the fourth argument is 2 × lv, running from 2 to 40. Id 16 has the same
            ' values with second argument 25.
            Case 2
                ' Ids 2 and 16 give 2 × lv at all twenty levels, and ids 47 and 48 give the same
                ' value over their ten levels. Ids 3 and 40 agree with this table only for levels
                ' 1 to 6: at level 7 this table gives 14 and they give 16.
                Select Case lv
                    Case 1
                        Return New skill(1, 23, 0, 2, 0)
                    Case 2
                        Return New skill(2, 23, 0, 4, 0)
                    Case 3
                        Return New skill(3, 23, 0, 6, 0)
                    Case 4
                        Return New skill(4, 23, 0, 8, 0)
                    Case 5
                        Return New skill(5, 23, 0, 10, 0)
                    Case 6
                        Return New skill(6, 23, 0, 12, 0)
                    Case 7
                        Return New skill(7, 23, 0, 14, 0)
                    Case 8
                        Return New skill(8, 23, 0, 16, 0)
                    Case 9
                        Return New skill(9, 23, 0, 18, 0)
                    Case 10
                        Return New skill(10, 23, 0, 20, 0)
                    Case 11
                        Return New skill(11, 23, 0, 22, 0)
                    Case 12
                        Return New skill(12, 23, 0, 24, 0)
                    Case 13
                        Return New skill(13, 23, 0, 26, 0)
                    Case 14
                        Return New skill(14, 23, 0, 28, 0)
                    Case 15
                        Return New skill(15, 23, 0, 30, 0)
                    Case 16
                        Return New skill(16, 23, 0, 32, 0)
                    Case 17
                        Return New skill(17, 23, 0, 34, 0)
                    Case 18
                        Return New skill(18, 23, 0, 36, 0)
                    Case 19
                        Return New skill(19, 23, 0, 38, 0)
                    Case 20
                        ' At 40 this is the largest value the plain 2 × lv tables reach. Id 40
                        ' gives 42 at the same level because of the extra 2 it adds from level 7
                        ' on.
                        Return New skill(20, 23, 0, 40, 0)
                End Select
            Case 33
                Select Case lv
                End Select
            ' Id 15 returns fourth argument 10 at every level from 1 to 20, so raising the level
            ' changes only the first argument.
            Case 15
                ' Because only the first argument changes, code that reads just the fourth
                ' argument sees no difference between levels: getSkill(15, 1) and getSkill(15, 20)
                ' both carry 10. Id 54 behaves the same way with 30 over five levels. No other
                ' table uses second argument 39.
                Select Case lv
                    Case 1
                        Return New skill(1, 39, 0, 10, 0)
                    Case 2
                        Return New skill(2, 39, 0, 10, 0)
                    Case 3
                        Return New skill(3, 39, 0, 10, 0)
                    Case 4
                        Return New skill(4, 39, 0, 10, 0)
                    Case 5
                        Return New skill(5, 39, 0, 10, 0)
                    Case 6
                        Return New skill(6, 39, 0, 10, 0)
                    Case 7
                        Return New skill(7, 39, 0, 10, 0)
                    Case 8
                        Return New skill(8, 39, 0, 10, 0)
                    Case 9
                        Return New skill(9, 39, 0, 10, 0)
                    Case 10
                        Return New skill(10, 39, 0, 10, 0)
                    Case 11
                        Return New skill(11, 39, 0, 10, 0)
                    Case 12
                        Return New skill(12, 39, 0, 10, 0)
                    Case 13
                        Return New skill(13, 39, 0, 10, 0)
                    Case 14
                        Return New skill(14, 39, 0, 10, 0)
                    Case 15
                        Return New skill(15, 39, 0, 10, 0)
                    Case 16
                        Return New skill(16, 39, 0, 10, 0)
                    Case 17
                        Return New skill(17, 39, 0, 10, 0)
                    Case 18
                        Return New skill(18, 39, 0, 10, 0)
                    Case 19
                        Return New skill(19, 39, 0, 10, 0)
                    Case 20
                        Return New skill(20, 39, 0, 10, 0)
                End Select
            ' In id 13 both of the last two arguments change with the level. The fourth is 40 + 10
            ' × lv, giving 50 at level 1 and 240 at level 20. The fifth falls from 100 to 60 in
            ' uneven steps, and most values repeat for two consecutive levels (99, 97, 95, 92, 88,
            ' 85, 81, 76). No formula reproduces it, so edit it row by row.
            Case 13
                ' The fourth argument equals id 29's for levels 1 to 10 and id 18's for levels 1
                ' to 6. At those levels, id 18's rows differ from these only in the third and
                ' fifth arguments. At level 3, for example, this table gives (3, 37, 38, 70, 99)
                ' and id 18 gives (3, 37, 0, 70, 0).
                Select Case lv
                    Case 1
                        Return New skill(1, 37, 38, 50, 100)
                    Case 2
                        Return New skill(2, 37, 38, 60, 99)
                    Case 3
                        Return New skill(3, 37, 38, 70, 99)
                    Case 4
                        ' Between levels 2 and 18, this is the only row whose fifth argument (98)
                        ' is not shared with a neighbouring level.
                        Return New skill(4, 37, 38, 80, 98)
                    Case 5
                        Return New skill(5, 37, 38, 90, 97)
                    Case 6
                        Return New skill(6, 37, 38, 100, 97)
                    Case 7
                        Return New skill(7, 37, 38, 110, 95)
                    Case 8
                        Return New skill(8, 37, 38, 120, 95)
                    Case 9
                        ' The fifth argument drops by 3 into this pair (95 to 92). The drops into
                        ' the later pairs are 4, 3, 4 and 5, so the step size does not grow
                        ' steadily and cannot be written as a rule.
                        Return New skill(9, 37, 38, 130, 92)
                    Case 10
                        Return New skill(10, 37, 38, 140, 92)
                    Case 11
                        Return New skill(11, 37, 38, 150, 88)
                    Case 12
                        Return New skill(12, 37, 38, 160, 88)
                    Case 13
                        Return New skill(13, 37, 38, 170, 85)
                    Case 14
                        Return New skill(14, 37, 38, 180, 85)
                    Case 15
                        Return New skill(15, 37, 38, 190, 81)
                    Case 16
                        Return New skill(16, 37, 38, 200, 81)
                    Case 17
                        Return New skill(17, 37, 38, 210, 76)
                    Case 18
                        Return New skill(18, 37, 38, 220, 76)
                    Case 19
                        Return New skill(19, 37, 38, 230, 70)
                    Case 20
                        ' Level 20 has the largest single drop in the fifth argument, 10 (70 to
                        ' 60), after a drop of 6 into level 19. The fourth argument keeps its
                        ' steady +10.
                        Return New skill(20, 37, 38, 240, 60)
                End Select
            ' For id 19 the fourth argument equals lv, with second argument 13.
            Case 19
                ' The first and fourth arguments are equal in every row, as in id 1. Ids 60 and 61
                ' share second argument 13 but give 3 × lv over only five levels, so at level 3
                ' this table gives 3 and they give 9.
                Select Case lv
                    Case 1
                        Return New skill(1, 13, 0, 1, 0)
                    Case 2
                        Return New skill(2, 13, 0, 2, 0)
                    Case 3
                        Return New skill(3, 13, 0, 3, 0)
                    Case 4
                        Return New skill(4, 13, 0, 4, 0)
                    Case 5
                        Return New skill(5, 13, 0, 5, 0)
                    Case 6
                        Return New skill(6, 13, 0, 6, 0)
                    Case 7
                        Return New skill(7, 13, 0, 7, 0)
                    Case 8
                        Return New skill(8, 13, 0, 8, 0)
                    Case 9
                        Return New skill(9, 13, 0, 9, 0)
                    Case 10
                        Return New skill(10, 13, 0, 10, 0)
                    Case 11
                        Return New skill(11, 13, 0, 11, 0)
                    Case 12
                        Return New skill(12, 13, 0, 12, 0)
                    Case 13
                        Return New skill(13, 13, 0, 13, 0)
                    Case 14
                        Return New skill(14, 13, 0, 14, 0)
                    Case 15
                        Return New skill(15, 13, 0, 15, 0)
                    Case 16
                        Return New skill(16, 13, 0, 16, 0)
                    Case 17
                        Return New skill(17, 13, 0, 17, 0)
                    Case 18
                        Return New skill(18, 13, 0, 18, 0)
                    Case 19
                        Return New skill(19, 13, 0, 19, 0)
                    Case 20
                        Return New skill(20, 13, 0, 20, 0)
                End Select
            ' Id 14 mostly steps by 5, with larger jumps in four places. It rises by 15 at level 5
            ' (55 to 70), by 10 at levels 10 and 15, and by 60 at level 20 (150 to 210). No single
            ' formula gives these values, so change them one row at a time.
            Case 14
                ' Between the jumps, each block of levels is a plain step of 5: 35 + 5 × lv for
                ' levels 1 to 4, 45 + 5 × lv for levels 5 to 9, 50 + 5 × lv for levels 10 to 14,
                ' and 55 + 5 × lv for levels 15 to 19. No other table uses second argument 1.
                Select Case lv
                    Case 1
                        Return New skill(1, 1, 0, 40, 0)
                    Case 2
                        Return New skill(2, 1, 0, 45, 0)
                    Case 3
                        Return New skill(3, 1, 0, 50, 0)
                    Case 4
                        Return New skill(4, 1, 0, 55, 0)
                    Case 5
                        Return New skill(5, 1, 0, 70, 0)
                    Case 6
                        Return New skill(6, 1, 0, 75, 0)
                    Case 7
                        Return New skill(7, 1, 0, 80, 0)
                    Case 8
                        Return New skill(8, 1, 0, 85, 0)
                    Case 9
                        Return New skill(9, 1, 0, 90, 0)
                    Case 10
                        Return New skill(10, 1, 0, 100, 0)
                    Case 11
                        Return New skill(11, 1, 0, 105, 0)
                    Case 12
                        Return New skill(12, 1, 0, 110, 0)
                    Case 13
                        Return New skill(13, 1, 0, 115, 0)
                    Case 14
                        Return New skill(14, 1, 0, 120, 0)
                    Case 15
                        Return New skill(15, 1, 0, 130, 0)
                    Case 16
                        Return New skill(16, 1, 0, 135, 0)
                    Case 17
                        Return New skill(17, 1, 0, 140, 0)
                    Case 18
                        Return New skill(18, 1, 0, 145, 0)
                    Case 19
                        Return New skill(19, 1, 0, 150, 0)
                    Case 20
                        ' The step into level 20 is 60, twelve times the usual step of 5. A
                        ' maintainer rescaling the table by a formula would lose this value.
                        Return New skill(20, 1, 0, 210, 0)
                End Select
            ' Id 18 stops at level 10, and levels 11 to 20 return Nothing. The fourth argument is
            ' 40 + 10 × lv up to level 6 (100), then rises by 20 per level to 180 at level 10.
            Case 18
                ' For levels 1 to 6 the fourth argument matches ids 13 and 29. At level 7 this
                ' table gives 120 while both of those give 110, and by level 10 the gap is 40 (180
                ' against 140).
                Select Case lv
                    Case 1
                        Return New skill(1, 37, 0, 50, 0)
                    Case 2
                        Return New skill(2, 37, 0, 60, 0)
                    Case 3
                        Return New skill(3, 37, 0, 70, 0)
                    Case 4
                        Return New skill(4, 37, 0, 80, 0)
                    Case 5
                        Return New skill(5, 37, 0, 90, 0)
                    Case 6
                        Return New skill(6, 37, 0, 100, 0)
                    Case 7
                        ' The step of the fourth argument doubles here, from 10 to 20, and stays
                        ' 20 through level 10.
                        Return New skill(7, 37, 0, 120, 0)
                    Case 8
                        Return New skill(8, 37, 0, 140, 0)
                    Case 9
                        Return New skill(9, 37, 0, 160, 0)
                    Case 10
                        Return New skill(10, 37, 0, 180, 0)
                End Select
            ' For levels 1 to 19 of id 23, the fourth argument is lv halved and rounded up, so
            ' level 19 gives 10. Level 20 gives 12, a step of 2 from level 19.
            Case 23
                ' Rounding up means each odd level starts a new value that the next even level
                ' keeps: level 7 gives 4 and level 8 keeps 4. Level 20 skips 11, so no row of this
                ' table carries 11. Id 44 shares second argument 22 but gives lv itself.
                Select Case lv
                    Case 1
                        Return New skill(1, 22, 0, 1, 0)
                    Case 2
                        Return New skill(2, 22, 0, 1, 0)
                    Case 3
                        Return New skill(3, 22, 0, 2, 0)
                    Case 4
                        Return New skill(4, 22, 0, 2, 0)
                    Case 5
                        Return New skill(5, 22, 0, 3, 0)
                    Case 6
                        Return New skill(6, 22, 0, 3, 0)
                    Case 7
                        Return New skill(7, 22, 0, 4, 0)
                    Case 8
                        Return New skill(8, 22, 0, 4, 0)
                    Case 9
                        Return New skill(9, 22, 0, 5, 0)
                    Case 10
                        Return New skill(10, 22, 0, 5, 0)
                    Case 11
                        Return New skill(11, 22, 0, 6, 0)
                    Case 12
                        Return New skill(12, 22, 0, 6, 0)
                    Case 13
                        Return New skill(13, 22, 0, 7, 0)
                    Case 14
                        Return New skill(14, 22, 0, 7, 0)
                    Case 15
                        Return New skill(15, 22, 0, 8, 0)
                    Case 16
                        Return New skill(16, 22, 0, 8, 0)
                    Case 17
                        Return New skill(17, 22, 0, 9, 0)
                    Case 18
                        Return New skill(18, 22, 0, 9, 0)
                    Case 19
                        Return New skill(19, 22, 0, 10, 0)
                    Case 20
                        ' The step of 2 from level 19 makes this the only row where the value is
                        ' not lv halved and rounded up; by that rule level 20 would give 10.
                        Return New skill(20, 22, 0, 12, 0)
                End Select
            ' Same values as id 2 (2 × lv, from 2 to 40), with second argument 25.
            Case 16
                ' No other table uses second argument 25. This table and id 2 hold separate
                ' literals, so editing the 2 × lv values in one leaves the other unchanged.
                Select Case lv
                    Case 1
                        Return New skill(1, 25, 0, 2, 0)
                    Case 2
                        Return New skill(2, 25, 0, 4, 0)
                    Case 3
                        Return New skill(3, 25, 0, 6, 0)
                    Case 4
                        Return New skill(4, 25, 0, 8, 0)
                    Case 5
                        Return New skill(5, 25, 0, 10, 0)
                    Case 6
                        Return New skill(6, 25, 0, 12, 0)
                    Case 7
                        Return New skill(7, 25, 0, 14, 0)
                    Case 8
                        Return New skill(8, 25, 0, 16, 0)
                    Case 9
                        Return New skill(9, 25, 0, 18, 0)
                    Case 10
                        Return New skill(10, 25, 0, 20, 0)
                    Case 11
                        Return New skill(11, 25, 0, 22, 0)
                    Case 12
                        Return New skill(12, 25, 0, 24, 0)
                    Case 13
                        Return New skill(13, 25, 0, 26, 0)
                    Case 14
                        Return New skill(14, 25, 0, 28, 0)
                    Case 15
                        Return New skill(15, 25, 0, 30, 0)
                    Case 16
                        Return New skill(16, 25, 0, 32, 0)
                    Case 17
                        Return New skill(17, 25, 0, 34, 0)
                    Case 18
                        Return New skill(18, 25, 0, 36, 0)
                    Case 19
                        Return New skill(19, 25, 0, 38, 0)
                    Case 20
                        Return New skill(20, 25, 0, 40, 0)
                End Select
            ' For id 20 the fourth argument equals lv, with second argument 4.
            Case 20
                ' No other table uses second argument 4. As in id 1, the first and fourth
                ' arguments match in every row, so level 12 gives (12, 4, 0, 12, 0).
                Select Case lv
                    Case 1
                        Return New skill(1, 4, 0, 1, 0)
                    Case 2
                        Return New skill(2, 4, 0, 2, 0)
                    Case 3
                        Return New skill(3, 4, 0, 3, 0)
                    Case 4
                        Return New skill(4, 4, 0, 4, 0)
                    Case 5
                        Return New skill(5, 4, 0, 5, 0)
                    Case 6
                        Return New skill(6, 4, 0, 6, 0)
                    Case 7
                        Return New skill(7, 4, 0, 7, 0)
                    Case 8
                        Return New skill(8, 4, 0, 8, 0)
                    Case 9
                        Return New skill(9, 4, 0, 9, 0)
                    Case 10
                        Return New skill(10, 4, 0, 10, 0)
                    Case 11
                        Return New skill(11, 4, 0, 11, 0)
                    Case 12
                        Return New skill(12, 4, 0, 12, 0)
                    Case 13
                        Return New skill(13, 4, 0, 13, 0)
                    Case 14
                        Return New skill(14, 4, 0, 14, 0)
                    Case 15
                        Return New skill(15, 4, 0, 15, 0)
                    Case 16
                        Return New skill(16, 4, 0, 16, 0)
                    Case 17
                        Return New skill(17, 4, 0, 17, 0)
                    Case 18
                        Return New skill(18, 4, 0, 18, 0)
                    Case 19
                        Return New skill(19, 4, 0, 19, 0)
                    Case 20
                        Return New skill(20, 4, 0, 20, 0)
                End Select
            ' For levels 1 to 18 of id 21, the fourth argument is (lv + 1) \ 2 + 1. Level 1 gives
            ' 2, level 3 gives 3 and level 18 gives 10. Levels 19 and 20 both give 12.
            Case 21
                ' No other table uses second argument 40. Through level 18 the value here equals
                ' id 5's on even levels and is one higher on odd levels: level 4 gives 3 in both,
                ' and level 5 gives 4 here and 3 in id 5. As in id 23, the value 11 never appears.
                Select Case lv
                    Case 1
                        Return New skill(1, 40, 0, 2, 0)
                    Case 2
                        Return New skill(2, 40, 0, 2, 0)
                    Case 3
                        Return New skill(3, 40, 0, 3, 0)
                    Case 4
                        Return New skill(4, 40, 0, 3, 0)
                    Case 5
                        Return New skill(5, 40, 0, 4, 0)
                    Case 6
                        Return New skill(6, 40, 0, 4, 0)
                    Case 7
                        Return New skill(7, 40, 0, 5, 0)
                    Case 8
                        Return New skill(8, 40, 0, 5, 0)
                    Case 9
                        Return New skill(9, 40, 0, 6, 0)
                    Case 10
                        Return New skill(10, 40, 0, 6, 0)
                    Case 11
                        Return New skill(11, 40, 0, 7, 0)
                    Case 12
                        Return New skill(12, 40, 0, 7, 0)
                    Case 13
                        Return New skill(13, 40, 0, 8, 0)
                    Case 14
                        Return New skill(14, 40, 0, 8, 0)
                    Case 15
                        Return New skill(15, 40, 0, 9, 0)
                    Case 16
                        Return New skill(16, 40, 0, 9, 0)
                    Case 17
                        Return New skill(17, 40, 0, 10, 0)
                    Case 18
                        Return New skill(18, 40, 0, 10, 0)
                    Case 19
                        ' The value jumps by 2 here (10 to 12), and level 20 repeats it. The last
                        ' two levels therefore return skills that differ only in their first
                        ' argument.
                        Return New skill(19, 40, 0, 12, 0)
                    Case 20
                        Return New skill(20, 40, 0, 12, 0)
                End Select
            ' For id 12 the fourth argument is 80 + 20 × lv through level 16, reaching 400. It
            ' then rises by 40 per level to 520 at level 19, and by 30 to 550 at level 20.
            Case 12
                ' For levels 1 to 10 the fourth argument equals id 10's, which also runs from 100
                ' to 280. Id 25 matches it only for levels 1 to 3. At level 4, id 25 gives 180 and
                ' this table gives 160.
                Select Case lv
                    Case 1
                        Return New skill(1, 37, 0, 100, 0)
                    Case 2
                        Return New skill(2, 37, 0, 120, 0)
                    Case 3
                        Return New skill(3, 37, 0, 140, 0)
                    Case 4
                        Return New skill(4, 37, 0, 160, 0)
                    Case 5
                        Return New skill(5, 37, 0, 180, 0)
                    Case 6
                        Return New skill(6, 37, 0, 200, 0)
                    Case 7
                        Return New skill(7, 37, 0, 220, 0)
                    Case 8
                        Return New skill(8, 37, 0, 240, 0)
                    Case 9
                        Return New skill(9, 37, 0, 260, 0)
                    Case 10
                        Return New skill(10, 37, 0, 280, 0)
                    Case 11
                        Return New skill(11, 37, 0, 300, 0)
                    Case 12
                        Return New skill(12, 37, 0, 320, 0)
                    Case 13
                        Return New skill(13, 37, 0, 340, 0)
                    Case 14
                        Return New skill(14, 37, 0, 360, 0)
                    Case 15
                        Return New skill(15, 37, 0, 380, 0)
                    Case 16
                        Return New skill(16, 37, 0, 400, 0)
                    Case 17
                        ' The step doubles here from 20 to 40. At this level id 25 also gives 440,
                        ' the only level from 4 on where the two tables are equal.
                        Return New skill(17, 37, 0, 440, 0)
                    Case 18
                        Return New skill(18, 37, 0, 480, 0)
                    Case 19
                        Return New skill(19, 37, 0, 520, 0)
                    Case 20
                        ' The last step is 30, smaller than the 40 steps before it, so the value
                        ' at level 20 (550) is not 80 + 20 × lv or any other single rule.
                        Return New skill(20, 37, 0, 550, 0)
                End Select
            ' For id 22 the fourth argument is lv + 9 for levels 1 to 19 (10 to 28), then 30 at
            ' level 20.
            Case 22
                ' The value rises by 1 per level, while id 43, which shares second argument 2,
                ' rises by 2. Id 43 starts at 12 instead of 10, and its level 10 value (30) equals
                ' this table's level 20 value.
                Select Case lv
                    Case 1
                        Return New skill(1, 2, 0, 10, 0)
                    Case 2
                        Return New skill(2, 2, 0, 11, 0)
                    Case 3
                        Return New skill(3, 2, 0, 12, 0)
                    Case 4
                        Return New skill(4, 2, 0, 13, 0)
                    Case 5
                        Return New skill(5, 2, 0, 14, 0)
                    Case 6
                        Return New skill(6, 2, 0, 15, 0)
                    Case 7
                        Return New skill(7, 2, 0, 16, 0)
                    Case 8
                        Return New skill(8, 2, 0, 17, 0)
                    Case 9
                        Return New skill(9, 2, 0, 18, 0)
                    Case 10
                        Return New skill(10, 2, 0, 19, 0)
                    Case 11
                        Return New skill(11, 2, 0, 20, 0)
                    Case 12
                        Return New skill(12, 2, 0, 21, 0)
                    Case 13
                        Return New skill(13, 2, 0, 22, 0)
                    Case 14
                        Return New skill(14, 2, 0, 23, 0)
                    Case 15
                        Return New skill(15, 2, 0, 24, 0)
                    Case 16
                        Return New skill(16, 2, 0, 25, 0)
                    Case 17
                        Return New skill(17, 2, 0, 26, 0)
                    Case 18
                        Return New skill(18, 2, 0, 27, 0)
                    Case 19
                        Return New skill(19, 2, 0, 28, 0)
                    Case 20
                        ' This is the only step of 2 in the table (28 to 30). By the lv + 9 rule
                        ' level 20 would give 29.
                        Return New skill(20, 2, 0, 30, 0)
                End Select
            ' Id 25 rises by 20 per level except between levels 3 and 4, where it goes from 140 to
            ' 180. From level 4 on it equals 100 + 20 × lv, so level 20 gives 500.
            Case 25
                ' From level 4 to 16 the fourth argument is exactly 20 more than id 12's: level 4
                ' gives 180 against 160, and level 16 gives 420 against 400. The tables then
                ' cross, giving 440 for both at level 17 and 460 against 480 at level 18.
                Select Case lv
                    Case 1
                        Return New skill(1, 12, 0, 100, 0)
                    Case 2
                        Return New skill(2, 12, 0, 120, 0)
                    Case 3
                        Return New skill(3, 12, 0, 140, 0)
                    Case 4
                        ' The step into level 4 is 40, twice the other steps. Every later row
                        ' inherits that extra 20 compared with id 12.
                        Return New skill(4, 12, 0, 180, 0)
                    Case 5
                        Return New skill(5, 12, 0, 200, 0)
                    Case 6
                        Return New skill(6, 12, 0, 220, 0)
                    Case 7
                        Return New skill(7, 12, 0, 240, 0)
                    Case 8
                        Return New skill(8, 12, 0, 260, 0)
                    Case 9
                        Return New skill(9, 12, 0, 280, 0)
                    Case 10
                        Return New skill(10, 12, 0, 300, 0)
                    Case 11
                        Return New skill(11, 12, 0, 320, 0)
                    Case 12
                        Return New skill(12, 12, 0, 340, 0)
                    Case 13
                        Return New skill(13, 12, 0, 360, 0)
                    Case 14
                        Return New skill(14, 12, 0, 380, 0)
                    Case 15
                        Return New skill(15, 12, 0, 400, 0)
                    Case 16
                        Return New skill(16, 12, 0, 420, 0)
                    Case 17
                        Return New skill(17, 12, 0, 440, 0)
                    Case 18
                        Return New skill(18, 12, 0, 460, 0)
                    Case 19
                        Return New skill(19, 12, 0, 480, 0)
                    Case 20
                        Return New skill(20, 12, 0, 500, 0)
                End Select
            ' For id 17 the fourth argument equals lv, with second argument 11.
            Case 17
                ' No other table uses second argument 11. The first and fourth arguments are equal
                ' in every row, as in ids 1, 19, 20, 24, 41 and 44.
                Select Case lv
                    Case 1
                        Return New skill(1, 11, 0, 1, 0)
                    Case 2
                        Return New skill(2, 11, 0, 2, 0)
                    Case 3
                        Return New skill(3, 11, 0, 3, 0)
                    Case 4
                        Return New skill(4, 11, 0, 4, 0)
                    Case 5
                        Return New skill(5, 11, 0, 5, 0)
                    Case 6
                        Return New skill(6, 11, 0, 6, 0)
                    Case 7
                        Return New skill(7, 11, 0, 7, 0)
                    Case 8
                        Return New skill(8, 11, 0, 8, 0)
                    Case 9
                        Return New skill(9, 11, 0, 9, 0)
                    Case 10
                        Return New skill(10, 11, 0, 10, 0)
                    Case 11
                        Return New skill(11, 11, 0, 11, 0)
                    Case 12
                        Return New skill(12, 11, 0, 12, 0)
                    Case 13
                        Return New skill(13, 11, 0, 13, 0)
                    Case 14
                        Return New skill(14, 11, 0, 14, 0)
                    Case 15
                        Return New skill(15, 11, 0, 15, 0)
                    Case 16
                        Return New skill(16, 11, 0, 16, 0)
                    Case 17
                        Return New skill(17, 11, 0, 17, 0)
                    Case 18
                        Return New skill(18, 11, 0, 18, 0)
                    Case 19
                        Return New skill(19, 11, 0, 19, 0)
                    Case 20
                        Return New skill(20, 11, 0, 20, 0)
                End Select
            ' For id 24 the fourth argument equals lv, with second argument 14.
            Case 24
                ' No other table uses second argument 14. Each row carries lv twice, in the first
                ' and fourth places, so level 20 gives (20, 14, 0, 20, 0).
                Select Case lv
                    Case 1
                        Return New skill(1, 14, 0, 1, 0)
                    Case 2
                        Return New skill(2, 14, 0, 2, 0)
                    Case 3
                        Return New skill(3, 14, 0, 3, 0)
                    Case 4
                        Return New skill(4, 14, 0, 4, 0)
                    Case 5
                        Return New skill(5, 14, 0, 5, 0)
                    Case 6
                        Return New skill(6, 14, 0, 6, 0)
                    Case 7
                        Return New skill(7, 14, 0, 7, 0)
                    Case 8
                        Return New skill(8, 14, 0, 8, 0)
                    Case 9
                        Return New skill(9, 14, 0, 9, 0)
                    Case 10
                        Return New skill(10, 14, 0, 10, 0)
                    Case 11
                        Return New skill(11, 14, 0, 11, 0)
                    Case 12
                        Return New skill(12, 14, 0, 12, 0)
                    Case 13
                        Return New skill(13, 14, 0, 13, 0)
                    Case 14
                        Return New skill(14, 14, 0, 14, 0)
                    Case 15
                        Return New skill(15, 14, 0, 15, 0)
                    Case 16
                        Return New skill(16, 14, 0, 16, 0)
                    Case 17
                        Return New skill(17, 14, 0, 17, 0)
                    Case 18
                        Return New skill(18, 14, 0, 18, 0)
                    Case 19
                        Return New skill(19, 14, 0, 19, 0)
                    Case 20
                        Return New skill(20, 14, 0, 20, 0)
                End Select
            ' Ids 45 and 42 produce identical rows. Both use second argument 46 and 0 in each of
            ' the last two places at every level from 1 to 20, so only the first argument differs
            ' between levels.
            Case 45
                ' The last three arguments never change, so a skill from level 1 and one from
                ' level 20 differ only in their first argument. Ids 63, 30 and 50 have the same
                ' shape but use second argument 42 and list fewer levels.
                Select Case lv
                    Case 1
                        Return New skill(1, 46, 0, 0, 0)
                    Case 2
                        Return New skill(2, 46, 0, 0, 0)
                    Case 3
                        Return New skill(3, 46, 0, 0, 0)
                    Case 4
                        Return New skill(4, 46, 0, 0, 0)
                    Case 5
                        Return New skill(5, 46, 0, 0, 0)
                    Case 6
                        Return New skill(6, 46, 0, 0, 0)
                    Case 7
                        Return New skill(7, 46, 0, 0, 0)
                    Case 8
                        Return New skill(8, 46, 0, 0, 0)
                    Case 9
                        Return New skill(9, 46, 0, 0, 0)
                    Case 10
                        Return New skill(10, 46, 0, 0, 0)
                    Case 11
                        Return New skill(11, 46, 0, 0, 0)
                    Case 12
                        Return New skill(12, 46, 0, 0, 0)
                    Case 13
                        Return New skill(13, 46, 0, 0, 0)
                    Case 14
                        Return New skill(14, 46, 0, 0, 0)
                    Case 15
                        Return New skill(15, 46, 0, 0, 0)
                    Case 16
                        Return New skill(16, 46, 0, 0, 0)
                    Case 17
                        Return New skill(17, 46, 0, 0, 0)
                    Case 18
                        Return New skill(18, 46, 0, 0, 0)
                    Case 19
                        Return New skill(19, 46, 0, 0, 0)
                    Case 20
                        Return New skill(20, 46, 0, 0, 0)
                End Select
            ' For id 43 the fourth argument is 10 + 2 × lv, from 12 to 50. It shares second
            ' argument 2 with id 22 but has different values.
            Case 43
                ' The fourth argument here is always less than id 49's: 8 less for levels 1 to 6
                ' (12 against 20 at level 1) and 10 less from level 7 (24 against 34), because id
                ' 49 jumps by 4 at that level.
                Select Case lv
                    Case 1
                        Return New skill(1, 2, 0, 12, 0)
                    Case 2
                        Return New skill(2, 2, 0, 14, 0)
                    Case 3
                        Return New skill(3, 2, 0, 16, 0)
                    Case 4
                        Return New skill(4, 2, 0, 18, 0)
                    Case 5
                        Return New skill(5, 2, 0, 20, 0)
                    Case 6
                        Return New skill(6, 2, 0, 22, 0)
                    Case 7
                        Return New skill(7, 2, 0, 24, 0)
                    Case 8
                        Return New skill(8, 2, 0, 26, 0)
                    Case 9
                        Return New skill(9, 2, 0, 28, 0)
                    Case 10
                        Return New skill(10, 2, 0, 30, 0)
                    Case 11
                        Return New skill(11, 2, 0, 32, 0)
                    Case 12
                        Return New skill(12, 2, 0, 34, 0)
                    Case 13
                        Return New skill(13, 2, 0, 36, 0)
                    Case 14
                        Return New skill(14, 2, 0, 38, 0)
                    Case 15
                        Return New skill(15, 2, 0, 40, 0)
                    Case 16
                        Return New skill(16, 2, 0, 42, 0)
                    Case 17
                        Return New skill(17, 2, 0, 44, 0)
                    Case 18
                        Return New skill(18, 2, 0, 46, 0)
                    Case 19
                        Return New skill(19, 2, 0, 48, 0)
                    Case 20
                        Return New skill(20, 2, 0, 50, 0)
                End Select
            ' Identical rows to id 45: second argument 46 and zeros in the last two places.
            Case 42
                ' A lookup for id 42 and one for id 45 at the same lv return separate objects with
                ' identical arguments. Code given only the returned skill cannot tell which id
                ' produced it.
                Select Case lv
                    Case 1
                        Return New skill(1, 46, 0, 0, 0)
                    Case 2
                        Return New skill(2, 46, 0, 0, 0)
                    Case 3
                        Return New skill(3, 46, 0, 0, 0)
                    Case 4
                        Return New skill(4, 46, 0, 0, 0)
                    Case 5
                        Return New skill(5, 46, 0, 0, 0)
                    Case 6
                        Return New skill(6, 46, 0, 0, 0)
                    Case 7
                        Return New skill(7, 46, 0, 0, 0)
                    Case 8
                        Return New skill(8, 46, 0, 0, 0)
                    Case 9
                        Return New skill(9, 46, 0, 0, 0)
                    Case 10
                        Return New skill(10, 46, 0, 0, 0)
                    Case 11
                        Return New skill(11, 46, 0, 0, 0)
                    Case 12
                        Return New skill(12, 46, 0, 0, 0)
                    Case 13
                        Return New skill(13, 46, 0, 0, 0)
                    Case 14
                        Return New skill(14, 46, 0, 0, 0)
                    Case 15
                        Return New skill(15, 46, 0, 0, 0)
                    Case 16
                        Return New skill(16, 46, 0, 0, 0)
                    Case 17
                        Return New skill(17, 46, 0, 0, 0)
                    Case 18
                        Return New skill(18, 46, 0, 0, 0)
                    Case 19
                        Return New skill(19, 46, 0, 0, 0)
                    Case 20
                        Return New skill(20, 46, 0, 0, 0)
                End Select
            ' Id 44 shares second argument 22 with id 23, but here the fourth argument equals lv.
            ' The two ids therefore diverge from level 2 on: at level 2, id 23 gives 1 and id 44
            ' gives 2.
            Case 44
                ' The first and fourth arguments are equal in every row. At level 20 this table
                ' gives 20, while id 23 gives 12 with the same second argument.
                Select Case lv
                    Case 1
                        Return New skill(1, 22, 0, 1, 0)
                    Case 2
                        Return New skill(2, 22, 0, 2, 0)
                    Case 3
                        Return New skill(3, 22, 0, 3, 0)
                    Case 4
                        Return New skill(4, 22, 0, 4, 0)
                    Case 5
                        Return New skill(5, 22, 0, 5, 0)
                    Case 6
                        Return New skill(6, 22, 0, 6, 0)
                    Case 7
                        Return New skill(7, 22, 0, 7, 0)
                    Case 8
                        Return New skill(8, 22, 0, 8, 0)
                    Case 9
                        Return New skill(9, 22, 0, 9, 0)
                    Case 10
                        Return New skill(10, 22, 0, 10, 0)
                    Case 11
                        Return New skill(11, 22, 0, 11, 0)
                    Case 12
                        Return New skill(12, 22, 0, 12, 0)
                    Case 13
                        Return New skill(13, 22, 0, 13, 0)
                    Case 14
                        Return New skill(14, 22, 0, 14, 0)
                    Case 15
                        Return New skill(15, 22, 0, 15, 0)
                    Case 16
                        Return New skill(16, 22, 0, 16, 0)
                    Case 17
                        Return New skill(17, 22, 0, 17, 0)
                    Case 18
                        Return New skill(18, 22, 0, 18, 0)
                    Case 19
                        Return New skill(19, 22, 0, 19, 0)
                    Case 20
                        Return New skill(20, 22, 0, 20, 0)
                End Select
            ' For id 40 the fourth argument is 2 × lv for levels 1 to 6. From level 7 it is 2 × lv
            ' + 2, giving 16 at level 7 and 42 at level 20.
            Case 40
                ' No other table uses second argument 18. The fourth argument equals id 3's for
                ' levels 1 to 17, including the jump to 16 at level 7. The two tables part only at
                ' levels 18 to 20, where id 3 gives 40, 45 and 50 and this table gives 38, 40 and
                ' 42.
                Select Case lv
                    Case 1
                        Return New skill(1, 18, 0, 2, 0)
                    Case 2
                        Return New skill(2, 18, 0, 4, 0)
                    Case 3
                        Return New skill(3, 18, 0, 6, 0)
                    Case 4
                        Return New skill(4, 18, 0, 8, 0)
                    Case 5
                        Return New skill(5, 18, 0, 10, 0)
                    Case 6
                        Return New skill(6, 18, 0, 12, 0)
                    Case 7
                        ' The jump of 4 (12 to 16) matches id 3 at the same level. From here the
                        ' value is 2 × lv + 2 through level 20.
                        Return New skill(7, 18, 0, 16, 0)
                    Case 8
                        Return New skill(8, 18, 0, 18, 0)
                    Case 9
                        Return New skill(9, 18, 0, 20, 0)
                    Case 10
                        Return New skill(10, 18, 0, 22, 0)
                    Case 11
                        Return New skill(11, 18, 0, 24, 0)
                    Case 12
                        Return New skill(12, 18, 0, 26, 0)
                    Case 13
                        Return New skill(13, 18, 0, 28, 0)
                    Case 14
                        Return New skill(14, 18, 0, 30, 0)
                    Case 15
                        Return New skill(15, 18, 0, 32, 0)
                    Case 16
                        Return New skill(16, 18, 0, 34, 0)
                    Case 17
                        Return New skill(17, 18, 0, 36, 0)
                    Case 18
                        Return New skill(18, 18, 0, 38, 0)
                    Case 19
                        Return New skill(19, 18, 0, 40, 0)
                    Case 20
                        ' At 42 this row ends 8 below id 3's level 20 value of 50, because this
                        ' table keeps steps of 2 where id 3 widens to 4 and 5.
                        Return New skill(20, 18, 0, 42, 0)
                End Select
            ' For id 41 the fourth argument equals lv, with second argument 19.
            Case 41
                ' No other table uses second argument 19. As in id 1, each row repeats lv in the
                ' fourth place.
                Select Case lv
                    Case 1
                        Return New skill(1, 19, 0, 1, 0)
                    Case 2
                        Return New skill(2, 19, 0, 2, 0)
                    Case 3
                        Return New skill(3, 19, 0, 3, 0)
                    Case 4
                        Return New skill(4, 19, 0, 4, 0)
                    Case 5
                        Return New skill(5, 19, 0, 5, 0)
                    Case 6
                        Return New skill(6, 19, 0, 6, 0)
                    Case 7
                        Return New skill(7, 19, 0, 7, 0)
                    Case 8
                        Return New skill(8, 19, 0, 8, 0)
                    Case 9
                        Return New skill(9, 19, 0, 9, 0)
                    Case 10
                        Return New skill(10, 19, 0, 10, 0)
                    Case 11
                        Return New skill(11, 19, 0, 11, 0)
                    Case 12
                        Return New skill(12, 19, 0, 12, 0)
                    Case 13
                        Return New skill(13, 19, 0, 13, 0)
                    Case 14
                        Return New skill(14, 19, 0, 14, 0)
                    Case 15
                        Return New skill(15, 19, 0, 15, 0)
                    Case 16
                        Return New skill(16, 19, 0, 16, 0)
                    Case 17
                        Return New skill(17, 19, 0, 17, 0)
                    Case 18
                        Return New skill(18, 19, 0, 18, 0)
                    Case 19
                        Return New skill(19, 19, 0, 19, 0)
                    Case 20
                        Return New skill(20, 19, 0, 20, 0)
                End Select
            ' Id 56 lists five levels, and levels 6 and above return Nothing. Its fourth argument
            ' is 30 × lv, reaching 150 at level 5. Id 57 has the same values with second argument
            ' 52.
            Case 56
                ' No other table uses second argument 51. A caller looping lv from 1 to 20 over
                ' this table gets skills for levels 1 to 5 and Nothing for the other fifteen. Ids
                ' 53, 54, 57, 58, 59, 60, 61, 62 and 63 also list five levels.
                Select Case lv
                    Case 1
                        Return New skill(1, 51, 0, 30, 0)
                    Case 2
                        Return New skill(2, 51, 0, 60, 0)
                    Case 3
                        Return New skill(3, 51, 0, 90, 0)
                    Case 4
                        Return New skill(4, 51, 0, 120, 0)
                    Case 5
                        Return New skill(5, 51, 0, 150, 0)
                End Select
            ' Id 11 lists ten levels. The fourth argument is 30 + 20 × lv (50 to 230), and the
            ' fifth is 50 + 10 × lv (60 to 150).
            Case 11
                ' Both of the last two arguments rise at constant steps, 20 and 10. The fourth
                ' argument starts below the fifth (50 against 60), equals it at level 2 (70), and
                ' is 80 higher by level 10 (230 against 150).
                Select Case lv
                    Case 1
                        Return New skill(1, 12, 28, 50, 60)
                    Case 2
                        Return New skill(2, 12, 28, 70, 70)
                    Case 3
                        Return New skill(3, 12, 28, 90, 80)
                    Case 4
                        Return New skill(4, 12, 28, 110, 90)
                    Case 5
                        Return New skill(5, 12, 28, 130, 100)
                    Case 6
                        Return New skill(6, 12, 28, 150, 110)
                    Case 7
                        Return New skill(7, 12, 28, 170, 120)
                    Case 8
                        Return New skill(8, 12, 28, 190, 130)
                    Case 9
                        Return New skill(9, 12, 28, 210, 140)
                    Case 10
                        Return New skill(10, 12, 28, 230, 150)
                End Select
            ' For id 53 the fourth argument is 50 × lv for levels 1 to 4 (up to 200), then 300 at
            ' level 5, a step of 100. Its fifth argument stays 0 even though its third argument is
            ' nonzero.
            Case 53
                ' For levels 1 to 4 the fourth argument equals id 51's (50, 100, 150, 200). At
                ' level 5 the tables part: this table gives 300 and id 51 gives 250.
                Select Case lv
                    Case 1
                        Return New skill(1, 24, 46, 50, 0)
                    Case 2
                        Return New skill(2, 24, 46, 100, 0)
                    Case 3
                        Return New skill(3, 24, 46, 150, 0)
                    Case 4
                        Return New skill(4, 24, 46, 200, 0)
                    Case 5
                        ' The value 300 is what id 51 gives at level 6. Here it is reached one
                        ' level earlier, and no later row follows because level 5 is the last one.
                        Return New skill(5, 24, 46, 300, 0)
                End Select
            ' Same values as id 56 (30 × lv over five levels), with second argument 52.
            Case 57
                ' No other table uses second argument 52. This table and id 56 hold separate
                ' literals, so the shared 30 × lv values have to be edited in each table
                ' separately.
                Select Case lv
                    Case 1
                        Return New skill(1, 52, 0, 30, 0)
                    Case 2
                        Return New skill(2, 52, 0, 60, 0)
                    Case 3
                        Return New skill(3, 52, 0, 90, 0)
                    Case 4
                        Return New skill(4, 52, 0, 120, 0)
                    Case 5
                        Return New skill(5, 52, 0, 150, 0)
                End Select
            ' Id 10 has a negative fifth argument at every level, so adding it into a total lowers
            ' that total. The value falls by 5 per level to -20 at level 4, then by 4 per level to
            ' -40 at level 9, then by 2 to -42 at level 10. The fourth argument is 80 + 20 × lv,
            ' for example 100 at level 1 and 280 at level 10. Levels above 10 return Nothing.
            Case 10
                ' This is the only table with a negative fifth argument. Its fourth argument
                ' matches id 12's for all ten listed levels. The second and third arguments, 35
                ' and 36, appear in no other table.
                Select Case lv
                    Case 1
                        Return New skill(1, 35, 36, 100, -5)
                    Case 2
                        Return New skill(2, 35, 36, 120, -10)
                    Case 3
                        Return New skill(3, 35, 36, 140, -15)
                    Case 4
                        Return New skill(4, 35, 36, 160, -20)
                    Case 5
                        ' The step of the fifth argument changes from 5 to 4 here (-20 to -24). A
                        ' rule like -5 × lv would give -25 at this level.
                        Return New skill(5, 35, 36, 180, -24)
                    Case 6
                        Return New skill(6, 35, 36, 200, -28)
                    Case 7
                        Return New skill(7, 35, 36, 220, -32)
                    Case 8
                        Return New skill(8, 35, 36, 240, -36)
                    Case 9
                        Return New skill(9, 35, 36, 260, -40)
                    Case 10
                        ' The last step is 2 (-40 to -42), half the steps before it. By the -4 per
                        ' level rule of levels 5 to 9, level 10 would give -44.
                        Return New skill(10, 35, 36, 280, -42)
                End Select
            ' Id 8 has a negative fourth argument at every level, rising from -300 at level 1 to
            ' -100 at level 10. The first step is 40 (to -260) and every later step is 20. The
            ' fifth argument rises by 30 per level to 300 at level 8, then by 50 per level to 400
            ' at level 10.
            Case 8
                ' This is the only table with a negative fourth argument. Its third argument, 3,
                ' is shared with id 4, and its second argument, 28, with ids 29 and 31. The
                ' magnitude of the fourth argument shrinks as the level rises: level 1 gives -300
                ' and level 10 gives -100.
                Select Case lv
                    Case 1
                        Return New skill(1, 28, 3, -300, 100)
                    Case 2
                        ' The fourth argument rises by 40 here (-300 to -260), twice every later
                        ' step, so the values from level 2 on are -280 + 20 × lv.
                        Return New skill(2, 28, 3, -260, 130)
                    Case 3
                        Return New skill(3, 28, 3, -240, 160)
                    Case 4
                        Return New skill(4, 28, 3, -220, 190)
                    Case 5
                        ' The fifth argument rises by 20 here (190 to 210), not 30. Every other
                        ' step from level 1 to level 8 is 30, so the values after this row sit 10
                        ' below 70 + 30 × lv: level 8 gives 300, not 310.
                        Return New skill(5, 28, 3, -200, 210)
                    Case 6
                        Return New skill(6, 28, 3, -180, 240)
                    Case 7
                        Return New skill(7, 28, 3, -160, 270)
                    Case 8
                        Return New skill(8, 28, 3, -140, 300)
                    Case 9
                        ' From this row the fifth argument steps by 50 (300 to 350, then 400),
                        ' while the fourth keeps its step of 20.
                        Return New skill(9, 28, 3, -120, 350)
                    Case 10
                        Return New skill(10, 28, 3, -100, 400)
                End Select
            ' For id 9 the fourth argument is 5 × lv over ten levels. Id 34 shares second argument
            ' 21 but uses 20 × lv.
            Case 9
                ' Id 34 shares second argument 21, and its fourth argument is exactly four times
                ' this one at every level: level 3 gives 15 here and 60 there.
                Select Case lv
                    Case 1
                        Return New skill(1, 21, 0, 5, 0)
                    Case 2
                        Return New skill(2, 21, 0, 10, 0)
                    Case 3
                        Return New skill(3, 21, 0, 15, 0)
                    Case 4
                        Return New skill(4, 21, 0, 20, 0)
                    Case 5
                        Return New skill(5, 21, 0, 25, 0)
                    Case 6
                        Return New skill(6, 21, 0, 30, 0)
                    Case 7
                        Return New skill(7, 21, 0, 35, 0)
                    Case 8
                        Return New skill(8, 21, 0, 40, 0)
                    Case 9
                        Return New skill(9, 21, 0, 45, 0)
                    Case 10
                        Return New skill(10, 21, 0, 50, 0)
                End Select
            ' Ids 35, 36, 37, 38 and 39 share the fourth-argument sequence 1, 2, 4, 6, 8, 10, 12,
            ' 13, 14, 15 over ten levels. They differ only in the second argument (31, 30, 44, 45
            ' and 32). Each table holds its own copy, so editing one does not change the others.
            Case 35
                ' From level 2 to level 7 the value is 2 × lv - 2 (level 7 gives 12). From level 7
                ' to level 10 it is lv + 5 (level 10 gives 15). Level 1 fits neither rule and
                ' gives 1. No other table uses second argument 31.
                Select Case lv
                    Case 1
                        Return New skill(1, 31, 0, 1, 0)
                    Case 2
                        Return New skill(2, 31, 0, 2, 0)
                    Case 3
                        Return New skill(3, 31, 0, 4, 0)
                    Case 4
                        Return New skill(4, 31, 0, 6, 0)
                    Case 5
                        Return New skill(5, 31, 0, 8, 0)
                    Case 6
                        Return New skill(6, 31, 0, 10, 0)
                    Case 7
                        Return New skill(7, 31, 0, 12, 0)
                    Case 8
                        Return New skill(8, 31, 0, 13, 0)
                    Case 9
                        Return New skill(9, 31, 0, 14, 0)
                    Case 10
                        Return New skill(10, 31, 0, 15, 0)
                End Select
            ' Ids 60 and 61 produce identical rows over five levels: second argument 13 and fourth
            ' argument 3 × lv, reaching 15 at level 5. Id 19 also uses second argument 13 but
            ' gives lv instead, so the second argument alone does not identify a table.
            Case 60
                ' The fourth argument is 3 × lv, so level 4 gives 12. Ids 60 and 61 hold separate
                ' literals, and each call builds its own object even where the two ids return
                ' equal arguments.
                Select Case lv
                    Case 1
                        Return New skill(1, 13, 0, 3, 0)
                    Case 2
                        Return New skill(2, 13, 0, 6, 0)
                    Case 3
                        Return New skill(3, 13, 0, 9, 0)
                    Case 4
                        Return New skill(4, 13, 0, 12, 0)
                    Case 5
                        Return New skill(5, 13, 0, 15, 0)
                End Select
            ' Same sequence as id 35, with second argument 45.
            Case 38
                ' At any one lv, the rows of ids 35 to 39 differ only in the second argument. No
                ' other table uses 45, so it is the one value that tells this table's rows apart
                ' from the other four.
                Select Case lv
                    Case 1
                        Return New skill(1, 45, 0, 1, 0)
                    Case 2
                        Return New skill(2, 45, 0, 2, 0)
                    Case 3
                        Return New skill(3, 45, 0, 4, 0)
                    Case 4
                        Return New skill(4, 45, 0, 6, 0)
                    Case 5
                        Return New skill(5, 45, 0, 8, 0)
                    Case 6
                        Return New skill(6, 45, 0, 10, 0)
                    Case 7
                        Return New skill(7, 45, 0, 12, 0)
                    Case 8
                        Return New skill(8, 45, 0, 13, 0)
                    Case 9
                        Return New skill(9, 45, 0, 14, 0)
                    Case 10
                        Return New skill(10, 45, 0, 15, 0)
                End Select
            ' Same sequence as id 35, with second argument 30.
            Case 36
                ' No other table uses second argument 30. Level 8 gives 13, one more than level 7,
                ' where the step of 2 ends.
                Select Case lv
                    Case 1
                        Return New skill(1, 30, 0, 1, 0)
                    Case 2
                        Return New skill(2, 30, 0, 2, 0)
                    Case 3
                        Return New skill(3, 30, 0, 4, 0)
                    Case 4
                        Return New skill(4, 30, 0, 6, 0)
                    Case 5
                        Return New skill(5, 30, 0, 8, 0)
                    Case 6
                        Return New skill(6, 30, 0, 10, 0)
                    Case 7
                        Return New skill(7, 30, 0, 12, 0)
                    Case 8
                        Return New skill(8, 30, 0, 13, 0)
                    Case 9
                        Return New skill(9, 30, 0, 14, 0)
                    Case 10
                        Return New skill(10, 30, 0, 15, 0)
                End Select
            ' Same sequence as id 35, with second argument 44.
            Case 37
                ' No other table uses second argument 44. Level 10 gives 15, as in the four other
                ' copies of the sequence.
                Select Case lv
                    Case 1
                        Return New skill(1, 44, 0, 1, 0)
                    Case 2
                        Return New skill(2, 44, 0, 2, 0)
                    Case 3
                        Return New skill(3, 44, 0, 4, 0)
                    Case 4
                        Return New skill(4, 44, 0, 6, 0)
                    Case 5
                        Return New skill(5, 44, 0, 8, 0)
                    Case 6
                        Return New skill(6, 44, 0, 10, 0)
                    Case 7
                        Return New skill(7, 44, 0, 12, 0)
                    Case 8
                        Return New skill(8, 44, 0, 13, 0)
                    Case 9
                        Return New skill(9, 44, 0, 14, 0)
                    Case 10
                        Return New skill(10, 44, 0, 15, 0)
                End Select
            ' Same sequence as id 35, with second argument 32.
            Case 39
                ' No other table uses second argument 32. The rows match ids 35 to 38 level for
                ' level apart from that argument.
                Select Case lv
                    Case 1
                        Return New skill(1, 32, 0, 1, 0)
                    Case 2
                        Return New skill(2, 32, 0, 2, 0)
                    Case 3
                        Return New skill(3, 32, 0, 4, 0)
                    Case 4
                        Return New skill(4, 32, 0, 6, 0)
                    Case 5
                        Return New skill(5, 32, 0, 8, 0)
                    Case 6
                        Return New skill(6, 32, 0, 10, 0)
                    Case 7
                        Return New skill(7, 32, 0, 12, 0)
                    Case 8
                        Return New skill(8, 32, 0, 13, 0)
                    Case 9
                        Return New skill(9, 32, 0, 14, 0)
                    Case 10
                        Return New skill(10, 32, 0, 15, 0)
                End Select
            ' For id 34 the fourth argument is 20 × lv, giving 200 at level 10.
            Case 34
                ' For levels 1 to 5 the fourth argument equals id 31's (20 to 100). From level 6
                ' the tables part: this table keeps steps of 20 (120), while id 31 drops to steps
                ' of 10 (110).
                Select Case lv
                    Case 1
                        Return New skill(1, 21, 0, 20, 0)
                    Case 2
                        Return New skill(2, 21, 0, 40, 0)
                    Case 3
                        Return New skill(3, 21, 0, 60, 0)
                    Case 4
                        Return New skill(4, 21, 0, 80, 0)
                    Case 5
                        Return New skill(5, 21, 0, 100, 0)
                    Case 6
                        Return New skill(6, 21, 0, 120, 0)
                    Case 7
                        Return New skill(7, 21, 0, 140, 0)
                    Case 8
                        Return New skill(8, 21, 0, 160, 0)
                    Case 9
                        Return New skill(9, 21, 0, 180, 0)
                    Case 10
                        Return New skill(10, 21, 0, 200, 0)
                End Select
            ' Identical rows to id 60.
            Case 61
                ' Each call returns a new object even when id 60 gives the same arguments, so the
                ' two results can be changed independently.
                Select Case lv
                    Case 1
                        Return New skill(1, 13, 0, 3, 0)
                    Case 2
                        Return New skill(2, 13, 0, 6, 0)
                    Case 3
                        Return New skill(3, 13, 0, 9, 0)
                    Case 4
                        Return New skill(4, 13, 0, 12, 0)
                    Case 5
                        Return New skill(5, 13, 0, 15, 0)
                End Select
            Case 55
                Select Case lv
                    Case 1

                    Case 2

                    Case 3

                    Case 4

                    Case 5

                End Select
            ' For id 26 the fourth argument is 50 + 50 × lv: level 1 gives 100 and level 10 gives
            ' 550. Second argument 37 is also used by ids 12, 13 and 18, each with its own values.
            Case 26
                ' At every level the fourth argument is exactly 50 more than id 51's: level 1
                ' gives 100 against 50, and level 10 gives 550 against 500.
                Select Case lv
                    Case 1
                        Return New skill(1, 37, 0, 100, 0)
                    Case 2
                        Return New skill(2, 37, 0, 150, 0)
                    Case 3
                        Return New skill(3, 37, 0, 200, 0)
                    Case 4
                        Return New skill(4, 37, 0, 250, 0)
                    Case 5
                        Return New skill(5, 37, 0, 300, 0)
                    Case 6
                        Return New skill(6, 37, 0, 350, 0)
                    Case 7
                        Return New skill(7, 37, 0, 400, 0)
                    Case 8
                        Return New skill(8, 37, 0, 450, 0)
                    Case 9
                        Return New skill(9, 37, 0, 500, 0)
                    Case 10
                        Return New skill(10, 37, 0, 550, 0)
                End Select
            ' For id 27 the fourth argument is 5 × lv. It shares second argument 3 with id 1,
            ' which gives lv instead.
            Case 27
                ' The values equal those of ids 6 and 7 for levels 1 to 10. Ids 6 and 7 go on to
                ' level 20, so at lv 11 this table returns Nothing while they return 55.
                Select Case lv
                    Case 1
                        Return New skill(1, 3, 0, 5, 0)
                    Case 2
                        Return New skill(2, 3, 0, 10, 0)
                    Case 3
                        Return New skill(3, 3, 0, 15, 0)
                    Case 4
                        Return New skill(4, 3, 0, 20, 0)
                    Case 5
                        Return New skill(5, 3, 0, 25, 0)
                    Case 6
                        Return New skill(6, 3, 0, 30, 0)
                    Case 7
                        Return New skill(7, 3, 0, 35, 0)
                    Case 8
                        Return New skill(8, 3, 0, 40, 0)
                    Case 9
                        Return New skill(9, 3, 0, 45, 0)
                    Case 10
                        Return New skill(10, 3, 0, 50, 0)
                End Select
            ' Ids 63, 30 and 50 all use second argument 42 with 0 in the last two places. They
            ' differ only in how many levels are listed: 5 for id 63, 3 for id 30 and 10 for id
            ' 50. For example, id 30 at level 4 returns Nothing while id 50 at level 4 returns a
            ' skill.
            Case 63
                ' The table has five rows. getSkill(63, 5) returns a skill while getSkill(30, 5)
                ' returns Nothing, even though both would have the same arguments.
                Select Case lv
                    Case 1
                        Return New skill(1, 42, 0, 0, 0)
                    Case 2
                        Return New skill(2, 42, 0, 0, 0)
                    Case 3
                        Return New skill(3, 42, 0, 0, 0)
                    Case 4
                        Return New skill(4, 42, 0, 0, 0)
                    Case 5
                        Return New skill(5, 42, 0, 0, 0)
                End Select
            ' For id 29 the fourth argument is 40 + 10 × lv, from 50 to 140.
            Case 29
                ' The fourth argument equals id 13's at every listed level, but the third and
                ' fifth are 0 here. At level 5, id 13 gives (5, 37, 38, 90, 97) and this table
                ' gives (5, 28, 0, 90, 0). Second argument 28 is shared with ids 8 and 31.
                Select Case lv
                    Case 1
                        Return New skill(1, 28, 0, 50, 0)
                    Case 2
                        Return New skill(2, 28, 0, 60, 0)
                    Case 3
                        Return New skill(3, 28, 0, 70, 0)
                    Case 4
                        Return New skill(4, 28, 0, 80, 0)
                    Case 5
                        Return New skill(5, 28, 0, 90, 0)
                    Case 6
                        Return New skill(6, 28, 0, 100, 0)
                    Case 7
                        Return New skill(7, 28, 0, 110, 0)
                    Case 8
                        Return New skill(8, 28, 0, 120, 0)
                    Case 9
                        Return New skill(9, 28, 0, 130, 0)
                    Case 10
                        Return New skill(10, 28, 0, 140, 0)
                End Select
            ' For id 28 the fourth argument is 5 × lv. Id 52 shares second argument 41 but uses 25
            ' + 5 × lv.
            Case 28
                ' Id 52 gives exactly 25 more at every level: level 1 gives 5 here and 30 there,
                ' and level 10 gives 50 and 75.
                Select Case lv
                    Case 1
                        Return New skill(1, 41, 0, 5, 0)
                    Case 2
                        Return New skill(2, 41, 0, 10, 0)
                    Case 3
                        Return New skill(3, 41, 0, 15, 0)
                    Case 4
                        Return New skill(4, 41, 0, 20, 0)
                    Case 5
                        Return New skill(5, 41, 0, 25, 0)
                    Case 6
                        Return New skill(6, 41, 0, 30, 0)
                    Case 7
                        Return New skill(7, 41, 0, 35, 0)
                    Case 8
                        Return New skill(8, 41, 0, 40, 0)
                    Case 9
                        Return New skill(9, 41, 0, 45, 0)
                    Case 10
                        Return New skill(10, 41, 0, 50, 0)
                End Select
            ' For id 31 the fourth argument is 20 × lv up to level 5 (100), then rises by 10 per
            ' level to 150 at level 10. The fifth argument is 50 × lv, reaching 500 at level 10.
            Case 31
                ' Up to level 5 the fifth argument is exactly two and a half times the fourth (100
                ' and 250 at level 5). After that the fourth slows to steps of 10 while the fifth
                ' keeps steps of 50, so level 10 gives 150 and 500.
                Select Case lv
                    Case 1
                        Return New skill(1, 28, 12, 20, 50)
                    Case 2
                        Return New skill(2, 28, 12, 40, 100)
                    Case 3
                        Return New skill(3, 28, 12, 60, 150)
                    Case 4
                        Return New skill(4, 28, 12, 80, 200)
                    Case 5
                        Return New skill(5, 28, 12, 100, 250)
                    Case 6
                        Return New skill(6, 28, 12, 110, 300)
                    Case 7
                        Return New skill(7, 28, 12, 120, 350)
                    Case 8
                        Return New skill(8, 28, 12, 130, 400)
                    Case 9
                        Return New skill(9, 28, 12, 140, 450)
                    Case 10
                        Return New skill(10, 28, 12, 150, 500)
                End Select
            ' Only three levels are listed, with the same row shape as id 63. Level 4 and above
            ' return Nothing.
            Case 30
                ' Three rows is the fewest of any table here that returns skills. getSkill(30, 3)
                ' returns a skill, and every higher level ends at the final Return Nothing.
                Select Case lv
                    Case 1
                        Return New skill(1, 42, 0, 0, 0)
                    Case 2
                        Return New skill(2, 42, 0, 0, 0)
                    Case 3
                        Return New skill(3, 42, 0, 0, 0)
                End Select
            ' For id 62 the fourth argument is 36 × lv, reaching 180 at level 5.
            Case 62
                ' No other table uses second argument 55. Level 3 gives 108, and each step is 36.
                Select Case lv
                    Case 1
                        Return New skill(1, 55, 0, 36, 0)
                    Case 2
                        Return New skill(2, 55, 0, 72, 0)
                    Case 3
                        Return New skill(3, 55, 0, 108, 0)
                    Case 4
                        Return New skill(4, 55, 0, 144, 0)
                    Case 5
                        Return New skill(5, 55, 0, 180, 0)
                End Select
            ' For id 32 the fourth argument is 58 + 2 × lv through level 8 (74), then 78 at level
            ' 9 and 80 at level 10.
            Case 32
                ' No other table uses second argument 43. The step into level 9 is 4 (74 to 78),
                ' where 58 + 2 × lv would give 76. The step into level 10 is 2 again.
                Select Case lv
                    Case 1
                        Return New skill(1, 43, 0, 60, 0)
                    Case 2
                        Return New skill(2, 43, 0, 62, 0)
                    Case 3
                        Return New skill(3, 43, 0, 64, 0)
                    Case 4
                        Return New skill(4, 43, 0, 66, 0)
                    Case 5
                        Return New skill(5, 43, 0, 68, 0)
                    Case 6
                        Return New skill(6, 43, 0, 70, 0)
                    Case 7
                        Return New skill(7, 43, 0, 72, 0)
                    Case 8
                        Return New skill(8, 43, 0, 74, 0)
                    Case 9
                        Return New skill(9, 43, 0, 78, 0)
                    Case 10
                        Return New skill(10, 43, 0, 80, 0)
                End Select
            ' For id 59 the fourth argument is 14 × lv over five levels, reaching 70 at level 5.
            ' Id 58 has the same values with second argument 53.
            Case 59
                ' No other table uses second argument 54. Each step is 14, so level 3 gives 42,
                ' the same as id 58 at that level.
                Select Case lv
                    Case 1
                        Return New skill(1, 54, 0, 14, 0)
                    Case 2
                        Return New skill(2, 54, 0, 28, 0)
                    Case 3
                        Return New skill(3, 54, 0, 42, 0)
                    Case 4
                        Return New skill(4, 54, 0, 56, 0)
                    Case 5
                        Return New skill(5, 54, 0, 70, 0)
                End Select
            ' For id 52 the fourth argument is 25 + 5 × lv, from 30 to 75.
            Case 52
                ' Each row is id 28's value plus 25, so level 6 gives 55 here and 30 there. Both
                ' tables use second argument 41.
                Select Case lv
                    Case 1
                        Return New skill(1, 41, 0, 30, 0)
                    Case 2
                        Return New skill(2, 41, 0, 35, 0)
                    Case 3
                        Return New skill(3, 41, 0, 40, 0)
                    Case 4
                        Return New skill(4, 41, 0, 45, 0)
                    Case 5
                        Return New skill(5, 41, 0, 50, 0)
                    Case 6
                        Return New skill(6, 41, 0, 55, 0)
                    Case 7
                        Return New skill(7, 41, 0, 60, 0)
                    Case 8
                        Return New skill(8, 41, 0, 65, 0)
                    Case 9
                        Return New skill(9, 41, 0, 70, 0)
                    Case 10
                        Return New skill(10, 41, 0, 75, 0)
                End Select
            ' Id 54 returns fourth argument 30 at all five levels.
            Case 54
                ' The constant 30 equals the level 1 value of ids 56 and 57, but unlike those
                ' tables it does not grow with the level. No other table uses second argument 50.
                Select Case lv
                    Case 1
                        Return New skill(1, 50, 0, 30, 0)
                    Case 2
                        Return New skill(2, 50, 0, 30, 0)
                    Case 3
                        Return New skill(3, 50, 0, 30, 0)
                    Case 4
                        Return New skill(4, 50, 0, 30, 0)
                    Case 5
                        Return New skill(5, 50, 0, 30, 0)
                End Select
            ' For id 51 the fourth argument is 50 × lv. It shares second argument 12 with ids 25
            ' and 11.
            Case 51
                ' The fourth argument equals id 53's for levels 1 to 4 and is 50 less than id 26's
                ' at every level. Level 5 gives 250 here, 300 in id 53 and 300 in id 26.
                Select Case lv
                    Case 1
                        Return New skill(1, 12, 0, 50, 0)
                    Case 2
                        Return New skill(2, 12, 0, 100, 0)
                    Case 3
                        Return New skill(3, 12, 0, 150, 0)
                    Case 4
                        Return New skill(4, 12, 0, 200, 0)
                    Case 5
                        Return New skill(5, 12, 0, 250, 0)
                    Case 6
                        Return New skill(6, 12, 0, 300, 0)
                    Case 7
                        Return New skill(7, 12, 0, 350, 0)
                    Case 8
                        Return New skill(8, 12, 0, 400, 0)
                    Case 9
                        Return New skill(9, 12, 0, 450, 0)
                    Case 10
                        Return New skill(10, 12, 0, 500, 0)
                End Select
            ' For id 48 the fourth argument is 2 × lv and the fifth is 5 × lv. Its third argument
            ' 28 is shared with ids 11, 47 and 49.
            Case 48
                ' In ids 47, 48 and 49 the second argument equals the id; no other table does
                ' this. Here the fifth argument is two and a half times the fourth at every level
                ' (level 4 gives 8 and 20). Id 47's fifth argument is always 10 more than this
                ' table's.
                Select Case lv
                    Case 1
                        Return New skill(1, 48, 28, 2, 5)
                    Case 2
                        Return New skill(2, 48, 28, 4, 10)
                    Case 3
                        Return New skill(3, 48, 28, 6, 15)
                    Case 4
                        Return New skill(4, 48, 28, 8, 20)
                    Case 5
                        Return New skill(5, 48, 28, 10, 25)
                    Case 6
                        Return New skill(6, 48, 28, 12, 30)
                    Case 7
                        Return New skill(7, 48, 28, 14, 35)
                    Case 8
                        Return New skill(8, 48, 28, 16, 40)
                    Case 9
                        Return New skill(9, 48, 28, 18, 45)
                    Case 10
                        Return New skill(10, 48, 28, 20, 50)
                End Select
            ' For id 49 the fourth argument is 18 + 2 × lv up to level 6 (30). From level 7 it is
            ' 20 + 2 × lv, giving 34 at level 7 and 40 at level 10. The fifth argument is 4 + 2 ×
            ' lv, from 6 to 24.
            Case 49
                ' The fourth argument is id 48's plus 18 for levels 1 to 6 and plus 20 from level
                ' 7. Likewise it exceeds this table's own fifth argument by 14 up to level 6 (20
                ' against 6 at level 1) and by 16 from level 7 (34 against 18).
                Select Case lv
                    Case 1
                        Return New skill(1, 49, 28, 20, 6)
                    Case 2
                        Return New skill(2, 49, 28, 22, 8)
                    Case 3
                        Return New skill(3, 49, 28, 24, 10)
                    Case 4
                        Return New skill(4, 49, 28, 26, 12)
                    Case 5
                        Return New skill(5, 49, 28, 28, 14)
                    Case 6
                        Return New skill(6, 49, 28, 30, 16)
                    Case 7
                        ' The fourth argument jumps by 4 here (30 to 34), the same jump ids 3, 4
                        ' and 40 make at level 7. The fifth keeps its step of 2.
                        Return New skill(7, 49, 28, 34, 18)
                    Case 8
                        Return New skill(8, 49, 28, 36, 20)
                    Case 9
                        Return New skill(9, 49, 28, 38, 22)
                    Case 10
                        Return New skill(10, 49, 28, 40, 24)
                End Select
            ' Same values as id 59 (14 × lv over five levels), with second argument 53.
            Case 58
                ' No other table uses second argument 53. The values match id 59 row for row, but
                ' the literals are separate, so editing one table leaves the other as it is.
                Select Case lv
                    Case 1
                        Return New skill(1, 53, 0, 14, 0)
                    Case 2
                        Return New skill(2, 53, 0, 28, 0)
                    Case 3
                        Return New skill(3, 53, 0, 42, 0)
                    Case 4
                        Return New skill(4, 53, 0, 56, 0)
                    Case 5
                        Return New skill(5, 53, 0, 70, 0)
                End Select
            ' For id 46 the fourth argument is 4 × lv, giving 40 at level 10.
            Case 46
                ' No other table uses second argument 8. The fourth argument is twice id 48's at
                ' every level, so level 5 gives 20 here and 10 there.
                Select Case lv
                    Case 1
                        Return New skill(1, 8, 0, 4, 0)
                    Case 2
                        Return New skill(2, 8, 0, 8, 0)
                    Case 3
                        Return New skill(3, 8, 0, 12, 0)
                    Case 4
                        Return New skill(4, 8, 0, 16, 0)
                    Case 5
                        Return New skill(5, 8, 0, 20, 0)
                    Case 6
                        Return New skill(6, 8, 0, 24, 0)
                    Case 7
                        Return New skill(7, 8, 0, 28, 0)
                    Case 8
                        Return New skill(8, 8, 0, 32, 0)
                    Case 9
                        Return New skill(9, 8, 0, 36, 0)
                    Case 10
                        Return New skill(10, 8, 0, 40, 0)
                End Select
            ' Same row shape as id 63, but with ten levels listed.
            Case 50
                ' Of the three tables with this row shape, only this one answers levels 6 to 10.
                ' getSkill(50, 8) returns a skill, while ids 63 and 30 return Nothing at that
                ' level.
                Select Case lv
                    Case 1
                        Return New skill(1, 42, 0, 0, 0)
                    Case 2
                        Return New skill(2, 42, 0, 0, 0)
                    Case 3
                        Return New skill(3, 42, 0, 0, 0)
                    Case 4
                        Return New skill(4, 42, 0, 0, 0)
                    Case 5
                        Return New skill(5, 42, 0, 0, 0)
                    Case 6
                        Return New skill(6, 42, 0, 0, 0)
                    Case 7
                        Return New skill(7, 42, 0, 0, 0)
                    Case 8
                        Return New skill(8, 42, 0, 0, 0)
                    Case 9
                        Return New skill(9, 42, 0, 0, 0)
                    Case 10
                        Return New skill(10, 42, 0, 0, 0)
                End Select
            ' Id 47 has the same fourth argument as id 48 (2 × lv). Its fifth argument is 10 + 5 ×
            ' lv, from 15 to 60.
            Case 47
                ' The fourth argument matches id 48's, and the fifth is 10 higher. The gap between
                ' fifth and fourth widens from 13 at level 1 (15 against 2) to 40 at level 10 (60
                ' against 20).
                Select Case lv
                    Case 1
                        Return New skill(1, 47, 28, 2, 15)
                    Case 2
                        Return New skill(2, 47, 28, 4, 20)
                    Case 3
                        Return New skill(3, 47, 28, 6, 25)
                    Case 4
                        Return New skill(4, 47, 28, 8, 30)
                    Case 5
                        Return New skill(5, 47, 28, 10, 35)
                    Case 6
                        Return New skill(6, 47, 28, 12, 40)
                    Case 7
                        Return New skill(7, 47, 28, 14, 45)
                    Case 8
                        Return New skill(8, 47, 28, 16, 50)
                    Case 9
                        Return New skill(9, 47, 28, 18, 55)
                    Case 10
                        Return New skill(10, 47, 28, 20, 60)
                End Select
        End Select
        ' Reached whenever no Case matched the id, or the id matched but no row matched lv.
        ' Callers see Nothing, not an exception.
        Return Nothing
    End Function

#End Region

#End Region


End Class
