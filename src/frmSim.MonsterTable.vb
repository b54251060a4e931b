Partial Public Class frmSim
    Inherits Form

    ''' <summary>
    ''' Returns a new monster for an id from 1 to 496, and Nothing for any other id. Every call runs
    ''' the constructor again, so a caller can change the object it gets back without touching later
    ''' lookups. The same holds for rows that share identical values under different ids.
    ''' </summary>
    Private Function getMonster(ByVal id As Integer) As monster
        ' The id is the only key. Names repeat, for example ids 214 and 317 and ids 282 and 283. A
        ' lookup keyed by name would therefore lose rows.
        Select Case id
            ' In every row the second constructor argument repeats the Case value. Keep the two
            ' equal when adding or renumbering rows, because the object carries its own copy of
            ' the id.
            Case 1
                ' In most rows the eleventh argument decides where a -1 and a +1 sit among the
                ' five values after it. For an eleventh value k, the -1 goes to slot ((k + 1) Mod
                ' 5) + 1 of the five and the +1 to the next slot, wrapping from the fifth slot to
                ' the first. Here k is 2, so the -1 lands in slot ((2 + 1) Mod 5) + 1 = 4 and the
                ' +1 in slot 5, which gives 0, 0, 0, -1, 1. Rows whose five values are all 0, or
                ' are fractions, do not follow this rule.
                Return New monster("Small Aibatt", 1, 1, 2, 120, 120, 0, 40, 3, 3, 2, 0, 0, 0, -1, 1, 46, 1, False, False, False, False, 4, 0.5)
            Case 2
                ' This row differs from id 1 only in the name, the id and the fifth and sixth
                ' arguments, which rise from 120 to 148, a step of 28. The third, fourth and
                ' seventeenth arguments stay at 1, 2 and 46, so two rows in a run can share every
                ' value except one pair.
                Return New monster("Aibatt", 2, 1, 2, 148, 148, 0, 40, 3, 3, 2, 0, 0, 0, -1, 1, 46, 1, False, False, False, False, 4, 0.5)
            Case 3
                ' Within this first run the third argument goes 1, 1, 2 and then 5 for id 4, and
                ' the fourth goes 2, 2, 3 and then 40. The row in fourth position sits far above
                ' the other three. Code that reads these columns should not assume even spacing
                ' between the rows of a run.
                Return New monster("Captain Aibatt", 3, 2, 3, 190, 190, 0, 40, 5, 5, 2, 0, 0, 0, -1, 1, 48, 1, False, False, False, False, 4, 0.5)
            ' Ids 1 to 160 come in runs of four, and every multiple of four has the twentieth
            ' argument True with 0 and 1800 at the end. The other three rows in each run have it
            ' False with 4 and 0.5. Inserting or removing a row here would shift that alignment
            ' for every later id.
            Case 4
                ' The fifth argument is 1.5 times the sixth: 14326 × 1.5 = 21489. The eleventh
                ' argument is 4, so the -1 goes to slot ((4 + 1) Mod 5) + 1 = 1 and the +1 to slot
                ' 2. A row with both the twentieth and twenty-first arguments True ends in 0 and
                ' 3600 instead of 0 and 1800, as ids 161 and 367 show.
                Return New monster("Giant Aibatt", 4, 5, 40, 21489, 14326, 0, 60, 9, 10, 4, -1, 1, 0, 0, 0, 242, 1, False, True, False, False, 0, 1800)
            Case 5
                ' An eleventh argument of 5 puts the -1 in slot ((5 + 1) Mod 5) + 1 = 2 and the +1
                ' in slot 3, giving the 0, -1, 1, 0, 0 seen here. Ids 5 to 7 keep the same
                ' eleventh value while id 8 switches to 1, so the layout is set row by row and not
                ' once per run.
                Return New monster("Small Mushpang", 5, 3, 4, 305, 305, 0, 40, 6, 6, 5, 0, -1, 1, 0, 0, 52, 1, False, False, False, False, 4, 0.5)
            Case 6
                Return New monster("Mushpang", 6, 3, 5, 348, 348, 0, 40, 6, 6, 5, 0, -1, 1, 0, 0, 52, 1, False, False, False, False, 4, 0.5)
            Case 7
                Return New monster("Captain Mushpang", 7, 4, 7, 373, 373, 0, 40, 8, 7, 5, 0, -1, 1, 0, 0, 56, 1, False, False, False, False, 4, 0.5)
            ' This row repeats the fifth/sixth relation of id 4: 19764 × 1.5 = 29646.
            Case 8
                Return New monster("Giant Mushpang", 8, 6, 56, 29646, 19764, 0, 70, 14, 15, 1, 0, 0, -1, 1, 0, 316, 1, False, True, False, False, 0, 1800)
            Case 9
                ' With an eleventh argument of 3 the -1 falls in slot ((3 + 1) Mod 5) + 1 = 5, and
                ' the +1 wraps around to slot 1, giving 1, 0, 0, 0, -1. Among the five values of
                ' the eleventh argument, this is the only one whose pair straddles the end of the
                ' five slots.
                Return New monster("Small Burudeng", 9, 5, 9, 745, 745, 0, 40, 9, 8, 3, 1, 0, 0, 0, -1, 70, 1, False, False, False, False, 4, 0.5)
            Case 10
                ' Ids 9 and 10 match in every argument except the name, the id and the
                ' seventeenth, which goes from 70 to 72. Ids 1 and 2 differ instead in the fifth
                ' and sixth, so which column changes between the first two rows of a run varies
                ' from run to run.
                Return New monster("Burudeng", 10, 5, 9, 745, 745, 0, 40, 9, 8, 3, 1, 0, 0, 0, -1, 72, 1, False, False, False, False, 4, 0.5)
            Case 11
                Return New monster("Captain Burudeng", 11, 6, 11, 793, 793, 0, 40, 10, 9, 3, 1, 0, 0, 0, -1, 74, 1, False, False, False, False, 4, 0.5)
            Case 12
                ' The fifth and sixth arguments are equal here at 24323, while ids 4 and 8 in the
                ' same position keep a 1.5 ratio. The seventh argument is 1 here for the first
                ' time in the table; every row from id 1 to id 11 has 0 there.
                Return New monster("Giant Burudeng", 12, 9, 66, 24323, 24323, 1, 70, 24, 20, 2, 0, 0, 0, -1, 1, 386, 1, False, True, False, False, 0, 1800)
            Case 13
                ' Id 13 uses an eleventh argument of 4, id 14 in the same run uses 5, and id 15
                ' goes back to 4. Taking the layout from the first row of a run and applying it to
                ' the rest would give wrong values for id 14.
                Return New monster("Small Pukepuke", 13, 7, 12, 1112, 1112, 0, 40, 11, 10, 4, -1, 1, 0, 0, 0, 90, 1, False, False, False, False, 4, 0.5)
            Case 14
                Return New monster("Pukepuke", 14, 7, 13, 1112, 1112, 0, 40, 11, 10, 5, 0, -1, 1, 0, 0, 92, 1, False, False, False, False, 4, 0.5)
            Case 15
                Return New monster("Captain Pukepuke", 15, 8, 13, 1180, 1180, 1, 40, 13, 11, 4, -1, 1, 0, 0, 0, 96, 1, False, False, False, False, 4, 0.5)
            Case 16
                Return New monster("Giant Pukepuke", 16, 11, 81, 31556, 31556, 1, 70, 26, 25, 5, 0, -1, 1, 0, 0, 450, 1, False, True, False, False, 0, 1800)
            Case 17
                Return New monster("Small Peakyturtle", 17, 8, 13, 1370, 1370, 1, 40, 14, 13, 1, 0, 0, -1, 1, 0, 100, 1, False, False, False, False, 4, 0.5)
            Case 18
                Return New monster("Peakyturtle", 18, 8, 14, 1370, 1370, 1, 40, 14, 13, 3, 1, 0, 0, 0, -1, 104, 1, False, False, False, False, 4, 0.5)
            Case 19
                Return New monster("Captain Peakyturtle", 19, 9, 14, 1445, 1445, 1, 40, 14, 14, 1, 0, 0, -1, 1, 0, 116, 1, False, False, False, False, 4, 0.5)
            Case 20
                ' The seventeenth argument, 1094, is more than twice that of ids 16 and 24, which
                ' have 450 and 512. This column does not grow steadily across the rows in fourth
                ' position.
                Return New monster("Giant Peakyturtle", 20, 12, 91, 36132, 36132, 1, 70, 30, 30, 3, 1, 0, 0, 0, -1, 1094, 1, False, True, False, False, 0, 1800)
            Case 21
                Return New monster("Urchin Demian", 21, 9, 14, 1454, 1454, 1, 40, 15, 14, 2, 0, 0, 0, -1, 1, 116, 1, False, False, False, False, 4, 0.5)
            Case 22
                Return New monster("Demian", 22, 9, 15, 1454, 1454, 1, 40, 15, 14, 5, 0, -1, 1, 0, 0, 116, 1, False, False, False, False, 4, 0.5)
            Case 23
                Return New monster("Bad Demian", 23, 10, 15, 1529, 1529, 1, 40, 17, 15, 2, 0, 0, 0, -1, 1, 120, 1, False, False, False, False, 4, 0.5)
            Case 24
                Return New monster("Giant Demian", 24, 13, 102, 39177, 39177, 1, 70, 34, 35, 5, 0, -1, 1, 0, 0, 512, 1, False, True, False, False, 0, 1800)
            Case 25
                ' The eighth argument drops here from 40 to 21. From id 25 to id 115, the rows
                ' whose id is not a multiple of four raise it by exactly one per row, from 21 up
                ' to 89, which is 69 rows and 69 values. The rows in fourth position in between
                ' carry their own values from 70 upward. Inserting or removing a row in that
                ' stretch would break the one-per-row step.
                Return New monster("Small Doridoma", 25, 11, 18, 1851, 1851, 1, 21, 18, 17, 1, 0, 0, -1, 1, 0, 148, 1, False, False, False, False, 4, 0.5)
            Case 26
                Return New monster("Doridoma", 26, 11, 18, 1851, 1851, 1, 22, 18, 17, 3, 1, 0, 0, 0, -1, 158, 1, False, False, False, False, 4, 0.5)
            Case 27
                Return New monster("Captain Doridoma", 27, 12, 20, 1939, 1939, 1, 23, 19, 18, 1, 0, 0, -1, 1, 0, 174, 1, False, False, False, False, 4, 0.5)
            Case 28
                Return New monster("Giant Doridoma", 28, 15, 132, 47784, 47784, 1, 70, 36, 35, 3, 1, 0, 0, 0, -1, 572, 1, False, True, False, False, 0, 1800)
            Case 29
                Return New monster("Young Lawolf", 29, 13, 22, 2297, 2297, 1, 24, 20, 19, 4, -1, 1, 0, 0, 0, 190, 1, False, False, False, False, 4, 0.5)
            Case 30
                Return New monster("Lawolf", 30, 13, 23, 2297, 2297, 1, 25, 20, 19, 2, 0, 0, 0, -1, 1, 196, 1, False, False, False, False, 4, 0.5)
            Case 31
                Return New monster("Grownup Lawolf", 31, 14, 25, 2398, 2398, 1, 26, 21, 20, 4, -1, 1, 0, 0, 0, 206, 1, False, False, False, False, 4, 0.5)
            Case 32
                Return New monster("Giant Lawolf", 32, 17, 168, 52852, 52852, 2, 70, 38, 40, 2, 0, 0, 0, -1, 1, 630, 1, False, True, False, False, 0, 1800)
            Case 33
                ' The seventeenth argument steps by 10 and then 20 within this run (230, 240,
                ' 260). In the earlier runs the steps are between 0 and 16, so no fixed increment
                ' links the rows of a run in this column.
                Return New monster("1st Class Fefern", 33, 15, 29, 2320, 2320, 1, 27, 22, 22, 5, 0, -1, 1, 0, 0, 230, 1, False, False, False, False, 4, 0.5)
            Case 34
                Return New monster("Fefern", 34, 15, 30, 2320, 2320, 1, 28, 22, 22, 1, 0, 0, -1, 1, 0, 240, 1, False, False, False, False, 4, 0.5)
            Case 35
                Return New monster("2nd Class Fefern", 35, 16, 32, 2415, 2415, 2, 29, 24, 23, 5, 0, -1, 1, 0, 0, 260, 1, False, False, False, False, 4, 0.5)
            Case 36
                Return New monster("Giant Fefern", 36, 19, 214, 52145, 52145, 2, 70, 41, 40, 1, 0, 0, -1, 1, 0, 684, 1, False, True, False, False, 0, 1800)
            Case 37
                Return New monster("Cute Nyangnyang", 37, 17, 36, 3080, 3080, 2, 30, 24, 25, 4, -1, 1, 0, 0, 0, 278, 1, False, False, False, False, 4, 0.5)
            Case 38
                Return New monster("Nyangnyang", 38, 17, 38, 3080, 3080, 2, 31, 24, 25, 3, 1, 0, 0, 0, -1, 288, 1, False, False, False, False, 4, 0.5)
            Case 39
                Return New monster("Creep Nyangnyang", 39, 18, 41, 3197, 3197, 2, 32, 26, 26, 4, -1, 1, 0, 0, 0, 308, 1, False, False, False, False, 4, 0.5)
            Case 40
                Return New monster("Giant Nyangnyang", 40, 21, 280, 65032, 65032, 3, 70, 43, 40, 3, 1, 0, 0, 0, -1, 746, 1, False, True, False, False, 0, 1800)
            Case 41
                Return New monster("Bang", 41, 19, 46, 2994, 2994, 2, 33, 26, 27, 3, 1, 0, 0, 0, -1, 334, 1, False, False, False, False, 4, 0.5)
            Case 42
                Return New monster("Captain Bang", 42, 19, 48, 2994, 2994, 2, 34, 26, 27, 5, 0, -1, 1, 0, 0, 340, 1, False, False, False, False, 4, 0.5)
            Case 43
                Return New monster("Boss Bang", 43, 20, 53, 3101, 3101, 2, 35, 28, 28, 3, 1, 0, 0, 0, -1, 354, 1, False, False, False, False, 4, 0.5)
            Case 44
                Return New monster("Giant Bang", 44, 23, 367, 63106, 63106, 3, 70, 45, 50, 5, 0, -1, 1, 0, 0, 802, 1, False, True, False, False, 0, 1800)
            ' The nineteenth argument is True here while the twentieth stays False, and the row
            ' still ends in 4 and 0.5. The nineteenth does not follow the pattern of the other
            ' three Booleans.
            Case 45
                Return New monster("Small Wagsaac", 45, 21, 61, 3802, 3802, 3, 36, 29, 31, 5, 0, -1, 1, 0, 0, 412, 1, True, False, False, False, 4, 0.5)
            Case 46
                Return New monster("Wagsaac", 46, 21, 63, 3802, 3802, 3, 37, 29, 31, 1, 0, 0, -1, 1, 0, 416, 1, False, False, False, False, 4, 0.5)
            Case 47
                ' In this run ids 45 and 47 both have the nineteenth argument True, while id 46
                ' between them has it False. Across the table the nineteenth is True only on rows
                ' whose twentieth is False, and those rows still end in 4 and 0.5. The nineteenth
                ' therefore plays no part in which last two arguments a row gets.
                Return New monster("Captain Wagsaac", 47, 22, 69, 3928, 3928, 3, 38, 31, 32, 5, 0, -1, 1, 0, 0, 432, 1, True, False, False, False, 4, 0.5)
            Case 48
                Return New monster("Giant Wagsaac", 48, 25, 479, 75204, 75204, 3, 70, 48, 50, 1, 0, 0, -1, 1, 0, 862, 1, False, True, False, False, 0, 1800)
            Case 49
                Return New monster("Small Mia", 49, 23, 79, 3921, 3921, 3, 39, 31, 33, 2, 0, 0, 0, -1, 1, 428, 1, False, False, False, False, 4, 0.5)
            Case 50
                Return New monster("Mia", 50, 23, 83, 3921, 3921, 3, 40, 31, 33, 4, -1, 1, 0, 0, 0, 432, 1, False, False, False, False, 4, 0.5)
            Case 51
                Return New monster("Captain Mia", 51, 24, 90, 4044, 4044, 3, 41, 33, 34, 2, 0, 0, 0, -1, 1, 448, 1, False, False, False, False, 4, 0.5)
            Case 52
                ' The eighth argument of the rows in fourth position leaves 70 for the first time
                ' here, at 75. Through id 72 it moves between 75 and 80 (75, 75, 80, 75, 80, 75),
                ' so in this column it does not rise with the id. The seventeenth also jumps, to
                ' 1534 against 862 for id 48.
                Return New monster("Giant Mia", 52, 27, 632, 82948, 82948, 4, 75, 50, 50, 4, -1, 1, 0, 0, 0, 1534, 1, False, True, False, False, 0, 1800)
            Case 53
                Return New monster("Stale Mr. Pumpkin", 53, 25, 103, 4454, 4454, 3, 42, 34, 36, 1, 0, 0, -1, 1, 0, 444, 1, False, False, False, False, 4, 0.5)
            Case 54
                Return New monster("Mr. Pumpkin", 54, 25, 108, 4454, 4454, 3, 43, 34, 36, 1, 0, 0, -1, 1, 0, 448, 1, True, False, False, False, 4, 0.5)
            Case 55
                Return New monster("Rotten Mr Pumpkin", 55, 26, 119, 4586, 4586, 4, 44, 36, 37, 1, 0, 0, -1, 1, 0, 464, 1, False, False, False, False, 4, 0.5)
            Case 56
                Return New monster("Giant Mr. Pumpkin", 56, 29, 821, 88035, 88035, 5, 75, 53, 50, 5, 0, -1, 1, 0, 0, 898, 1, False, True, False, False, 0, 1800)
            Case 57
                Return New monster("Red Mantis C", 57, 27, 136, 4601, 4601, 4, 45, 37, 39, 3, 1, 0, 0, 0, -1, 500, 1, False, False, False, False, 4, 0.5)
            Case 58
                Return New monster("Red Mantis B", 58, 27, 143, 4601, 4601, 4, 46, 37, 39, 3, 1, 0, 0, 0, -1, 504, 1, False, False, False, False, 4, 0.5)
            Case 59
                Return New monster("Red Mantis A", 59, 28, 156, 4730, 4730, 4, 47, 38, 40, 3, 1, 0, 0, 0, -1, 520, 1, False, False, False, False, 4, 0.5)
            Case 60
                Return New monster("Giant Red Mantis", 60, 31, 1060, 93121, 93121, 5, 80, 55, 60, 2, 0, 0, 0, -1, 1, 1038, 1, False, True, False, False, 0, 1800)
            Case 61
                Return New monster("Small Jack the Hammer", 61, 29, 177, 5003, 5003, 5, 48, 35, 41, 4, -1, 1, 0, 0, 0, 528, 1, False, False, False, False, 4, 0.5)
            Case 62
                Return New monster("Jack the Hammer", 62, 29, 185, 5003, 5003, 5, 49, 35, 41, 4, -1, 1, 0, 0, 0, 532, 1, True, False, False, False, 4, 0.5)
            Case 63
                Return New monster("Captain Jack the Hammer", 63, 30, 201, 5137, 5137, 5, 50, 37, 42, 4, -1, 1, 0, 0, 0, 548, 1, False, False, False, False, 4, 0.5)
            Case 64
                Return New monster("Giant Jack the Hammer", 64, 33, 1377, 101552, 101552, 6, 75, 57, 60, 3, 1, 0, 0, 0, -1, 1714, 1, False, True, False, False, 0, 1800)
            Case 65
                Return New monster("Small Giggle Box", 65, 31, 229, 5422, 5422, 5, 51, 38, 44, 3, 1, 0, 0, 0, -1, 558, 1, False, False, False, False, 4, 0.5)
            Case 66
                Return New monster("Giggle Box", 66, 31, 239, 5422, 5422, 5, 52, 38, 44, 3, 1, 0, 0, 0, -1, 562, 1, False, False, False, False, 4, 0.5)
            Case 67
                Return New monster("Captain Giggle Box", 67, 32, 261, 5560, 5560, 5, 53, 40, 45, 3, 1, 0, 0, 0, -1, 578, 1, False, False, False, False, 4, 0.5)
            Case 68
                Return New monster("Giant Giggle Box", 68, 35, 1779, 106638, 106638, 6, 80, 57, 60, 5, 0, -1, 1, 0, 0, 1774, 1, False, True, False, False, 0, 1800)
            Case 69
                Return New monster("Small Rock Muscle", 69, 33, 297, 5857, 5857, 6, 54, 41, 46, 5, 0, -1, 1, 0, 0, 586, 1, False, False, False, False, 4, 0.5)
            Case 70
                Return New monster("Rock Muscle", 70, 33, 311, 5857, 5857, 6, 55, 41, 46, 4, -1, 1, 0, 0, 0, 590, 1, False, False, False, False, 4, 0.5)
            Case 71
                Return New monster("Captain Rock Muscle", 71, 34, 338, 6000, 6000, 6, 56, 43, 47, 5, 0, -1, 1, 0, 0, 606, 1, False, False, False, False, 4, 0.5)
            Case 72
                Return New monster("Giant Rock Muscle", 72, 37, 2305, 113713, 113713, 7, 75, 60, 60, 4, -1, 1, 0, 0, 0, 1226, 1, False, True, False, False, 0, 1800)
            Case 73
                Return New monster("Small Hobo", 73, 35, 384, 6309, 6309, 6, 57, 43, 48, 2, 0, 0, 0, -1, 1, 616, 1, False, False, False, False, 4, 0.5)
            Case 74
                Return New monster("Hobo", 74, 35, 401, 6309, 6309, 6, 58, 43, 48, 1, 0, 0, -1, 1, 0, 620, 1, True, False, False, False, 4, 0.5)
            Case 75
                Return New monster("Captain Hobo", 75, 36, 437, 6457, 6457, 7, 59, 45, 49, 2, 0, 0, 0, -1, 1, 636, 1, False, False, False, False, 4, 0.5)
            ' Ids 162 to 249 also come in runs of four, starting at 162. Every fourth row from 165
            ' to 249 has the twentieth argument True with 0 and 1800. The other rows in each run
            ' have it False with 4 and 0.5.
            Case 76
                Return New monster("Giant Hobo", 76, 39, 2993, 118131, 118131, 8, 80, 68, 70, 1, 0, 0, -1, 1, 0, 1890, 1, False, True, False, False, 0, 1800)
            Case 77
                Return New monster("Small Dumb Bull", 77, 37, 497, 6605, 6605, 7, 60, 46, 50, 1, 0, 0, -1, 1, 0, 658, 1, False, False, False, False, 4, 0.5)
            Case 78
                Return New monster("Dumb Bull", 78, 37, 520, 6605, 6605, 7, 61, 46, 50, 5, 0, -1, 1, 0, 0, 662, 1, False, False, False, False, 4, 0.5)
            Case 79
                Return New monster("Captain Dumb Bull", 79, 38, 567, 6753, 6753, 7, 62, 48, 51, 1, 0, 0, -1, 1, 0, 678, 1, False, False, False, False, 4, 0.5)
            Case 80
                Return New monster("Giant Dumb Bull", 80, 41, 3748, 131912, 131912, 9, 90, 77, 70, 5, 0, -1, 1, 0, 0, 1956, 1, False, True, False, False, 0, 1800)
            Case 81
                Return New monster("Small Totemia", 81, 39, 646, 6675, 6675, 8, 63, 48, 54, 5, 0, -1, 1, 0, 0, 686, 1, False, False, False, False, 4, 0.5)
            Case 82
                Return New monster("Totemia", 82, 39, 675, 6675, 6675, 8, 64, 48, 54, 5, 0, -1, 1, 0, 0, 690, 1, False, False, False, False, 4, 0.5)
            Case 83
                Return New monster("Captain Totemia", 83, 40, 723, 6819, 6819, 8, 65, 50, 55, 5, 0, -1, 1, 0, 0, 706, 1, False, False, False, False, 4, 0.5)
            Case 84
                Return New monster("Giant Totemia", 84, 43, 4697, 136998, 136998, 9, 90, 77, 70, 3, 1, 0, 0, 0, -1, 1424, 1, False, True, False, False, 0, 1800)
            Case 85
                Return New monster("Maid Cardpuppet", 85, 41, 809, 8950, 8950, 9, 66, 51, 56, 2, 0, 0, 0, -1, 1, 728, 1, False, False, False, False, 4, 0.5)
            Case 86
                Return New monster("Cardpuppet", 86, 41, 845, 8950, 8950, 9, 67, 51, 56, 2, 0, 0, 0, -1, 1, 732, 1, True, False, False, False, 4, 0.5)
            Case 87
                Return New monster("Manager Cardpuppet", 87, 42, 905, 9135, 9135, 9, 68, 53, 57, 2, 0, 0, 0, -1, 1, 748, 1, False, False, False, False, 4, 0.5)
            Case 88
                ' The row in fourth position of this run has no Giant in its name, yet it has the
                ' twentieth argument True and ends in 0 and 1800 like its neighbours. That pattern
                ' follows the position in the run, not the name. Its eighth argument of 100
                ' repeats in ids 92, 96, 100, 104 and 108.
                Return New monster("Boss Cardpuppet", 88, 45, 5885, 144760, 144760, 10, 100, 85, 70, 4, -1, 1, 0, 0, 0, 1488, 1, False, True, False, False, 0, 1800)
            Case 89
                Return New monster("Small Tombstone Bearer", 89, 43, 1013, 7769, 7769, 9, 69, 54, 59, 5, 0, -1, 1, 0, 0, 770, 1, False, False, False, False, 4, 0.5)
            ' The eleventh argument of 2 here, with the 2 layout of 0,0,0,-1,1, has a different
            ' fourth argument from the neighbouring rows with the same names. The columns are
            ' independent of the names.
            Case 90
                ' Id 90 is the only row below id 108 whose eighteenth argument is 2; every other
                ' row from 1 to 107 has 1 there. Code that groups rows by the eighteenth argument
                ' will find this row set apart from the rest of its run.
                Return New monster("Tombstone Bearer", 90, 43, 1059, 7769, 7769, 9, 70, 54, 59, 5, 0, -1, 1, 0, 0, 774, 2, False, False, False, False, 4, 0.5)
            Case 91
                Return New monster("Captain Tombstone Bearer", 91, 44, 1134, 7925, 7925, 10, 71, 55, 60, 5, 0, -1, 1, 0, 0, 790, 1, False, False, False, False, 4, 0.5)
            Case 92
                Return New monster("Giant Tombstone Bearer", 92, 47, 7379, 149828, 149828, 11, 100, 85, 70, 1, 0, 0, -1, 1, 0, 1546, 1, False, True, False, False, 0, 1800)
            Case 93
                Return New monster("Phantom Basque", 93, 45, 1269, 8260, 8260, 10, 72, 56, 61, 1, 0, 0, -1, 1, 0, 786, 1, True, False, False, False, 4, 0.5)
            Case 94
                Return New monster("Basque", 94, 45, 1327, 8260, 8260, 10, 73, 57, 61, 2, 0, 0, 0, -1, 1, 790, 1, True, False, False, False, 4, 0.5)
            Case 95
                Return New monster("Lumping Basque", 95, 46, 1421, 8419, 8419, 11, 74, 58, 62, 1, 0, 0, -1, 1, 0, 806, 1, False, False, False, False, 4, 0.5)
            Case 96
                Return New monster("Giant Basque", 96, 49, 9251, 154915, 154915, 12, 100, 85, 80, 2, 0, 0, 0, -1, 1, 1600, 1, False, True, False, False, 0, 1800)
            Case 97
                Return New monster("Small Mage Prankster", 97, 47, 1592, 8579, 8579, 11, 75, 59, 63, 4, -1, 1, 0, 0, 0, 816, 1, False, False, False, False, 4, 0.5)
            Case 98
                Return New monster("Prankster", 98, 47, 1664, 8579, 8579, 11, 76, 60, 63, 4, -1, 1, 0, 0, 0, 820, 1, False, False, False, False, 4, 0.5)
            Case 99
                Return New monster("Master Mage Prankster", 99, 48, 1782, 8739, 8739, 12, 77, 60, 64, 4, -1, 1, 0, 0, 0, 836, 1, False, False, False, False, 4, 0.5)
            Case 100
                Return New monster("Giantmage Prankster", 100, 51, 11597, 163345, 163345, 13, 100, 85, 80, 3, 1, 0, 0, 0, -1, 1668, 1, False, True, False, False, 0, 1800)
            Case 101
                Return New monster("Rough Wheelem", 101, 49, 1995, 8899, 8899, 12, 78, 61, 65, 5, 0, -1, 1, 0, 0, 858, 1, False, False, False, False, 4, 0.5)
            Case 102
                Return New monster("Wheelem", 102, 49, 2086, 8899, 8899, 12, 79, 62, 65, 5, 0, -1, 1, 0, 0, 862, 1, False, False, False, False, 4, 0.5)
            Case 103
                Return New monster("Bouncing Wheelem", 103, 50, 2234, 9059, 9059, 12, 80, 63, 66, 5, 0, -1, 1, 0, 0, 878, 1, False, False, False, False, 4, 0.5)
            Case 104
                Return New monster("Giant Wheelem", 104, 53, 14540, 168432, 168432, 14, 100, 85, 80, 3, 1, 0, 0, 0, -1, 1728, 1, False, True, False, False, 0, 1800)
            Case 105
                Return New monster("Small Leyena", 105, 51, 2501, 9620, 9620, 13, 81, 64, 68, 2, 0, 0, 0, -1, 1, 874, 1, False, False, False, False, 4, 0.5)
            Case 106
                Return New monster("Leyena", 106, 51, 2615, 9620, 9620, 13, 82, 65, 68, 2, 0, 0, 0, -1, 1, 878, 1, True, False, False, False, 4, 0.5)
            Case 107
                Return New monster("Captain Leyena", 107, 52, 2801, 9788, 9788, 13, 83, 65, 69, 2, 0, 0, 0, -1, 1, 926, 1, False, False, False, False, 4, 0.5)
            ' From here on several higher rows use a ratio other than 1.5 between the fifth and
            ' sixth arguments: 181405 × 1.4 = 253967.
            Case 108
                ' From here the eighteenth argument is 2 for the rows in fourth position: ids 108
                ' to 140 all carry 2, ids 144 and 148 fall back to 1, and id 152 returns to 2. So
                ' this column cannot be worked out from the position in a run alone.
                Return New monster("Giant Leyena", 108, 55, 18237, 253967, 181405, 15, 100, 82, 80, 4, -1, 1, 0, 0, 0, 2390, 2, False, True, False, False, 0, 1800)
            Case 109
                Return New monster("Small Steam Walker", 109, 53, 3136, 9956, 9956, 14, 84, 66, 70, 4, -1, 1, 0, 0, 0, 936, 1, False, False, False, False, 4, 0.5)
            Case 110
                Return New monster("Steam Walker", 110, 53, 3279, 9956, 9956, 14, 85, 67, 70, 3, 1, 0, 0, 0, -1, 940, 1, False, False, False, False, 4, 0.5)
            Case 111
                Return New monster("Captain Steam Walker", 111, 54, 3512, 10125, 10125, 14, 86, 68, 71, 4, -1, 1, 0, 0, 0, 986, 1, False, False, False, False, 4, 0.5)
            ' Same 1.4 ratio: 190200 × 1.4 = 266280.
            Case 112
                Return New monster("Giant Steam Walker", 112, 57, 22873, 266280, 190200, 16, 120, 102, 80, 3, 1, 0, 0, 0, -1, 1782, 2, False, True, False, False, 0, 1800)
            Case 113
                Return New monster("Small Steel Knight", 113, 55, 3934, 10294, 10294, 15, 87, 69, 72, 3, 1, 0, 0, 0, -1, 1004, 1, False, False, False, False, 4, 0.5)
            Case 114
                Return New monster("Steel Knight", 114, 55, 4112, 10294, 10294, 15, 88, 70, 72, 2, 0, 0, 0, -1, 1, 1008, 1, True, False, False, False, 4, 0.5)
            Case 115
                Return New monster("Captain Steel Knight", 115, 56, 4406, 10463, 10463, 15, 89, 71, 73, 3, 1, 0, 0, 0, -1, 1056, 1, False, False, False, False, 4, 0.5)
            Case 116
                ' 195518 × 1.4 = 273725.2, stored as 273725. Id 124 does not keep that multiplier:
                ' 210053 × 1.5 = 315079.5, stored as 315080. The ratio is therefore not fixed at
                ' 1.4 across this stretch of fourth-position rows.
                Return New monster("Giant Steel Knight", 116, 59, 28687, 273725, 195518, 17, 120, 85, 90, 2, 0, 0, 0, -1, 1, 2450, 2, False, True, False, False, 0, 1800)
            Case 117
                Return New monster("Small Nutty Wheel", 117, 57, 4934, 10632, 10632, 16, 85, 71, 74, 1, 0, 0, -1, 1, 0, 1074, 1, False, False, False, False, 4, 0.5)
            Case 118
                Return New monster("Nutty Wheel", 118, 57, 5158, 10632, 10632, 16, 86, 72, 74, 5, 0, -1, 1, 0, 0, 1078, 1, True, False, False, False, 4, 0.5)
            Case 119
                Return New monster("Captain Nutty Wheel", 119, 58, 5525, 10801, 10801, 16, 87, 73, 75, 1, 0, 0, -1, 1, 0, 1126, 1, False, False, False, False, 4, 0.5)
            Case 120
                Return New monster("Giant Nutty Wheel", 120, 61, 35337, 281170, 200836, 18, 100, 85, 90, 5, 0, -1, 1, 0, 0, 2504, 2, False, True, False, False, 0, 1800)
            Case 121
                Return New monster("Small Driller", 121, 59, 6188, 10971, 10971, 17, 85, 68, 76, 5, 0, -1, 1, 0, 0, 1144, 1, False, False, False, False, 4, 0.5)
            Case 122
                Return New monster("Driller", 122, 59, 6469, 10971, 10971, 17, 86, 68, 76, 3, 1, 0, 0, 0, -1, 1148, 1, True, False, False, False, 4, 0.5)
            Case 123
                Return New monster("Captain Driller", 123, 60, 6867, 12255, 12255, 18, 87, 68, 75, 5, 0, -1, 1, 0, 0, 1186, 1, False, False, False, False, 4, 0.5)
            Case 124
                Return New monster("Giant Driller", 124, 63, 43538, 315080, 210053, 19, 100, 85, 94, 3, 1, 0, 0, 0, -1, 2748, 2, False, True, False, False, 0, 1800)
            Case 125
                ' After id 115 the eighth argument of the rows outside fourth position starts
                ' again at 85 (ids 117 and 121) and then jumps to 96 here. The one-per-row count
                ' of ids 25 to 115 does not carry on past that point.
                Return New monster("Small Volt", 125, 61, 7622, 12220, 12220, 18, 96, 68, 75, 3, 1, 0, 0, 0, -1, 1234, 1, False, False, False, False, 4, 0.5)
            Case 126
                Return New monster("Volt", 126, 61, 7968, 12220, 12220, 18, 97, 77, 85, 4, -1, 1, 0, 0, 0, 1238, 1, False, False, False, False, 4, 0.5)
            Case 127
                Return New monster("Captain Volt", 127, 62, 8460, 12405, 12405, 19, 98, 78, 86, 3, 1, 0, 0, 0, -1, 1254, 1, False, False, False, False, 4, 0.5)
            Case 128
                ' 243386 × 1.5 = 365079 exactly. Ids 132 to 140 also use 1.5: 249215 × 1.5 =
                ' 373822.5 is stored as 373822, while 260913 × 1.5 = 391369.5 is stored as 391370.
                ' Halves are rounded both down and up, so recomputing the fifth argument from the
                ' sixth will not reproduce every stored value.
                Return New monster("Giant Volt", 128, 65, 53641, 365079, 243386, 20, 100, 85, 94, 4, -1, 1, 0, 0, 0, 2842, 2, False, True, False, False, 0, 1800)
            Case 129
                Return New monster("Small Elderguard", 129, 63, 9391, 12589, 12589, 19, 99, 70, 77, 2, 0, 0, 0, -1, 1, 1294, 1, False, False, False, False, 4, 0.5)
            Case 130
                Return New monster("Elderguard", 130, 63, 9818, 12589, 12589, 19, 100, 71, 78, 1, 0, 0, -1, 1, 0, 1298, 1, False, False, False, False, 4, 0.5)
            Case 131
                Return New monster("Captain Elderguard", 131, 64, 10424, 12773, 12773, 20, 101, 71, 79, 2, 0, 0, 0, -1, 1, 1314, 1, False, False, False, False, 4, 0.5)
            Case 132
                Return New monster("Giant Elderguard", 132, 67, 66085, 373822, 249215, 22, 100, 85, 94, 1, 0, 0, -1, 1, 0, 2904, 2, False, True, False, False, 0, 1800)
            Case 133
                Return New monster("Small Garbagepider", 133, 65, 11570, 13429, 13429, 20, 102, 70, 77, 4, -1, 1, 0, 0, 0, 1354, 1, False, False, False, False, 4, 0.5)
            Case 134
                Return New monster("Garbagepider", 134, 65, 12096, 13429, 13429, 20, 103, 71, 78, 2, 0, 0, 0, -1, 1, 1358, 1, False, False, False, False, 4, 0.5)
            Case 135
                Return New monster("Captain Garbagepider", 135, 66, 12841, 13621, 13621, 21, 104, 71, 79, 4, -1, 1, 0, 0, 0, 1376, 1, False, False, False, False, 4, 0.5)
            Case 136
                Return New monster("Giant Garbagepider", 136, 69, 81421, 381442, 254295, 23, 110, 94, 103, 2, 0, 0, 0, -1, 1, 2962, 2, False, True, False, False, 0, 1800)
            Case 137
                ' In this row the fourth argument, 14254, is larger than the fifth, 13813. Every
                ' row from id 1 to id 136 has the fourth below the fifth, so from here on code
                ' cannot rely on any order between these two columns.
                Return New monster("Small Crane Machinery", 137, 67, 14254, 13813, 13813, 22, 105, 72, 79, 5, 0, -1, 1, 0, 0, 1514, 1, False, False, False, False, 4, 0.5)
            Case 138
                Return New monster("Crane Machinery", 138, 67, 14902, 13813, 13813, 22, 106, 73, 80, 3, 1, 0, 0, 0, -1, 1518, 1, False, False, False, False, 4, 0.5)
            Case 139
                Return New monster("Captain Crane Machinery", 139, 68, 15821, 14005, 14005, 22, 107, 74, 81, 5, 0, -1, 1, 0, 0, 1536, 1, False, False, False, False, 4, 0.5)
            Case 140
                Return New monster("Giant Crane Machinery", 140, 71, 100317, 391370, 260913, 24, 120, 102, 112, 3, 1, 0, 0, 0, -1, 3022, 2, False, True, False, False, 0, 1800)
            ' Ids 141 onward leave the ascending order of the third argument and start again at a
            ' lower value. The table is ordered by id only, so no caller can rely on the third
            ' argument growing with the id.
            Case 141
                Return New monster("Small Mothbee", 141, 20, 53, 3404, 3404, 2, 69, 28, 28, 2, 0, 0, 0, -1, 1, 378, 1, False, False, False, False, 4, 0.5)
            Case 142
                Return New monster("Mothbee", 142, 20, 55, 3404, 3404, 2, 70, 29, 29, 2, 0, 0, 0, -1, 1, 382, 1, False, False, False, False, 4, 0.5)
            Case 143
                Return New monster("Captain Mothbee", 143, 21, 61, 3521, 3521, 3, 71, 30, 30, 2, 0, 0, 0, -1, 1, 398, 1, False, False, False, False, 4, 0.5)
            Case 144
                ' This row reuses the third to seventh arguments of id 48: 25, 479, 75204, 75204
                ' and 3. The eighth to tenth (95, 81, 81 against 70, 48, 50), the layout and the
                ' seventeenth differ. A change made to one of the two rows will not reach the
                ' other.
                Return New monster("Giant Mothbee", 144, 25, 479, 75204, 75204, 3, 95, 81, 81, 4, -1, 1, 0, 0, 0, 1438, 1, False, True, False, False, 0, 1800)
            Case 145
                Return New monster("Small Flbyrigen", 145, 42, 905, 7614, 7614, 9, 90, 53, 53, 1, 0, 0, -1, 1, 0, 724, 1, False, False, False, False, 4, 0.5)
            Case 146
                Return New monster("Flbyrigen", 146, 42, 946, 7614, 7614, 9, 91, 54, 54, 1, 0, 0, -1, 1, 0, 728, 1, False, False, False, False, 4, 0.5)
            Case 147
                ' This row repeats the third to seventh arguments of id 89: 43, 1013, 7769, 7769
                ' and 9. Id 421 later reuses the 7769 pair with a different fourth argument, 1824.
                Return New monster("Captain Flbyrigen", 147, 43, 1013, 7769, 7769, 9, 92, 54, 54, 1, 0, 0, -1, 1, 0, 744, 1, False, False, False, False, 4, 0.5)
            Case 148
                Return New monster("Giant Flbyrigen", 148, 46, 6589, 147628, 147628, 11, 90, 77, 77, 5, 0, -1, 1, 0, 0, 2076, 1, False, True, False, False, 0, 1800)
            Case 149
                ' This row keeps the third and fourth arguments of id 101 (49 and 1995), but its
                ' fifth and sixth are 18947, a little more than double 8899. Rows in this stretch
                ' share some columns with earlier ids and not others.
                Return New monster("Small Rockepeller", 149, 49, 1995, 18947, 18947, 12, 78, 58, 58, 3, 1, 0, 0, 0, -1, 858, 1, False, False, False, False, 4, 0.5)
            Case 150
                Return New monster("Rockepeller", 150, 49, 2086, 18947, 18947, 12, 79, 58, 58, 3, 1, 0, 0, 0, -1, 862, 1, False, False, False, False, 4, 0.5)
            Case 151
                Return New monster("Captain Rockepeller", 151, 50, 2234, 19289, 19289, 12, 80, 60, 60, 3, 1, 0, 0, 0, -1, 878, 1, False, False, False, False, 4, 0.5)
            Case 152
                ' 168432 × 1.4 = 235804.8, stored as 235805. The third, fourth and sixth arguments
                ' (53, 14540, 168432) are those of id 104, whose fifth equals its sixth. The two
                ' rows share those three values but end up with different fifth arguments.
                Return New monster("Giant Rockepeller", 152, 53, 14540, 235805, 168432, 14, 100, 85, 85, 4, -1, 1, 0, 0, 0, 2276, 2, False, True, False, False, 0, 1800)
            Case 153
                Return New monster("Small Greemong", 153, 71, 25964, 28602, 28602, 24, 108, 68, 75, 1, 0, 0, -1, 1, 0, 2036, 1, False, False, False, False, 4, 0.5)
            Case 154
                Return New monster("Greemong", 154, 71, 27145, 28602, 28602, 24, 109, 69, 76, 1, 0, 0, -1, 1, 0, 2040, 1, False, False, False, False, 4, 0.5)
            Case 155
                Return New monster("Captain Greemong", 155, 72, 28819, 28981, 28981, 25, 110, 70, 77, 1, 0, 0, -1, 1, 0, 2058, 1, False, False, False, False, 4, 0.5)
            ' Same 1.4 ratio: 552915 × 1.4 = 774081.
            Case 156
                Return New monster("Giant Greemong", 156, 75, 182714, 774081, 552915, 27, 120, 102, 112, 5, 0, -1, 1, 0, 0, 3138, 2, False, True, False, False, 0, 1800)
            Case 157
                Return New monster("Small Carrierbomb", 157, 73, 31988, 31285, 31285, 26, 111, 77, 84, 3, 1, 0, 0, 0, -1, 2096, 1, False, False, False, False, 4, 0.5)
            Case 158
                Return New monster("Carrierbomb", 158, 73, 33442, 31285, 31285, 26, 112, 77, 85, 3, 1, 0, 0, 0, -1, 2100, 1, True, False, False, False, 4, 0.5)
            ' The fifth and sixth arguments differ here even though the twentieth argument is
            ' False: 31690 × 1.2 = 38028. A differing pair is not limited to rows with that flag
            ' set.
            Case 159
                Return New monster("Captain Carrierbomb", 159, 74, 35506, 38028, 31690, 26, 113, 78, 86, 3, 1, 0, 0, 0, -1, 2118, 1, False, False, False, False, 4, 0.5)
            Case 160
                ' 564573 × 1.4 = 790402.2, stored as 790402. Id 209 has the same sixth argument,
                ' 564573, but its fifth is 733945, about 1.3 times that value.
                Return New monster("Giant Carrierbomb", 160, 77, 225129, 790402, 564573, 28, 120, 102, 112, 4, -1, 1, 0, 0, 0, 3330, 2, False, True, False, False, 0, 1800)
            ' One of only two rows, with id 318, whose twelfth to sixteenth arguments are
            ' fractions and all nonzero. Those five values break the -1/1 layout used elsewhere.
            Case 161
                ' With both the twentieth and twenty-first arguments True, this row ends in 0 and
                ' 3600 rather than 1800. Its eleventh argument is 0 although the five values after
                ' it are nonzero, so the rotation rule does not describe it. Its fourth argument,
                ' 249864550, is also larger than its fifth.
                Return New monster("Clockworks", 161, 80, 249864550, 75099472, 62582890, 30, 120, 115, 140, 0, 0.6666667, 0.6666667, 1.666667, 1.666667, 1.666667, 6002, 2, False, True, True, False, 0, 3600)
            Case 162
                Return New monster("Small Nuctuvehicle", 162, 57, 5921, 25300, 25300, 16, 91, 69, 69, 5, 0, -1, 1, 0, 0, 1246, 1, False, False, False, False, 4, 0.5)
            Case 163
                Return New monster("Nuctuvehicle", 163, 57, 6190, 25300, 25300, 16, 92, 70, 70, 5, 0, -1, 1, 0, 0, 1250, 1, False, False, False, False, 4, 0.5)
            Case 164
                Return New monster("Captain Nuctuvehicle", 164, 58, 6630, 25703, 25703, 16, 93, 71, 71, 5, 0, -1, 1, 0, 0, 1266, 1, False, False, False, False, 4, 0.5)
            Case 165
                ' 241004 × 1.5 = 361506. The rows in fourth position from id 165 to id 249 mix
                ' multipliers from 1.0 to 1.5 between the fifth and sixth arguments. Neither value
                ' can be derived from the other without looking at the row itself.
                Return New monster("Giant Nuctuvehicle", 165, 61, 42405, 361506, 241004, 18, 94, 71, 71, 1, 0, 0, -1, 1, 0, 3190, 2, False, True, False, False, 0, 1800)
            Case 166
                Return New monster("Young Syliaca", 166, 69, 21074, 25804, 25804, 23, 95, 71, 71, 1, 0, 0, -1, 1, 0, 1976, 1, False, False, False, False, 4, 0.5)
            Case 167
                Return New monster("Syliaca", 167, 69, 22032, 25804, 25804, 23, 96, 72, 72, 1, 0, 0, -1, 1, 0, 1980, 1, True, False, False, False, 4, 0.5)
            Case 168
                Return New monster("Grownup Syliaca", 168, 70, 23391, 26154, 26154, 24, 97, 73, 73, 1, 0, 0, -1, 1, 0, 1996, 1, False, False, False, False, 4, 0.5)
            Case 169
                ' 493414 × 1.4 = 690779.6, stored as 690780.
                Return New monster("Giant Syliaca", 169, 73, 148311, 690780, 493414, 26, 120, 102, 102, 3, 1, 0, 0, 0, -1, 3766, 2, False, True, False, False, 0, 1800)
            Case 170
                Return New monster("Small Risem", 170, 59, 7425, 26629, 26629, 17, 88, 74, 74, 2, 0, 0, 0, -1, 1, 1402, 1, False, False, False, False, 4, 0.5)
            Case 171
                Return New monster("Risem", 171, 59, 7762, 26629, 26629, 17, 89, 75, 75, 2, 0, 0, 0, -1, 1, 1406, 1, True, False, False, False, 4, 0.5)
            Case 172
                ' The eighth to tenth arguments jump here to 110, 94 and 94, then fall back to 81,
                ' 60 and 60 for id 173. Unlike ids 25 to 115, these columns do not rise within
                ' this run.
                Return New monster("Captain Risem", 172, 60, 8240, 27042, 27042, 18, 110, 94, 94, 2, 0, 0, 0, -1, 1, 1422, 1, False, False, False, False, 4, 0.5)
            Case 173
                ' 247384 × 1.4 = 346337.6, stored as 346338.
                Return New monster("Giant Risem", 173, 63, 52245, 346338, 247384, 19, 81, 60, 60, 5, 0, -1, 1, 0, 0, 3264, 2, False, True, False, False, 0, 1800)
            Case 174
                Return New monster("Small Zombiger", 174, 55, 5115, 24984, 24984, 18, 82, 60, 60, 5, 0, -1, 1, 0, 0, 1270, 1, False, False, False, False, 4, 0.5)
            Case 175
                Return New monster("Zombiger", 175, 55, 5346, 24984, 24984, 18, 83, 61, 61, 5, 0, -1, 1, 0, 0, 1274, 1, True, False, False, False, 4, 0.5)
            Case 176
                Return New monster("Captain Zombiger", 176, 56, 5728, 25395, 25395, 18, 85, 62, 62, 5, 0, -1, 1, 0, 0, 1290, 1, False, False, False, False, 4, 0.5)
            Case 177
                Return New monster("Giant Zombiger", 177, 59, 37294, 351933, 234622, 21, 110, 94, 94, 4, -1, 1, 0, 0, 0, 2946, 2, False, True, False, False, 0, 1800)
            Case 178
                ' The third argument restarts at 21 here. The fifth and sixth, 9110, are well
                ' above the 3802 of ids 45 and 46, which have the same third value, so the third
                ' argument alone does not fix the fifth.
                Return New monster("Small Flybat", 178, 21, 79, 9110, 9110, 3, 37, 29, 29, 2, 0, 0, 0, -1, 1, 452, 1, False, False, False, False, 4, 0.5)
            Case 179
                Return New monster("Flybat", 179, 21, 81, 9110, 9110, 3, 38, 30, 30, 2, 0, 0, 0, -1, 1, 456, 1, False, False, False, False, 4, 0.5)
            Case 180
                Return New monster("Captain Flybat", 180, 22, 89, 9414, 9414, 3, 40, 31, 31, 2, 0, 0, 0, -1, 1, 472, 1, False, False, False, False, 4, 0.5)
            Case 181
                ' The fifth and sixth arguments are equal at 90245 and the eighteenth stays at 1.
                ' Id 185 has a fifth of 136456 × 1.5 = 204684 and an eighteenth of 2, so both
                ' columns change between adjacent fourth-position rows.
                Return New monster("Giant Flybat", 181, 25, 622, 90245, 90245, 3, 80, 68, 68, 1, 0, 0, -1, 1, 0, 1640, 1, False, True, False, False, 0, 1800)
            Case 182
                Return New monster("Small Bucrow", 182, 33, 386, 13522, 13522, 6, 53, 43, 43, 4, -1, 1, 0, 0, 0, 730, 1, False, False, False, False, 4, 0.5)
            Case 183
                Return New monster("Bucrow", 183, 33, 404, 13522, 13522, 6, 69, 54, 54, 4, -1, 1, 0, 0, 0, 734, 1, False, False, False, False, 4, 0.5)
            Case 184
                Return New monster("Captain Bucrow", 184, 34, 439, 13852, 13852, 6, 70, 54, 54, 4, -1, 1, 0, 0, 0, 750, 1, False, False, False, False, 4, 0.5)
            Case 185
                Return New monster("Giant Bucrow", 185, 37, 2996, 204684, 136456, 7, 90, 77, 77, 2, 0, 0, 0, -1, 1, 2076, 2, False, True, False, False, 0, 1800)
            Case 186
                Return New monster("Small Scorpicon", 186, 43, 1316, 19963, 19963, 9, 78, 64, 64, 4, -1, 1, 0, 0, 0, 1082, 1, False, False, False, False, 4, 0.5)
            Case 187
                Return New monster("Scorpicon", 187, 43, 1376, 19963, 19963, 9, 78, 64, 64, 4, -1, 1, 0, 0, 0, 1086, 1, False, False, False, False, 4, 0.5)
            Case 188
                Return New monster("Captain Scorpicon", 188, 44, 1474, 20362, 20362, 10, 79, 65, 65, 4, -1, 1, 0, 0, 0, 1102, 1, False, False, False, False, 4, 0.5)
            ' Same 1.3 ratio: 179794 × 1.3 ≈ 233732.
            Case 189
                Return New monster("Giant Scorpicon", 189, 47, 9592, 233732, 179794, 11, 100, 85, 85, 5, 0, -1, 1, 0, 0, 2458, 2, False, True, False, False, 0, 1800)
            Case 190
                Return New monster("Small Trangfoma", 190, 51, 3251, 22434, 22434, 13, 78, 64, 64, 3, 1, 0, 0, 0, -1, 1302, 1, False, False, False, False, 4, 0.5)
            Case 191
                Return New monster("Trangfoma", 191, 51, 3399, 22434, 22434, 13, 79, 65, 65, 3, 1, 0, 0, 0, -1, 1306, 1, False, False, False, False, 4, 0.5)
            Case 192
                Return New monster("Captain Trangfoma", 192, 52, 3641, 22826, 22826, 13, 80, 65, 65, 3, 1, 0, 0, 0, -1, 1322, 1, False, False, False, False, 4, 0.5)
            ' Same 1.3 ratio: 217686 × 1.3 ≈ 282992.
            Case 193
                Return New monster("Giant Trangfoma", 193, 55, 13708, 282992, 217686, 15, 105, 89, 89, 1, 0, 0, -1, 1, 0, 2740, 2, False, True, False, False, 0, 1800)
            ' These four ids repeat the values of ids 226 to 229 except for the name and the
            ' eleventh to sixteenth arguments. Each row is a separate literal, so a change to one
            ' set does not reach the other.
            Case 194
                Return New monster("Small Grrr", 194, 87, 104443, 44703, 44703, 30, 138, 105, 116, 1, 0, 0, -1, 1, 0, 2412, 1, False, False, False, False, 4, 0.5)
            Case 195
                Return New monster("Grrr", 195, 88, 115931, 45827, 45827, 31, 140, 107, 118, 1, 0, 0, -1, 1, 0, 2426, 1, False, False, False, False, 4, 0.5)
            Case 196
                Return New monster("Captain Grrr", 196, 89, 128683, 46966, 46966, 32, 142, 109, 120, 1, 0, 0, -1, 1, 0, 2482, 1, False, False, False, False, 4, 0.5)
            Case 197
                ' 939316 × 1.3 = 1221110.8, stored as 1221111. Id 229 starts from the same sixth
                ' argument but has 1408974, which is 939316 × 1.5. The matching groups 194 to 197
                ' and 226 to 229 therefore also differ in the fifth argument of their last row.
                Return New monster("Giant Grrr", 197, 92, 1113294, 1221111, 939316, 34, 160, 132, 145, 3, 1, 0, 0, 0, -1, 4820, 2, False, True, False, False, 0, 1800)
            Case 198
                Return New monster("Small Dump", 198, 90, 141551, 48119, 48119, 31, 144, 111, 122, 3, 1, 0, 0, 0, -1, 2478, 1, False, False, False, False, 4, 0.5)
            Case 199
                Return New monster("Dump", 199, 91, 155706, 49286, 49286, 32, 146, 112, 123, 3, 1, 0, 0, 0, -1, 2492, 1, True, False, False, False, 4, 0.5)
            Case 200
                Return New monster("Captain Dump", 200, 92, 171276, 50468, 50468, 33, 148, 114, 125, 3, 1, 0, 0, 0, -1, 2548, 1, False, False, False, False, 4, 0.5)
            Case 201
                ' 1009362 × 1.3 = 1312170.6, stored as 1312170 and so rounded down, while id 233
                ' has 1009362 × 1.5 = 1514043. Ids 198 to 201 match ids 230 to 233 in the third to
                ' tenth arguments and in the seventeenth, apart from that fifth value and the
                ' layout.
                Return New monster("Giant Dump", 201, 95, 1468311, 1312170, 1009362, 35, 180, 149, 164, 1, 0, 0, -1, 1, 0, 4930, 2, False, True, False, False, 0, 1800)
            Case 202
                Return New monster("Small Nautrepy", 202, 68, 14383, 14005, 14005, 24, 105, 71, 78, 2, 0, 0, 0, -1, 1, 1770, 1, False, False, False, False, 4, 0.5)
            Case 203
                ' The fifth argument is 14300 here and 28602 for id 204, two more than double,
                ' while the third moves up by only one. Within a run, the step between two rows
                ' can be much larger than the step between runs.
                Return New monster("Nautrepy", 203, 69, 15965, 14300, 14300, 24, 106, 71, 79, 2, 0, 0, 0, -1, 1, 1942, 1, False, False, False, False, 4, 0.5)
            Case 204
                Return New monster("Captain Nautrepy", 204, 70, 17721, 28602, 28602, 25, 107, 72, 79, 2, 0, 0, 0, -1, 1, 2002, 1, False, False, False, False, 4, 0.5)
            Case 205
                ' 390112 × 1.2 = 468134.4, stored as 468134. The fourth argument, 182714, also
                ' appears in ids 156 and 371.
                Return New monster("Giant Nautrepy", 205, 73, 182714, 468134, 390112, 27, 120, 89, 98, 4, -1, 1, 0, 0, 0, 3610, 2, False, True, False, False, 0, 1800)
            Case 206
                Return New monster("Small Boo", 206, 72, 21833, 28981, 28981, 25, 111, 77, 84, 5, 0, -1, 1, 0, 0, 2034, 1, False, False, False, False, 4, 0.5)
            Case 207
                Return New monster("Boo", 207, 73, 24234, 31285, 31285, 26, 112, 77, 85, 5, 0, -1, 1, 0, 0, 2082, 1, False, False, False, False, 4, 0.5)
            Case 208
                Return New monster("Captain Boo", 208, 74, 26899, 31690, 31690, 26, 113, 78, 86, 5, 0, -1, 1, 0, 0, 2134, 1, False, False, False, False, 4, 0.5)
            Case 209
                ' 564573 × 1.3 = 733944.9, stored as 733945.
                Return New monster("Giant Boo", 209, 77, 239109, 733945, 564573, 28, 125, 102, 112, 3, 1, 0, 0, 0, -1, 3940, 2, False, True, False, False, 0, 1800)
            Case 210
                Return New monster("Small Hoppre", 210, 75, 29857, 31736, 31736, 26, 114, 78, 86, 5, 0, -1, 1, 0, 0, 2166, 1, False, False, False, False, 4, 0.5)
            Case 211
                Return New monster("Hoppre", 211, 76, 33141, 32138, 32138, 27, 115, 79, 87, 5, 0, -1, 1, 0, 0, 2192, 1, True, False, False, False, 4, 0.5)
            Case 212
                Return New monster("Captain Hoppre", 212, 77, 36786, 34242, 34242, 27, 117, 81, 89, 5, 0, -1, 1, 0, 0, 2230, 1, False, False, False, False, 4, 0.5)
            Case 213
                ' 684834 × 1.2 = 821800.8, stored as 821801. Id 376 later uses 684834 as both its
                ' fifth and sixth arguments.
                Return New monster("Giant Hoppre", 213, 80, 327002, 821801, 684834, 29, 133, 109, 120, 1, 0, 0, -1, 1, 0, 4380, 2, False, True, False, False, 0, 1800)
            Case 214
                Return New monster("Small Mushpoie", 214, 78, 40832, 35224, 35224, 27, 120, 90, 99, 1, 0, 0, -1, 1, 0, 2228, 1, False, False, False, False, 4, 0.5)
            Case 215
                Return New monster("Mushpoie", 215, 79, 45323, 36220, 36220, 28, 121, 92, 101, 1, 0, 0, -1, 1, 0, 2240, 1, False, False, False, False, 4, 0.5)
            Case 216
                Return New monster("Captain Mushpoie", 216, 80, 50308, 37231, 37231, 28, 124, 94, 103, 1, 0, 0, -1, 1, 0, 2296, 1, False, False, False, False, 4, 0.5)
            Case 217
                ' 744618 × 1.3 = 968003.4, stored as 968003.
                Return New monster("Giant Mushpoie", 217, 83, 447207, 968003, 744618, 30, 140, 115, 126, 3, 1, 0, 0, 0, -1, 4490, 2, False, True, False, False, 0, 1800)
            Case 218
                Return New monster("Small Iren", 218, 81, 55841, 38256, 38256, 28, 126, 95, 105, 2, 0, 0, 0, -1, 1, 2294, 1, False, False, False, False, 4, 0.5)
            Case 219
                Return New monster("Iren", 219, 82, 61983, 39295, 39295, 29, 128, 97, 107, 2, 0, 0, 0, -1, 1, 2306, 1, False, False, False, False, 4, 0.5)
            Case 220
                Return New monster("Captain Iren", 220, 83, 68801, 40348, 40348, 29, 130, 99, 108, 2, 0, 0, 0, -1, 1, 2350, 1, False, False, False, False, 4, 0.5)
            Case 221
                ' 806953 × 1.3 = 1049038.9, stored as 1049039. Id 381 uses 806953 as both its
                ' fifth and sixth arguments.
                Return New monster("Giant Iren", 221, 86, 611605, 1049039, 806953, 32, 150, 123, 136, 4, -1, 1, 0, 0, 0, 4600, 2, False, True, False, False, 0, 1800)
            Case 222
                Return New monster("Small Watangka", 222, 84, 76369, 41415, 41415, 29, 132, 100, 110, 1, 0, 0, -1, 1, 0, 2346, 1, False, False, False, False, 4, 0.5)
            Case 223
                Return New monster("Watangka", 223, 85, 84769, 42497, 42497, 30, 134, 102, 112, 1, 0, 0, -1, 1, 0, 2360, 1, True, False, False, False, 4, 0.5)
            ' Same 1.1 ratio: 43593 × 1.1 ≈ 47952.
            Case 224
                Return New monster("Captain Watangka", 224, 86, 94093, 47952, 43593, 30, 136, 104, 114, 1, 0, 0, -1, 1, 0, 2416, 1, False, False, False, False, 4, 0.5)
            Case 225
                ' The fifth and sixth arguments are equal at 871850 even though the twentieth
                ' argument is True. An equal pair is therefore not limited to rows with that flag
                ' False. Id 293 repeats 871850 as both values.
                Return New monster("Giant Watangka", 225, 89, 836440, 871850, 871850, 33, 155, 128, 140, 5, 0, -1, 1, 0, 0, 4710, 2, False, True, False, False, 0, 1800)
            Case 226
                Return New monster("Small Antiquery", 226, 87, 104443, 44703, 44703, 30, 138, 105, 116, 5, 0, -1, 1, 0, 0, 2412, 1, False, False, False, False, 4, 0.5)
            Case 227
                Return New monster("Antiquery", 227, 88, 115931, 45827, 45827, 31, 140, 107, 118, 5, 0, -1, 1, 0, 0, 2426, 1, False, False, False, False, 4, 0.5)
            Case 228
                Return New monster("Captain Antiquery", 228, 89, 128683, 46966, 46966, 32, 142, 109, 120, 5, 0, -1, 1, 0, 0, 2482, 1, False, False, False, False, 4, 0.5)
            Case 229
                Return New monster("Giant Antiquery", 229, 92, 1113294, 1408974, 939316, 34, 160, 132, 145, 5, 0, -1, 1, 0, 0, 4820, 2, False, True, False, False, 0, 1800)
            Case 230
                Return New monster("Small Luia", 230, 90, 141551, 48119, 48119, 31, 144, 111, 122, 4, -1, 1, 0, 0, 0, 2478, 1, False, False, False, False, 4, 0.5)
            Case 231
                Return New monster("Luia", 231, 91, 155706, 49286, 49286, 32, 146, 112, 123, 4, -1, 1, 0, 0, 0, 2492, 1, False, False, False, False, 4, 0.5)
            Case 232
                Return New monster("Captain Luia", 232, 92, 171276, 50468, 50468, 33, 148, 114, 125, 4, -1, 1, 0, 0, 0, 2548, 1, False, False, False, False, 4, 0.5)
            Case 233
                Return New monster("Giant Luia", 233, 95, 1468311, 1514043, 1009362, 35, 180, 149, 164, 4, -1, 1, 0, 0, 0, 4930, 2, False, True, False, False, 0, 1800)
            Case 234
                Return New monster("Small Gongury", 234, 93, 188403, 51664, 51664, 33, 150, 116, 127, 3, 1, 0, 0, 0, -1, 2544, 1, False, False, False, False, 4, 0.5)
            Case 235
                Return New monster("Gongury", 235, 94, 207243, 52875, 52875, 33, 152, 117, 129, 3, 1, 0, 0, 0, -1, 2558, 1, False, False, False, False, 4, 0.5)
            ' Same 1.2 ratio: 54100 × 1.2 = 64920.
            Case 236
                Return New monster("Captain Gongury", 236, 95, 225894, 64920, 54100, 34, 154, 119, 131, 3, 1, 0, 0, 0, -1, 2614, 1, False, False, False, False, 4, 0.5)
            Case 237
                ' 1081995 × 1.3 = 1406593.5, stored as 1406594. Ids 300, 301, 337, 391 and 392 use
                ' 1081995 as both their fifth and sixth arguments.
                Return New monster("Giant Gongury", 237, 98, 1901497, 1406594, 1081995, 36, 190, 157, 173, 3, 1, 0, 0, 0, -1, 5040, 2, False, True, False, False, 0, 1800)
            Case 238
                Return New monster("Small Shuhamma", 238, 96, 246224, 55339, 55339, 34, 156, 121, 133, 3, 1, 0, 0, 0, -1, 2650, 1, False, False, False, False, 4, 0.5)
            Case 239
                Return New monster("Shuhamma", 239, 97, 268384, 56593, 56593, 34, 158, 122, 135, 3, 1, 0, 0, 0, -1, 2662, 1, True, False, False, False, 4, 0.5)
            Case 240
                Return New monster("Captain Shuhamma", 240, 98, 292538, 57861, 57861, 35, 160, 124, 137, 3, 1, 0, 0, 0, -1, 2680, 1, False, False, False, False, 4, 0.5)
            Case 241
                ' The fifth and sixth arguments are equal at 1157225. Id 305 uses that value as
                ' its sixth with a fifth of 1735838, and id 342 uses it for both.
                Return New monster("Giant Shuhamma", 241, 101, 2439892, 1157225, 1157225, 37, 195, 153, 168, 3, 1, 0, 0, 0, -1, 5370, 2, False, True, False, False, 0, 1800)
            Case 242
                Return New monster("Small Kern", 242, 99, 318866, 59144, 59144, 35, 162, 126, 138, 4, -1, 1, 0, 0, 0, 2716, 1, False, False, False, False, 4, 0.5)
            Case 243
                Return New monster("Kern", 243, 100, 347563, 60441, 60441, 35, 164, 128, 140, 4, -1, 1, 0, 0, 0, 2728, 1, False, False, False, False, 4, 0.5)
            ' Same 1.1 ratio: 61753 × 1.1 ≈ 67928.
            Case 244
                Return New monster("Captain Kern", 244, 101, 375368, 67928, 61753, 36, 166, 129, 142, 4, -1, 1, 0, 0, 0, 2746, 1, False, False, False, False, 4, 0.5)
            Case 245
                ' 1235058 × 1.5 = 1852587 exactly. Ids 347, 396 and 397 use 1235058 as both their
                ' fifth and sixth arguments.
                Return New monster("Giant Kern", 245, 104, 3073551, 1852587, 1235058, 38, 200, 162, 178, 4, -1, 1, 0, 0, 0, 5480, 2, False, True, False, False, 0, 1800)
            Case 246
                Return New monster("Small Glaphan", 246, 102, 405397, 63079, 63079, 36, 168, 131, 144, 2, 0, 0, 0, -1, 1, 2782, 1, False, False, False, False, 4, 0.5)
            Case 247
                Return New monster("Glaphan", 247, 103, 437828, 64420, 64420, 36, 170, 133, 146, 2, 0, 0, 0, -1, 1, 2794, 1, False, False, False, False, 4, 0.5)
            Case 248
                Return New monster("Captain Glaphan", 248, 104, 472854, 65775, 65775, 37, 172, 134, 148, 2, 0, 0, 0, -1, 1, 2812, 1, False, False, False, False, 4, 0.5)
            Case 249
                ' 1315502 × 1.4 = 1841702.8, stored as 1841703. Id 352 uses 1315502 as both
                ' values.
                Return New monster("Giant Glaphan", 249, 107, 3871777, 1841703, 1315502, 39, 210, 170, 187, 2, 0, 0, 0, -1, 1, 5700, 2, False, True, False, False, 0, 1800)
            Case 250
                ' Ids 250 to 258 come in runs of three, and only the third row of each run has the
                ' twentieth argument True. The third argument restarts at 21. The fourth values
                ' (100, 110, 750) are well above those of earlier rows with the same third value.
                Return New monster("Mutant Fefern", 250, 21, 100, 3802, 3802, 3, 38, 31, 31, 1, 0, 0, -1, 1, 0, 434, 1, False, False, False, False, 4, 0.5)
            Case 251
                Return New monster("Mutant Fefern King", 251, 22, 110, 3928, 3928, 3, 39, 32, 32, 5, 0, -1, 1, 0, 0, 462, 1, False, False, False, False, 4, 0.5)
            Case 252
                ' This row reuses 75204 as its fifth and sixth, the same pair as ids 48 and 144,
                ' but with a fourth argument of 750 instead of 479.
                Return New monster("Mutant Giant 2nd Class Fefern", 252, 25, 750, 75204, 75204, 4, 75, 43, 50, 1, 0, 0, -1, 1, 0, 930, 1, False, True, False, False, 0, 1800)
            Case 253
                Return New monster("Mutant Nyangnyang", 253, 23, 130, 3921, 3921, 5, 41, 32, 33, 3, 1, 0, 0, 0, -1, 472, 1, False, False, False, False, 4, 0.5)
            Case 254
                Return New monster("Mutant Nyangnyang Queen", 254, 24, 140, 4044, 4044, 5, 42, 34, 34, 4, -1, 1, 0, 0, 0, 498, 1, False, False, False, False, 4, 0.5)
            Case 255
                Return New monster("Mutant Giant Nyangnyang", 255, 27, 960, 82948, 82948, 7, 75, 47, 50, 3, 1, 0, 0, 0, -1, 970, 1, False, True, False, False, 0, 1800)
            Case 256
                Return New monster("Mutant Bang", 256, 25, 170, 4454, 4454, 5, 44, 35, 35, 5, 0, -1, 1, 0, 0, 484, 1, False, False, False, False, 4, 0.5)
            Case 257
                Return New monster("Mutant Boss Bang", 257, 26, 190, 4586, 4586, 5, 45, 37, 36, 3, 1, 0, 0, 0, -1, 510, 1, False, False, False, False, 4, 0.5)
            Case 258
                ' Ids 255 and 258 reuse the fifth and sixth pairs of ids 52 and 56 (82948 and
                ' 88035), and id 263 uses 88035 as well. The fourth arguments differ from those of
                ' the rows they share values with.
                Return New monster("Mutant Giant Bang King", 258, 29, 1300, 88035, 88035, 6, 77, 49, 50, 5, 0, -1, 1, 0, 0, 1010, 1, False, True, False, False, 0, 1800)
            Case 259
                ' This row has the twentieth argument True and equal fifth and sixth arguments of
                ' 47000. Id 260 keeps 47000 as its sixth with a 1.7 multiplier for the fifth, the
                ' largest ratio between the two in the table.
                Return New monster("Worm Veduque", 259, 32, 2000, 47000, 47000, 7, 100, 85, 50, 4, -1, 1, 0, 0, 0, 1050, 1, False, True, False, False, 0, 1800)
            ' Same 1.7 ratio: 47000 × 1.7 = 79900.
            Case 260
                Return New monster("Serus Uriel", 260, 35, 3500, 79900, 47000, 8, 120, 102, 50, 2, 0, 0, 0, -1, 1, 1468, 2, False, True, False, False, 0, 1800)
            Case 261
                Return New monster("Vice Veduque", 261, 30, 200, 3000, 3000, 7, 80, 60, 50, 1, 0, 0, -1, 1, 0, 736, 1, False, False, False, False, 4, 0.5)
            ' The fourth argument is 0 for this row and for many of the named rows up to id 289. A
            ' caller dividing by it, or reading it as a count, has to handle zero.
            Case 262
                ' Besides the fourth argument, the eighth to sixteenth are all 0 here. Code that
                ' divides by these columns, or scales from them, has to expect zero in the single
                ' named rows.
                Return New monster("Tough Rock Muscle", 262, 47, 0, 500, 500, 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, 10, 1, False, False, False, False, 4, 0.5)
            ' The eleventh argument is 5 but all five following arguments are 0, one of the rows
            ' where the rotation does not apply.
            Case 263
                ' The fourth argument is 1, the eighth and ninth are 0, and the tenth, 29, equals
                ' the third. The fifth and sixth repeat the 88035 of id 56.
                Return New monster("Beast Mr. Pumpkin", 263, 29, 1, 88035, 88035, 5, 0, 0, 29, 5, 0, 0, 0, 0, 0, 984, 1, False, True, False, False, 0, 1800)
            ' A ratio of 1.2 links the fifth and sixth arguments: 406638 × 1.2 ≈ 487966.
            Case 264
                ' The eighth and ninth arguments are both 120, and the fifth and sixth are equal
                ' at 120000. All four Booleans are False, so the row ends in 4 and 0.5 even though
                ' these values exceed those of many rows with the twentieth True.
                Return New monster("Venel Guardian", 264, 60, 0, 120000, 120000, 22, 120, 120, 100, 0, 0, 0, 0, 0, 0, 2214, 1, False, False, False, False, 4, 0.5)
            Case 265
                ' Ids 265 and 266 match in every argument except the name and the id. Id 267
                ' changes only the eighth and ninth, to 85 and 80. All three have an eleventh
                ' argument of 5 with five zeros after it.
                Return New monster("Ren", 265, 60, 0, 12255, 12255, 22, 90, 78, 82, 5, 0, 0, 0, 0, 0, 1430, 2, False, False, False, False, 4, 0.5)
            Case 266
                Return New monster("Rubo", 266, 60, 0, 12255, 12255, 22, 90, 78, 82, 5, 0, 0, 0, 0, 0, 1430, 2, False, False, False, False, 4, 0.5)
            Case 267
                Return New monster("Sisif", 267, 60, 0, 12255, 12255, 22, 85, 80, 82, 5, 0, 0, 0, 0, 0, 1430, 2, False, False, False, False, 4, 0.5)
            ' Ids 262 to 289 hold single named rows rather than runs of four. No positional rule
            ' says which of them have the twentieth argument True.
            Case 268
                ' Apart from the name and the id, ids 268 and 270 differ only in the eleventh
                ' argument, 5 against 0. Since the five values after it are 0 in both rows, the
                ' eleventh argument can be nonzero without any -1/1 pair.
                Return New monster("Shuraiture", 268, 15, 0, 2578, 2578, 1, 30, 20, 22, 5, 0, 0, 0, 0, 0, 300, 2, False, False, False, False, 4, 0.5)
            Case 269
                Return New monster("Babari", 269, 15, 0, 2578, 2578, 1, 25, 15, 22, 0, 0, 0, 0, 0, 0, 310, 2, False, False, False, False, 4, 0.5)
            Case 270
                Return New monster("Chaner", 270, 15, 0, 2578, 2578, 1, 30, 20, 22, 0, 0, 0, 0, 0, 0, 300, 2, False, False, False, False, 4, 0.5)
            Case 271
                ' Across ids 269 to 271 the eighth and ninth arguments rise by 5 per row (25, 30,
                ' 35 and 15, 20, 25), while the seventeenth falls by 10 (310, 300, 290). Here the
                ' seventeenth moves against the eighth.
                Return New monster("Seido", 271, 15, 0, 2578, 2578, 1, 35, 25, 22, 0, 0, 0, 0, 0, 0, 290, 2, False, False, False, False, 4, 0.5)
            Case 272
                Return New monster("Kidler", 272, 60, 0, 13255, 13255, 22, 90, 78, 82, 0, 0, 0, 0, 0, 0, 1534, 2, False, False, False, False, 4, 0.5)
            Case 273
                Return New monster("Shacalpion", 273, 60, 0, 11255, 11255, 23, 95, 78, 82, 0, 0, 0, 0, 0, 0, 1434, 2, False, False, False, False, 4, 0.5)
            Case 274
                Return New monster("Hoiren", 274, 60, 0, 12255, 12255, 20, 85, 80, 82, 0, 0, 0, 0, 0, 0, 1434, 2, False, False, False, False, 4, 0.5)
            Case 275
                Return New monster("Hunter X", 275, 60, 0, 11255, 11255, 19, 90, 82, 82, 0, 0, 0, 0, 0, 0, 1334, 2, False, False, False, False, 4, 0.5)
            Case 276
                Return New monster("Kynsy", 276, 60, 0, 11255, 11255, 20, 97, 75, 82, 0, 0, 0, 0, 0, 0, 1334, 2, False, False, False, False, 4, 0.5)
            Case 277
                ' Its named neighbours have all five values after the eleventh at 0, but this row
                ' carries the layout for an eleventh of 4: -1, 1, 0, 0, 0. Its third and seventh
                ' to tenth arguments (30; 5, 50, 37, 42) match id 63.
                Return New monster("Red Bang Troupe Member", 277, 30, 0, 5737, 5737, 5, 50, 37, 42, 4, -1, 1, 0, 0, 0, 690, 2, False, False, False, False, 4, 0.5)
            Case 278
                ' Ids 278 and 279 have an eighteenth argument of 3 with the twentieth False, so
                ' the eighteenth and the twentieth are set independently of each other.
                Return New monster("Emeraldmantis", 278, 65, 0, 14228, 14228, 24, 114, 88, 81, 0, 0, 0, 0, 0, 0, 1720, 3, False, False, False, False, 4, 0.5)
            Case 279
                Return New monster("Lord Bang Hanoyan", 279, 65, 0, 270230, 270230, 25, 134, 92, 81, 0, 0, 0, 0, 0, 0, 1740, 3, False, False, False, False, 4, 0.5)
            Case 280
                Return New monster("Mother Yoln", 280, 13, 0, 2349, 2349, 1, 25, 20, 19, 0, 0, 0, 0, 0, 0, 202, 1, False, False, False, False, 4, 0.5)
            Case 281
                Return New monster("Clocks", 281, 68, 0, 320230, 320230, 25, 120, 115, 85, 0, 0, 0, 0, 0, 0, 1854, 2, False, False, False, False, 4, 0.5)
            Case 282
                Return New monster("Member of the Violet Magician Troupe", 282, 22, 0, 2972, 2972, 3, 42, 34, 30, 0, 0, 0, 0, 0, 0, 534, 2, False, False, False, False, 4, 0.5)
            Case 283
                ' The two rows with this name differ in the third to tenth arguments and the
                ' seventeenth: 22 against 30, 2972 against 5780, and 534 against 724.
                Return New monster("Member of the Violet Magician Troupe", 283, 30, 0, 5780, 5780, 5, 50, 37, 42, 0, 0, 0, 0, 0, 0, 724, 2, False, False, False, False, 4, 0.5)
            Case 284
                ' This row has the twentieth argument True, an eighteenth of 3 and a fourth of 0.
                ' Its twenty-first is False, so it ends in 0 and 1800, not 3600.
                Return New monster("Arc Master of the Violet Magician Troupe", 284, 40, 0, 141012, 141012, 9, 87, 70, 75, 0, 0, 0, 0, 0, 0, 2004, 3, False, True, False, False, 0, 1800)
            Case 285
                Return New monster("Red Bang Troupe Leader", 285, 35, 0, 5880, 5880, 6, 55, 40, 46, 0, 0, 0, 0, 0, 0, 758, 2, False, False, False, False, 4, 0.5)
            Case 286
                Return New monster("Lord Bang", 286, 40, 0, 147015, 147015, 9, 87, 70, 78, 0, 0, 0, 0, 0, 0, 2004, 2, False, True, False, False, 0, 1800)
            Case 287
                Return New monster("Organigor", 287, 25, 0, 2972, 2972, 4, 45, 37, 30, 0, 0, 0, 0, 0, 0, 594, 2, False, False, False, False, 4, 0.5)
            Case 288
                ' Ids 285 and 288 match in every numeric argument (35, 0, 5880, 5880, 6, 55, 40,
                ' 46, the zeros, 758 and 2) and differ only in name and id.
                Return New monster("Gangard", 288, 35, 0, 5880, 5880, 6, 55, 40, 46, 0, 0, 0, 0, 0, 0, 758, 2, False, False, False, False, 4, 0.5)
            Case 289
                ' This row shares the fifth and sixth value 2972 with ids 282 and 287 but has a
                ' third of 45 and a seventh of 8. Those columns are not tied to the fifth in these
                ' rows.
                Return New monster("Hadeseor", 289, 45, 0, 2972, 2972, 8, 66, 52, 30, 0, 0, 0, 0, 0, 0, 854, 2, False, False, False, False, 4, 0.5)
            Case 290
                ' This row reuses the fifth and sixth value 41415 of id 222 with a fourth argument
                ' 4000 higher, 80369 against 76369. Id 291 likewise reuses 42497 from id 223 with
                ' a fourth 2000 higher.
                Return New monster("Keakoon Worker", 290, 85, 80369, 41415, 41415, 30, 134, 102, 110, 4, -1, 1, 0, 0, 0, 2408, 1, False, False, False, False, 4, 0.5)
            Case 291
                Return New monster("Keakoon Guard", 291, 85, 86769, 42497, 42497, 30, 144, 112, 112, 4, -1, 1, 0, 0, 0, 2416, 1, False, False, False, False, 4, 0.5)
            Case 292
                ' This row has the twentieth argument True with an eighteenth of 1 and equal fifth
                ' and sixth at 471850. Id 293 has 871850 and an eighteenth of 2, so rows with the
                ' same name pattern differ in both columns.
                Return New monster("Keakoon Worker Leader", 292, 87, 536440, 471850, 471850, 31, 155, 138, 114, 4, -1, 1, 0, 0, 0, 3910, 1, False, True, False, False, 0, 1800)
            Case 293
                Return New monster("Keakoon Guard Leader", 293, 87, 936440, 871850, 871850, 32, 175, 158, 116, 4, -1, 1, 0, 0, 0, 4710, 2, False, True, False, False, 0, 1800)
            Case 294
                Return New monster("Elite Keakoon Worker", 294, 86, 114443, 44703, 44703, 30, 138, 105, 116, 5, 0, -1, 1, 0, 0, 2416, 1, False, False, False, False, 4, 0.5)
            Case 295
                Return New monster("Elite Keakoon Guard", 295, 86, 175931, 45827, 45827, 30, 146, 115, 118, 5, 0, -1, 1, 0, 0, 2426, 1, False, False, False, False, 4, 0.5)
            Case 296
                Return New monster("Elite Keakoon Worker Leader", 296, 88, 586440, 531850, 531850, 31, 160, 143, 120, 5, 0, -1, 1, 0, 0, 3990, 1, False, True, False, False, 0, 1800)
            Case 297
                ' The fifth and sixth arguments (1408974 and 939316) are the same pair as id 229,
                ' while the third, fourth and seventeenth differ.
                Return New monster("Elite Keakoon Guard Leader", 297, 89, 1036440, 1408974, 939316, 33, 180, 163, 145, 1, 0, 0, -1, 1, 0, 4750, 2, False, True, False, False, 0, 1800)
            Case 298
                Return New monster("Pink Roach", 298, 87, 205706, 49286, 49286, 31, 152, 117, 123, 4, -1, 1, 0, 0, 0, 2434, 1, False, False, False, False, 4, 0.5)
            Case 299
                Return New monster("Blue Roach", 299, 87, 191551, 48119, 48119, 31, 150, 116, 122, 2, 0, 0, 0, -1, 1, 2430, 1, False, False, False, False, 4, 0.5)
            Case 300
                ' Ids 300 and 301 share fifth and sixth values of 1081995, and their fourth
                ' arguments differ by exactly 100000 (1301497 against 1201497). Their eleventh
                ' arguments, 4 and 2, match those of ids 298 and 299.
                Return New monster("Pink Roach Queen", 300, 89, 1301497, 1081995, 1081995, 33, 191, 158, 166, 4, -1, 1, 0, 0, 0, 4840, 2, False, True, False, False, 0, 1800)
            Case 301
                Return New monster("Blue Roach Queen", 301, 89, 1201497, 1081995, 1081995, 33, 190, 157, 164, 2, 0, 0, 0, -1, 1, 4202, 2, False, True, False, False, 0, 1800)
            Case 302
                Return New monster("Pink Roach Larva", 302, 85, 77369, 35415, 35415, 30, 134, 102, 108, 0, 0, 0, 0, 0, 0, 2356, 1, False, False, False, False, 4, 0.5)
            Case 303
                ' Besides the name and the id, ids 302 and 303 differ only in the fourth argument,
                ' 77369 against 75369.
                Return New monster("Blue Roach Larva", 303, 85, 75369, 35415, 35415, 30, 134, 102, 108, 0, 0, 0, 0, 0, 0, 2356, 1, False, False, False, False, 4, 0.5)
            Case 304
                Return New monster("Green Trillipy", 304, 88, 215706, 51339, 51339, 31, 154, 119, 125, 5, 0, -1, 1, 0, 0, 2482, 1, False, False, False, False, 4, 0.5)
            Case 305
                ' 1157225 × 1.5 = 1735837.5, stored as 1735838.
                Return New monster("Hazardous Green Trillipy", 305, 90, 1401497, 1735838, 1157225, 33, 195, 153, 169, 5, 0, -1, 1, 0, 0, 4930, 2, False, True, False, False, 0, 1800)
            Case 306
                Return New monster("Violet Trillipy", 306, 89, 235706, 52339, 52339, 32, 155, 120, 127, 2, 0, 0, 0, -1, 1, 2490, 1, False, False, False, False, 4, 0.5)
            Case 307
                ' 1257225 × 1.5 = 1885837.5, stored as 1885838. Id 308 follows the same
                ' multiplier: 1557225 × 1.5 = 2335837.5, stored as 2335838.
                Return New monster("Hazardous Violet Trillipy", 307, 91, 1501497, 1885838, 1257225, 33, 197, 155, 171, 2, 0, 0, 0, -1, 1, 4970, 2, False, True, False, False, 0, 1800)
            Case 308
                Return New monster("Giant Chimeradon", 308, 94, 1801497, 2335838, 1557225, 35, 200, 158, 175, 0, 0, 0, 0, 0, 0, 5040, 2, False, True, False, False, 0, 1800)
            Case 309
                ' This row matches id 409 in the third to tenth arguments (118, 1100000, 120000,
                ' 120000, 49, 210, 180, 190). Id 311 matches id 410 in the same way. The layouts
                ' and seventeenth arguments of these pairs differ.
                Return New monster("Meteonyker", 309, 118, 1100000, 120000, 120000, 49, 210, 180, 190, 0, 0, 0, 0, 0, 0, 4240, 2, False, False, False, False, 4, 0.5)
            ' The sixth argument of 100000000 here equals the fifth. That value lies far above the
            ' other rows with the twentieth argument True.
            Case 310
                ' The eleventh argument is 4, yet all five values after it are 0. The seventeenth,
                ' 30002, is far above that of any neighbouring row.
                Return New monster("Red Meteonyker", 310, 120, 10000000, 100000000, 100000000, 53, 210, 200, 220, 4, 0, 0, 0, 0, 0, 30002, 2, False, True, False, False, 0, 1800)
            Case 311
                Return New monster("Cyclops X", 311, 120, 1250000, 140000, 140000, 50, 210, 180, 205, 0, 0, 0, 0, 0, 0, 4222, 2, False, False, False, False, 4, 0.5)
            Case 312
                Return New monster("Ant Turtle", 312, 20, 53, 3101, 3101, 2, 35, 28, 28, 3, 1, 0, 0, 0, -1, 378, 1, False, False, False, False, 4, 0.5)
            Case 313
                ' This row matches id 63 in every argument except the name and the id.
                Return New monster("Hammer Kick", 313, 30, 201, 5137, 5137, 5, 50, 37, 42, 4, -1, 1, 0, 0, 0, 548, 1, False, False, False, False, 4, 0.5)
            ' Same 1.3 ratio: 840000 × 1.3 = 1092000.
            Case 314
                ' The third, seventh, eighth and tenth arguments (25, 3, 70, 50) repeat those of
                ' id 48. The fourth, 500, and the fifth and sixth differ.
                Return New monster("Big Muscle", 314, 25, 500, 487966, 406638, 3, 70, 45, 50, 4, -1, 1, 0, 0, 0, 1230, 2, False, True, False, False, 0, 1800)
            ' Same 1.3 ratio: 1500000 × 1.3 = 1950000.
            Case 315
                Return New monster("Krrr", 315, 35, 1250, 1092000, 840000, 5, 100, 85, 140, 3, 1, 0, 0, 0, -1, 2140, 2, False, True, False, False, 0, 1800)
            Case 316
                Return New monster("Mushmoot", 316, 45, 11674, 1950000, 1500000, 16, 104, 71, 80, 5, 1, 0, 0, 0, -1, 2530, 2, False, True, False, False, 0, 1800)
            ' This row uses the 3 layout of 1,0,0,0,-1 with an eleventh argument of 5.
            Case 317
                Return New monster("Small Mushpoie", 317, 36, 100, 6309, 6309, 7, 58, 43, 48, 1, 0, 0, -1, 1, 0, 620, 1, False, False, False, False, 4, 0.5)
            ' Shares the fractional twelfth to sixteenth arguments of id 161. Its fourth argument
            ' is 500 while its fifth and sixth are in the hundreds of millions: 150000000 × 1.2 =
            ' 180000000.
            Case 318
                Return New monster("Lord Clockworks Alpha", 318, 90, 500, 180000000, 150000000, 34, 120, 115, 140, 0, 0.6666667, 0.6666667, 1.666667, 1.666667, 1.666667, 7002, 2, False, True, True, False, 0, 3600)
            Case 319
                ' Ids 319 to 324 have an eighteenth argument of 2 with the twentieth False. The
                ' eighth argument rises with the third, but the tenth (36, 70, 43, 49, 46, 45)
                ' does not follow either of them.
                Return New monster("Ivillis Crasher", 319, 45, 1692, 15500, 15500, 10, 73, 57, 36, 2, 0, 0, 0, -1, 1, 1492, 2, False, False, False, False, 4, 0.5)
            Case 320
                Return New monster("Ivillis Poisoner", 320, 50, 3101, 18200, 18200, 13, 81, 64, 70, 2, 0, 0, 0, -1, 1, 1590, 2, False, False, False, False, 4, 0.5)
            Case 321
                Return New monster("Ivillis Wrecker", 321, 55, 5034, 47900, 47900, 15, 88, 70, 43, 2, 0, 0, 0, -1, 1, 1122, 2, False, False, False, False, 4, 0.5)
            Case 322
                Return New monster("Ivillis Destroyer", 322, 60, 7591, 23500, 23500, 21, 89, 75, 49, 1, 0, 0, -1, 1, 0, 2180, 2, False, False, False, False, 4, 0.5)
            Case 323
                Return New monster("Ivillis Puppet", 323, 65, 12897, 25800, 25800, 23, 103, 71, 46, 3, 1, 0, 0, 0, -1, 1800, 2, False, False, False, False, 4, 0.5)
            Case 324
                Return New monster("Ivillis Thief", 324, 70, 31456, 56200, 56200, 24, 108, 68, 45, 1, 0, 0, -1, 1, 0, 2258, 2, False, False, False, False, 4, 0.5)
            Case 325
                ' Ids 325 to 327 have the twentieth argument True with an eighteenth of 1, and
                ' equal fifth and sixth values of 100000, 200000 and 300000.
                Return New monster("Ivillis Guardian", 325, 45, 59050, 100000, 100000, 10, 100, 85, 70, 4, -1, 1, 0, 0, 0, 2534, 1, False, True, False, False, 0, 1800)
            Case 326
                Return New monster("Ivillis Quaker", 326, 55, 182870, 200000, 200000, 15, 100, 82, 80, 4, -1, 1, 0, 0, 0, 2914, 1, False, True, False, False, 0, 1800)
            ' This row uses the 3 layout with an eleventh argument of 4.
            Case 327
                Return New monster("Ivillis Mushellizer", 327, 65, 536810, 300000, 300000, 24, 110, 89, 98, 4, 1, 0, 0, 0, -1, 2884, 1, False, True, False, False, 0, 1800)
            Case 328
                ' 1140000 × 1.3 = 1482000 exactly. Unlike ids 325 to 327, this row has an
                ' eighteenth argument of 2.
                Return New monster("Ivillis Leanes", 328, 70, 2000000, 1482000, 1140000, 23, 110, 94, 103, 2, 0, 0, 0, -1, 1, 2816, 2, False, True, False, False, 0, 1800)
            Case 329
                Return New monster("Ivillis Red Otem", 329, 53, 3706, 10900, 10900, 14, 84, 66, 84, 4, -1, 1, 0, 0, 0, 770, 2, False, False, False, False, 4, 0.5)
            Case 330
                Return New monster("Ivillis Black Otem", 330, 63, 11000, 14100, 14100, 19, 99, 70, 92, 2, 0, 0, 0, -1, 1, 1056, 2, False, False, False, False, 4, 0.5)
            Case 331
                Return New monster("Ivillis Boxter", 331, 65, 16000, 12400, 12400, 23, 103, 71, 39, 3, 1, 0, 0, 0, -1, 2440, 2, False, False, False, False, 4, 0.5)
            Case 332
                Return New monster("Ivillis Dandysher", 332, 68, 21774, 13000, 13000, 24, 105, 71, 62, 2, 0, 0, 0, -1, 1, 910, 2, False, False, False, False, 4, 0.5)
            Case 333
                ' Ids 333 to 352 form four runs of five whose eighteenth argument goes 2, 2, 2, 3,
                ' 4, and only the fifth row of each run has the twentieth True. In every run the
                ' second and third rows share the fifth and sixth values, here 52875.
                Return New monster("Soldier Chimeradon", 333, 93, 188403, 51664, 51664, 33, 150, 116, 127, 2, 0, 0, 0, -1, 1, 2556, 2, False, False, False, False, 4, 0.5)
            Case 334
                Return New monster("Brigadier Chimeradon", 334, 93, 188403, 52875, 52875, 33, 152, 117, 129, 4, -1, 1, 0, 0, 0, 2566, 2, False, False, False, False, 4, 0.5)
            Case 335
                Return New monster("Major Chimeradon", 335, 94, 207243, 52875, 52875, 33, 152, 117, 129, 4, -1, 1, 0, 0, 0, 2566, 2, False, False, False, False, 4, 0.5)
            Case 336
                Return New monster("Lieutenant Chimeradon", 336, 95, 225894, 54100, 54100, 34, 154, 119, 131, 1, 0, 0, -1, 1, 0, 2614, 3, False, False, False, False, 4, 0.5)
            Case 337
                ' This row repeats the third, fourth and sixth to tenth arguments of id 237, but
                ' its fifth equals its sixth at 1081995 instead of 1406594.
                Return New monster("General Chimeradon", 337, 98, 1901497, 1081995, 1081995, 36, 190, 157, 173, 3, 1, 0, 0, 0, -1, 4422, 4, False, True, False, False, 0, 1800)
            Case 338
                Return New monster("Private Bearnerky", 338, 96, 246224, 55339, 55339, 34, 156, 121, 133, 5, 0, -1, 1, 0, 0, 2662, 2, False, False, False, False, 4, 0.5)
            Case 339
                Return New monster("Specialist Bearnerky", 339, 96, 246224, 56593, 56593, 34, 158, 122, 135, 5, 0, -1, 1, 0, 0, 2670, 2, False, False, False, False, 4, 0.5)
            Case 340
                Return New monster("Sergeant Bearnerky", 340, 97, 268384, 56593, 56593, 34, 158, 122, 135, 1, 0, 0, -1, 1, 0, 2670, 2, False, False, False, False, 4, 0.5)
            Case 341
                Return New monster("Captian Bearnerky", 341, 98, 292538, 57861, 57861, 35, 160, 124, 137, 1, 0, 0, -1, 1, 0, 2680, 3, False, False, False, False, 4, 0.5)
            Case 342
                ' The third to tenth arguments match id 241 exactly, while the seventeenth is 4752
                ' against 5370 and the eighteenth is 4 against 2.
                Return New monster("General Bearnerky", 342, 101, 2439892, 1157225, 1157225, 37, 195, 153, 168, 1, 0, 0, -1, 1, 0, 4752, 4, False, True, False, False, 0, 1800)
            Case 343
                Return New monster("Trainee Chef Muffrin", 343, 99, 318866, 59144, 59144, 35, 162, 126, 138, 1, 0, 0, -1, 1, 0, 2728, 2, False, False, False, False, 4, 0.5)
            Case 344
                Return New monster("3rd Chef Muffrin", 344, 99, 318866, 60441, 60441, 35, 164, 128, 140, 3, 1, 0, 0, 0, -1, 2736, 2, False, False, False, False, 4, 0.5)
            Case 345
                Return New monster("2nd Chef Muffrin", 345, 100, 347563, 60441, 60441, 35, 164, 128, 140, 3, 1, 0, 0, 0, -1, 2736, 2, False, False, False, False, 4, 0.5)
            Case 346
                Return New monster("1st Chef Muffrin", 346, 101, 375368, 61753, 61753, 36, 166, 129, 142, 4, -1, 1, 0, 0, 0, 2746, 3, False, False, False, False, 4, 0.5)
            Case 347
                Return New monster("Great Chef Muffrin", 347, 104, 3073551, 1235058, 1235058, 38, 200, 162, 178, 4, -1, 1, 0, 0, 0, 4862, 4, False, True, False, False, 0, 1800)
            Case 348
                ' Every row in this run has the eleventh argument and the five values after it at
                ' 0, unlike the other runs from id 333 to id 352.
                Return New monster("Pawn Popcrank", 348, 102, 405397, 63079, 63079, 36, 168, 131, 144, 0, 0, 0, 0, 0, 0, 2794, 2, False, False, False, False, 4, 0.5)
            Case 349
                Return New monster("Knight Popcrank", 349, 102, 405397, 64420, 64420, 36, 170, 133, 146, 0, 0, 0, 0, 0, 0, 2802, 2, False, False, False, False, 4, 0.5)
            Case 350
                Return New monster("Rook Popcrank", 350, 103, 437828, 64420, 64420, 36, 170, 133, 146, 0, 0, 0, 0, 0, 0, 2802, 2, False, False, False, False, 4, 0.5)
            Case 351
                Return New monster("Bishop Popcrank", 351, 104, 472854, 65775, 65775, 37, 172, 134, 148, 0, 0, 0, 0, 0, 0, 2812, 3, False, False, False, False, 4, 0.5)
            Case 352
                Return New monster("Queen Popcrank", 352, 105, 3871777, 1315502, 1315502, 39, 210, 170, 187, 0, 0, 0, 0, 0, 0, 5082, 4, False, True, False, False, 0, 1800)
            ' Ids 353 to 360 are the only rows with the twenty-second argument True. They all end
            ' in 3 and 0 rather than 4 and 0.5.
            Case 353
                ' Ids 353 to 358 reuse the fifth values of earlier rows: 31285 (ids 157 and 207),
                ' 36220 (id 215), 42497 (id 223), 49286 (id 231), 56593 (id 239) and 64420 (id
                ' 247). All of them keep an eighteenth argument of 1.
                Return New monster("Yetti", 353, 73, 29081, 31285, 31285, 26, 112, 77, 85, 5, 0, -1, 1, 0, 0, 2082, 1, False, False, False, True, 3, 0)
            Case 354
                Return New monster("Mutant Yetti", 354, 79, 54388, 36220, 36220, 28, 121, 92, 101, 1, 0, 0, -1, 1, 0, 2240, 1, False, False, False, True, 3, 0)
            Case 355
                Return New monster("Augu", 355, 85, 101723, 42497, 42497, 30, 134, 102, 112, 1, 0, 0, -1, 1, 0, 2360, 1, False, False, False, True, 3, 0)
            Case 356
                Return New monster("Mutant Augu", 356, 91, 186847, 49286, 49286, 32, 146, 112, 123, 4, -1, 1, 0, 0, 0, 2492, 1, False, False, False, True, 3, 0)
            Case 357
                Return New monster("Ghost of the Forgotten Prince", 357, 97, 322061, 56593, 56593, 34, 158, 122, 135, 3, 1, 0, 0, 0, -1, 2662, 1, False, False, False, True, 3, 0)
            Case 358
                Return New monster("Ghost of the Forgotten King", 358, 103, 525394, 64420, 64420, 36, 170, 133, 146, 2, 0, 0, 0, -1, 1, 2794, 1, False, False, False, True, 3, 0)
            ' The name keeps its trailing space. Anything comparing names against this table sees
            ' "Mammoth " and not "Mammoth"; the same holds for ids 448 to 451.
            Case 359
                Return New monster("Mammoth ", 359, 109, 828756, 86854, 86854, 41, 187, 158, 158, 1, 0, 0, -1, 1, 0, 2972, 1, False, False, False, True, 3, 0)
            Case 360
                Return New monster("Cannibal Mammoth", 360, 115, 1083722, 96403, 96403, 45, 191, 176, 170, 0, 0, 0, 0, 0, 0, 3132, 1, False, False, False, True, 3, 0)
            ' Ids 361 and 362 have a fourth argument of 0 with the twentieth and twenty-first True
            ' and a final 3600. Id 362 has an eleventh argument of 0 with a nonzero layout,
            ' -1,1,0,0,0.
            Case 361
                Return New monster("GM Redsun", 361, 70, 0, 30000000, 30000000, 26, 140, 115, 126, 5, 1, 0, 0, 0, -1, 3880, 2, False, True, True, False, 0, 3600)
            Case 362
                Return New monster("GM Cromiell", 362, 110, 0, 52500000, 52500000, 40, 180, 149, 164, 0, -1, 1, 0, 0, 0, 4292, 2, False, True, True, False, 0, 3600)
            Case 363
                ' For ids 363 to 365 the eleventh argument and the five values after it are all 0.
                ' Their fifth values, 12405, 12773 and 13621, match ids 127, 131 and 135.
                Return New monster("Small Catsy", 363, 62, 7691, 12405, 12405, 22, 98, 78, 86, 0, 0, 0, 0, 0, 0, 1822, 1, False, False, False, False, 4, 0.5)
            Case 364
                Return New monster("Catsy", 364, 64, 9476, 12773, 12773, 22, 102, 70, 77, 0, 0, 0, 0, 0, 0, 1858, 1, False, False, False, False, 4, 0.5)
            Case 365
                Return New monster("Captain Catsy", 365, 66, 11674, 13621, 13621, 23, 104, 71, 79, 0, 0, 0, 0, 0, 0, 2028, 1, False, False, False, False, 4, 0.5)
            ' Ids 366 to 407 come in runs of five. Each fifth row repeats the row before it except
            ' that the fourth argument is 0, the twenty-first is True and the last is 3600 instead
            ' of 1800.
            Case 366
                ' This row shares the third, fourth and seventh to tenth arguments with id 132 and
                ' has the same sixth, 249215. Its fifth equals its sixth, whereas id 132 has
                ' 373822 there.
                Return New monster("Giant Catsy", 366, 67, 66085, 249215, 249215, 22, 100, 85, 94, 0, 0, 0, 0, 0, 0, 2730, 1, False, True, False, False, 0, 1800)
            Case 367
                Return New monster("Great Catsy", 367, 67, 0, 249215, 249215, 22, 100, 85, 94, 0, 0, 0, 0, 0, 0, 2730, 1, False, True, True, False, 0, 3600)
            Case 368
                Return New monster("Small Harpy", 368, 68, 14383, 14005, 14005, 24, 105, 71, 78, 4, -1, 1, 0, 0, 0, 2122, 1, False, False, False, False, 4, 0.5)
            Case 369
                Return New monster("Harpy", 369, 70, 17721, 28602, 28602, 25, 107, 72, 79, 4, -1, 1, 0, 0, 0, 2398, 1, False, False, False, False, 4, 0.5)
            Case 370
                Return New monster("Captain Harpy", 370, 72, 21833, 28981, 28981, 25, 111, 77, 84, 4, -1, 1, 0, 0, 0, 2438, 1, False, False, False, False, 4, 0.5)
            Case 371
                Return New monster("Giant Harpy", 371, 73, 182714, 254566, 254566, 27, 120, 102, 112, 0, 0, 0, 0, 0, 0, 3714, 1, False, True, False, False, 0, 1800)
            Case 372
                Return New monster("Great Harpy", 372, 73, 0, 254566, 254566, 27, 120, 102, 112, 0, 0, 0, 0, 0, 0, 3714, 1, False, True, True, False, 0, 3600)
            Case 373
                Return New monster("Small Gullah", 373, 74, 26899, 31690, 31690, 26, 113, 78, 86, 1, 0, 0, -1, 1, 0, 2556, 1, False, False, False, False, 4, 0.5)
            Case 374
                Return New monster("Gullah", 374, 76, 33141, 32138, 32138, 27, 115, 79, 87, 1, 0, 0, -1, 1, 0, 2628, 1, False, False, False, False, 4, 0.5)
            Case 375
                Return New monster("Captain Gullah", 375, 78, 40832, 35224, 35224, 27, 120, 90, 99, 1, 0, 0, -1, 1, 0, 2672, 1, False, False, False, False, 4, 0.5)
            Case 376
                Return New monster("Giant Gullah", 376, 79, 327002, 684834, 684834, 29, 133, 109, 120, 0, 0, 0, 0, 0, 0, 4502, 1, False, True, False, False, 0, 1800)
            Case 377
                Return New monster("Great Gullah", 377, 79, 0, 684834, 684834, 29, 133, 109, 120, 0, 0, 0, 0, 0, 0, 4502, 1, False, True, True, False, 0, 3600)
            Case 378
                Return New monster("Small Abraxas", 378, 80, 50308, 37231, 37231, 28, 124, 94, 103, 3, 1, 0, 0, 0, -1, 2750, 1, False, False, False, False, 4, 0.5)
            Case 379
                Return New monster("Abraxas", 379, 82, 61983, 39295, 39295, 29, 128, 97, 107, 3, 1, 0, 0, 0, -1, 2764, 1, False, False, False, False, 4, 0.5)
            Case 380
                Return New monster("Captain Abraxas", 380, 84, 76369, 41415, 41415, 29, 132, 100, 110, 3, 1, 0, 0, 0, -1, 2814, 1, False, False, False, False, 4, 0.5)
            Case 381
                Return New monster("Giant Abraxas", 381, 85, 611605, 806953, 806953, 31, 150, 123, 136, 0, 0, 0, 0, 0, 0, 4766, 1, False, True, False, False, 0, 1800)
            Case 382
                Return New monster("Great Abraxas", 382, 85, 0, 806953, 806953, 31, 150, 123, 136, 0, 0, 0, 0, 0, 0, 4766, 1, False, True, True, False, 0, 3600)
            Case 383
                Return New monster("Small Hague", 383, 86, 94093, 43593, 43593, 30, 136, 104, 114, 2, 0, 0, 0, -1, 1, 2894, 1, False, False, False, False, 4, 0.5)
            Case 384
                Return New monster("Hague", 384, 88, 115931, 45827, 45827, 31, 140, 107, 118, 2, 0, 0, 0, -1, 1, 2908, 1, False, False, False, False, 4, 0.5)
            Case 385
                Return New monster("Captain Hague", 385, 90, 141551, 48119, 48119, 31, 144, 111, 122, 2, 0, 0, 0, -1, 1, 2972, 1, False, False, False, False, 4, 0.5)
            Case 386
                Return New monster("Giant Hague", 386, 91, 1113294, 939316, 939316, 33, 160, 132, 145, 0, 0, 0, 0, 0, 0, 5030, 1, False, True, False, False, 0, 1800)
            Case 387
                Return New monster("Great Hague", 387, 91, 0, 939316, 939316, 33, 160, 132, 145, 0, 0, 0, 0, 0, 0, 5030, 1, False, True, True, False, 0, 3600)
            Case 388
                Return New monster("Small Tengu", 388, 92, 171276, 50468, 50468, 33, 148, 114, 125, 0, 0, 0, 0, 0, 0, 3054, 1, False, False, False, False, 4, 0.5)
            Case 389
                Return New monster("Tengu", 389, 94, 207243, 52875, 52875, 33, 152, 117, 129, 0, 0, 0, 0, 0, 0, 3066, 1, False, False, False, False, 4, 0.5)
            Case 390
                Return New monster("Captain Tengu", 390, 96, 246224, 55339, 55339, 34, 156, 121, 133, 0, 0, 0, 0, 0, 0, 3178, 1, False, False, False, False, 4, 0.5)
            Case 391
                Return New monster("Giant Tengu", 391, 98, 1901497, 1081995, 1081995, 36, 190, 157, 173, 0, 0, 0, 0, 0, 0, 5294, 1, False, True, False, False, 0, 1800)
            Case 392
                Return New monster("Great Tengu", 392, 98, 0, 1081995, 1081995, 36, 190, 157, 173, 0, 0, 0, 0, 0, 0, 5294, 1, False, True, True, False, 0, 3600)
            Case 393
                Return New monster("Small Asterius", 393, 98, 292538, 57861, 57861, 35, 160, 124, 137, 4, -1, 1, 0, 0, 0, 3212, 1, False, False, False, False, 4, 0.5)
            Case 394
                Return New monster("Asterius", 394, 100, 347563, 60441, 60441, 35, 164, 128, 140, 4, -1, 1, 0, 0, 0, 3270, 1, False, False, False, False, 4, 0.5)
            Case 395
                Return New monster("Captain Asterius", 395, 102, 405397, 63079, 63079, 36, 168, 131, 144, 4, -1, 1, 0, 0, 0, 3336, 1, False, False, False, False, 4, 0.5)
            Case 396
                Return New monster("Giant Asterius", 396, 104, 3073551, 1235058, 1235058, 38, 200, 162, 178, 0, 0, 0, 0, 0, 0, 5822, 1, False, True, False, False, 0, 1800)
            Case 397
                Return New monster("Great Asterius", 397, 104, 0, 1235058, 1235058, 38, 200, 162, 178, 0, 0, 0, 0, 0, 0, 5822, 1, False, True, True, False, 0, 3600)
            Case 398
                Return New monster("Small Dantalian", 398, 104, 472854, 65775, 65775, 37, 172, 134, 148, 1, 0, 0, -1, 1, 0, 3370, 1, False, False, False, False, 4, 0.5)
            Case 399
                Return New monster("Dantalian", 399, 106, 579415, 82007, 82007, 40, 185, 149, 152, 1, 0, 0, -1, 1, 0, 3466, 1, False, False, False, False, 4, 0.5)
            Case 400
                Return New monster("Captain Dantalian", 400, 108, 639473, 85139, 85139, 39, 187, 156, 156, 1, 0, 0, -1, 1, 0, 3538, 1, False, False, False, False, 4, 0.5)
            Case 401
                Return New monster("Giant Dantalian", 401, 110, 5123851, 1675135, 1675135, 41, 210, 172, 196, 0, 0, 0, 0, 0, 0, 6194, 1, False, True, False, False, 0, 1800)
            Case 402
                Return New monster("Great Dantalian", 402, 110, 0, 1675135, 1675135, 41, 210, 172, 196, 0, 0, 0, 0, 0, 0, 6194, 1, False, True, True, False, 0, 3600)
            Case 403
                Return New monster("Small Gannessa", 403, 110, 756880, 88583, 88583, 44, 187, 160, 160, 3, 1, 0, 0, 0, -1, 3586, 1, False, False, False, False, 4, 0.5)
            Case 404
                Return New monster("Gannessa", 404, 112, 800746, 91628, 91628, 43, 189, 167, 164, 3, 1, 0, 0, 0, -1, 3658, 1, False, False, False, False, 4, 0.5)
            Case 405
                Return New monster("Captain Gannessa", 405, 114, 774266, 94583, 94583, 44, 186, 174, 168, 3, 1, 0, 0, 0, -1, 3706, 1, False, False, False, False, 4, 0.5)
            Case 406
                Return New monster("Giant Gannessa", 406, 116, 7081113, 1868201, 1868201, 45, 234, 176, 214, 0, 0, 0, 0, 0, 0, 6386, 1, False, True, False, False, 0, 1800)
            Case 407
                Return New monster("Great Gannessa", 407, 116, 0, 1868201, 1868201, 45, 234, 176, 214, 0, 0, 0, 0, 0, 0, 6386, 1, False, True, True, False, 0, 3600)
            Case 408
                Return New monster("Small Asuras", 408, 116, 975349, 98236, 98236, 48, 191, 176, 172, 2, 0, 0, 0, -1, 1, 3778, 1, False, False, False, False, 4, 0.5)
            Case 409
                Return New monster("Asuras", 409, 118, 1100000, 120000, 120000, 49, 210, 180, 190, 2, 0, 0, 0, -1, 1, 4960, 1, False, False, False, False, 4, 0.5)
            Case 410
                Return New monster("Captain Asuras", 410, 120, 1250000, 140000, 140000, 50, 210, 180, 205, 2, 0, 0, 0, -1, 1, 5062, 1, False, False, False, False, 4, 0.5)
            Case 411
                Return New monster("Giant Asuras", 411, 119, 7986262, 1964734, 1964734, 46, 246, 178, 223, 0, 0, 0, 0, 0, 0, 6482, 1, False, True, False, False, 0, 1800)
            ' Ids 413 to 420 set both the twentieth and twenty-first arguments True. Ids 413 to
            ' 416 have a fourth argument of 0, while ids 417 to 420 carry a nonzero fourth
            ' argument with that combination.
            Case 412
                ' In the other pairs from ids 366/367 to 406/407, the seventeenth argument of the
                ' row with a fourth of 0 equals that of the row before it. Here it is 5404 against
                ' 6482 for id 411.
                Return New monster("Great Asuras", 412, 119, 0, 1964734, 1964734, 46, 246, 178, 223, 0, 0, 0, 0, 0, 0, 5404, 1, False, True, True, False, 0, 3600)
            Case 413
                ' The three rows from here raise the fifth and sixth arguments by 20000 per row
                ' (240000, 260000, 280000) and the seventeenth by 100 (6822, 6922, 7022), with the
                ' fourth at 0 in all three.
                Return New monster("Small Nyx", 413, 118, 0, 240000, 240000, 49, 210, 180, 190, 0, 0, 0, 0, 0, 0, 6822, 1, False, True, True, False, 0, 3600)
            Case 414
                Return New monster("Nyx", 414, 119, 0, 260000, 260000, 50, 210, 180, 198, 0, 0, 0, 0, 0, 0, 6922, 1, False, True, True, False, 0, 3600)
            Case 415
                Return New monster("Captain Nyx", 415, 120, 0, 280000, 280000, 50, 210, 180, 205, 0, 0, 0, 0, 0, 0, 7022, 1, False, True, True, False, 0, 3600)
            Case 416
                ' The fifth and sixth value of 150000000 equals the sixth argument of id 318. The
                ' seventh, 67, is far above those of ids 413 to 415.
                Return New monster("Asmodan", 416, 121, 0, 150000000, 150000000, 67, 210, 200, 232, 0, 0, 0, 0, 0, 0, 10022, 2, False, True, True, False, 0, 3600)
            ' Ids 417 to 420 have a nonzero eleventh argument with all five following arguments at
            ' 0.
            Case 417
                ' All four rows from here use a 1.5 ratio: 469644 × 1.5 = 704466 and 1452516 × 1.5
                ' = 2178774. For ids 419 and 420, 2083005 × 1.5 = 3124507.5 and 3362761 × 1.5 =
                ' 5044141.5 are stored rounded up.
                Return New monster("Rangda", 417, 70, 132380, 704466, 469644, 24, 120, 102, 112, 4, 0, 0, 0, 0, 0, 3498, 2, False, True, True, False, 0, 3600)
            Case 418
                Return New monster("Horrible Rangda", 418, 85, 733926, 2178774, 1452516, 31, 150, 123, 136, 1, 0, 0, 0, 0, 0, 5392, 2, False, True, True, False, 0, 3600)
            Case 419
                Return New monster("Uncanny Rangda", 419, 100, 2927870, 3124508, 2083005, 37, 195, 153, 168, 3, 0, 0, 0, 0, 0, 6316, 2, False, True, True, False, 0, 3600)
            Case 420
                Return New monster("Dreadful Rangda", 420, 115, 8497335, 5044142, 3362761, 44, 234, 176, 214, 2, 0, 0, 0, 0, 0, 6394, 2, False, True, True, False, 0, 3600)
            Case 421
                ' Ids 421 to 447 form nine runs of three with no row in fourth position. The third
                ' argument rises by exactly one per row from 43 to 69, and the eighth rises by
                ' exactly two, from 69 to 121. Inserting a row would break both steps.
                Return New monster("Small Kingster", 421, 43, 1824, 7769, 7769, 9, 69, 54, 59, 5, 0, -1, 1, 0, 0, 774, 1, False, False, False, False, 4, 0.5)
            Case 422
                ' The fifth arguments of ids 421 to 425 (7769, 7925, 8260, 8419, 8579) are those
                ' of ids 89, 91, 93, 95 and 97, in that order.
                Return New monster("Kingster", 422, 44, 2042, 7925, 7925, 10, 71, 54, 60, 5, 0, -1, 1, 0, 0, 782, 1, False, False, False, False, 4, 0.5)
            Case 423
                Return New monster("Captain Kingster", 423, 45, 2388, 8260, 8260, 10, 73, 54, 61, 2, 0, 0, 0, -1, 1, 790, 1, False, False, False, False, 4, 0.5)
            Case 424
                Return New monster("Small Kraken", 424, 46, 2558, 8419, 8419, 11, 75, 58, 62, 1, 0, 0, -1, 1, 0, 798, 1, False, False, False, False, 4, 0.5)
            Case 425
                Return New monster("Kraken", 425, 47, 2865, 8579, 8579, 11, 77, 58, 63, 4, -1, 1, 0, 0, 0, 820, 1, False, False, False, False, 4, 0.5)
            Case 426
                Return New monster("Captain Kraken", 426, 48, 3207, 8739, 8739, 12, 79, 58, 64, 4, -1, 1, 0, 0, 0, 828, 1, False, False, False, False, 4, 0.5)
            Case 427
                Return New monster("Small Creper", 427, 49, 3591, 8899, 8899, 12, 81, 61, 65, 5, 0, -1, 1, 0, 0, 862, 1, False, False, False, False, 4, 0.5)
            Case 428
                Return New monster("Creper", 428, 50, 4022, 9059, 9059, 12, 83, 61, 66, 5, 0, -1, 1, 0, 0, 870, 1, False, False, False, False, 4, 0.5)
            Case 429
                Return New monster("Captain Creper", 429, 51, 4502, 9620, 9620, 13, 85, 61, 67, 2, 0, 0, 0, -1, 1, 878, 1, False, False, False, False, 4, 0.5)
            Case 430
                Return New monster("Small Naga", 430, 52, 5042, 9788, 9788, 13, 87, 65, 68, 2, 0, 0, 0, -1, 1, 918, 1, False, False, False, False, 4, 0.5)
            Case 431
                Return New monster("Naga", 431, 53, 5645, 9956, 9956, 14, 89, 65, 69, 4, -1, 1, 0, 0, 0, 940, 1, False, False, False, False, 4, 0.5)
            Case 432
                Return New monster("Captain Naga", 432, 54, 6321, 10125, 10125, 14, 91, 65, 70, 4, -1, 1, 0, 0, 0, 978, 1, False, False, False, False, 4, 0.5)
            Case 433
                Return New monster("Small Atrox", 433, 55, 7082, 10294, 10294, 15, 93, 69, 71, 3, 1, 0, 0, 0, -1, 1008, 1, False, False, False, False, 4, 0.5)
            Case 434
                Return New monster("Atrox", 434, 56, 7931, 10463, 10463, 15, 95, 69, 72, 3, 1, 0, 0, 0, -1, 1048, 1, False, False, False, False, 4, 0.5)
            Case 435
                Return New monster("Captain Atrox", 435, 57, 8882, 10632, 10632, 16, 97, 69, 73, 1, 0, 0, -1, 1, 0, 1078, 1, False, False, False, False, 4, 0.5)
            Case 436
                Return New monster("Small Okean", 436, 58, 9945, 10801, 10801, 16, 99, 73, 74, 1, 0, 0, -1, 1, 0, 1118, 1, False, False, False, False, 4, 0.5)
            Case 437
                Return New monster("Okean", 437, 59, 11139, 10971, 10971, 17, 101, 73, 75, 5, 0, -1, 1, 0, 0, 1148, 1, False, False, False, False, 4, 0.5)
            Case 438
                Return New monster("Captain Okean", 438, 60, 12360, 12220, 12220, 18, 103, 73, 76, 5, 0, -1, 1, 0, 0, 1178, 1, False, False, False, False, 4, 0.5)
            Case 439
                Return New monster("Small Tigar", 439, 61, 13719, 12255, 12255, 18, 105, 75, 77, 3, 1, 0, 0, 0, -1, 1238, 1, False, False, False, False, 4, 0.5)
            Case 440
                Return New monster("Tigar", 440, 62, 15228, 12405, 12405, 19, 107, 75, 78, 3, 1, 0, 0, 0, -1, 1246, 1, False, False, False, False, 4, 0.5)
            Case 441
                Return New monster("Captain Tigar", 441, 63, 16904, 12589, 12589, 19, 109, 75, 79, 2, 0, 0, 0, -1, 1, 1298, 1, False, False, False, False, 4, 0.5)
            Case 442
                Return New monster("Small Dorian", 442, 64, 18764, 12773, 12773, 20, 111, 78, 80, 2, 0, 0, 0, -1, 1, 1306, 1, False, False, False, False, 4, 0.5)
            Case 443
                Return New monster("Dorian", 443, 65, 20826, 13429, 13429, 20, 113, 78, 81, 4, -1, 1, 0, 0, 0, 1358, 1, False, False, False, False, 4, 0.5)
            Case 444
                Return New monster("Captain Dorian", 444, 66, 23114, 13621, 13621, 21, 115, 78, 82, 4, -1, 1, 0, 0, 0, 1368, 1, False, False, False, False, 4, 0.5)
            Case 445
                Return New monster("Small Meral", 445, 67, 25658, 13813, 13813, 22, 117, 81, 83, 5, 0, -1, 1, 0, 0, 1518, 1, False, False, False, False, 4, 0.5)
            Case 446
                Return New monster("Meral", 446, 68, 25890, 14005, 14005, 22, 119, 81, 84, 4, -1, 1, 0, 0, 0, 1942, 1, False, False, False, False, 4, 0.5)
            Case 447
                Return New monster("Captain Meral", 447, 69, 28737, 14300, 14300, 23, 121, 81, 85, 2, 0, 0, 0, -1, 1, 2126, 1, False, False, False, False, 4, 0.5)
            Case 448
                ' Ids 448 to 450 reuse the fifth values 98236, 120000 and 140000 of ids 408 to
                ' 410. Id 451 reuses the fourth, 7986262, and the sixth, 1964734, of id 411.
                Return New monster("Small Club-tailed Reptilion ", 448, 117, 975349, 98236, 98236, 48, 191, 176, 172, 1, 0, 0, -1, 1, 0, 3778, 2, False, False, False, False, 4, 0.5)
            Case 449
                Return New monster("Club-tailed Reptilion ", 449, 118, 1100000, 120000, 120000, 49, 210, 180, 190, 1, 0, 0, -1, 1, 0, 4342, 2, False, False, False, False, 4, 0.5)
            Case 450
                Return New monster("Captain Club-tailed Reptilion ", 450, 119, 1250000, 140000, 140000, 46, 246, 178, 205, 1, 0, 0, -1, 1, 0, 6490, 2, False, False, False, False, 4, 0.5)
            Case 451
                ' Ids 451, 455, 459, 463 and 467 all have the twentieth argument True with an
                ' eighteenth of 3, while the three rows before each of them have 2.
                Return New monster("Colonel Club-tailed Reptilion ", 451, 120, 7986262, 1964734, 1964734, 50, 210, 180, 223, 2, 0, 0, 0, -1, 1, 5062, 3, False, True, False, False, 0, 1800)
            Case 452
                Return New monster("Lazy Araknoid", 452, 114, 774266, 94583, 94583, 44, 186, 174, 168, 5, 0, -1, 1, 0, 0, 3092, 2, False, False, False, False, 4, 0.5)
            Case 453
                Return New monster("Araknoid", 453, 115, 903102, 96403, 96403, 45, 191, 176, 170, 5, 0, -1, 1, 0, 0, 3132, 2, False, False, False, False, 4, 0.5)
            Case 454
                Return New monster("Creepy Araknoid", 454, 116, 975349, 98236, 98236, 48, 191, 176, 172, 5, 0, -1, 1, 0, 0, 3152, 2, False, False, False, False, 4, 0.5)
            Case 455
                ' This row matches id 411 in all of the third to tenth arguments. The layout and
                ' the seventeenth (5412 against 6482) differ.
                Return New monster("Giant Araknoid", 455, 119, 7986262, 1964734, 1964734, 46, 246, 178, 223, 1, 0, 0, -1, 1, 0, 5412, 3, False, True, False, False, 0, 1800)
            ' Ids 456 to 462 use the 5 layout of 0,-1,1,0,0 with an eleventh argument of 2.
            Case 456
                Return New monster("Small Spiked Toadrin", 456, 105, 496756, 80417, 80417, 40, 180, 144, 150, 2, 0, -1, 1, 0, 0, 2852, 2, False, False, False, False, 4, 0.5)
            Case 457
                Return New monster("Spiked Toadrin", 457, 106, 579415, 82007, 82007, 40, 185, 149, 152, 2, 0, -1, 1, 0, 0, 2892, 2, False, False, False, False, 4, 0.5)
            Case 458
                Return New monster("Creepy Spiked Toadrin", 458, 107, 625767, 83756, 83756, 43, 185, 152, 154, 2, 0, -1, 1, 0, 0, 2912, 2, False, False, False, False, 4, 0.5)
            Case 459
                ' The third to tenth arguments match id 401 exactly (110, 5123851, 1675135,
                ' 1675135, 41, 210, 172, 196). Id 463 matches id 406 in the same way.
                Return New monster("Giant Spiked Toadrin", 459, 110, 5123851, 1675135, 1675135, 41, 210, 172, 196, 4, -1, 1, 0, 0, 0, 5172, 3, False, True, False, False, 0, 1800)
            Case 460
                Return New monster("Brown Bolo", 460, 111, 686512, 89861, 89861, 43, 184, 164, 162, 2, 0, -1, 1, 0, 0, 3012, 2, False, False, False, False, 4, 0.5)
            Case 461
                Return New monster("Spotted Bolo", 461, 112, 800746, 91628, 91628, 43, 189, 167, 164, 2, 0, -1, 1, 0, 0, 3052, 2, False, False, False, False, 4, 0.5)
            Case 462
                Return New monster("Superior Spotted Bolo", 462, 113, 864805, 93409, 93409, 46, 189, 168, 166, 2, 0, -1, 1, 0, 0, 3072, 2, False, False, False, False, 4, 0.5)
            Case 463
                Return New monster("Great White Bolo", 463, 116, 7081113, 1868201, 1868201, 45, 234, 176, 214, 4, -1, 1, 0, 0, 0, 5332, 3, False, True, False, False, 0, 1800)
            Case 464
                Return New monster("Troglodon Clansman", 464, 108, 592105, 85139, 85139, 41, 182, 154, 156, 1, 0, 0, -1, 1, 0, 2932, 2, False, False, False, False, 4, 0.5)
            Case 465
                Return New monster("Troglodon Warrior", 465, 109, 690630, 86854, 86854, 41, 187, 158, 158, 1, 0, 0, -1, 1, 0, 3590, 2, False, False, False, False, 4, 0.5)
            Case 466
                Return New monster("Troglodon Captain", 466, 110, 756880, 88583, 88583, 44, 187, 160, 160, 1, 0, 0, -1, 1, 0, 2984, 2, False, False, False, False, 4, 0.5)
            Case 467
                Return New monster("Troglodon Warlord", 467, 113, 6107342, 1771668, 1771668, 43, 222, 174, 205, 2, 0, 0, 0, -1, 1, 5252, 3, False, True, False, False, 0, 1800)
            ' Ids 468 to 479 are three groups of four with identical numeric values. Only the
            ' names differ, so an edit to one group leaves the other two unchanged.
            Case 468
                Return New monster("Blunt Axe-Jaw Ant", 468, 115, 83621, 425695, 425695, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 469
                Return New monster("Axe-Jaw Ant", 469, 115, 90311, 434270, 434270, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 470
                Return New monster("Sharp Axe-Jaw Ant", 470, 116, 97535, 442915, 442915, 64, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 471
                ' In each of the three groups, the last row doubles the eighth and ninth arguments
                ' (210 to 420, 200 to 400) and has both the twentieth and twenty-first True, so it
                ' ends in 0 and 3600. Its seventh jumps from 64 to 131.
                Return New monster("Razor Axe-Jaw Ant", 471, 119, 798627, 8858340, 8858340, 131, 420, 400, 464, 5, 0, -1, 1, 0, 0, 18562, 2, False, True, True, False, 0, 3600)
            Case 472
                Return New monster("Small Scorpede", 472, 115, 83621, 425695, 425695, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 473
                Return New monster("Scorpede", 473, 115, 90311, 434270, 434270, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 474
                Return New monster("Creepy Scorpede", 474, 116, 97535, 442915, 442915, 64, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 475
                Return New monster("Giant Scorpede", 475, 119, 798627, 8858340, 8858340, 131, 420, 400, 464, 5, 0, -1, 1, 0, 0, 18562, 2, False, True, True, False, 0, 3600)
            Case 476
                Return New monster("Small Maul Rat", 476, 115, 83621, 425695, 425695, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 477
                Return New monster("Maul Rat", 477, 115, 90311, 434270, 434270, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 478
                Return New monster("Creepy Maul Rat", 478, 116, 97535, 442915, 442915, 64, 210, 200, 223, 5, 0, -1, 1, 0, 0, 9292, 2, False, False, False, False, 4, 0.5)
            Case 479
                Return New monster("Giant Maul Rat", 479, 119, 798627, 8858340, 8858340, 131, 420, 400, 464, 5, 0, -1, 1, 0, 0, 18562, 2, False, True, True, False, 0, 3600)
            Case 480
                ' 26575020 is exactly three times 8858340. The fourth, 1597254, is twice 798627,
                ' the fourth argument of ids 471, 475 and 479.
                Return New monster("Lykanos the Malevolent", 480, 120, 1597254, 26575020, 26575020, 132, 420, 400, 464, 5, 0, -1, 1, 0, 0, 18562, 2, False, True, True, False, 0, 3600)
            Case 481
                ' The sixth argument, 79725060, is nine times 8858340, and the fifth is 4 less
                ' than that. The fourth, 3194508, is four times 798627. The eighteenth is 3 here
                ' against 2 for id 480.
                Return New monster("Drakul the Diabolic", 481, 121, 3194508, 79725056, 79725060, 133, 420, 400, 464, 5, 0, -1, 1, 0, 0, 37102, 3, False, True, True, False, 0, 3600)
            ' Ids 482 to 493 double the fourth, fifth and sixth arguments of ids 468 to 479: 83621
            ' × 2 = 167242 and 425695 × 2 = 851390. The seventeenth argument is not doubled the
            ' same way: 9292 becomes 18562.
            Case 482
                Return New monster("Cursed Blunt Axe-Jaw Ant", 482, 115, 167242, 851390, 851390, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 483
                Return New monster("Cursed Axe-Jaw Ant", 483, 115, 180622, 868540, 868540, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 484
                Return New monster("Cursed Sharp Axe-Jaw Ant", 484, 116, 195070, 885830, 885830, 64, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 485
                ' 17716680 is twice 8858340, and 1597254 is twice 798627. The seventeenth, 37102,
                ' equals that of id 481 rather than being exactly twice 18562, which would be
                ' 37124.
                Return New monster("Cursed Razor Axe-Jaw Ant", 485, 119, 1597254, 17716680, 17716680, 131, 420, 400, 464, 5, 0, -1, 1, 0, 0, 37102, 2, False, True, True, False, 0, 3600)
            Case 486
                Return New monster("Cursed Small Scorpede", 486, 115, 167242, 851390, 851390, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 487
                Return New monster("Cursed Scorpede", 487, 115, 180622, 868540, 868540, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 488
                Return New monster("Cursed Creepy Scorpede", 488, 116, 195070, 885830, 885830, 64, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 489
                Return New monster("Cursed Giant Scorpede", 489, 119, 1597254, 17716680, 17716680, 131, 420, 400, 464, 5, 0, -1, 1, 0, 0, 37102, 2, False, True, True, False, 0, 3600)
            Case 490
                Return New monster("Cursed Small Maul Rat", 490, 115, 167242, 851390, 851390, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 491
                Return New monster("Cursed Maul Rat", 491, 115, 180622, 868540, 868540, 63, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 492
                Return New monster("Cursed Creepy Maul Rat", 492, 116, 195070, 885830, 885830, 64, 210, 200, 223, 5, 0, -1, 1, 0, 0, 18562, 2, False, False, False, False, 4, 0.5)
            Case 493
                Return New monster("Cursed Giant Maul Rat", 493, 119, 1597254, 17716680, 17716680, 131, 420, 400, 464, 5, 0, -1, 1, 0, 0, 37102, 2, False, True, True, False, 0, 3600)
            ' Ids 494 and 495 double the fourth, fifth and sixth arguments of ids 480 and 481:
            ' 1597254 × 2 = 3194508 and 26575020 × 2 = 53150040.
            Case 494
                Return New monster("Dread Lykanos the Malevolent", 494, 120, 3194508, 53150040, 53150040, 132, 420, 400, 464, 5, 0, -1, 1, 0, 0, 37102, 2, False, True, True, False, 0, 3600)
            ' The fifth argument is 2 × 79725056 and the sixth 2 × 79725060. This keeps the small
            ' difference from id 481 rather than making the two equal.
            Case 495
                Return New monster("Dread Drakul the Diabolic", 495, 121, 6389016, 159450112, 159450120, 133, 420, 400, 464, 5, 0, -1, 1, 0, 0, 74182, 3, False, True, True, False, 0, 3600)
            ' Its twelfth to sixteenth arguments use the 1 layout while the eleventh is 0. Its
            ' fourth to sixth arguments are the smallest in the table. It is the last id, so the
            ' next row added should be Case 497.
            Case 496
                Return New monster("Mocomochi", 496, 15, 1, 10, 10, 0, 0, 0, 110, 0, 0, 0, -1, 1, 0, 10, 3, False, False, False, False, 4, 0.5)
            ' Covers 0, negative ids and anything above 496. Returning Nothing instead of throwing
            ' means a caller that reads a member of the result without checking gets a
            ' NullReferenceException.
            Case Else
                ' Visual Basic requires Case Else to come last, so any new id needs its own Case
                ' above this line. Select Case takes the first matching branch, so a second Case
                ' with an id already listed would never be reached.
                Return Nothing
        End Select
    End Function

End Class
