' Manages the socket drop-downs on the simulator form and turns the chosen weapon sockets into a
' text summary of bonuses. setWeaponSockets is the main path. When the socket count changes, it
' first rebuilds or blanks the type menus that enter or leave the active range, using
' fillWeaponSocket and emptyWeaponSocket. It then reads each active type and gem pair, tallies
' identical pairs and looks up a tiered bonus per stat. selectSocketType and setSuitSocket rebuild
' a value menu from the type selected in its partner box. Every menu holds ListItem entries whose
' Value is read with CInt, and a blank entry with value 0 always means "no choice".
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the new socket count and the previous count, plus the type and gem boxes for five
    ''' sockets. It returns one "Ultimate:" line per stat whose total is above zero. The result is
    ''' empty when the count is 0 or no active socket has a type. It never rebuilds the gem boxes
    ''' itself, so a gem box must already hold a selection, as selectSocketType provides, before its
    ''' socket's type is set to a stat.
    ''' </summary>
    Private Function setWeaponSockets(ByVal sockets As Integer, ByVal oldSockets As Integer, ByRef sockType1 As ComboBox, ByRef sockVal1 As ComboBox, ByRef sockType2 As ComboBox, ByRef sockVal2 As ComboBox, ByRef sockType3 As ComboBox, ByRef sockVal3 As ComboBox, ByRef sockType4 As ComboBox, ByRef sockVal4 As ComboBox, ByRef sockType5 As ComboBox, ByRef sockVal5 As ComboBox) As String
        ' First, handle the scenario if the number of holes in the socket system changed.
        If (sockets <> oldSockets) Then
            ' There is no Case Else, so a count outside 0 to 5 leaves every menu as it is and goes
            ' straight to the tally below.
            Select Case sockets
                Case 0
                    ' Change the socket menus from any number (between 1 and 5, inclusive) to 0.
                    If (oldSockets > 4) Then emptyWeaponSocket(sockType5) ' Old 5 socketed to 0
                    If (oldSockets > 3) Then emptyWeaponSocket(sockType4) ' Old 4 socketed to 0
                    If (oldSockets > 2) Then emptyWeaponSocket(sockType3) ' Old 3 socketed to 0
                    If (oldSockets > 1) Then emptyWeaponSocket(sockType2) ' Old 2 socketed to 0
                    If (oldSockets > 0) Then emptyWeaponSocket(sockType1) ' Old 1 socketed to 0
                Case 1
                    ' Change the socket menus from any number (between 2 and 5, inclusive) to 1.
                    If (oldSockets > 4) Then emptyWeaponSocket(sockType5) ' Old 5 socketed to 1
                    If (oldSockets > 3) Then emptyWeaponSocket(sockType4) ' Old 4 socketed to 1
                    If (oldSockets > 2) Then emptyWeaponSocket(sockType3) ' Old 3 socketed to 1
                    If (oldSockets > 1) Then emptyWeaponSocket(sockType2) ' Old 2 socketed to 1
                    ' A box is filled only if it was inactive before, and a filled box starts on
                    ' the blank entry, so a newly opened socket adds nothing until the user picks
                    ' a stat.
                    If (oldSockets < 1) Then fillWeaponSocket(sockType1) ' Old 0 socketed to 1
                Case 2
                    ' Change the socket menus from any number (between 3 and 5, inclusive) to 2.
                    If (oldSockets > 4) Then emptyWeaponSocket(sockType5) ' Old 5 socketed to 2
                    If (oldSockets > 3) Then emptyWeaponSocket(sockType4) ' Old 4 socketed to 2
                    If (oldSockets > 2) Then emptyWeaponSocket(sockType3) ' Old 3 socketed to 2
                    ' Going from 1 to 2, the first test fails, so box 1 keeps its current choice,
                    ' and only box 2 is filled.
                    If (oldSockets < 1) Then fillWeaponSocket(sockType1) ' Old 0 or 1 socketed to 2
                    If (oldSockets < 2) Then fillWeaponSocket(sockType2) ' Old 0 or 1 socketed to 2
                Case 3
                    ' Change the socket menus from any number (between 4 and 5, inclusive) to 3.
                    If (oldSockets > 4) Then emptyWeaponSocket(sockType5) ' Old 5 socketed to 3
                    If (oldSockets > 3) Then emptyWeaponSocket(sockType4) ' Old 4 socketed to 3
                    If (oldSockets < 1) Then fillWeaponSocket(sockType1) ' Old 0, 1 or 2 socketed to 3
                    If (oldSockets < 2) Then fillWeaponSocket(sockType2) ' Old 0, 1 or 2 socketed to 3
                    If (oldSockets < 3) Then fillWeaponSocket(sockType3) ' Old 0, 1 or 2 socketed to 3
                Case 4
                    ' Change the socket menus from any number (between 5 and 5, inclusive) to 4.
                    If (oldSockets > 4) Then emptyWeaponSocket(sockType5) ' Old 5 socketed to 4
                    If (oldSockets < 1) Then fillWeaponSocket(sockType1) ' Old 0, 1, 2 or 3 socketed to 4
                    If (oldSockets < 2) Then fillWeaponSocket(sockType2) ' Old 0, 1, 2 or 3 socketed to 4
                    If (oldSockets < 3) Then fillWeaponSocket(sockType3) ' Old 0, 1, 2 or 3 socketed to 4
                    ' Going from 3 to 4 leaves boxes 1 to 3 alone and fills only box 4.
                    If (oldSockets < 4) Then fillWeaponSocket(sockType4) ' Old 0, 1, 2 or 3 socketed to 4
                Case 5
                    ' Change the socket menus from any number (between 0 and 4, inclusive) to 5.
                    If (oldSockets < 1) Then fillWeaponSocket(sockType1) ' Old 0, 1, 2, 3 or 4 socketed to 5
                    If (oldSockets < 2) Then fillWeaponSocket(sockType2) ' Old 0, 1, 2, 3 or 4 socketed to 5
                    If (oldSockets < 3) Then fillWeaponSocket(sockType3) ' Old 0, 1, 2, 3 or 4 socketed to 5
                    If (oldSockets < 4) Then fillWeaponSocket(sockType4) ' Old 0, 1, 2, 3 or 4 socketed to 5
                    ' Going from 0 to 5 fills all five boxes, while going from 4 to 5 fills only
                    ' box 5.
                    If (oldSockets < 5) Then fillWeaponSocket(sockType5) ' Old 0, 1, 2, 3 or 4 socketed to 5
            End Select
        End If
        ' Parse the values of sockets.
        If (sockets = 0) Then Return ""
        ' The array has indices 0 through 9. Index 0 is never written or read, and indices 1 to 9
        ' hold the totals for the stat codes that fillWeaponSocket assigns.
        Dim vals(9) As Integer
        ' The outer loop runs over stat code x and the inner loop over gem code y. For each pair,
        ' the code counts how many active sockets hold exactly that stat with exactly that gem.
        For x = 1 To 9
            vals(x) = 0
            For y = 1 To 5
                ' Count is reset for every pair and can range from 0 up to the number of active
                ' sockets.
                Dim count As Integer = 0
                ' A socket is checked only if its position is within the current count, so
                ' leftover boxes beyond it are ignored. The gem box is read only after its type
                ' matches x, which is never 0, so a blank type never causes a gem read.
                If (sockets > 0) Then
                    If (CInt(sockType1.SelectedItem.Value) = x) Then
                        If (CInt(sockVal1.SelectedItem.Value) = y) Then
                            count += 1
                        End If
                    End If
                End If
                If (sockets > 1) Then
                    If (CInt(sockType2.SelectedItem.Value) = x) Then
                        If (CInt(sockVal2.SelectedItem.Value) = y) Then
                            count += 1
                        End If
                    End If
                End If
                If (sockets > 2) Then
                    If (CInt(sockType3.SelectedItem.Value) = x) Then
                        If (CInt(sockVal3.SelectedItem.Value) = y) Then
                            count += 1
                        End If
                    End If
                End If
                If (sockets > 3) Then
                    If (CInt(sockType4.SelectedItem.Value) = x) Then
                        If (CInt(sockVal4.SelectedItem.Value) = y) Then
                            count += 1
                        End If
                    End If
                End If
                If (sockets > 4) Then
                    If (CInt(sockType5.SelectedItem.Value) = x) Then
                        If (CInt(sockVal5.SelectedItem.Value) = y) Then
                            count += 1
                        End If
                    End If
                End If
                ' The bonus is a table lookup keyed by stat, gem and the number of identical
                ' pairs, not a per-socket sum, and a count of 0 adds nothing. Different gems on
                ' the same stat add separately. For example, one Topaz STR gives 3 and one Ruby
                ' STR gives 5, so STR totals 8.
                Select Case x
                    ' STR, STA, DEX and INT share one table.
                    Case 1, 2, 3, 4 ' STR, STA, DEX, INT
                        Select Case y
                            Case 1 ' Topaz
                                Select Case count
                                    ' The tiers are not linear. Two Topaz sockets on the same stat
                                    ' give 5, not 2 × 3.
                                    Case 1
                                        vals(x) += 3
                                    Case 2
                                        vals(x) += 5
                                    Case 3
                                        vals(x) += 8
                                    Case 4
                                        vals(x) += 10
                                    ' Five identical sockets give 1.5 times the four-socket value
                                    ' here, 15 against 10. The same pattern holds for every gem in
                                    ' this table.
                                    Case 5
                                        vals(x) += 15
                                End Select
                            Case 2 ' Ruby
                                Select Case count
                                    Case 1
                                        vals(x) += 5
                                    Case 2
                                        vals(x) += 10
                                    Case 3
                                        vals(x) += 15
                                    Case 4
                                        vals(x) += 20
                                    Case 5
                                        vals(x) += 30
                                End Select
                            Case 3 ' Sapphire
                                Select Case count
                                    Case 1
                                        vals(x) += 8
                                    Case 2
                                        vals(x) += 15
                                    Case 3
                                        vals(x) += 23
                                    Case 4
                                        vals(x) += 30
                                    Case 5
                                        vals(x) += 45
                                End Select
                            Case 4 ' Emerald
                                Select Case count
                                    Case 1
                                        vals(x) += 10
                                    Case 2
                                        vals(x) += 20
                                    Case 3
                                        vals(x) += 30
                                    Case 4
                                        vals(x) += 40
                                    Case 5
                                        vals(x) += 60
                                End Select
                            ' Diamond is the highest gem in this table. One socket gives 13 and
                            ' five give 75.
                            Case 5 ' Diamond
                                Select Case count
                                    Case 1
                                        vals(x) += 13
                                    Case 2
                                        vals(x) += 25
                                    Case 3
                                        vals(x) += 38
                                    Case 4
                                        vals(x) += 50
                                    Case 5
                                        vals(x) += 75
                                End Select
                        End Select
                    ' HP uses much larger amounts. For example, two Sapphire HP sockets add 1365,
                    ' and one Ruby plus one Emerald on HP adds 455 + 910 = 1365.
                    Case 5 ' HP
                        Select Case y
                            Case 1 ' Topaz
                                Select Case count
                                    Case 1
                                        vals(x) += 228
                                    Case 2
                                        vals(x) += 455
                                    Case 3
                                        vals(x) += 683
                                    Case 4
                                        vals(x) += 910
                                    Case 5
                                        vals(x) += 1365
                                End Select
                            Case 2 ' Ruby
                                Select Case count
                                    Case 1
                                        vals(x) += 455
                                    Case 2
                                        vals(x) += 910
                                    Case 3
                                        vals(x) += 1365
                                    Case 4
                                        vals(x) += 1820
                                    Case 5
                                        vals(x) += 2730
                                End Select
                            Case 3 ' Sapphire
                                Select Case count
                                    Case 1
                                        vals(x) += 683
                                    Case 2
                                        vals(x) += 1365
                                    Case 3
                                        vals(x) += 2048
                                    Case 4
                                        vals(x) += 2730
                                    Case 5
                                        vals(x) += 4095
                                End Select
                            Case 4 ' Emerald
                                Select Case count
                                    Case 1
                                        vals(x) += 910
                                    Case 2
                                        vals(x) += 1820
                                    Case 3
                                        vals(x) += 2730
                                    Case 4
                                        vals(x) += 3640
                                    Case 5
                                        vals(x) += 5460
                                End Select
                            ' A single Diamond HP socket adds 1138, and five identical ones add
                            ' 6825.
                            Case 5 ' Diamond
                                Select Case count
                                    Case 1
                                        vals(x) += 1138
                                    Case 2
                                        vals(x) += 2275
                                    Case 3
                                        vals(x) += 3413
                                    Case 4
                                        vals(x) += 4550
                                    Case 5
                                        vals(x) += 6825
                                End Select
                        End Select
                    ' For example, one Diamond Attack socket adds 63, and three Topaz Attack
                    ' sockets add 38.
                    Case 6 ' Attack
                        Select Case y
                            Case 1 ' Topaz
                                Select Case count
                                    Case 1
                                        vals(x) += 13
                                    Case 2
                                        vals(x) += 25
                                    Case 3
                                        vals(x) += 38
                                    Case 4
                                        vals(x) += 50
                                    Case 5
                                        vals(x) += 75
                                End Select
                            Case 2 ' Ruby
                                Select Case count
                                    Case 1
                                        vals(x) += 25
                                    Case 2
                                        vals(x) += 50
                                    Case 3
                                        vals(x) += 75
                                    Case 4
                                        vals(x) += 100
                                    Case 5
                                        vals(x) += 150
                                End Select
                            Case 3 ' Sapphire
                                Select Case count
                                    Case 1
                                        vals(x) += 38
                                    Case 2
                                        vals(x) += 75
                                    Case 3
                                        vals(x) += 113
                                    Case 4
                                        vals(x) += 150
                                    Case 5
                                        vals(x) += 225
                                End Select
                            Case 4 ' Emerald
                                Select Case count
                                    Case 1
                                        vals(x) += 50
                                    Case 2
                                        vals(x) += 100
                                    Case 3
                                        vals(x) += 150
                                    Case 4
                                        vals(x) += 200
                                    Case 5
                                        vals(x) += 300
                                End Select
                            Case 5 ' Diamond
                                Select Case count
                                    Case 1
                                        vals(x) += 63
                                    Case 2
                                        vals(x) += 125
                                    Case 3
                                        vals(x) += 188
                                    Case 4
                                        vals(x) += 250
                                    Case 5
                                        vals(x) += 375
                                End Select
                        End Select
                    ' Every row in the Defense table is its single-socket value times 1, 2, 3 and
                    ' 4, then 6 for five sockets. For example, Sapphire gives 30, 60, 90, 120 and
                    ' 180.
                    Case 7 ' Defense
                        Select Case y
                            Case 1 ' Topaz
                                Select Case count
                                    Case 1
                                        vals(x) += 10
                                    Case 2
                                        vals(x) += 20
                                    Case 3
                                        vals(x) += 30
                                    Case 4
                                        vals(x) += 40
                                    Case 5
                                        vals(x) += 60
                                End Select
                            Case 2 ' Ruby
                                Select Case count
                                    Case 1
                                        vals(x) += 20
                                    Case 2
                                        vals(x) += 40
                                    Case 3
                                        vals(x) += 60
                                    Case 4
                                        vals(x) += 80
                                    Case 5
                                        vals(x) += 120
                                End Select
                            Case 3 ' Sapphire
                                Select Case count
                                    Case 1
                                        vals(x) += 30
                                    Case 2
                                        vals(x) += 60
                                    Case 3
                                        vals(x) += 90
                                    Case 4
                                        vals(x) += 120
                                    Case 5
                                        vals(x) += 180
                                End Select
                            Case 4 ' Emerald
                                Select Case count
                                    Case 1
                                        vals(x) += 40
                                    Case 2
                                        vals(x) += 80
                                    Case 3
                                        vals(x) += 120
                                    Case 4
                                        vals(x) += 160
                                    Case 5
                                        vals(x) += 240
                                End Select
                            Case 5 ' Diamond
                                Select Case count
                                    Case 1
                                        vals(x) += 50
                                    Case 2
                                        vals(x) += 100
                                    Case 3
                                        vals(x) += 150
                                    Case 4
                                        vals(x) += 200
                                    Case 5
                                        vals(x) += 300
                                End Select
                        End Select
                    ' Blood Suck uses small whole numbers, and the output adds a percent sign. The
                    ' tiers are not all multiples of the first: Ruby gives 2, 3, 5, 6 and 9 for
                    ' one to five sockets.
                    Case 8 ' Blood Suck
                        Select Case y
                            Case 1 ' Topaz
                                Select Case count
                                    Case 1
                                        vals(x) += 1
                                    Case 2
                                        vals(x) += 2
                                    Case 3
                                        vals(x) += 3
                                    Case 4
                                        vals(x) += 4
                                    Case 5
                                        vals(x) += 6
                                End Select
                            Case 2 ' Ruby
                                Select Case count
                                    Case 1
                                        vals(x) += 2
                                    Case 2
                                        vals(x) += 3
                                    Case 3
                                        vals(x) += 5
                                    Case 4
                                        vals(x) += 6
                                    Case 5
                                        vals(x) += 9
                                End Select
                            Case 3 ' Sapphire
                                Select Case count
                                    Case 1
                                        vals(x) += 2
                                    Case 2
                                        vals(x) += 4
                                    Case 3
                                        vals(x) += 6
                                    Case 4
                                        vals(x) += 8
                                    Case 5
                                        vals(x) += 12
                                End Select
                            Case 4 ' Emerald
                                Select Case count
                                    Case 1
                                        vals(x) += 3
                                    Case 2
                                        vals(x) += 5
                                    Case 3
                                        vals(x) += 8
                                    Case 4
                                        vals(x) += 10
                                    Case 5
                                        vals(x) += 15
                                End Select
                            ' Diamond and Emerald both give 3 for a single Blood Suck socket and
                            ' differ only from two sockets up (6 against 5).
                            Case 5 ' Diamond
                                Select Case count
                                    Case 1
                                        vals(x) += 3
                                    Case 2
                                        vals(x) += 6
                                    Case 3
                                        vals(x) += 9
                                    Case 4
                                        vals(x) += 12
                                    Case 5
                                        vals(x) += 18
                                End Select
                        End Select
                    ' PvP Damage is also shown as a percentage. Each gem's row is its single value
                    ' times 2, 3 and 4, then 6 for five sockets. For example, Sapphire gives 4, 8,
                    ' 12, 16 and 24.
                    Case 9 ' PvP Damage
                        Select Case y
                            Case 1 ' Topaz
                                Select Case count
                                    Case 1
                                        vals(x) += 2
                                    Case 2
                                        vals(x) += 4
                                    Case 3
                                        vals(x) += 6
                                    Case 4
                                        vals(x) += 8
                                    Case 5
                                        vals(x) += 12
                                End Select
                            Case 2 ' Ruby
                                Select Case count
                                    Case 1
                                        vals(x) += 3
                                    Case 2
                                        vals(x) += 6
                                    Case 3
                                        vals(x) += 9
                                    Case 4
                                        vals(x) += 12
                                    Case 5
                                        vals(x) += 18
                                End Select
                            Case 3 ' Sapphire
                                Select Case count
                                    Case 1
                                        vals(x) += 4
                                    Case 2
                                        vals(x) += 8
                                    Case 3
                                        vals(x) += 12
                                    Case 4
                                        vals(x) += 16
                                    Case 5
                                        vals(x) += 24
                                End Select
                            Case 4 ' Emerald
                                Select Case count
                                    Case 1
                                        vals(x) += 5
                                    Case 2
                                        vals(x) += 10
                                    Case 3
                                        vals(x) += 15
                                    Case 4
                                        vals(x) += 20
                                    Case 5
                                        vals(x) += 30
                                End Select
                            Case 5 ' Diamond
                                Select Case count
                                    Case 1
                                        vals(x) += 6
                                    Case 2
                                        vals(x) += 12
                                    Case 3
                                        vals(x) += 18
                                    Case 4
                                        vals(x) += 24
                                    Case 5
                                        vals(x) += 36
                                End Select
                        End Select
                End Select
            Next
        Next
        ' The lines are built in the fixed stat order STR through PvP Damage, and zero totals are
        ' skipped. Each line ends with vbNewLine, so a non-empty result ends in a line break. For
        ' example, one Diamond Attack plus two Topaz DEX gives "Ultimate: DEX +5" then "Ultimate:
        ' Attack +63".
        Dim tempStr As String = ""
        If (vals(1) > 0) Then tempStr = tempStr & "Ultimate: STR +" & vals(1).ToString & vbNewLine
        If (vals(2) > 0) Then tempStr = tempStr & "Ultimate: STA +" & vals(2).ToString & vbNewLine
        If (vals(3) > 0) Then tempStr = tempStr & "Ultimate: DEX +" & vals(3).ToString & vbNewLine
        If (vals(4) > 0) Then tempStr = tempStr & "Ultimate: INT +" & vals(4).ToString & vbNewLine
        If (vals(5) > 0) Then tempStr = tempStr & "Ultimate: HP +" & vals(5).ToString & vbNewLine
        If (vals(6) > 0) Then tempStr = tempStr & "Ultimate: Attack +" & vals(6).ToString & vbNewLine
        If (vals(7) > 0) Then tempStr = tempStr & "Ultimate: Defense +" & vals(7).ToString & vbNewLine
        ' Only Blood Suck and PvP Damage get a percent sign after the number, and the other stats
        ' show a bare amount.
        If (vals(8) > 0) Then tempStr = tempStr & "Ultimate: Blood Suck +" & vals(8).ToString & "%" & vbNewLine
        If (vals(9) > 0) Then tempStr = tempStr & "Ultimate: PvP Damage +" & vals(9).ToString & "%" & vbNewLine
        ' This is an empty string if every active socket is blank.
        Return tempStr
    End Function

    ''' <summary>
    ''' Leaves the type box holding only the blank entry (value 0) and selects it. Any later read of
    ''' this box yields 0, which matches no stat code in setWeaponSockets.
    ''' </summary>
    Private Sub emptyWeaponSocket(ByRef sockType As ComboBox)
        sockType.Items.Clear()
        sockType.Items.Add(New ListItem("", 0))
        sockType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds a suit value box from its type box. Value 0 gives just a blank entry, and any other
    ''' value gives four percentage options whose item values equal their percent numbers. The type
    ''' box itself is not populated here.
    ''' </summary>
    Private Sub setSuitSocket(ByRef sockType As ComboBox, ByRef sockVal As ComboBox)
        Select Case CInt(sockType.SelectedItem.Value)
            Case 0 ' None
                ' The items are cleared before the new list is added, so repeated calls never
                ' stack duplicate entries.
                sockVal.Items.Clear()
                sockVal.Items.Add(New ListItem("", 0))
                sockVal.SelectedIndex = 0
            Case Else
                sockVal.Items.Clear()
                sockVal.Items.Add(New ListItem("+2%", 2))
                sockVal.Items.Add(New ListItem("+3%", 3))
                sockVal.Items.Add(New ListItem("+4%", 4))
                sockVal.Items.Add(New ListItem("+7%", 7))
                ' Index 2 is the third entry, so a newly chosen suit socket defaults to "+4%".
                sockVal.SelectedIndex = 2
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds a weapon type box as a blank entry plus nine stats with values 1 to 9. Those values
    ''' must stay in step with the vals indices and the Select Case x codes in setWeaponSockets.
    ''' Index 0 is selected so the socket starts empty.
    ''' </summary>
    Private Sub fillWeaponSocket(ByRef sockType As ComboBox)
        sockType.Items.Clear()
        sockType.Items.Add(New ListItem("", 0))
        sockType.Items.Add(New ListItem("STR", 1))
        sockType.Items.Add(New ListItem("STA", 2))
        sockType.Items.Add(New ListItem("DEX", 3))
        sockType.Items.Add(New ListItem("INT", 4))
        sockType.Items.Add(New ListItem("HP", 5))
        sockType.Items.Add(New ListItem("Attack", 6))
        sockType.Items.Add(New ListItem("Defense", 7))
        sockType.Items.Add(New ListItem("Blood Suck", 8))
        sockType.Items.Add(New ListItem("PvP Damage", 9))
        sockType.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Rebuilds the gem box after the type changes. A blank type gets only a blank gem, and any
    ''' stat gets five gems whose values 1 to 5 match the y loop in setWeaponSockets.
    ''' </summary>
    Private Sub selectSocketType(ByRef sockType As ComboBox, ByRef sockVal As ComboBox)
        ' Clearing first, for both branches, means the old gem list never survives a type change.
        sockVal.Items.Clear()
        Select Case CInt(sockType.SelectedItem.Value)
            Case 0
                sockVal.Items.Add(New ListItem("", 0))
                sockVal.SelectedIndex = 0
            Case Else
                sockVal.Items.Add(New ListItem("Topaz", 1))
                sockVal.Items.Add(New ListItem("Ruby", 2))
                sockVal.Items.Add(New ListItem("Sapphire", 3))
                sockVal.Items.Add(New ListItem("Emerald", 4))
                sockVal.Items.Add(New ListItem("Diamond", 5))
                ' Index 4 is the last entry, so picking a stat defaults its gem to Diamond.
                sockVal.SelectedIndex = 4
        End Select
    End Sub


End Class
